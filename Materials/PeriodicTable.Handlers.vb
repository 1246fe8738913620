Namespace Materials
Partial Public Class PeriodicTable
    ''' <summary>
    ''' Runs once when the control loads. It gives every tile its element and then selects the first
    ''' property. The rest of this class assumes the tile named ElementDisplayN holds atomic number
    ''' N, and the click handlers hard-code the same N. Moving a tile in the designer is harmless,
    ''' but swapping tile names or the numbers passed here would make a tile report a different
    ''' element from the one it shows.
    ''' </summary>
    Private Sub PeriodicTable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every tile gets its element before any ShowDisplay call. ShowDisplay is reached only
        ' through the selection change at the end of this handler, so no tile is told which
        ' property to show before it knows its element.
        ElementDisplay1.SetElement(1)
        ' Each call only stores a table entry in the tile's Data, and the labels and colour stay
        ' as the designer left them until ShowDisplay runs. Tile 2 reads Elements(1) here, just as
        ' tile 1 above read Elements(0).
        ElementDisplay2.SetElement(2)
        ElementDisplay3.SetElement(3)
        ElementDisplay4.SetElement(4)
        ElementDisplay5.SetElement(5)
        ElementDisplay6.SetElement(6)
        ElementDisplay7.SetElement(7)
        ElementDisplay8.SetElement(8)
        ElementDisplay9.SetElement(9)
        ElementDisplay10.SetElement(10)
        ElementDisplay11.SetElement(11)
        ElementDisplay12.SetElement(12)
        ElementDisplay13.SetElement(13)
        ElementDisplay14.SetElement(14)
        ElementDisplay15.SetElement(15)
        ElementDisplay16.SetElement(16)
        ElementDisplay17.SetElement(17)
        ElementDisplay18.SetElement(18)
        ElementDisplay19.SetElement(19)
        ' Each call touches only its own tile, so the order of these calls among themselves does
        ' not matter. Moving or regrouping these lines is harmless as long as all of them stay
        ' above the drop-down assignment.
        ElementDisplay20.SetElement(20)
        ElementDisplay21.SetElement(21)
        ElementDisplay22.SetElement(22)
        ElementDisplay23.SetElement(23)
        ElementDisplay24.SetElement(24)
        ElementDisplay25.SetElement(25)
        ElementDisplay26.SetElement(26)
        ElementDisplay27.SetElement(27)
        ElementDisplay28.SetElement(28)
        ElementDisplay29.SetElement(29)
        ElementDisplay30.SetElement(30)
        ElementDisplay31.SetElement(31)
        ElementDisplay32.SetElement(32)
        ElementDisplay33.SetElement(33)
        ElementDisplay34.SetElement(34)
        ElementDisplay35.SetElement(35)
        ' If Periodic_Table.Elements holds fewer entries than a number passed here, that
        ' SetElement throws and Load stops on that line. Tiles already set keep their entries.
        ' Every later tile keeps the blank Element from its own Data initialiser, with
        ' Atomic_Number 0 and Symbol Nothing, and the drop-down assignment at the end is never
        ' reached.
        ElementDisplay36.SetElement(36)
        ElementDisplay37.SetElement(37)
        ElementDisplay38.SetElement(38)
        ElementDisplay39.SetElement(39)
        ElementDisplay40.SetElement(40)
        ElementDisplay41.SetElement(41)
        ElementDisplay42.SetElement(42)
        ElementDisplay43.SetElement(43)
        ElementDisplay44.SetElement(44)
        ElementDisplay45.SetElement(45)
        ElementDisplay46.SetElement(46)
        ElementDisplay47.SetElement(47)
        ElementDisplay48.SetElement(48)
        ElementDisplay49.SetElement(49)
        ElementDisplay50.SetElement(50)
        ElementDisplay51.SetElement(51)
        ElementDisplay52.SetElement(52)
        ElementDisplay53.SetElement(53)
        ElementDisplay54.SetElement(54)
        ElementDisplay55.SetElement(55)
        ' Each line reads Periodic_Table.Elements at once, so its entries have to be in place by
        ' the time Load runs.
        ElementDisplay56.SetElement(56)
        ElementDisplay57.SetElement(57)
        ElementDisplay58.SetElement(58)
        ElementDisplay59.SetElement(59)
        ElementDisplay60.SetElement(60)
        ElementDisplay61.SetElement(61)
        ElementDisplay62.SetElement(62)
        ElementDisplay63.SetElement(63)
        ElementDisplay64.SetElement(64)
        ElementDisplay65.SetElement(65)
        ElementDisplay66.SetElement(66)
        ElementDisplay67.SetElement(67)
        ElementDisplay68.SetElement(68)
        ElementDisplay69.SetElement(69)
        ElementDisplay70.SetElement(70)
        ElementDisplay71.SetElement(71)
        ElementDisplay72.SetElement(72)
        ElementDisplay73.SetElement(73)
        ' If other code later calls SetElement on a tile, its Data changes but not what it shows.
        ' The new element appears only when the drop-down next moves to a different index and
        ' ShowDisplay runs again.
        ElementDisplay74.SetElement(74)
        ElementDisplay75.SetElement(75)
        ElementDisplay76.SetElement(76)
        ElementDisplay77.SetElement(77)
        ElementDisplay78.SetElement(78)
        ElementDisplay79.SetElement(79)
        ElementDisplay80.SetElement(80)
        ElementDisplay81.SetElement(81)
        ElementDisplay82.SetElement(82)
        ElementDisplay83.SetElement(83)
        ElementDisplay84.SetElement(84)
        ElementDisplay85.SetElement(85)
        ElementDisplay86.SetElement(86)
        ElementDisplay87.SetElement(87)
        ElementDisplay88.SetElement(88)
        ElementDisplay89.SetElement(89)
        ElementDisplay90.SetElement(90)
        ElementDisplay91.SetElement(91)
        ElementDisplay92.SetElement(92)
        ElementDisplay93.SetElement(93)
        ElementDisplay94.SetElement(94)
        ElementDisplay95.SetElement(95)
        ElementDisplay96.SetElement(96)
        ElementDisplay97.SetElement(97)
        ' From tile 98 on, the click handlers sit in the ClickedEvents region rather than at the
        ' end of this file. A change to tiles 98 to 118 therefore touches that region as well as
        ' this list and the ShowDisplay list.
        ElementDisplay98.SetElement(98)
        ElementDisplay99.SetElement(99)
        ElementDisplay100.SetElement(100)
        ElementDisplay101.SetElement(101)
        ElementDisplay102.SetElement(102)
        ElementDisplay103.SetElement(103)
        ElementDisplay104.SetElement(104)
        ElementDisplay105.SetElement(105)
        ElementDisplay106.SetElement(106)
        ElementDisplay107.SetElement(107)
        ElementDisplay108.SetElement(108)
        ElementDisplay109.SetElement(109)
        ElementDisplay110.SetElement(110)
        ElementDisplay111.SetElement(111)
        ElementDisplay112.SetElement(112)
        ElementDisplay113.SetElement(113)
        ElementDisplay114.SetElement(114)
        ElementDisplay115.SetElement(115)
        ElementDisplay116.SetElement(116)
        ElementDisplay117.SetElement(117)
        ' Tile 118 reads Elements(117), the highest index used, so the table needs at least 118
        ' entries for Load to reach the drop-down line. No tile is ever given an entry past index
        ' 117.
        ElementDisplay118.SetElement(118)
        ' This must stay after all the SetElement calls. The assignment raises
        ' SelectedIndexChanged, which makes every tile show property 0. WinForms raises that event
        ' only when the index actually changes. Going from an empty selection (-1) to 0 fires the
        ' handler once. If the drop-down is already at 0, nothing is redrawn here. The drop-down
        ' must hold at least one item, or setting index 0 throws ArgumentOutOfRangeException.
        ComboBox1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Pins the control to 974 by 513 pixels, whatever size the host, an anchor or a dock setting
    ''' asks for. Assigning Width or Height raises Resize again. The nested call assigns the same
    ''' values, and an unchanged size raises no further Resize, so the recursion stops after a round
    ''' or two.
    ''' </summary>
    Private Sub PeriodicTable_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Worked case: docked into a 1200 by 600 area, this line raises a nested Resize at 974 by
        ' 600. The nested call assigns the same Width, which raises nothing, and sets Height to
        ' 513, which raises one more Resize that changes nothing. Back here, the next line finds
        ' Height already 513.
        Me.Width = 974
        ' Setting Size or Bounds in one step raises a single Resize, after which these two lines
        ' put the control back to 974 by 513.
        Me.Height = 513
    End Sub

    ''' <summary>
    ''' Sends the chosen property index to all 118 tiles, so the whole table always shows the same
    ''' property. The value is the item's raw position in the drop-down, not its text. The order of
    ''' the drop-down items must therefore match the numbering ShowDisplay expects, and inserting or
    ''' reordering an item moves every tile to a different property. If the selection is cleared,
    ''' SelectedIndex is -1 and that -1 is passed on unchanged.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedIndex is read again for each tile, but every read gives the same value, because
        ' ShowDisplay changes only a tile's labels and BackColor and never the drop-down. Choosing
        ' the third item, for example, passes 2 to every tile. Each tile then shows its boiling
        ' point on top and its melting point below, coloured by the melting point.
        ElementDisplay1.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay2.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay3.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay4.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay5.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay6.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay7.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay8.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay9.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay10.ShowDisplay(ComboBox1.SelectedIndex)
        ' An index that ShowDisplay has no case for, such as -1 or 4 and above, reaches every tile
        ' and changes none of them. A fifth drop-down item would leave the table showing whatever
        ' was chosen before.
        ElementDisplay11.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay12.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay13.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay14.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay15.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay16.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay17.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay18.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay19.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay20.ShowDisplay(ComboBox1.SelectedIndex)
        ' The tiles update one after another, from 1 to 118, on the UI thread. If one ShowDisplay
        ' throws, the handler ends there: the tiles before it already show the new property, and
        ' the tiles after it keep the old one.
        ElementDisplay21.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay22.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay23.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay24.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay25.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay26.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay27.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay28.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay29.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay30.ShowDisplay(ComboBox1.SelectedIndex)
        ' Index 3 colours by valence. A Valence of 4 gives FromArgb(175, 255, 175), since 255 - 20
        ' * 4 is 175 for red and blue, and 12 gives 15. A Valence of 13 or more makes red and blue
        ' negative, and Color.FromArgb rejects that with an ArgumentException, which ends this
        ' pass as described above.
        ElementDisplay31.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay32.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay33.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay34.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay35.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay36.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay37.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay38.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay39.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay40.ShowDisplay(ComboBox1.SelectedIndex)
        ' Under index 0 the series decides the colour by exact string match. A tile whose Series
        ' is "Halogen" turns BlueViolet, and a Series matching none of the listed names turns red.
        ElementDisplay41.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay42.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay43.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay44.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay45.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay46.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay47.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay48.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay49.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay50.ShowDisplay(ComboBox1.SelectedIndex)
        ' Indexes 1 and 2 fill the labels the same way, and only the value given to Val differs. A
        ' Melting_Point of 1538 under index 2 falls in the 1000 To 2000 band and gives
        ' FromArgb(255, 175, 175). Under index 1 the same tile is coloured from its Boiling_Point
        ' instead.
        ElementDisplay51.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay52.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay53.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay54.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay55.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay56.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay57.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay58.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay59.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay60.ShowDisplay(ComboBox1.SelectedIndex)
        ' A value of -150 under index 1 or 2 lands in the -200 To -100 band and gives
        ' FromArgb(100, 100, 255). The bands get bluer the further a value falls below zero and
        ' redder the further it rises above it.
        ElementDisplay61.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay62.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay63.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay64.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay65.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay66.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay67.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay68.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay69.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay70.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay71.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay72.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay73.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay74.ShowDisplay(ComboBox1.SelectedIndex)
        ' A tile whose SetElement never ran still holds the blank Element. Under index 0 it would
        ' show 0 on top, an empty centre and 0 below, and it would turn red, because a Series of
        ' Nothing matches none of the names.
        ElementDisplay75.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay76.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay77.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay78.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay79.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay80.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay81.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay82.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay83.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay84.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay85.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay86.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay87.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay88.ShowDisplay(ComboBox1.SelectedIndex)
        ' Every tile gets the same index, so the table never mixes properties. A ShowDisplay call
        ' made on one tile from elsewhere lasts only until the drop-down next changes.
        ElementDisplay89.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay90.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay91.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay92.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay93.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay94.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay95.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay96.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay97.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay98.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay99.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay100.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay101.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay102.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay103.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay104.ShowDisplay(ComboBox1.SelectedIndex)
        ' Adding a tile takes one line here, one SetElement line in Load and one click handler. A
        ' tile left out of this list keeps its old property. A tile left out of Load is drawn from
        ' the blank Element, and a tile without a handler reports nothing when clicked.
        ElementDisplay105.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay106.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay107.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay108.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay109.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay110.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay111.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay112.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay113.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay114.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay115.ShowDisplay(ComboBox1.SelectedIndex)
        ElementDisplay116.ShowDisplay(ComboBox1.SelectedIndex)
        ' For indexes 0 to 3, each ShowDisplay writes three label texts and a BackColor. One
        ' change of property therefore sets 472 values (118 tiles times four) in this single pass
        ' before control returns to the message loop.
        ElementDisplay117.ShowDisplay(ComboBox1.SelectedIndex)
        ' The list stops at tile 118, matching the load handler. Both lists must name the same
        ' tiles. A tile missing here would keep its previous property after the drop-down changes.
        ElementDisplay118.ShowDisplay(ComboBox1.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Each of these handlers turns a tile's click into this control's Clicked event, carrying that
    ''' tile's atomic number. It is the same number the load handler gave the tile through
    ''' SetElement. For example, clicking ElementDisplay26 raises Clicked(26). The host receives
    ''' only the number, not the tile.
    ''' </summary>
    Private Sub ElementDisplay1_Clicked() Handles ElementDisplay1.Clicked
        ' Only a click on one of a tile's three labels gets here: the tile's label handlers raise
        ' its Clicked, which has no arguments, and this handler adds the number and raises this
        ' control's Clicked.
        RaiseEvent Clicked(1)
    End Sub

    Private Sub ElementDisplay2_Clicked() Handles ElementDisplay2.Clicked
        RaiseEvent Clicked(2)
    End Sub

    Private Sub ElementDisplay3_Clicked() Handles ElementDisplay3.Clicked
        RaiseEvent Clicked(3)
    End Sub

    Private Sub ElementDisplay4_Clicked() Handles ElementDisplay4.Clicked
        RaiseEvent Clicked(4)
    End Sub

    ''' <summary>
    ''' Handles can bind to the tile's Clicked because the tile's designer field is declared
    ''' WithEvents. If the tile is deleted in the designer, this handler, its SetElement line and
    ''' its ShowDisplay line all stop compiling and have to be removed together.
    ''' </summary>
    Private Sub ElementDisplay5_Clicked() Handles ElementDisplay5.Clicked
        RaiseEvent Clicked(5)
    End Sub

    Private Sub ElementDisplay6_Clicked() Handles ElementDisplay6.Clicked
        RaiseEvent Clicked(6)
    End Sub

    Private Sub ElementDisplay7_Clicked() Handles ElementDisplay7.Clicked
        RaiseEvent Clicked(7)
    End Sub

    Private Sub ElementDisplay8_Clicked() Handles ElementDisplay8.Clicked
        RaiseEvent Clicked(8)
    End Sub

    Private Sub ElementDisplay9_Clicked() Handles ElementDisplay9.Clicked
        RaiseEvent Clicked(9)
    End Sub

    Private Sub ElementDisplay10_Clicked() Handles ElementDisplay10.Clicked
        RaiseEvent Clicked(10)
    End Sub

    Private Sub ElementDisplay11_Clicked() Handles ElementDisplay11.Clicked
        RaiseEvent Clicked(11)
    End Sub

    Private Sub ElementDisplay12_Clicked() Handles ElementDisplay12.Clicked
        RaiseEvent Clicked(12)
    End Sub

    Private Sub ElementDisplay13_Clicked() Handles ElementDisplay13.Clicked
        RaiseEvent Clicked(13)
    End Sub

    Private Sub ElementDisplay14_Clicked() Handles ElementDisplay14.Clicked
        RaiseEvent Clicked(14)
    End Sub

    ''' <summary>
    ''' The number is the same whatever property the drop-down shows. Clicking tile 15 reports 15 in
    ''' the series view just as it does in the valence view.
    ''' </summary>
    Private Sub ElementDisplay15_Clicked() Handles ElementDisplay15.Clicked
        RaiseEvent Clicked(15)
    End Sub

    Private Sub ElementDisplay16_Clicked() Handles ElementDisplay16.Clicked
        RaiseEvent Clicked(16)
    End Sub

    Private Sub ElementDisplay17_Clicked() Handles ElementDisplay17.Clicked
        RaiseEvent Clicked(17)
    End Sub

    Private Sub ElementDisplay18_Clicked() Handles ElementDisplay18.Clicked
        RaiseEvent Clicked(18)
    End Sub

    Private Sub ElementDisplay19_Clicked() Handles ElementDisplay19.Clicked
        RaiseEvent Clicked(19)
    End Sub

    ''' <summary>
    ''' A listener runs synchronously inside the label's Click. The tile does not respond until
    ''' every attached listener returns, and an exception a listener throws comes back up through
    ''' this line.
    ''' </summary>
    Private Sub ElementDisplay20_Clicked() Handles ElementDisplay20.Clicked
        RaiseEvent Clicked(20)
    End Sub

    Private Sub ElementDisplay21_Clicked() Handles ElementDisplay21.Clicked
        RaiseEvent Clicked(21)
    End Sub

    Private Sub ElementDisplay22_Clicked() Handles ElementDisplay22.Clicked
        RaiseEvent Clicked(22)
    End Sub

    Private Sub ElementDisplay23_Clicked() Handles ElementDisplay23.Clicked
        RaiseEvent Clicked(23)
    End Sub

    Private Sub ElementDisplay24_Clicked() Handles ElementDisplay24.Clicked
        RaiseEvent Clicked(24)
    End Sub

    ''' <summary>
    ''' To turn a reported number back into data, index Periodic_Table.Elements with the number
    ''' minus one, the same offset SetElement uses. A click on tile 25 maps to Elements(24).
    ''' </summary>
    Private Sub ElementDisplay25_Clicked() Handles ElementDisplay25.Clicked
        RaiseEvent Clicked(25)
    End Sub

    Private Sub ElementDisplay26_Clicked() Handles ElementDisplay26.Clicked
        RaiseEvent Clicked(26)
    End Sub

    Private Sub ElementDisplay27_Clicked() Handles ElementDisplay27.Clicked
        RaiseEvent Clicked(27)
    End Sub

    Private Sub ElementDisplay28_Clicked() Handles ElementDisplay28.Clicked
        RaiseEvent Clicked(28)
    End Sub

    Private Sub ElementDisplay29_Clicked() Handles ElementDisplay29.Clicked
        RaiseEvent Clicked(29)
    End Sub

    Private Sub ElementDisplay30_Clicked() Handles ElementDisplay30.Clicked
        RaiseEvent Clicked(30)
    End Sub

    Private Sub ElementDisplay31_Clicked() Handles ElementDisplay31.Clicked
        RaiseEvent Clicked(31)
    End Sub

    Private Sub ElementDisplay32_Clicked() Handles ElementDisplay32.Clicked
        RaiseEvent Clicked(32)
    End Sub

    Private Sub ElementDisplay33_Clicked() Handles ElementDisplay33.Clicked
        RaiseEvent Clicked(33)
    End Sub

    Private Sub ElementDisplay34_Clicked() Handles ElementDisplay34.Clicked
        RaiseEvent Clicked(34)
    End Sub

    Private Sub ElementDisplay35_Clicked() Handles ElementDisplay35.Clicked
        RaiseEvent Clicked(35)
    End Sub

    Private Sub ElementDisplay36_Clicked() Handles ElementDisplay36.Clicked
        RaiseEvent Clicked(36)
    End Sub

    Private Sub ElementDisplay37_Clicked() Handles ElementDisplay37.Clicked
        RaiseEvent Clicked(37)
    End Sub

    Private Sub ElementDisplay38_Clicked() Handles ElementDisplay38.Clicked
        RaiseEvent Clicked(38)
    End Sub

    Private Sub ElementDisplay39_Clicked() Handles ElementDisplay39.Clicked
        RaiseEvent Clicked(39)
    End Sub

    ''' <summary>
    ''' The tile passes on only its labels' Click events, so this method runs once for each click on
    ''' one of them.
    ''' </summary>
    Private Sub ElementDisplay40_Clicked() Handles ElementDisplay40.Clicked
        RaiseEvent Clicked(40)
    End Sub

    Private Sub ElementDisplay41_Clicked() Handles ElementDisplay41.Clicked
        RaiseEvent Clicked(41)
    End Sub

    Private Sub ElementDisplay42_Clicked() Handles ElementDisplay42.Clicked
        RaiseEvent Clicked(42)
    End Sub

    Private Sub ElementDisplay43_Clicked() Handles ElementDisplay43.Clicked
        RaiseEvent Clicked(43)
    End Sub

    Private Sub ElementDisplay44_Clicked() Handles ElementDisplay44.Clicked
        RaiseEvent Clicked(44)
    End Sub

    Private Sub ElementDisplay45_Clicked() Handles ElementDisplay45.Clicked
        RaiseEvent Clicked(45)
    End Sub

    Private Sub ElementDisplay46_Clicked() Handles ElementDisplay46.Clicked
        RaiseEvent Clicked(46)
    End Sub

    Private Sub ElementDisplay47_Clicked() Handles ElementDisplay47.Clicked
        RaiseEvent Clicked(47)
    End Sub

    Private Sub ElementDisplay48_Clicked() Handles ElementDisplay48.Clicked
        RaiseEvent Clicked(48)
    End Sub

    Private Sub ElementDisplay49_Clicked() Handles ElementDisplay49.Clicked
        RaiseEvent Clicked(49)
    End Sub

    Private Sub ElementDisplay50_Clicked() Handles ElementDisplay50.Clicked
        RaiseEvent Clicked(50)
    End Sub

    Private Sub ElementDisplay51_Clicked() Handles ElementDisplay51.Clicked
        RaiseEvent Clicked(51)
    End Sub

    Private Sub ElementDisplay52_Clicked() Handles ElementDisplay52.Clicked
        RaiseEvent Clicked(52)
    End Sub

    Private Sub ElementDisplay53_Clicked() Handles ElementDisplay53.Clicked
        RaiseEvent Clicked(53)
    End Sub

    Private Sub ElementDisplay54_Clicked() Handles ElementDisplay54.Clicked
        RaiseEvent Clicked(54)
    End Sub

    ''' <summary>
    ''' The literals in this file run from 1 to 97, and those in the ClickedEvents region from 98 to
    ''' 118. A listener therefore never receives 0, or a number above 118, from a click.
    ''' </summary>
    Private Sub ElementDisplay55_Clicked() Handles ElementDisplay55.Clicked
        RaiseEvent Clicked(55)
    End Sub

    Private Sub ElementDisplay56_Clicked() Handles ElementDisplay56.Clicked
        RaiseEvent Clicked(56)
    End Sub

    Private Sub ElementDisplay57_Clicked() Handles ElementDisplay57.Clicked
        RaiseEvent Clicked(57)
    End Sub

    Private Sub ElementDisplay58_Clicked() Handles ElementDisplay58.Clicked
        RaiseEvent Clicked(58)
    End Sub

    Private Sub ElementDisplay59_Clicked() Handles ElementDisplay59.Clicked
        RaiseEvent Clicked(59)
    End Sub

    Private Sub ElementDisplay60_Clicked() Handles ElementDisplay60.Clicked
        RaiseEvent Clicked(60)
    End Sub

    Private Sub ElementDisplay61_Clicked() Handles ElementDisplay61.Clicked
        RaiseEvent Clicked(61)
    End Sub

    Private Sub ElementDisplay62_Clicked() Handles ElementDisplay62.Clicked
        RaiseEvent Clicked(62)
    End Sub

    Private Sub ElementDisplay63_Clicked() Handles ElementDisplay63.Clicked
        RaiseEvent Clicked(63)
    End Sub

    Private Sub ElementDisplay64_Clicked() Handles ElementDisplay64.Clicked
        RaiseEvent Clicked(64)
    End Sub

    Private Sub ElementDisplay65_Clicked() Handles ElementDisplay65.Clicked
        RaiseEvent Clicked(65)
    End Sub

    Private Sub ElementDisplay66_Clicked() Handles ElementDisplay66.Clicked
        RaiseEvent Clicked(66)
    End Sub

    Private Sub ElementDisplay67_Clicked() Handles ElementDisplay67.Clicked
        RaiseEvent Clicked(67)
    End Sub

    Private Sub ElementDisplay68_Clicked() Handles ElementDisplay68.Clicked
        RaiseEvent Clicked(68)
    End Sub

    Private Sub ElementDisplay69_Clicked() Handles ElementDisplay69.Clicked
        RaiseEvent Clicked(69)
    End Sub

    ''' <summary>
    ''' The tile also handles its own Clicked with an empty method, so one click runs both that
    ''' method and this handler. Because the empty method does nothing, the order between them has
    ''' no effect.
    ''' </summary>
    Private Sub ElementDisplay70_Clicked() Handles ElementDisplay70.Clicked
        RaiseEvent Clicked(70)
    End Sub

    Private Sub ElementDisplay71_Clicked() Handles ElementDisplay71.Clicked
        RaiseEvent Clicked(71)
    End Sub

    Private Sub ElementDisplay72_Clicked() Handles ElementDisplay72.Clicked
        RaiseEvent Clicked(72)
    End Sub

    Private Sub ElementDisplay73_Clicked() Handles ElementDisplay73.Clicked
        RaiseEvent Clicked(73)
    End Sub

    Private Sub ElementDisplay74_Clicked() Handles ElementDisplay74.Clicked
        RaiseEvent Clicked(74)
    End Sub

    Private Sub ElementDisplay75_Clicked() Handles ElementDisplay75.Clicked
        RaiseEvent Clicked(75)
    End Sub

    Private Sub ElementDisplay76_Clicked() Handles ElementDisplay76.Clicked
        RaiseEvent Clicked(76)
    End Sub

    Private Sub ElementDisplay77_Clicked() Handles ElementDisplay77.Clicked
        RaiseEvent Clicked(77)
    End Sub

    Private Sub ElementDisplay78_Clicked() Handles ElementDisplay78.Clicked
        RaiseEvent Clicked(78)
    End Sub

    Private Sub ElementDisplay79_Clicked() Handles ElementDisplay79.Clicked
        RaiseEvent Clicked(79)
    End Sub

    Private Sub ElementDisplay80_Clicked() Handles ElementDisplay80.Clicked
        RaiseEvent Clicked(80)
    End Sub

    Private Sub ElementDisplay81_Clicked() Handles ElementDisplay81.Clicked
        RaiseEvent Clicked(81)
    End Sub

    Private Sub ElementDisplay82_Clicked() Handles ElementDisplay82.Clicked
        RaiseEvent Clicked(82)
    End Sub

    Private Sub ElementDisplay83_Clicked() Handles ElementDisplay83.Clicked
        RaiseEvent Clicked(83)
    End Sub

    Private Sub ElementDisplay84_Clicked() Handles ElementDisplay84.Clicked
        RaiseEvent Clicked(84)
    End Sub

    ''' <summary>
    ''' Clicks and the ShowDisplay pass both run on the UI thread, so a click is handled only after
    ''' a property change has reached all 118 tiles.
    ''' </summary>
    Private Sub ElementDisplay85_Clicked() Handles ElementDisplay85.Clicked
        RaiseEvent Clicked(85)
    End Sub

    Private Sub ElementDisplay86_Clicked() Handles ElementDisplay86.Clicked
        RaiseEvent Clicked(86)
    End Sub

    Private Sub ElementDisplay87_Clicked() Handles ElementDisplay87.Clicked
        RaiseEvent Clicked(87)
    End Sub

    Private Sub ElementDisplay88_Clicked() Handles ElementDisplay88.Clicked
        RaiseEvent Clicked(88)
    End Sub

    Private Sub ElementDisplay89_Clicked() Handles ElementDisplay89.Clicked
        RaiseEvent Clicked(89)
    End Sub

    Private Sub ElementDisplay90_Clicked() Handles ElementDisplay90.Clicked
        RaiseEvent Clicked(90)
    End Sub

    Private Sub ElementDisplay91_Clicked() Handles ElementDisplay91.Clicked
        RaiseEvent Clicked(91)
    End Sub

    Private Sub ElementDisplay92_Clicked() Handles ElementDisplay92.Clicked
        RaiseEvent Clicked(92)
    End Sub

    Private Sub ElementDisplay93_Clicked() Handles ElementDisplay93.Clicked
        RaiseEvent Clicked(93)
    End Sub

    Private Sub ElementDisplay94_Clicked() Handles ElementDisplay94.Clicked
        RaiseEvent Clicked(94)
    End Sub

    Private Sub ElementDisplay95_Clicked() Handles ElementDisplay95.Clicked
        RaiseEvent Clicked(95)
    End Sub

    Private Sub ElementDisplay96_Clicked() Handles ElementDisplay96.Clicked
        RaiseEvent Clicked(96)
    End Sub

    Private Sub ElementDisplay97_Clicked() Handles ElementDisplay97.Clicked
        ' Tile 97 ends this file's handlers, using the same literal as SetElement(97) and the
        ' ElementDisplay97 line in the ShowDisplay list. The numbering continues without a gap at
        ' 98 in the ClickedEvents region.
        RaiseEvent Clicked(97)
    End Sub

End Class
End Namespace
