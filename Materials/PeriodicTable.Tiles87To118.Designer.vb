Namespace Materials
Partial Class PeriodicTable
    Friend WithEvents ElementDisplay87 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay88 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay89 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay90 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay91 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay92 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay93 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay94 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay95 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay96 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay97 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay98 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay99 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay100 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay101 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay102 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay103 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay104 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay105 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay106 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay107 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay108 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay109 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay110 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay111 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay112 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay113 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay114 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay115 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay116 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay117 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay118 As Global.Materials.ElementDisplay
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
End Class
End Namespace
