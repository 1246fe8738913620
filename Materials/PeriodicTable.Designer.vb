Namespace Materials
Partial Class PeriodicTable
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ElementDisplay118 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay117 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay116 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay115 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay114 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay113 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay112 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay111 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay110 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay109 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay108 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay107 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay106 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay105 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay104 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay103 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay102 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay101 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay100 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay99 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay98 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay97 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay96 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay95 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay94 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay93 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay92 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay91 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay90 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay89 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay88 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay87 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay86 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay85 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay84 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay83 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay82 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay81 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay80 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay79 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay78 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay77 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay76 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay75 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay74 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay73 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay72 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay71 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay70 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay69 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay68 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay67 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay66 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay65 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay64 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay63 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay62 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay61 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay60 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay59 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay58 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay57 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay56 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay55 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay54 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay53 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay52 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay51 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay50 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay49 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay48 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay47 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay46 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay45 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay44 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay43 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay42 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay41 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay40 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay39 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay38 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay37 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay36 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay35 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay34 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay33 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay32 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay31 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay30 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay29 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay28 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay27 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay26 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay25 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay24 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay23 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay22 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay21 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay20 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay19 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay18 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay17 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay16 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay15 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay14 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay13 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay12 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay11 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay10 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay9 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay8 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay7 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay6 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay5 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay4 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay3 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay2 = New Global.Materials.ElementDisplay()
        Me.ElementDisplay1 = New Global.Materials.ElementDisplay()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Classification", "Boiling Temprature", "Melting Temprature", "Valence Electrons"})
        Me.ComboBox1.Location = New System.Drawing.Point(92, 381)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(244, 21)
        Me.ComboBox1.TabIndex = 118
        '
        'ElementDisplay118
        '
        Me.ElementDisplay118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay118.Location = New System.Drawing.Point(921, 327)
        Me.ElementDisplay118.Name = "ElementDisplay118"
        Me.ElementDisplay118.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay118.TabIndex = 117
        '
        'ElementDisplay117
        '
        Me.ElementDisplay117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay117.Location = New System.Drawing.Point(867, 327)
        Me.ElementDisplay117.Name = "ElementDisplay117"
        Me.ElementDisplay117.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay117.TabIndex = 116
        '
        'ElementDisplay116
        '
        Me.ElementDisplay116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay116.Location = New System.Drawing.Point(813, 327)
        Me.ElementDisplay116.Name = "ElementDisplay116"
        Me.ElementDisplay116.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay116.TabIndex = 115
        '
        'ElementDisplay115
        '
        Me.ElementDisplay115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay115.Location = New System.Drawing.Point(759, 327)
        Me.ElementDisplay115.Name = "ElementDisplay115"
        Me.ElementDisplay115.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay115.TabIndex = 114
        '
        'ElementDisplay114
        '
        Me.ElementDisplay114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay114.Location = New System.Drawing.Point(705, 327)
        Me.ElementDisplay114.Name = "ElementDisplay114"
        Me.ElementDisplay114.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay114.TabIndex = 113
        '
        'ElementDisplay113
        '
        Me.ElementDisplay113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay113.Location = New System.Drawing.Point(651, 327)
        Me.ElementDisplay113.Name = "ElementDisplay113"
        Me.ElementDisplay113.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay113.TabIndex = 112
        '
        'ElementDisplay112
        '
        Me.ElementDisplay112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay112.Location = New System.Drawing.Point(597, 327)
        Me.ElementDisplay112.Name = "ElementDisplay112"
        Me.ElementDisplay112.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay112.TabIndex = 111
        '
        'ElementDisplay111
        '
        Me.ElementDisplay111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay111.Location = New System.Drawing.Point(543, 327)
        Me.ElementDisplay111.Name = "ElementDisplay111"
        Me.ElementDisplay111.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay111.TabIndex = 110
        '
        'ElementDisplay110
        '
        Me.ElementDisplay110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay110.Location = New System.Drawing.Point(489, 327)
        Me.ElementDisplay110.Name = "ElementDisplay110"
        Me.ElementDisplay110.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay110.TabIndex = 109
        '
        'ElementDisplay109
        '
        Me.ElementDisplay109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay109.Location = New System.Drawing.Point(435, 327)
        Me.ElementDisplay109.Name = "ElementDisplay109"
        Me.ElementDisplay109.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay109.TabIndex = 108
        '
        'ElementDisplay108
        '
        Me.ElementDisplay108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay108.Location = New System.Drawing.Point(381, 327)
        Me.ElementDisplay108.Name = "ElementDisplay108"
        Me.ElementDisplay108.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay108.TabIndex = 107
        '
        'ElementDisplay107
        '
        Me.ElementDisplay107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay107.Location = New System.Drawing.Point(327, 327)
        Me.ElementDisplay107.Name = "ElementDisplay107"
        Me.ElementDisplay107.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay107.TabIndex = 106
        '
        'ElementDisplay106
        '
        Me.ElementDisplay106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay106.Location = New System.Drawing.Point(273, 327)
        Me.ElementDisplay106.Name = "ElementDisplay106"
        Me.ElementDisplay106.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay106.TabIndex = 105
        '
        'ElementDisplay105
        '
        Me.ElementDisplay105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay105.Location = New System.Drawing.Point(219, 327)
        Me.ElementDisplay105.Name = "ElementDisplay105"
        Me.ElementDisplay105.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay105.TabIndex = 104
        '
        'ElementDisplay104
        '
        Me.ElementDisplay104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay104.Location = New System.Drawing.Point(165, 327)
        Me.ElementDisplay104.Name = "ElementDisplay104"
        Me.ElementDisplay104.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay104.TabIndex = 103
        '
        'ElementDisplay103
        '
        Me.ElementDisplay103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay103.Location = New System.Drawing.Point(921, 460)
        Me.ElementDisplay103.Name = "ElementDisplay103"
        Me.ElementDisplay103.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay103.TabIndex = 102
        '
        'ElementDisplay102
        '
        Me.ElementDisplay102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay102.Location = New System.Drawing.Point(867, 460)
        Me.ElementDisplay102.Name = "ElementDisplay102"
        Me.ElementDisplay102.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay102.TabIndex = 101
        '
        'ElementDisplay101
        '
        Me.ElementDisplay101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay101.Location = New System.Drawing.Point(813, 460)
        Me.ElementDisplay101.Name = "ElementDisplay101"
        Me.ElementDisplay101.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay101.TabIndex = 100
        '
        'ElementDisplay100
        '
        Me.ElementDisplay100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay100.Location = New System.Drawing.Point(759, 460)
        Me.ElementDisplay100.Name = "ElementDisplay100"
        Me.ElementDisplay100.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay100.TabIndex = 99
        '
        'ElementDisplay99
        '
        Me.ElementDisplay99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay99.Location = New System.Drawing.Point(705, 460)
        Me.ElementDisplay99.Name = "ElementDisplay99"
        Me.ElementDisplay99.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay99.TabIndex = 98
        '
        'ElementDisplay98
        '
        Me.ElementDisplay98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay98.Location = New System.Drawing.Point(651, 460)
        Me.ElementDisplay98.Name = "ElementDisplay98"
        Me.ElementDisplay98.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay98.TabIndex = 97
        '
        'ElementDisplay97
        '
        Me.ElementDisplay97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay97.Location = New System.Drawing.Point(597, 460)
        Me.ElementDisplay97.Name = "ElementDisplay97"
        Me.ElementDisplay97.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay97.TabIndex = 96
        '
        'ElementDisplay96
        '
        Me.ElementDisplay96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay96.Location = New System.Drawing.Point(543, 460)
        Me.ElementDisplay96.Name = "ElementDisplay96"
        Me.ElementDisplay96.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay96.TabIndex = 95
        '
        'ElementDisplay95
        '
        Me.ElementDisplay95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay95.Location = New System.Drawing.Point(489, 460)
        Me.ElementDisplay95.Name = "ElementDisplay95"
        Me.ElementDisplay95.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay95.TabIndex = 94
        '
        'ElementDisplay94
        '
        Me.ElementDisplay94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay94.Location = New System.Drawing.Point(435, 460)
        Me.ElementDisplay94.Name = "ElementDisplay94"
        Me.ElementDisplay94.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay94.TabIndex = 93
        '
        'ElementDisplay93
        '
        Me.ElementDisplay93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay93.Location = New System.Drawing.Point(381, 460)
        Me.ElementDisplay93.Name = "ElementDisplay93"
        Me.ElementDisplay93.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay93.TabIndex = 92
        '
        'ElementDisplay92
        '
        Me.ElementDisplay92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay92.Location = New System.Drawing.Point(327, 460)
        Me.ElementDisplay92.Name = "ElementDisplay92"
        Me.ElementDisplay92.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay92.TabIndex = 91
        '
        'ElementDisplay91
        '
        Me.ElementDisplay91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay91.Location = New System.Drawing.Point(273, 460)
        Me.ElementDisplay91.Name = "ElementDisplay91"
        Me.ElementDisplay91.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay91.TabIndex = 90
        '
        'ElementDisplay90
        '
        Me.ElementDisplay90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay90.Location = New System.Drawing.Point(219, 460)
        Me.ElementDisplay90.Name = "ElementDisplay90"
        Me.ElementDisplay90.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay90.TabIndex = 89
        '
        'ElementDisplay89
        '
        Me.ElementDisplay89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay89.Location = New System.Drawing.Point(165, 460)
        Me.ElementDisplay89.Name = "ElementDisplay89"
        Me.ElementDisplay89.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay89.TabIndex = 88
        '
        'ElementDisplay88
        '
        Me.ElementDisplay88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay88.Location = New System.Drawing.Point(57, 327)
        Me.ElementDisplay88.Name = "ElementDisplay88"
        Me.ElementDisplay88.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay88.TabIndex = 87
        '
        'ElementDisplay87
        '
        Me.ElementDisplay87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay87.Location = New System.Drawing.Point(3, 327)
        Me.ElementDisplay87.Name = "ElementDisplay87"
        Me.ElementDisplay87.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay87.TabIndex = 86
        '
        'ElementDisplay86
        '
        Me.ElementDisplay86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay86.Location = New System.Drawing.Point(921, 273)
        Me.ElementDisplay86.Name = "ElementDisplay86"
        Me.ElementDisplay86.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay86.TabIndex = 85
        '
        'ElementDisplay85
        '
        Me.ElementDisplay85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay85.Location = New System.Drawing.Point(867, 273)
        Me.ElementDisplay85.Name = "ElementDisplay85"
        Me.ElementDisplay85.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay85.TabIndex = 84
        '
        'ElementDisplay84
        '
        Me.ElementDisplay84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay84.Location = New System.Drawing.Point(813, 273)
        Me.ElementDisplay84.Name = "ElementDisplay84"
        Me.ElementDisplay84.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay84.TabIndex = 83
        '
        'ElementDisplay83
        '
        Me.ElementDisplay83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay83.Location = New System.Drawing.Point(759, 273)
        Me.ElementDisplay83.Name = "ElementDisplay83"
        Me.ElementDisplay83.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay83.TabIndex = 82
        '
        'ElementDisplay82
        '
        Me.ElementDisplay82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay82.Location = New System.Drawing.Point(705, 273)
        Me.ElementDisplay82.Name = "ElementDisplay82"
        Me.ElementDisplay82.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay82.TabIndex = 81
        '
        'ElementDisplay81
        '
        Me.ElementDisplay81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay81.Location = New System.Drawing.Point(651, 273)
        Me.ElementDisplay81.Name = "ElementDisplay81"
        Me.ElementDisplay81.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay81.TabIndex = 80
        '
        'ElementDisplay80
        '
        Me.ElementDisplay80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay80.Location = New System.Drawing.Point(597, 273)
        Me.ElementDisplay80.Name = "ElementDisplay80"
        Me.ElementDisplay80.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay80.TabIndex = 79
        '
        'ElementDisplay79
        '
        Me.ElementDisplay79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay79.Location = New System.Drawing.Point(543, 273)
        Me.ElementDisplay79.Name = "ElementDisplay79"
        Me.ElementDisplay79.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay79.TabIndex = 78
        '
        'ElementDisplay78
        '
        Me.ElementDisplay78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay78.Location = New System.Drawing.Point(489, 273)
        Me.ElementDisplay78.Name = "ElementDisplay78"
        Me.ElementDisplay78.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay78.TabIndex = 77
        '
        'ElementDisplay77
        '
        Me.ElementDisplay77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay77.Location = New System.Drawing.Point(435, 273)
        Me.ElementDisplay77.Name = "ElementDisplay77"
        Me.ElementDisplay77.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay77.TabIndex = 76
        '
        'ElementDisplay76
        '
        Me.ElementDisplay76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay76.Location = New System.Drawing.Point(381, 273)
        Me.ElementDisplay76.Name = "ElementDisplay76"
        Me.ElementDisplay76.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay76.TabIndex = 75
        '
        'ElementDisplay75
        '
        Me.ElementDisplay75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay75.Location = New System.Drawing.Point(327, 273)
        Me.ElementDisplay75.Name = "ElementDisplay75"
        Me.ElementDisplay75.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay75.TabIndex = 74
        '
        'ElementDisplay74
        '
        Me.ElementDisplay74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay74.Location = New System.Drawing.Point(273, 273)
        Me.ElementDisplay74.Name = "ElementDisplay74"
        Me.ElementDisplay74.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay74.TabIndex = 73
        '
        'ElementDisplay73
        '
        Me.ElementDisplay73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay73.Location = New System.Drawing.Point(219, 273)
        Me.ElementDisplay73.Name = "ElementDisplay73"
        Me.ElementDisplay73.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay73.TabIndex = 72
        '
        'ElementDisplay72
        '
        Me.ElementDisplay72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay72.Location = New System.Drawing.Point(165, 273)
        Me.ElementDisplay72.Name = "ElementDisplay72"
        Me.ElementDisplay72.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay72.TabIndex = 71
        '
        'ElementDisplay71
        '
        Me.ElementDisplay71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay71.Location = New System.Drawing.Point(921, 406)
        Me.ElementDisplay71.Name = "ElementDisplay71"
        Me.ElementDisplay71.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay71.TabIndex = 70
        '
        'ElementDisplay70
        '
        Me.ElementDisplay70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay70.Location = New System.Drawing.Point(867, 406)
        Me.ElementDisplay70.Name = "ElementDisplay70"
        Me.ElementDisplay70.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay70.TabIndex = 69
        '
        'ElementDisplay69
        '
        Me.ElementDisplay69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay69.Location = New System.Drawing.Point(813, 406)
        Me.ElementDisplay69.Name = "ElementDisplay69"
        Me.ElementDisplay69.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay69.TabIndex = 68
        '
        'ElementDisplay68
        '
        Me.ElementDisplay68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay68.Location = New System.Drawing.Point(759, 406)
        Me.ElementDisplay68.Name = "ElementDisplay68"
        Me.ElementDisplay68.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay68.TabIndex = 67
        '
        'ElementDisplay67
        '
        Me.ElementDisplay67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay67.Location = New System.Drawing.Point(705, 406)
        Me.ElementDisplay67.Name = "ElementDisplay67"
        Me.ElementDisplay67.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay67.TabIndex = 66
        '
        'ElementDisplay66
        '
        Me.ElementDisplay66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay66.Location = New System.Drawing.Point(651, 406)
        Me.ElementDisplay66.Name = "ElementDisplay66"
        Me.ElementDisplay66.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay66.TabIndex = 65
        '
        'ElementDisplay65
        '
        Me.ElementDisplay65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay65.Location = New System.Drawing.Point(597, 406)
        Me.ElementDisplay65.Name = "ElementDisplay65"
        Me.ElementDisplay65.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay65.TabIndex = 64
        '
        'ElementDisplay64
        '
        Me.ElementDisplay64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay64.Location = New System.Drawing.Point(543, 406)
        Me.ElementDisplay64.Name = "ElementDisplay64"
        Me.ElementDisplay64.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay64.TabIndex = 63
        '
        'ElementDisplay63
        '
        Me.ElementDisplay63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay63.Location = New System.Drawing.Point(489, 406)
        Me.ElementDisplay63.Name = "ElementDisplay63"
        Me.ElementDisplay63.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay63.TabIndex = 62
        '
        'ElementDisplay62
        '
        Me.ElementDisplay62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay62.Location = New System.Drawing.Point(435, 406)
        Me.ElementDisplay62.Name = "ElementDisplay62"
        Me.ElementDisplay62.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay62.TabIndex = 61
        '
        'ElementDisplay61
        '
        Me.ElementDisplay61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay61.Location = New System.Drawing.Point(381, 406)
        Me.ElementDisplay61.Name = "ElementDisplay61"
        Me.ElementDisplay61.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay61.TabIndex = 60
        '
        'ElementDisplay60
        '
        Me.ElementDisplay60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay60.Location = New System.Drawing.Point(327, 406)
        Me.ElementDisplay60.Name = "ElementDisplay60"
        Me.ElementDisplay60.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay60.TabIndex = 59
        '
        'ElementDisplay59
        '
        Me.ElementDisplay59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay59.Location = New System.Drawing.Point(273, 406)
        Me.ElementDisplay59.Name = "ElementDisplay59"
        Me.ElementDisplay59.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay59.TabIndex = 58
        '
        'ElementDisplay58
        '
        Me.ElementDisplay58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay58.Location = New System.Drawing.Point(219, 406)
        Me.ElementDisplay58.Name = "ElementDisplay58"
        Me.ElementDisplay58.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay58.TabIndex = 57
        '
        'ElementDisplay57
        '
        Me.ElementDisplay57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay57.Location = New System.Drawing.Point(165, 406)
        Me.ElementDisplay57.Name = "ElementDisplay57"
        Me.ElementDisplay57.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay57.TabIndex = 56
        '
        'ElementDisplay56
        '
        Me.ElementDisplay56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay56.Location = New System.Drawing.Point(57, 273)
        Me.ElementDisplay56.Name = "ElementDisplay56"
        Me.ElementDisplay56.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay56.TabIndex = 55
        '
        'ElementDisplay55
        '
        Me.ElementDisplay55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay55.Location = New System.Drawing.Point(3, 273)
        Me.ElementDisplay55.Name = "ElementDisplay55"
        Me.ElementDisplay55.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay55.TabIndex = 54
        '
        'ElementDisplay54
        '
        Me.ElementDisplay54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay54.Location = New System.Drawing.Point(921, 219)
        Me.ElementDisplay54.Name = "ElementDisplay54"
        Me.ElementDisplay54.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay54.TabIndex = 53
        '
        'ElementDisplay53
        '
        Me.ElementDisplay53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay53.Location = New System.Drawing.Point(867, 219)
        Me.ElementDisplay53.Name = "ElementDisplay53"
        Me.ElementDisplay53.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay53.TabIndex = 52
        '
        'ElementDisplay52
        '
        Me.ElementDisplay52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay52.Location = New System.Drawing.Point(813, 219)
        Me.ElementDisplay52.Name = "ElementDisplay52"
        Me.ElementDisplay52.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay52.TabIndex = 51
        '
        'ElementDisplay51
        '
        Me.ElementDisplay51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay51.Location = New System.Drawing.Point(759, 219)
        Me.ElementDisplay51.Name = "ElementDisplay51"
        Me.ElementDisplay51.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay51.TabIndex = 50
        '
        'ElementDisplay50
        '
        Me.ElementDisplay50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay50.Location = New System.Drawing.Point(705, 219)
        Me.ElementDisplay50.Name = "ElementDisplay50"
        Me.ElementDisplay50.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay50.TabIndex = 49
        '
        'ElementDisplay49
        '
        Me.ElementDisplay49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay49.Location = New System.Drawing.Point(651, 219)
        Me.ElementDisplay49.Name = "ElementDisplay49"
        Me.ElementDisplay49.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay49.TabIndex = 48
        '
        'ElementDisplay48
        '
        Me.ElementDisplay48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay48.Location = New System.Drawing.Point(597, 219)
        Me.ElementDisplay48.Name = "ElementDisplay48"
        Me.ElementDisplay48.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay48.TabIndex = 47
        '
        'ElementDisplay47
        '
        Me.ElementDisplay47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay47.Location = New System.Drawing.Point(543, 219)
        Me.ElementDisplay47.Name = "ElementDisplay47"
        Me.ElementDisplay47.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay47.TabIndex = 46
        '
        'ElementDisplay46
        '
        Me.ElementDisplay46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay46.Location = New System.Drawing.Point(489, 219)
        Me.ElementDisplay46.Name = "ElementDisplay46"
        Me.ElementDisplay46.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay46.TabIndex = 45
        '
        'ElementDisplay45
        '
        Me.ElementDisplay45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay45.Location = New System.Drawing.Point(435, 219)
        Me.ElementDisplay45.Name = "ElementDisplay45"
        Me.ElementDisplay45.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay45.TabIndex = 44
        '
        'ElementDisplay44
        '
        Me.ElementDisplay44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay44.Location = New System.Drawing.Point(381, 219)
        Me.ElementDisplay44.Name = "ElementDisplay44"
        Me.ElementDisplay44.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay44.TabIndex = 43
        '
        'ElementDisplay43
        '
        Me.ElementDisplay43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay43.Location = New System.Drawing.Point(327, 219)
        Me.ElementDisplay43.Name = "ElementDisplay43"
        Me.ElementDisplay43.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay43.TabIndex = 42
        '
        'ElementDisplay42
        '
        Me.ElementDisplay42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay42.Location = New System.Drawing.Point(273, 219)
        Me.ElementDisplay42.Name = "ElementDisplay42"
        Me.ElementDisplay42.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay42.TabIndex = 41
        '
        'ElementDisplay41
        '
        Me.ElementDisplay41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay41.Location = New System.Drawing.Point(219, 219)
        Me.ElementDisplay41.Name = "ElementDisplay41"
        Me.ElementDisplay41.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay41.TabIndex = 40
        '
        'ElementDisplay40
        '
        Me.ElementDisplay40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay40.Location = New System.Drawing.Point(165, 219)
        Me.ElementDisplay40.Name = "ElementDisplay40"
        Me.ElementDisplay40.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay40.TabIndex = 39
        '
        'ElementDisplay39
        '
        Me.ElementDisplay39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay39.Location = New System.Drawing.Point(111, 219)
        Me.ElementDisplay39.Name = "ElementDisplay39"
        Me.ElementDisplay39.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay39.TabIndex = 38
        '
        'ElementDisplay38
        '
        Me.ElementDisplay38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay38.Location = New System.Drawing.Point(57, 219)
        Me.ElementDisplay38.Name = "ElementDisplay38"
        Me.ElementDisplay38.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay38.TabIndex = 37
        '
        'ElementDisplay37
        '
        Me.ElementDisplay37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay37.Location = New System.Drawing.Point(3, 219)
        Me.ElementDisplay37.Name = "ElementDisplay37"
        Me.ElementDisplay37.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay37.TabIndex = 36
        '
        'ElementDisplay36
        '
        Me.ElementDisplay36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay36.Location = New System.Drawing.Point(921, 165)
        Me.ElementDisplay36.Name = "ElementDisplay36"
        Me.ElementDisplay36.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay36.TabIndex = 35
        '
        'ElementDisplay35
        '
        Me.ElementDisplay35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay35.Location = New System.Drawing.Point(867, 165)
        Me.ElementDisplay35.Name = "ElementDisplay35"
        Me.ElementDisplay35.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay35.TabIndex = 34
        '
        'ElementDisplay34
        '
        Me.ElementDisplay34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay34.Location = New System.Drawing.Point(813, 165)
        Me.ElementDisplay34.Name = "ElementDisplay34"
        Me.ElementDisplay34.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay34.TabIndex = 33
        '
        'ElementDisplay33
        '
        Me.ElementDisplay33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay33.Location = New System.Drawing.Point(759, 165)
        Me.ElementDisplay33.Name = "ElementDisplay33"
        Me.ElementDisplay33.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay33.TabIndex = 32
        '
        'ElementDisplay32
        '
        Me.ElementDisplay32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay32.Location = New System.Drawing.Point(705, 165)
        Me.ElementDisplay32.Name = "ElementDisplay32"
        Me.ElementDisplay32.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay32.TabIndex = 31
        '
        'ElementDisplay31
        '
        Me.ElementDisplay31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay31.Location = New System.Drawing.Point(651, 165)
        Me.ElementDisplay31.Name = "ElementDisplay31"
        Me.ElementDisplay31.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay31.TabIndex = 30
        '
        'ElementDisplay30
        '
        Me.ElementDisplay30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay30.Location = New System.Drawing.Point(597, 165)
        Me.ElementDisplay30.Name = "ElementDisplay30"
        Me.ElementDisplay30.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay30.TabIndex = 29
        '
        'ElementDisplay29
        '
        Me.ElementDisplay29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay29.Location = New System.Drawing.Point(543, 165)
        Me.ElementDisplay29.Name = "ElementDisplay29"
        Me.ElementDisplay29.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay29.TabIndex = 28
        '
        'ElementDisplay28
        '
        Me.ElementDisplay28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay28.Location = New System.Drawing.Point(489, 165)
        Me.ElementDisplay28.Name = "ElementDisplay28"
        Me.ElementDisplay28.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay28.TabIndex = 27
        '
        'ElementDisplay27
        '
        Me.ElementDisplay27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay27.Location = New System.Drawing.Point(435, 165)
        Me.ElementDisplay27.Name = "ElementDisplay27"
        Me.ElementDisplay27.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay27.TabIndex = 26
        '
        'ElementDisplay26
        '
        Me.ElementDisplay26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay26.Location = New System.Drawing.Point(381, 165)
        Me.ElementDisplay26.Name = "ElementDisplay26"
        Me.ElementDisplay26.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay26.TabIndex = 25
        '
        'ElementDisplay25
        '
        Me.ElementDisplay25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay25.Location = New System.Drawing.Point(327, 165)
        Me.ElementDisplay25.Name = "ElementDisplay25"
        Me.ElementDisplay25.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay25.TabIndex = 24
        '
        'ElementDisplay24
        '
        Me.ElementDisplay24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay24.Location = New System.Drawing.Point(273, 165)
        Me.ElementDisplay24.Name = "ElementDisplay24"
        Me.ElementDisplay24.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay24.TabIndex = 23
        '
        'ElementDisplay23
        '
        Me.ElementDisplay23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay23.Location = New System.Drawing.Point(219, 165)
        Me.ElementDisplay23.Name = "ElementDisplay23"
        Me.ElementDisplay23.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay23.TabIndex = 22
        '
        'ElementDisplay22
        '
        Me.ElementDisplay22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay22.Location = New System.Drawing.Point(165, 165)
        Me.ElementDisplay22.Name = "ElementDisplay22"
        Me.ElementDisplay22.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay22.TabIndex = 21
        '
        'ElementDisplay21
        '
        Me.ElementDisplay21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay21.Location = New System.Drawing.Point(111, 165)
        Me.ElementDisplay21.Name = "ElementDisplay21"
        Me.ElementDisplay21.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay21.TabIndex = 20
        '
        'ElementDisplay20
        '
        Me.ElementDisplay20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay20.Location = New System.Drawing.Point(57, 165)
        Me.ElementDisplay20.Name = "ElementDisplay20"
        Me.ElementDisplay20.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay20.TabIndex = 19
        '
        'ElementDisplay19
        '
        Me.ElementDisplay19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay19.Location = New System.Drawing.Point(3, 165)
        Me.ElementDisplay19.Name = "ElementDisplay19"
        Me.ElementDisplay19.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay19.TabIndex = 18
        '
        'ElementDisplay18
        '
        Me.ElementDisplay18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay18.Location = New System.Drawing.Point(921, 111)
        Me.ElementDisplay18.Name = "ElementDisplay18"
        Me.ElementDisplay18.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay18.TabIndex = 17
        '
        'ElementDisplay17
        '
        Me.ElementDisplay17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay17.Location = New System.Drawing.Point(867, 111)
        Me.ElementDisplay17.Name = "ElementDisplay17"
        Me.ElementDisplay17.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay17.TabIndex = 16
        '
        'ElementDisplay16
        '
        Me.ElementDisplay16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay16.Location = New System.Drawing.Point(813, 111)
        Me.ElementDisplay16.Name = "ElementDisplay16"
        Me.ElementDisplay16.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay16.TabIndex = 15
        '
        'ElementDisplay15
        '
        Me.ElementDisplay15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay15.Location = New System.Drawing.Point(759, 111)
        Me.ElementDisplay15.Name = "ElementDisplay15"
        Me.ElementDisplay15.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay15.TabIndex = 14
        '
        'ElementDisplay14
        '
        Me.ElementDisplay14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay14.Location = New System.Drawing.Point(705, 111)
        Me.ElementDisplay14.Name = "ElementDisplay14"
        Me.ElementDisplay14.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay14.TabIndex = 13
        '
        'ElementDisplay13
        '
        Me.ElementDisplay13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay13.Location = New System.Drawing.Point(651, 111)
        Me.ElementDisplay13.Name = "ElementDisplay13"
        Me.ElementDisplay13.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay13.TabIndex = 12
        '
        'ElementDisplay12
        '
        Me.ElementDisplay12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay12.Location = New System.Drawing.Point(57, 111)
        Me.ElementDisplay12.Name = "ElementDisplay12"
        Me.ElementDisplay12.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay12.TabIndex = 11
        '
        'ElementDisplay11
        '
        Me.ElementDisplay11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay11.Location = New System.Drawing.Point(3, 111)
        Me.ElementDisplay11.Name = "ElementDisplay11"
        Me.ElementDisplay11.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay11.TabIndex = 10
        '
        'ElementDisplay10
        '
        Me.ElementDisplay10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay10.Location = New System.Drawing.Point(921, 57)
        Me.ElementDisplay10.Name = "ElementDisplay10"
        Me.ElementDisplay10.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay10.TabIndex = 9
        '
        'ElementDisplay9
        '
        Me.ElementDisplay9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay9.Location = New System.Drawing.Point(867, 57)
        Me.ElementDisplay9.Name = "ElementDisplay9"
        Me.ElementDisplay9.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay9.TabIndex = 8
        '
        'ElementDisplay8
        '
        Me.ElementDisplay8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay8.Location = New System.Drawing.Point(813, 57)
        Me.ElementDisplay8.Name = "ElementDisplay8"
        Me.ElementDisplay8.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay8.TabIndex = 7
        '
        'ElementDisplay7
        '
        Me.ElementDisplay7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay7.Location = New System.Drawing.Point(759, 57)
        Me.ElementDisplay7.Name = "ElementDisplay7"
        Me.ElementDisplay7.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay7.TabIndex = 6
        '
        'ElementDisplay6
        '
        Me.ElementDisplay6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay6.Location = New System.Drawing.Point(705, 57)
        Me.ElementDisplay6.Name = "ElementDisplay6"
        Me.ElementDisplay6.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay6.TabIndex = 5
        '
        'ElementDisplay5
        '
        Me.ElementDisplay5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay5.Location = New System.Drawing.Point(651, 57)
        Me.ElementDisplay5.Name = "ElementDisplay5"
        Me.ElementDisplay5.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay5.TabIndex = 4
        '
        'ElementDisplay4
        '
        Me.ElementDisplay4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay4.Location = New System.Drawing.Point(57, 57)
        Me.ElementDisplay4.Name = "ElementDisplay4"
        Me.ElementDisplay4.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay4.TabIndex = 3
        '
        'ElementDisplay3
        '
        Me.ElementDisplay3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay3.Location = New System.Drawing.Point(3, 57)
        Me.ElementDisplay3.Name = "ElementDisplay3"
        Me.ElementDisplay3.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay3.TabIndex = 2
        '
        'ElementDisplay2
        '
        Me.ElementDisplay2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay2.Location = New System.Drawing.Point(921, 3)
        Me.ElementDisplay2.Name = "ElementDisplay2"
        Me.ElementDisplay2.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay2.TabIndex = 1
        '
        'ElementDisplay1
        '
        Me.ElementDisplay1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElementDisplay1.Location = New System.Drawing.Point(3, 3)
        Me.ElementDisplay1.Name = "ElementDisplay1"
        Me.ElementDisplay1.Size = New System.Drawing.Size(48, 48)
        Me.ElementDisplay1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gray
        Me.PictureBox1.Location = New System.Drawing.Point(144, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox1.TabIndex = 120
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Aqua
        Me.PictureBox2.Location = New System.Drawing.Point(202, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox2.TabIndex = 121
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Red
        Me.PictureBox3.Location = New System.Drawing.Point(260, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox3.TabIndex = 122
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Gray
        Me.PictureBox4.Location = New System.Drawing.Point(318, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox4.TabIndex = 123
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Gray
        Me.PictureBox5.Location = New System.Drawing.Point(376, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox5.TabIndex = 124
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Gray
        Me.PictureBox6.Location = New System.Drawing.Point(434, 3)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox6.TabIndex = 125
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Gray
        Me.PictureBox7.Location = New System.Drawing.Point(492, 3)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox7.TabIndex = 126
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Gray
        Me.PictureBox8.Location = New System.Drawing.Point(550, 3)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox8.TabIndex = 127
        Me.PictureBox8.TabStop = False
        '
        'PeriodicTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ElementDisplay118)
        Me.Controls.Add(Me.ElementDisplay117)
        Me.Controls.Add(Me.ElementDisplay116)
        Me.Controls.Add(Me.ElementDisplay115)
        Me.Controls.Add(Me.ElementDisplay114)
        Me.Controls.Add(Me.ElementDisplay113)
        Me.Controls.Add(Me.ElementDisplay112)
        Me.Controls.Add(Me.ElementDisplay111)
        Me.Controls.Add(Me.ElementDisplay110)
        Me.Controls.Add(Me.ElementDisplay109)
        Me.Controls.Add(Me.ElementDisplay108)
        Me.Controls.Add(Me.ElementDisplay107)
        Me.Controls.Add(Me.ElementDisplay106)
        Me.Controls.Add(Me.ElementDisplay105)
        Me.Controls.Add(Me.ElementDisplay104)
        Me.Controls.Add(Me.ElementDisplay103)
        Me.Controls.Add(Me.ElementDisplay102)
        Me.Controls.Add(Me.ElementDisplay101)
        Me.Controls.Add(Me.ElementDisplay100)
        Me.Controls.Add(Me.ElementDisplay99)
        Me.Controls.Add(Me.ElementDisplay98)
        Me.Controls.Add(Me.ElementDisplay97)
        Me.Controls.Add(Me.ElementDisplay96)
        Me.Controls.Add(Me.ElementDisplay95)
        Me.Controls.Add(Me.ElementDisplay94)
        Me.Controls.Add(Me.ElementDisplay93)
        Me.Controls.Add(Me.ElementDisplay92)
        Me.Controls.Add(Me.ElementDisplay91)
        Me.Controls.Add(Me.ElementDisplay90)
        Me.Controls.Add(Me.ElementDisplay89)
        Me.Controls.Add(Me.ElementDisplay88)
        Me.Controls.Add(Me.ElementDisplay87)
        Me.Controls.Add(Me.ElementDisplay86)
        Me.Controls.Add(Me.ElementDisplay85)
        Me.Controls.Add(Me.ElementDisplay84)
        Me.Controls.Add(Me.ElementDisplay83)
        Me.Controls.Add(Me.ElementDisplay82)
        Me.Controls.Add(Me.ElementDisplay81)
        Me.Controls.Add(Me.ElementDisplay80)
        Me.Controls.Add(Me.ElementDisplay79)
        Me.Controls.Add(Me.ElementDisplay78)
        Me.Controls.Add(Me.ElementDisplay77)
        Me.Controls.Add(Me.ElementDisplay76)
        Me.Controls.Add(Me.ElementDisplay75)
        Me.Controls.Add(Me.ElementDisplay74)
        Me.Controls.Add(Me.ElementDisplay73)
        Me.Controls.Add(Me.ElementDisplay72)
        Me.Controls.Add(Me.ElementDisplay71)
        Me.Controls.Add(Me.ElementDisplay70)
        Me.Controls.Add(Me.ElementDisplay69)
        Me.Controls.Add(Me.ElementDisplay68)
        Me.Controls.Add(Me.ElementDisplay67)
        Me.Controls.Add(Me.ElementDisplay66)
        Me.Controls.Add(Me.ElementDisplay65)
        Me.Controls.Add(Me.ElementDisplay64)
        Me.Controls.Add(Me.ElementDisplay63)
        Me.Controls.Add(Me.ElementDisplay62)
        Me.Controls.Add(Me.ElementDisplay61)
        Me.Controls.Add(Me.ElementDisplay60)
        Me.Controls.Add(Me.ElementDisplay59)
        Me.Controls.Add(Me.ElementDisplay58)
        Me.Controls.Add(Me.ElementDisplay57)
        Me.Controls.Add(Me.ElementDisplay56)
        Me.Controls.Add(Me.ElementDisplay55)
        Me.Controls.Add(Me.ElementDisplay54)
        Me.Controls.Add(Me.ElementDisplay53)
        Me.Controls.Add(Me.ElementDisplay52)
        Me.Controls.Add(Me.ElementDisplay51)
        Me.Controls.Add(Me.ElementDisplay50)
        Me.Controls.Add(Me.ElementDisplay49)
        Me.Controls.Add(Me.ElementDisplay48)
        Me.Controls.Add(Me.ElementDisplay47)
        Me.Controls.Add(Me.ElementDisplay46)
        Me.Controls.Add(Me.ElementDisplay45)
        Me.Controls.Add(Me.ElementDisplay44)
        Me.Controls.Add(Me.ElementDisplay43)
        Me.Controls.Add(Me.ElementDisplay42)
        Me.Controls.Add(Me.ElementDisplay41)
        Me.Controls.Add(Me.ElementDisplay40)
        Me.Controls.Add(Me.ElementDisplay39)
        Me.Controls.Add(Me.ElementDisplay38)
        Me.Controls.Add(Me.ElementDisplay37)
        Me.Controls.Add(Me.ElementDisplay36)
        Me.Controls.Add(Me.ElementDisplay35)
        Me.Controls.Add(Me.ElementDisplay34)
        Me.Controls.Add(Me.ElementDisplay33)
        Me.Controls.Add(Me.ElementDisplay32)
        Me.Controls.Add(Me.ElementDisplay31)
        Me.Controls.Add(Me.ElementDisplay30)
        Me.Controls.Add(Me.ElementDisplay29)
        Me.Controls.Add(Me.ElementDisplay28)
        Me.Controls.Add(Me.ElementDisplay27)
        Me.Controls.Add(Me.ElementDisplay26)
        Me.Controls.Add(Me.ElementDisplay25)
        Me.Controls.Add(Me.ElementDisplay24)
        Me.Controls.Add(Me.ElementDisplay23)
        Me.Controls.Add(Me.ElementDisplay22)
        Me.Controls.Add(Me.ElementDisplay21)
        Me.Controls.Add(Me.ElementDisplay20)
        Me.Controls.Add(Me.ElementDisplay19)
        Me.Controls.Add(Me.ElementDisplay18)
        Me.Controls.Add(Me.ElementDisplay17)
        Me.Controls.Add(Me.ElementDisplay16)
        Me.Controls.Add(Me.ElementDisplay15)
        Me.Controls.Add(Me.ElementDisplay14)
        Me.Controls.Add(Me.ElementDisplay13)
        Me.Controls.Add(Me.ElementDisplay12)
        Me.Controls.Add(Me.ElementDisplay11)
        Me.Controls.Add(Me.ElementDisplay10)
        Me.Controls.Add(Me.ElementDisplay9)
        Me.Controls.Add(Me.ElementDisplay8)
        Me.Controls.Add(Me.ElementDisplay7)
        Me.Controls.Add(Me.ElementDisplay6)
        Me.Controls.Add(Me.ElementDisplay5)
        Me.Controls.Add(Me.ElementDisplay4)
        Me.Controls.Add(Me.ElementDisplay3)
        Me.Controls.Add(Me.ElementDisplay2)
        Me.Controls.Add(Me.ElementDisplay1)
        Me.Name = "PeriodicTable"
        Me.Size = New System.Drawing.Size(974, 513)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
