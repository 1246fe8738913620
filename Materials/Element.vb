Namespace Materials
''' <summary>
''' One chemical element, as Periodic_Table reads it from Elements.csv (the file names the units).
''' An unknown value is Nothing, which the element grid shows as "-". The melting and boiling
''' points are Object, a Double or Nothing, because a tile puts them into a label's Text, where a
''' Nothing Double? would throw.
''' </summary>
Public Class Element
    Public Atomic_Number As Integer
    Public Name As String
    Public Symbol As String
    Public Atomic_Mass As Double
    Public Density As Double?
    Public Melting_Point As Object
    Public Boiling_Point As Object
    Public Group As Integer?
    Public Period As Integer
    Public Series As String
    Public Block As String
    Public Phase As String
    Public Electronegativity As Double?
    Public Ionization_Energies As Double?
    Public Atomic_Radius As Double?
    Public Van_Der_Waals_Radius As Double?
    Public Covalent_Radius As Double?
    Public Valence As Integer
End Class
End Namespace
