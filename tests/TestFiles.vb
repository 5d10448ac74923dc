''' <summary>
''' Test input: a small trapd.conf with every kind of block, written in Shift-JIS with CRLF line
''' ends, and a dump of a data set's rows for comparing two loads.
''' </summary>
Public Module TestFiles

    ''' <summary>
    ''' Covers a blank and a comment line between blocks, a category with one and with two titles,
    ''' an event with every optional field, and one with an empty description.
    ''' </summary>
    Public ReadOnly SampleLines() As String = {
        "VERSION 3",
        "# comment between blocks",
        "",
        "CATEGORY 0 ""IGNORE""",
        "CATEGORY 2 ""Error Alarms"" ""エラー""",
        "ACTION 0 ""ping"" /usr/bin/ping -c 1 $2",
        "SDESC", "アクションの説明", "EDESC",
        "OID_ALIAS ovcisco .1.3.6.1.4.1.9",
        "EVENT linkDown .1.3.6.1.6.3.1.1.5.3 ""Error Alarms"" Critical",
        "FORMAT リンクダウン $1", "EXEC /bin/true", "DISPLAY on", "NODES host1 host2", "FORWARD off",
        "SDESC", "行1", "", "# kept", "EDESC",
        "EVENT coldStart .1.3.6.1.6.3.1.1.5.1 ""LOGONLY"" Normal",
        "SDESC", "EDESC"}

    Public Function WriteConf(ByVal lines() As String) As String
        Dim path As String = IO.Path.GetTempFileName()
        ' Code page 932 is Shift-JIS, and the trailing CRLF ends the last line as well.
        IO.File.WriteAllText(path, String.Join(vbCrLf, lines) & vbCrLf, Text.Encoding.GetEncoding(932))
        Return path
    End Function

    Public Function LoadConf(ByVal path As String, ByVal conf As Settings) As TrapdConfData
        Dim data As TrapdConfData = New TrapdConfData()
        ' Passes False for the aborted flag, so callers get only the rows.
        TrapdConfFile.Load(path, data, New ProgressBar(), conf, False)
        Return data
    End Function

    Public Function Dump(ByVal data As TrapdConfData) As String
        Dim rows As List(Of String) = New List(Of String)
        For Each table As DataTable In data.Tables
            For Each r As DataRow In table.Rows
                rows.Add(table.TableName & ": " & String.Join(" | ", r.ItemArray))
            Next
        Next
        ' Sorting makes the dump independent of row and table order, so two loads compare as equal
        ' strings.
        rows.Sort()
        Return String.Join(vbLf, rows)
    End Function

End Module
