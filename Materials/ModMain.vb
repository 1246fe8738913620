Option Explicit On

Namespace Materials
''' <summary>
''' Module members are shared program-wide, so any code can read or replace the chosen element.
''' </summary>
Module ModMain


    'A Chosen Element
    Public ElementChoice As Element

End Module
End Namespace
