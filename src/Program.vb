''' <summary>
''' The start: NEventConfEditor.exe trapd.conf [output file]. Reads the file behind the progress
''' dialog, writes the data to the output file when one is given and the read was not aborted, and
''' writes the settings back to Settings.xml in the program's folder.
''' </summary>
Public Module Program

    '-----------------------------------------------------------------------------------------------------
    ' 起動
    '-----------------------------------------------------------------------------------------------------
    Public Sub Main(ByVal args() As String)
        Dim settingsFile As String = IO.Path.Combine(Application.StartupPath, "Settings.xml")
        Dim conf As Settings = Settings.load(settingsFile)
        Dim confData As TrapdConfData = New TrapdConfData()
        Dim dialog As DialogLoadConfProgress = New DialogLoadConfProgress()
        dialog.filename = args(0)
        dialog.confData = confData
        dialog.conf = conf
        dialog.ShowDialog()
        If Not dialog.aborted AndAlso args.Length > 1 Then
            TrapdConfFile.Save(args(1), confData)
        End If
        conf.Save(settingsFile)
    End Sub

End Module
