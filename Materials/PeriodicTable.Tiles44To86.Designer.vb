Namespace Materials
Partial Class PeriodicTable
    Friend WithEvents ElementDisplay44 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay45 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay46 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay47 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay48 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay49 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay50 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay51 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay52 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay53 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay54 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay55 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay56 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay57 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay58 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay59 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay60 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay61 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay62 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay63 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay64 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay65 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay66 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay67 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay68 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay69 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay70 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay71 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay72 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay73 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay74 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay75 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay76 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay77 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay78 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay79 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay80 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay81 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay82 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay83 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay84 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay85 As Global.Materials.ElementDisplay
    Friend WithEvents ElementDisplay86 As Global.Materials.ElementDisplay
End Class
End Namespace
