''' <summary>
''' The ways TrapdConfFile.Load refuses a file: each ends in TrapdConfFormatException naming the
''' line, with the aborted flag set.
''' </summary>
Public Class LoadErrorTests

    ''' <summary>
    ''' Each case joins file lines with a bar: an indented #, a comment where SDESC belongs, an
    ''' unknown keyword, three description lines, a missing EDESC, and no file at all, which reports
    ''' Line(0).
    ''' </summary>
    <Theory>
    <InlineData("VERSION 3|  # indented comment", "Line(2) Unexpected Line.")>
    <InlineData("ACTION 0 ""t"" cmd|# comment", "Line(2) In ACTION Definition SDESC line is expected.")>
    <InlineData("EVENT e .1 ""c"" s|FORMAT x|BOGUS", "Line(3) In EVENT Definition SDESC line is expected.")>
    <InlineData("ACTION 0 ""t"" cmd|SDESC|a|b|c|EDESC", "Line(5) In ACTION Definition/DESC Field  lines too much.")>
    <InlineData("EVENT e .1 ""c"" s|SDESC|a", "Line(3) EDESC line is expected.")>
    <InlineData(Nothing, "Line(0) Format invalid")>
    Public Sub LoadRefusesAMalformedFile(ByVal lines As String, ByVal message As String)
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "no-such-trapd.conf")
        If lines IsNot Nothing Then
            path = WriteConf(lines.Split("|"c))
        End If
        Dim conf As Settings = New Settings()
        conf.DescLineMax = 2
        Dim aborted As Boolean = False
        Dim ex As TrapdConfFormatException = Assert.Throws(Of TrapdConfFormatException)(
            Sub() TrapdConfFile.Load(path, New TrapdConfData(), New ProgressBar(), conf, aborted))
        Assert.StartsWith(message, ex.Message)
        ' The aborted flag must be set even though Load fails by throwing.
        Assert.True(aborted)
    End Sub

End Class
