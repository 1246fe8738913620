Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The tiles, the PeriodicTable control and the chooser, as the library's users meet them.
Public Class DisplayTests

    ''' <summary>Clicks the centre label of tile N, as a user's click on it would.</summary>
    Public Shared Sub ClickTile(ByVal Table As Control, ByVal N As Integer)
        ' The lookup goes by control name, so tile N must be named "ElementDisplay" followed by N
        ' and hold a child named "CenterText"; a missing name gives Nothing here and the next line
        ' then throws.
        Dim Label = Table.Controls("ElementDisplay" & N).Controls("CenterText")
        ' OnClick is Protected on Control, so it is reached through reflection with NonPublic and
        ' Instance flags; this raises the label's Click event as a real click would, with no mouse
        ' input.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Label, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Builds a lone tile outside any table; Type picks the view, and the tests below use 0 to 3
    ''' and check the colour and texts each view gives.
    ''' </summary>
    Private Shared Function Shown(ByVal Data As Element, ByVal Type As Integer) As ElementDisplay
        Dim Tile As New ElementDisplay With {.Data = Data}
        Tile.ShowDisplay(Type)
        Return Tile
    End Function

    <Fact>
    Public Sub ControlShowsEachElementAndRaisesItsNumber()
        ' Using disposes the host form, and with it the table it holds, even when an assert fails.
        Using Host As New Form
            Dim Table As New PeriodicTable
            Host.Controls.Add(Table)
            Host.Show()
            Dim Clicked As New List(Of Integer)
            ' The handler receives the element number, and the list keeps them in arrival order.
            AddHandler Table.Clicked, Sub(N) Clicked.Add(N)
            ' In the default view TopText shows the atomic number and CenterText the symbol from
            ' the shared element list.
            For N = 1 To 118
                Dim Tile = CType(Table.Controls("ElementDisplay" & N), ElementDisplay)
                Assert.Equal(CStr(N), Tile.Controls("TopText").Text)
                Assert.Equal(Periodic_Table.Elements(N - 1).Symbol, Tile.Controls("CenterText").Text)
                ClickTile(Table, N)
            Next
            ' Enumerable.Range(1, 118) is compared item by item, so each tile must raise exactly
            ' one event carrying its own number.
            Assert.Equal(Enumerable.Range(1, 118), Clicked)

            ' Index 1 of the table's combo box switches the tiles to the boiling point view: iron
            ' then shows 2862 at the top, its melting point 1534.85 at the bottom, and a pink back
            ' colour.
            CType(Table.Controls("ComboBox1"), ComboBox).SelectedIndex = 1
            Dim Iron = Table.Controls("ElementDisplay26")
            Assert.Equal({"2862", "1534.85"}, {Iron.Controls("TopText").Text, Iron.Controls("BottomText").Text})
            ' ToArgb compares only the colour values, since Color equality also compares names and
            ' a named colour never equals one built by FromArgb.
            Assert.Equal(Color.FromArgb(255, 150, 150).ToArgb(), Iron.BackColor.ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub SeriesOutsideTheListIsRed()
        ' Here Color.Red is compared directly, so the tile must set the named colour itself for
        ' any series not in its list.
        Assert.Equal(Color.Red, Shown(New Element With {.Series = "Metal"}, 0).BackColor)
    End Sub

    ''' <summary>
    ''' The cases sit on both sides of band edges: -300.0 is blue but -300.5 red, 100.0 and 100.5
    ''' get different shades, and above 4000 is red again.
    ''' </summary>
    <Theory>
    <InlineData(-300.5, 255, 0, 0)>
    <InlineData(-300.0, 0, 0, 255)>
    <InlineData(0.0, 255, 255, 255)>
    <InlineData(100.0, 255, 250, 250)>
    <InlineData(100.5, 255, 225, 225)>
    <InlineData(4000.5, 255, 0, 0)>
    Public Sub BoilingPointBands(ByVal Boiling As Double, ByVal R As Integer, ByVal G As Integer, ByVal B As Integer)
        Assert.Equal(Color.FromArgb(R, G, B).ToArgb(), Shown(New Element With {.Boiling_Point = Boiling}, 1).BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub UnknownBoilingPointShowsWhatIsKnown()
        ' Boiling_Point is left as Nothing, so TopText stays empty while the known melting point
        ' still reaches BottomText.
        Dim Tile = Shown(New Element With {.Symbol = "Fm", .Melting_Point = 1526.85}, 1)
        Assert.Equal({"", "Fm", "1526.85"}, {Tile.Controls("TopText").Text, Tile.Controls("CenterText").Text, Tile.Controls("BottomText").Text})
    End Sub

    <Fact>
    Public Sub MeltingAndValenceViews()
        ' View 2 colours by melting point, giving -250 blue; view 3 writes the valence in TopText
        ' and colours it green.
        Dim Data As New Element With {.Boiling_Point = 3000.0, .Melting_Point = -250.0, .Valence = 6}
        Assert.Equal(Color.FromArgb(0, 0, 255).ToArgb(), Shown(Data, 2).BackColor.ToArgb())
        Dim Tile = Shown(Data, 3)
        Assert.Equal("6", Tile.Controls("TopText").Text)
        Assert.Equal(Color.FromArgb(135, 255, 135).ToArgb(), Tile.BackColor.ToArgb())
    End Sub

    ''' <summary>Opens the chooser through Choose, clicks tile N (none for 0) once it is up, and returns the choice.</summary>
    Private Shared Function ChooseByClicking(ByVal Choose As Func(Of Element), ByVal N As Integer) As Element
        ' Choose does not return until the chooser closes, so the click has to come from a timer
        ' whose Tick runs inside the dialog's message loop.
        Dim Clock As New Timer With {.Interval = 200}
        AddHandler Clock.Tick,
            Sub()
                ' Stopping first keeps the tick from firing again while the click is being
                ' handled.
                Clock.Stop()
                ' Single throws unless exactly one chooser is open.
                Dim Chooser = Application.OpenForms.OfType(Of FormChooseElement)().Single()
                ' A failure here must not stop the dialog's message loop: the caller's assert tells.
                Try
                    If N > 0 Then ClickTile(Chooser.Controls("PeriodicTable1"), N)
                Catch
                Finally
                    ' Closing in Finally lets Choose return even when the click fails.
                    Chooser.Close()
                End Try
            End Sub
        Clock.Start()
        Return Choose()
    End Function

    <Fact>
    Public Sub ChooserReturnsTheClickedElement()
        ' Each chooser closed without a click (0) after an earlier choice: nothing is chosen.
        Assert.Equal("Au", ChooseByClicking(AddressOf Global.Materials.Materials.ChooseElement, 79).Symbol)
        Assert.Null(ChooseByClicking(AddressOf Periodic_Table.ChooseElement, 0))
        ' A choice after a close without a click shows that the chooser still works and returns
        ' the new element.
        Assert.Equal("Hg", ChooseByClicking(AddressOf Periodic_Table.ChooseElement, 80).Symbol)
        Assert.Null(ChooseByClicking(AddressOf Global.Materials.Materials.ChooseElement, 0))
    End Sub
End Class
