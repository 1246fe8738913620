Imports Materials_DLL_Test_App

' The test program's two screens.
Public Class TestAppTests

    <Fact>
    Public Sub ElementListShowsEveryElementUnderItsHeaders()
        ' Show raises Load, which fills the grid.
        Using List As New ElementList
            List.Show()
            Dim Grid = CType(List.Controls("DataGridView1"), DataGridView)
            ' The placeholder row for adding new entries is excluded from the count.
            Assert.Equal(118, Grid.Rows.Cast(Of DataGridViewRow)().Count(Function(Row) Not Row.IsNewRow))
            ' Row 34 holds element 35; values are compared as strings, so a cell's numeric type
            ' need not match Integer or Double.
            Dim Bromine = Grid.Rows(34).Cells
            Dim Expected As New Dictionary(Of String, Object) From {
                {"Atomic_No", 35}, {"Element_Name", "Bromine"}, {"Element_Symbol", "Br"}, {"Atomic_Mass", 79.904},
                {"Density", 3.122}, {"Melting_Point", -7.2}, {"Boiling_Point", 58.7}, {"Group", 17}, {"Period", 4},
                {"Classification", "Halogen"}, {"Block", "p"}, {"State_at_STP", "Liquid"}, {"Electronegativity", 2.96},
                {"First_Ionization_Energy", 11.8138}, {"Atomic_Radii", 1.15}, {"Van_der_Waals_Radii", 1.9},
                {"Covalent_Radii", 1.14}, {"Valence_Electrons", 7}}
            For Each Column In Expected
                Assert.Equal(Column.Value.ToString(), Bromine(Column.Key).Value.ToString())
            Next
            ' An unknown value reaches the grid as Nothing, which the column shows as its NullValue "-"
            ' (.NET does; Mono's grid leaves the cell blank).
            For Each Unknown In {"Density", "State_at_STP"}
                ' Row 117 is element 118, whose density and state are unknown.
                Assert.Null(Grid.Rows(117).Cells(Unknown).Value)
                Assert.Equal("-", Grid.Columns(Unknown).DefaultCellStyle.NullValue)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PeroidicTableControlWritesEachClick()
        ' Console output is redirected into a StringWriter and restored in Finally, so other tests
        ' write to the real console even if this one fails.
        Dim Before = Console.Out, Written As New IO.StringWriter
        Console.SetOut(Written)
        Try
            Using Screen As New PeroidicTableControl
                Screen.Show()
                DisplayTests.ClickTile(Screen.Controls("PeriodicTable1"), 26)
            End Using
        Finally
            Console.SetOut(Before)
        End Try
        ' Trim removes surrounding whitespace, such as a line ending, from the captured text.
        Assert.Equal("Event 26", Written.ToString().Trim())
    End Sub
End Class
