Namespace Materials
Public Class Materials
    Public Shared Periodic_Table As New Periodic_Table

    Public Shared Function ChooseElement() As Element
        Dim FormChooseElement As New FormChooseElement
        ' ShowDialog blocks until the form closes. Closing without a click leaves ElementChoice
        ' unset by this call.
        FormChooseElement.ShowDialog()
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

    Public Shared Function ChooseElement() As Element
        Dim FormChooseElement As New FormChooseElement
        FormChooseElement.ShowDialog()
        Return ElementChoice
    End Function


End Class
End Namespace
