Namespace Materials
Partial Class PeriodicTable
    Friend WithEvents ElementDisplay1 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay2 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay3 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay4 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay5 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay6 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay7 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay8 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay9 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay10 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay11 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay12 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay13 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay14 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay15 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay16 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay17 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay18 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay19 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay20 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay21 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay22 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay23 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay24 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay25 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay26 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay27 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay28 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay29 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay30 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay31 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay32 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay33 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay34 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay35 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay36 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay37 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay38 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay39 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay40 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay41 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay42 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay43 As Global.Materials.ElementDisplay
End Class
End Namespace
