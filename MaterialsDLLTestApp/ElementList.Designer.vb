<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ElementList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Atomic_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Element_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Element_Symbol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Atomic_Mass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Density = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Melting_Point = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Boiling_Point = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Group = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Period = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Classification = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Block = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.State_at_STP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Electronegativity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.First_Ionization_Energy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Atomic_Radii = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Van_der_Waals_Radii = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Covalent_Radii = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Valence_Electrons = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Atomic_No, Me.Element_Name, Me.Element_Symbol, Me.Atomic_Mass, Me.Density, Me.Melting_Point, Me.Boiling_Point, Me.Group, Me.Period, Me.Classification, Me.Block, Me.State_at_STP, Me.Electronegativity, Me.First_Ionization_Energy, Me.Atomic_Radii, Me.Van_der_Waals_Radii, Me.Covalent_Radii, Me.Valence_Electrons})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1174, 621)
        Me.DataGridView1.TabIndex = 0
        '
        'Atomic_No
        '
        Me.Atomic_No.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Atomic_No.DefaultCellStyle = DataGridViewCellStyle13
        Me.Atomic_No.HeaderText = "No."
        Me.Atomic_No.Name = "Atomic_No"
        Me.Atomic_No.ReadOnly = True
        '
        'Element_Name
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Element_Name.DefaultCellStyle = DataGridViewCellStyle14
        Me.Element_Name.HeaderText = "Name"
        Me.Element_Name.Name = "Element_Name"
        Me.Element_Name.ReadOnly = True
        Me.Element_Name.Width = 80
        '
        'Element_Symbol
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Element_Symbol.DefaultCellStyle = DataGridViewCellStyle15
        Me.Element_Symbol.HeaderText = "Symbol"
        Me.Element_Symbol.Name = "Element_Symbol"
        Me.Element_Symbol.ReadOnly = True
        Me.Element_Symbol.Width = 45
        '
        'Atomic_Mass
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N5"
        DataGridViewCellStyle16.NullValue = "-"
        Me.Atomic_Mass.DefaultCellStyle = DataGridViewCellStyle16
        Me.Atomic_Mass.HeaderText = "Atomic Mass"
        Me.Atomic_Mass.Name = "Atomic_Mass"
        Me.Atomic_Mass.ReadOnly = True
        Me.Atomic_Mass.Width = 60
        '
        'Density
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N3"
        DataGridViewCellStyle17.NullValue = "-"
        Me.Density.DefaultCellStyle = DataGridViewCellStyle17
        Me.Density.HeaderText = "Density"
        Me.Density.Name = "Density"
        Me.Density.ReadOnly = True
        Me.Density.Width = 50
        '
        'Melting_Point
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N1"
        DataGridViewCellStyle18.NullValue = "-"
        Me.Melting_Point.DefaultCellStyle = DataGridViewCellStyle18
        Me.Melting_Point.HeaderText = "Melting Point"
        Me.Melting_Point.Name = "Melting_Point"
        Me.Melting_Point.ReadOnly = True
        Me.Melting_Point.Width = 50
        '
        'Boiling_Point
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N1"
        DataGridViewCellStyle19.NullValue = "-"
        Me.Boiling_Point.DefaultCellStyle = DataGridViewCellStyle19
        Me.Boiling_Point.HeaderText = "Boiling Point"
        Me.Boiling_Point.Name = "Boiling_Point"
        Me.Boiling_Point.ReadOnly = True
        Me.Boiling_Point.Width = 50
        '
        'Group
        '
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Group.DefaultCellStyle = DataGridViewCellStyle20
        Me.Group.HeaderText = "Group"
        Me.Group.Name = "Group"
        Me.Group.ReadOnly = True
        Me.Group.Width = 50
        '
        'Period
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Period.DefaultCellStyle = DataGridViewCellStyle2
        Me.Period.HeaderText = "Period"
        Me.Period.Name = "Period"
        Me.Period.ReadOnly = True
        Me.Period.Width = 50
        '
        'Classification
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.NullValue = "-"
        Me.Classification.DefaultCellStyle = DataGridViewCellStyle3
        Me.Classification.HeaderText = "Classification"
        Me.Classification.Name = "Classification"
        Me.Classification.ReadOnly = True
        Me.Classification.Width = 115
        '
        'Block
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Block.DefaultCellStyle = DataGridViewCellStyle4
        Me.Block.HeaderText = "Block"
        Me.Block.Name = "Block"
        Me.Block.ReadOnly = True
        Me.Block.Width = 50
        '
        'State_at_STP
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.NullValue = "-"
        Me.State_at_STP.DefaultCellStyle = DataGridViewCellStyle5
        Me.State_at_STP.HeaderText = "State at STP"
        Me.State_at_STP.Name = "State_at_STP"
        Me.State_at_STP.ReadOnly = True
        Me.State_at_STP.Width = 55
        '
        'Electronegativity
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N4"
        DataGridViewCellStyle6.NullValue = "-"
        Me.Electronegativity.DefaultCellStyle = DataGridViewCellStyle6
        Me.Electronegativity.HeaderText = "Electronegativity"
        Me.Electronegativity.Name = "Electronegativity"
        Me.Electronegativity.ReadOnly = True
        '
        'First_Ionization_Energy
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N6"
        DataGridViewCellStyle7.NullValue = "-"
        Me.First_Ionization_Energy.DefaultCellStyle = DataGridViewCellStyle7
        Me.First_Ionization_Energy.HeaderText = "First Ionization Energy"
        Me.First_Ionization_Energy.Name = "First_Ionization_Energy"
        Me.First_Ionization_Energy.ReadOnly = True
        Me.First_Ionization_Energy.Width = 70
        '
        'Atomic_Radii
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = "-"
        Me.Atomic_Radii.DefaultCellStyle = DataGridViewCellStyle8
        Me.Atomic_Radii.HeaderText = "Atomic Radii"
        Me.Atomic_Radii.Name = "Atomic_Radii"
        Me.Atomic_Radii.ReadOnly = True
        Me.Atomic_Radii.Width = 60
        '
        'Van_der_Waals_Radii
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = "-"
        Me.Van_der_Waals_Radii.DefaultCellStyle = DataGridViewCellStyle9
        Me.Van_der_Waals_Radii.HeaderText = "Van der Waals Radii"
        Me.Van_der_Waals_Radii.Name = "Van_der_Waals_Radii"
        Me.Van_der_Waals_Radii.ReadOnly = True
        Me.Van_der_Waals_Radii.Width = 60
        '
        'Covalent_Radii
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = "-"
        Me.Covalent_Radii.DefaultCellStyle = DataGridViewCellStyle10
        Me.Covalent_Radii.HeaderText = "Covalent Radii"
        Me.Covalent_Radii.Name = "Covalent_Radii"
        Me.Covalent_Radii.ReadOnly = True
        Me.Covalent_Radii.Width = 60
        '
        'Valence_Electrons
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = "-"
        Me.Valence_Electrons.DefaultCellStyle = DataGridViewCellStyle11
        Me.Valence_Electrons.HeaderText = "Valence Electrons"
        Me.Valence_Electrons.Name = "Valence_Electrons"
        Me.Valence_Electrons.ReadOnly = True
        Me.Valence_Electrons.Width = 60
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1174, 621)
        Me.Controls.Add(Me.DataGridView1)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Element Data"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Atomic_No As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Element_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Element_Symbol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Atomic_Mass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Density As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Melting_Point As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Boiling_Point As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Group As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Period As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Classification As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Block As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents State_at_STP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Electronegativity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents First_Ionization_Energy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Atomic_Radii As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Van_der_Waals_Radii As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Covalent_Radii As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Valence_Electrons As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
