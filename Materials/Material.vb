Namespace Materials
Public Class Materials
    Public Shared Periodic_Table As New Periodic_Table

    Public Shared Function ChooseElement() As Element
        Dim FormChooseElement As New FormChooseElement
        ' ShowDialog blocks until the form closes. ElementChoice is cleared first, so closing
        ' without a click returns Nothing.
        ElementChoice = Nothing
        FormChooseElement.ShowDialog()
        FormChooseElement.Dispose()
        Return ElementChoice
    End Function
End Class

Public Class Material

End Class

Public Class Materials_Table

End Class

Public Class Periodic_Table
    Public Shared Elements As New Elements

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Fills Elements from the embedded Elements.csv the first time the class is used, once.
    ''' </summary>
    Shared Sub New()
        Using Reader As New IO.StreamReader(GetType(Periodic_Table).Assembly.GetManifestResourceStream("Elements.csv"))
            Do Until Reader.EndOfStream
                Dim Line As String = Reader.ReadLine()
                If Line.StartsWith("#") Then Continue Do
                Dim F() As String = Line.Split(","c)
                Elements.Add(New Element With {.Atomic_Number = F(0), .Name = F(1), .Symbol = F(2), .Atomic_Mass = Number(F(3)),
                    .Density = Number(F(4)), .Melting_Point = Number(F(5)), .Boiling_Point = Number(F(6)), .Group = Number(F(7)),
                    .Period = F(8), .Series = F(9), .Block = F(10), .Phase = If(F(11) = "", Nothing, F(11)),
                    .Electronegativity = Number(F(12)), .Ionization_Energies = Number(F(13)), .Atomic_Radius = Number(F(14)),
                    .Van_Der_Waals_Radius = Number(F(15)), .Covalent_Radius = Number(F(16)), .Valence = F(17)})
            Loop
        End Using
    End Sub

    ' An empty field is an unknown value.
    Private Shared Function Number(ByVal Field As String) As Double?
        If Field = "" Then Return Nothing
        Return Double.Parse(Field, Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Shared Function ChooseElement() As Element
        Return Materials.ChooseElement()
    End Function


End Class
End Namespace
