''' <summary>
''' One block of the controller's configuration registers: Count entries, each holding the value
''' edited here (IndataValue) and the value read from the module (ModValue).
''' </summary>
Public Class BigConfig
    Public Class ConfigValue
        Public IndataValue As UShort
        Public ModValue As UShort
    End Class

    Public ConfigList() As ConfigValue

    ''' <summary>
    ''' Both values of every entry start at InitValue(i).
    ''' </summary>
    Public Sub New(ByVal InitValue() As UShort, ByVal Addr As UInt16, ByVal Count As Integer, ByVal Name As String)
        ReDim ConfigList(Count - 1)
        For i = 0 To Count - 1
            ConfigList(i) = New ConfigValue With {.IndataValue = InitValue(i), .ModValue = InitValue(i)}
        Next
    End Sub
End Class
