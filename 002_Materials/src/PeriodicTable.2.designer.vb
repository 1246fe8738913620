Namespace Materials
Partial Class PeriodicTable
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ElementDisplay1 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay2 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay3 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay4 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay5 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay6 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay7 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay8 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay9 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay10 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay11 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay12 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay13 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay14 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay15 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay16 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay17 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay18 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay19 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay20 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay21 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay22 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay23 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay24 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay25 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay26 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay27 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay28 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay29 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay30 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay31 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay32 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay33 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay34 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay35 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay36 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay37 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay38 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay39 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay40 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay41 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay42 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay43 As Materials.ElementDisplay
End Class
End Namespace
