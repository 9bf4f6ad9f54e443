''' <summary>
''' Declares seven public String fields shared program-wide; each starts as Nothing until assigned.
''' </summary>
Module Module1

    Public posizioneschermo1 As String
    Public posizioneschermo2 As String

    Public o1 As String
    Public o2 As String
    Public o3 As String
    Public o4 As String
    Public o5 As String
End Module
