''' <summary>
''' Hosts PeriodicTable1 and writes the atomic number from each of its Clicked events to the
''' console.
''' </summary>
Public Class PeroidicTableControl

    Private Sub PeroidicTableControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PeriodicTable1_Clicked(Atomic_Number As Integer) Handles PeriodicTable1.Clicked
        System.Console.WriteLine("Event " & Atomic_Number)
    End Sub
End Class
