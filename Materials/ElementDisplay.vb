Namespace Materials
Public Class ElementDisplay
    Public Data As New Element
    Event Clicked()


    Public Sub SetElement(ByVal Atomic_Number As Integer)
        ' Atomic numbers start at 1, but the table starts at index 0, so element 1 is entry 0. A
        ' number outside the table throws.
        Data = Periodic_Table.Elements(Atomic_Number - 1)
    End Sub
    ''' <summary>
    ''' 0 shows the series, 1 the boiling point, 2 the melting point and 3 the valence electrons;
    ''' any other value leaves the tile as it was.
    ''' </summary>
    Public Sub ShowDisplay(ByVal Type As Integer)
        Select Case Type
            Case 0
                TopText.Text = Data.Atomic_Number
                CenterText.Text = Data.Symbol
                BottomText.Text = Data.Atomic_Mass

                ' Series names must match these strings exactly; any other name shows red.
                Select Case Data.Series
                    Case "Nonmetal"
                        BackColor = Color.AliceBlue
                    Case "NobleGase"
                        BackColor = Color.Aquamarine
                    Case "AlkaliMetal"
                        BackColor = Color.Beige
                    Case "AlkalineEarthMetal"
                        BackColor = Color.Bisque
                    Case "Metalloid"
                        BackColor = Color.BlanchedAlmond
                    Case "Halogen"
                        BackColor = Color.BlueViolet
                    Case "TransitionMetal"
                        BackColor = Color.Chartreuse
                    Case "Lanthanide"
                        BackColor = Color.Coral
                    Case "Actinide"
                        BackColor = Color.Cornsilk
                    Case "PoorMetal"
                        BackColor = Color.ForestGreen
                    Case "Unknown"
                        BackColor = Color.Orange
                    Case Else
                        BackColor = Color.Red
                End Select
            Case 1, 2
                TopText.Text = Data.Boiling_Point
                CenterText.Text = Data.Symbol
                BottomText.Text = Data.Melting_Point

                ' Val reads only the leading number, so text without one counts as 0 and shows
                ' white. Shared bounds go to the first matching case, so 100 falls in the 0.000001
                ' To 100 band. Anything below -300 or above 4000 ends in Case Else and shows full
                ' red. 1 colours by the boiling point, 2 by the melting point.
                Select Case Val(If(Type = 1, Data.Boiling_Point, Data.Melting_Point))
                    Case -300 To -200
                        BackColor = Color.FromArgb(0, 0, 255)
                    Case -200 To -100
                        BackColor = Color.FromArgb(100, 100, 255)
                    Case -100 To -0.000001
                        BackColor = Color.FromArgb(200, 200, 255)
                    Case 0
                        BackColor = Color.FromArgb(255, 255, 255)
                    Case 0.000001 To 100
                        BackColor = Color.FromArgb(255, 250, 250)
                    Case 100 To 500
                        BackColor = Color.FromArgb(255, 225, 225)
                    Case 500 To 1000
                        BackColor = Color.FromArgb(255, 200, 200)
                    Case 1000 To 2000
                        BackColor = Color.FromArgb(255, 175, 175)
                    Case 2000 To 3000
                        BackColor = Color.FromArgb(255, 150, 150)
                    Case 3000 To 4000
                        BackColor = Color.FromArgb(255, 100, 100)
                    Case Else
                        BackColor = Color.FromArgb(255, 0, 0)
                End Select
            Case 3
                TopText.Text = Data.Valence
                CenterText.Text = Data.Symbol
                BottomText.Text = ""

                ' A deeper green for each valence electron, up to 12.
                BackColor = Color.FromArgb(255 - 20 * Data.Valence, 255, 255 - 20 * Data.Valence)
        End Select
    End Sub

    ''' <summary>
    ''' Keeps the tile at 48 by 48, the size the three labels are laid out for.
    ''' </summary>
    Private Sub ElementDisplay_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Width = 48
        Height = 48
    End Sub

    ''' <summary>
    ''' The labels cover the tile, so each label's click is passed on as Clicked.
    ''' </summary>
    Private Sub CenterText_Click(sender As Object, e As EventArgs) Handles CenterText.Click
        RaiseEvent Clicked()
    End Sub

    Private Sub TopText_Click(sender As Object, e As EventArgs) Handles TopText.Click
        RaiseEvent Clicked()
    End Sub

    Private Sub BottomText_Click(sender As Object, e As EventArgs) Handles BottomText.Click
        RaiseEvent Clicked()
    End Sub

    Private Sub ElementDisplay_Clicked() Handles Me.Clicked

    End Sub
End Class
End Namespace
