Imports Materials


Public Class ElementList

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Run the program in maximized mode on laptop screen 
        If Screen.PrimaryScreen.WorkingArea.Width < 1190 Then WindowState = FormWindowState.Maximized

        ' Set an array of all elements and store in DataGridView
        For Each Elem As Element In Periodic_Table.Elements
            ' Rows.Add fills cells by position, so this argument order must match the designer's
            ' column order. A reordered argument or column would put values under the wrong
            ' header.
            DataGridView1.Rows.Add(Elem.Atomic_Number, Elem.Name, Elem.Symbol, Elem.Atomic_Mass, Elem.Density, Elem.Melting_Point, Elem.Boiling_Point, Elem.Group, Elem.Period, Elem.Series, Elem.Block, Elem.Phase, Elem.Electronegativity, Elem.Ionization_Energies, Elem.Atomic_Radius, Elem.Van_Der_Waals_Radius, Elem.Covalent_Radius, Elem.Valence)
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
End Class
