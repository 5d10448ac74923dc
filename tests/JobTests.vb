''' <summary>
''' One test a job of the program, through its own classes as the start joins them.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Runs the whole start with an input and an output path, so Main shows the progress dialog,
    ''' saves the rows to the second argument because the read is not aborted, and writes
    ''' Settings.xml beside the program.
    ''' </summary>
    <Fact>
    Public Sub StartWritesTheOutputFileWithItsRows()
        Dim input As String = WriteConf(SampleLines)
        Dim output As String = IO.Path.GetTempFileName()
        Program.Main({input, output})
        ' Both files are loaded with default settings and compared as sorted dumps, so rows
        ' written in a different order still match.
        Assert.Equal(Dump(LoadConf(input, New Settings())), Dump(LoadConf(output, New Settings())))
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "Settings.xml")))
    End Sub

    <Fact>
    Public Sub LoadPutsEachKindOfBlockInItsTable()
        Dim progress As ProgressBar = New ProgressBar()
        Dim data As TrapdConfData = New TrapdConfData()
        ' The literal False is the aborted flag, so the load runs to the end.
        TrapdConfFile.Load(WriteConf(SampleLines), data, progress, New Settings(), False)
        Assert.Equal("3", data.VERSION(0).VERSION_STR)
        ' CATEGORY 0 has only one quoted title, and the test expects the second title to repeat
        ' it, while CATEGORY 2 supplies its own second title.
        Assert.Equal("IGNORE", data.CATEGORY.FindByCATEGORY_ID(0).CATEGORY_TITLE2)
        Assert.Equal("エラー", data.CATEGORY.FindByCATEGORY_ID(2).CATEGORY_TITLE2)
        Dim act As TrapdConfData.ACTIONRow = data.ACTION.FindByACTION_TITLE("ping")
        ' From ACTION 0 "ping" /usr/bin/ping -c 1 $2, the timeout is 0 and everything after the
        ' title is the command, and each description line ends with CRLF.
        Assert.Equal({"0", "/usr/bin/ping -c 1 $2", "アクションの説明" & vbCrLf},
                     {act.ACTION_TIMEOUT, act.ACTION_COMMAND, act.ACTION_COMMENT})
        Assert.Equal("ovcisco", data.ENTERPRISE.FindByENTERPRISE_ID(".1.3.6.1.4.1.9").ENTERPRISE_NAME)
        Dim ev As TrapdConfData.EVENTRow = data._EVENT.FindByEVENT_NAME("linkDown")
        ' In the description, the blank line and the line starting with # are kept as text because
        ' they lie between SDESC and EDESC.
        Assert.Equal({".1.3.6.1.6.3.1.1.5.3", "Error Alarms", "Critical", "リンクダウン $1", "/bin/true",
                      "on", "host1 host2", "off", "行1" & vbCrLf & vbCrLf & "# kept" & vbCrLf},
                     {ev.EVENT_OID, ev.EVENT_CATEGORY, ev.EVENT_SEVERITY, ev.EVENT_FORMAT, ev.EVENT_EXEC,
                      ev.EVENT_DISPLAY, ev.EVENT_NODES, ev.EVENT_FORWARD, ev.EVENT_DESCRIPTION})
        ' coldStart has no FORMAT line, so that column stays null rather than empty.
        Assert.True(data._EVENT.FindByEVENT_NAME("coldStart").IsEVENT_FORMATNull())
        ' The bar is expected to be full once the load ends.
        Assert.Equal(progress.Maximum, progress.Value)
    End Sub

    <Fact>
    Public Sub LoadWithTheFlagAlreadySetReadsNothing()
        Dim data As TrapdConfData = New TrapdConfData()
        ' A flag that is already True makes Load read no rows and leave the flag set, and Dump of
        ' an empty data set is the empty string.
        Dim aborted As Boolean = True
        TrapdConfFile.Load(WriteConf(SampleLines), data, New ProgressBar(), New Settings(), aborted)
        Assert.True(aborted)
        Assert.Equal("", Dump(data))
    End Sub

    <Fact>
    Public Sub LoadSaveLoadGivesTheSameRows()
        Dim first As TrapdConfData = LoadConf(WriteConf(SampleLines), New Settings())
        Dim saved As String = IO.Path.GetTempFileName()
        TrapdConfFile.Save(saved, first)
        Assert.Equal(Dump(first), Dump(LoadConf(saved, New Settings())))
    End Sub

    <Fact>
    Public Sub SettingsLoadBackAndLimitDescriptions()
        Dim path As String = IO.Path.GetTempFileName()
        ' The file is deleted so load sees a missing file and returns the default limit of 200.
        IO.File.Delete(path)
        Assert.Equal(200, Settings.load(path).DescLineMax)
        Dim conf As Settings = New Settings()
        conf.DescLineMax = 2
        ' DefAlarm is filled without New, so it is a value type and Assert.Equal compares it field
        ' by field.
        Dim alarm As DefAlarm
        alarm.alarm_id = 7
        alarm.alarm_name = "disk"
        alarm.alarm_description = "ディスク"
        conf.AlarmList.Add(alarm)
        conf.Save(path)
        Dim loaded As Settings = Settings.load(path)
        Assert.Equal(2, loaded.DescLineMax)
        Assert.Equal(alarm, CType(loaded.AlarmList(0), DefAlarm))
        Assert.Equal(1, LoadConf(WriteConf({"EVENT e .1 ""c"" s", "SDESC", "a", "b", "EDESC"}), loaded)._EVENT.Count)
        Dim ex As TrapdConfFormatException = Assert.Throws(Of TrapdConfFormatException)(
            Sub() LoadConf(WriteConf({"EVENT e .1 ""c"" s", "SDESC", "a", "b", "c", "EDESC"}), loaded))
        Assert.StartsWith("Line(5) In EVENT Definition/DESC Field lines too much.", ex.Message)
    End Sub

    <Fact>
    Public Sub DataSetKeepsTypedRowsAndRefusesADuplicateKey()
        Dim data As TrapdConfData = New TrapdConfData()
        Dim row As TrapdConfData.ACTIONRow = data.ACTION.AddACTIONRow("ping", "/bin/ping", "0", "")
        Assert.Same(row, data.ACTION.FindByACTION_TITLE("ping"))
        ' ACTION_TITLE is the key, so a second row titled ping violates the constraint.
        Assert.Throws(Of ConstraintException)(Sub() data.ACTION.AddACTIONRow("ping", "/bin/true", "1", ""))
        data.ACTION.RemoveACTIONRow(row)
        Assert.Null(data.ACTION.FindByACTION_TITLE("ping"))
    End Sub

    <Fact>
    Public Sub DataSetSurvivesXmlXmlSerializerAndBinaryFormatter()
        Dim data As TrapdConfData = LoadConf(WriteConf(SampleLines), New Settings())
        Dim stream As IO.MemoryStream = New IO.MemoryStream()
        ' WriteSchema puts the schema into the stream so ReadXml can rebuild the typed tables.
        data.WriteXml(stream, XmlWriteMode.WriteSchema)
        stream.Position = 0
        Dim fromXml As TrapdConfData = New TrapdConfData()
        fromXml.ReadXml(stream)

        Dim serializer As Xml.Serialization.XmlSerializer = New Xml.Serialization.XmlSerializer(GetType(TrapdConfData))
        stream = New IO.MemoryStream()
        serializer.Serialize(stream, data)
        stream.Position = 0
        Dim fromSerializer As TrapdConfData = CType(serializer.Deserialize(stream), TrapdConfData)

        Dim formatter As Runtime.Serialization.Formatters.Binary.BinaryFormatter = New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        stream = New IO.MemoryStream()
        formatter.Serialize(stream, data)
        stream.Position = 0
        Dim fromBinary As TrapdConfData = CType(formatter.Deserialize(stream), TrapdConfData)

        ' Every copy must match the original rows, including the Japanese text of the linkDown
        ' FORMAT.
        For Each copy As TrapdConfData In {fromXml, fromSerializer, fromBinary}
            Assert.Equal(Dump(data), Dump(copy))
            Assert.Equal("リンクダウン $1", copy._EVENT.FindByEVENT_NAME("linkDown").EVENT_FORMAT)
        Next
    End Sub

End Class
