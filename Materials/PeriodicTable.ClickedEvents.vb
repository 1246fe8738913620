Option Explicit On

Namespace Materials
Partial Public Class PeriodicTable
#Region "Element Display Clicked Events"

    ''' <summary>
    ''' The argument is a plain Integer. Within this region the raised values run from 98 to 118,
    ''' one per tile.
    ''' </summary>
    Public Delegate Sub ClickedEventHandler(ByVal Atomic_Number As Integer)

    ''' <summary>
    ''' Each handler hard-codes the atomic number taken from its tile's name. If a tile is renamed,
    ''' rewired or copied, change the literal with it, or listeners will get the wrong element.
    ''' </summary>
    Private Sub ElementDisplay98_Clicked() Handles ElementDisplay98.Clicked
        ' RaiseEvent first checks whether anything is attached, so when the host has no listener
        ' on Clicked this line does nothing and the click is dropped without an error.
        RaiseEvent Clicked(98)
    End Sub

    Private Sub ElementDisplay99_Clicked() Handles ElementDisplay99.Clicked
        RaiseEvent Clicked(99)
    End Sub

    Private Sub ElementDisplay100_Clicked() Handles ElementDisplay100.Clicked
        RaiseEvent Clicked(100)
    End Sub

    Private Sub ElementDisplay101_Clicked() Handles ElementDisplay101.Clicked
        RaiseEvent Clicked(101)
    End Sub

    Private Sub ElementDisplay102_Clicked() Handles ElementDisplay102.Clicked
        ' Listeners get the literal, not the tile's Data.Atomic_Number. If
        ' Periodic_Table.Elements(101) carried a different Atomic_Number, this tile would show
        ' that number on its top label under property 0 and still report 102.
        RaiseEvent Clicked(102)
    End Sub

    Private Sub ElementDisplay103_Clicked() Handles ElementDisplay103.Clicked
        RaiseEvent Clicked(103)
    End Sub

    Private Sub ElementDisplay104_Clicked() Handles ElementDisplay104.Clicked
        RaiseEvent Clicked(104)
    End Sub

    Private Sub ElementDisplay105_Clicked() Handles ElementDisplay105.Clicked
        RaiseEvent Clicked(105)
    End Sub

    Private Sub ElementDisplay106_Clicked() Handles ElementDisplay106.Clicked
        RaiseEvent Clicked(106)
    End Sub

    Private Sub ElementDisplay107_Clicked() Handles ElementDisplay107.Clicked
        RaiseEvent Clicked(107)
    End Sub

    Private Sub ElementDisplay108_Clicked() Handles ElementDisplay108.Clicked
        RaiseEvent Clicked(108)
    End Sub

    Private Sub ElementDisplay109_Clicked() Handles ElementDisplay109.Clicked
        RaiseEvent Clicked(109)
    End Sub

    Private Sub ElementDisplay110_Clicked() Handles ElementDisplay110.Clicked
        ' Each literal from 98 to 118 appears once in this region and in no handler for tiles 1 to
        ' 97, so no two tiles report the same number.
        RaiseEvent Clicked(110)
    End Sub

    Private Sub ElementDisplay111_Clicked() Handles ElementDisplay111.Clicked
        RaiseEvent Clicked(111)
    End Sub

    Private Sub ElementDisplay112_Clicked() Handles ElementDisplay112.Clicked
        RaiseEvent Clicked(112)
    End Sub

    Private Sub ElementDisplay113_Clicked() Handles ElementDisplay113.Clicked
        RaiseEvent Clicked(113)
    End Sub

    Private Sub ElementDisplay114_Clicked() Handles ElementDisplay114.Clicked
        RaiseEvent Clicked(114)
    End Sub

    Private Sub ElementDisplay115_Clicked() Handles ElementDisplay115.Clicked
        RaiseEvent Clicked(115)
    End Sub

    Private Sub ElementDisplay116_Clicked() Handles ElementDisplay116.Clicked
        RaiseEvent Clicked(116)
    End Sub

    Private Sub ElementDisplay117_Clicked() Handles ElementDisplay117.Clicked
        RaiseEvent Clicked(117)
    End Sub

    Private Sub ElementDisplay118_Clicked() Handles ElementDisplay118.Clicked
        ' Tile 118 is the last handler here. Together with the handlers for tiles 1 to 97 in
        ' PeriodicTable.Handlers.vb, each tile's Clicked has exactly one handler in this class. A
        ' second Handles for the same tile would raise Clicked twice per click.
        RaiseEvent Clicked(118)
    End Sub


#End Region

End Class
End Namespace
