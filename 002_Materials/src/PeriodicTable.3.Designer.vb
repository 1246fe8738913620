Namespace Materials
Partial Class PeriodicTable
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ElementDisplay44 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay45 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay46 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay47 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay48 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay49 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay50 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay51 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay52 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay53 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay54 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay55 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay56 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay57 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay58 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay59 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay60 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay61 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay62 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay63 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay64 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay65 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay66 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay67 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay68 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay69 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay70 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay71 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay72 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay73 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay74 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay75 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay76 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay77 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay78 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay79 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay80 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay81 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay82 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay83 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay84 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay85 As Materials.ElementDisplay
    Friend WithEvents ElementDisplay86 As Materials.ElementDisplay
End Class
End Namespace
