''' <summary>
''' Exception for a malformed configuration line, carrying its number and text in the message.
''' </summary>
Public Class TrapdConfFormatException
    Inherits System.Exception

    Public Sub New(ByVal lineNumber As Long, ByVal mes As String, ByVal line As String)
        ' For example, 3, "bad key", "a=b" gives: Line(3) bad key line: "a=b".
        MyBase.New("Line(" & lineNumber & ") " & mes & " line: """ & line & """")
    End Sub

End Class
