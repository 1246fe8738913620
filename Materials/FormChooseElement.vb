' Shows a periodic table, and a click stores the matching element in ElementChoice and closes the
' form, so ChooseElement can return that element.
Namespace Materials
Public Class FormChooseElement

    Private Sub PeriodicTable1_Clicked(Atomic_Number As Integer) Handles PeriodicTable1.Clicked
        ' Atomic numbers start at 1 and the list starts at 0, so atomic number 1 maps to index 0.
        ElementChoice = Periodic_Table.Elements(Atomic_Number - 1)
        Me.Close()
    End Sub

    Private Sub PeriodicTable1_Load(sender As Object, e As EventArgs) Handles PeriodicTable1.Load

    End Sub
End Class
End Namespace
