''' <summary>
''' Reads and writes a line-based trap configuration text file in code page 932, moving its contents
''' to and from the VERSION, CATEGORY, ACTION, ENTERPRISE and _EVENT tables of a TrapdConfData. Load
''' makes one pass over the lines, using LineString to split each into space-separated or
''' double-quoted tokens and LineMode to track whether it is between blocks, after a block header,
''' or collecting description lines up to EDESC. A DefAction or DefEvent holds header values until
''' EDESC adds one row. Save writes the tables back, sorted, in the keyword layout Load accepts.
''' </summary>
Public Class TrapdConfFile

    ''' <summary>
    ''' Cursor over one line: _pos only moves forward, so each GetToken or GetRestLine call
    ''' continues where the previous one stopped.
    ''' </summary>
    Private Class LineString

        Private _lineStr As String
        Private _pos As Integer

        Public Sub New(ByVal lineStr As String)
            _lineStr = lineStr
            _pos = 0
        End Sub

        ''' <summary>
        ''' A line counts as ignored only if it is empty or its very first character is #; a line
        ''' with spaces before the # is not.
        ''' </summary>
        Public Function IsIgnoredLine() As Boolean
            IsIgnoredLine = False
            If (_lineStr.Length = 0 OrElse _lineStr.StartsWith("#")) Then
                IsIgnoredLine = True
            End If
        End Function

        ''' <summary>
        ''' Only plain spaces are skipped; a tab is treated as part of a token.
        ''' </summary>
        Private Sub ForwardToToken()
            While (_pos < _lineStr.Length) AndAlso (_lineStr.Chars(_pos) = " ")
                _pos += 1
            End While
        End Sub

        ''' <summary>
        ''' Returns the next token and leaves _pos just past its terminator. A token opening with a
        ''' double quote runs to the next quote and may contain spaces; otherwise it ends at the
        ''' next space. For the line CATEGORY 3 "Node Down" the calls return CATEGORY, 3, Node Down,
        ''' then an empty string once the line is used up. A quoted empty token also returns an
        ''' empty string.
        ''' </summary>
        Public Function GetToken() As String
            ForwardToToken()
            Dim savePos As Integer = _pos
            Dim quotPair As Boolean = False
            If _pos >= _lineStr.Length Then
                Return ""
            End If
            If _lineStr.Chars(_pos) = """" Then
                _pos += 1
                savePos = _pos
                quotPair = True
            End If
            While _pos < _lineStr.Length
                Dim reading As String = _lineStr.Chars(_pos)
                _pos += 1
                If quotPair Then
                    If reading = """" Then
                        Return _lineStr.Substring(savePos, _pos - savePos - 1)
                    End If
                Else
                    If reading = " " Then
                        Return _lineStr.Substring(savePos, _pos - savePos - 1)
                    End If
                End If
            End While
            ' No terminator was found, so the token runs to the end of the line; with an unclosed
            ' quote this is everything after the opening quote.
            Return _lineStr.Substring(savePos, _pos - savePos)
        End Function

        ''' <summary>
        ''' Returns everything after the current position and its following spaces, unsplit and with
        ''' any quotes kept, for fields such as commands and formats that may contain spaces.
        ''' </summary>
        Public Function GetRestLine() As String
            ForwardToToken()
            Return _lineStr.Substring(_pos)
        End Function

        ''' <summary>
        ''' Returns the line untouched, including leading or trailing spaces, so SDESC and EDESC
        ''' only match when the line is exactly that word.
        ''' </summary>
        Public Function GetWholeLine() As String
            Return _lineStr
        End Function
    End Class

    ''' <summary>
    ''' ActionDef and EventDef mean a header line was read and SDESC (preceded, for events, by
    ''' optional keyword lines) must come next; the two Desc modes collect raw lines until EDESC.
    ''' </summary>
    Private Enum LineMode
        None
        ActionDef
        ActionDesc
        EventDef
        EventDesc
    End Enum


    ''' <summary>
    ''' Byte length of the file, used as the progress bar's range.
    ''' </summary>
    Private Shared Function GetFileSize(ByVal fn As String) As Long
        Dim fi As New System.IO.FileInfo(fn)
        GetFileSize = fi.Length
    End Function

    ''' <summary>
    ''' Parses the file into confData while advancing progress. The loop stops between lines once
    ''' bAborted is True, and Load sets it on any failure before rethrowing. Rows are added as each
    ''' block completes and AcceptChanges runs even after an error, so a failed load leaves the rows
    ''' read up to that point in confData.
    ''' </summary>
    Public Shared Sub Load(ByVal filename As String, ByVal confData As TrapdConfData, ByVal progress As System.Windows.Forms.ProgressBar, ByVal conf As Settings, ByRef bAborted As Boolean)
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)

        Dim defFile As System.IO.StreamReader = Nothing
        Dim lineCount As Long = 0
        Dim line As String = ""
        Try
            Dim current As Integer
            Dim mode As LineMode

            ' Progress is measured in bytes to match the per-line byte estimate below.
            progress.Maximum = GetFileSize(filename)
            progress.Value = 0
            progress.Visible = True

            mode = LineMode.None

            Dim actionDescLines As Integer = 0
            Dim actionDesc As String = ""
            Dim act As DefAction = Nothing

            Dim eventDescLines As Integer = 0
            Dim eventDesc As String = ""
            Dim ev As DefEvent = Nothing

            ' Lets the form repaint before the file is opened; inside the loop this happens every
            ' tenth line.
            System.Windows.Forms.Application.DoEvents()
            defFile = New System.IO.StreamReader(filename, enc)
            While (defFile.Peek > -1) And (Not bAborted)
                Dim l As LineString
                line = defFile.ReadLine()
                l = New LineString(line)
                lineCount += 1
                If lineCount Mod 10 = 0 Then
                    System.Windows.Forms.Application.DoEvents()
                End If
                ' Estimates bytes consumed as the line's encoded length plus two for CR LF; a
                ' 10-byte line advances the bar by 12. The estimate can overshoot the file size,
                ' so it is clamped, because a ProgressBar rejects a Value above Maximum.
                current = progress.Value + enc.GetByteCount(line) + 2
                If current > progress.Maximum Then
                    current = progress.Maximum
                End If
                progress.Value = current

                ' Blank and # lines are only skipped between blocks; inside a description they
                ' become part of the text.
                Select Case mode
                    Case LineMode.None
                        If l.IsIgnoredLine Then
                            Exit Select
                        End If

                        ' The first token selects the record type; any other keyword stops the
                        ' load with the line number and text.
                        Dim token As String = l.GetToken()
                        Select Case token
                            Case "VERSION"
                                ' Each VERSION line adds a row, but Save writes only the first.
                                Dim version As String = l.GetToken
                                Dim r As System.Data.DataRow
                                With confData.VERSION
                                    r = .NewRow
                                    r("VERSION_STR") = version
                                    .Rows.Add(r)
                                End With
                            ' Only the header is kept here; the event row is added at EDESC.
                            ' Missing tokens arrive as empty strings.
                            Case "EVENT"
                                Dim event_name As String = l.GetToken
                                Dim event_OID As String = l.GetToken
                                Dim event_category As String = l.GetToken
                                Dim event_severity As String = l.GetToken
                                ev = New DefEvent(event_name, _
                                                    event_OID, event_category, event_severity)

                                mode = LineMode.EventDef
                            Case "CATEGORY"
                                Dim ctgy_id As String = l.GetToken
                                Dim ctgy_title1 As String = l.GetToken
                                Dim ctgy_title2 As String = l.GetToken
                                Dim r As System.Data.DataRow

                                ' A missing second title copies the first, so CATEGORY 3 "Status"
                                ' stores Status in both title columns.
                                If ctgy_title2 = "" Then
                                    ctgy_title2 = ctgy_title1
                                End If
                                With confData.CATEGORY
                                    r = .NewRow
                                    r("CATEGORY_ID") = ctgy_id
                                    r("CATEGORY_TITLE1") = ctgy_title1
                                    r("CATEGORY_TITLE2") = ctgy_title2
                                    .Rows.Add(r)
                                End With
                            ' The command is the unsplit rest of the line, so it can contain
                            ' spaces without quoting.
                            Case "ACTION"
                                Dim act_timeout As String = l.GetToken
                                Dim act_title As String = l.GetToken
                                Dim act_command As String = l.GetRestLine
                                act = New DefAction(act_timeout, act_title, act_command)
                                mode = LineMode.ActionDef
                            ' The file gives the name before the id.
                            Case "OID_ALIAS"
                                Dim enterprise_name As String = l.GetToken
                                Dim enterprise_id As String = l.GetToken
                                Dim r As System.Data.DataRow
                                r = confData.ENTERPRISE.NewRow
                                r("ENTERPRISE_ID") = enterprise_id
                                r("ENTERPRISE_NAME") = enterprise_name
                                confData.ENTERPRISE.Rows.Add(r)
                            Case Else
                                Throw New TrapdConfFormatException(lineCount, _
                                                                  "Unexpected Line.", line)
                        End Select
                    ' The line right after the ACTION header must be exactly SDESC.
                    Case LineMode.ActionDef
                        If l.GetWholeLine <> "SDESC" Then
                            Throw New TrapdConfFormatException(lineCount, _
                                                              "In ACTION Definition SDESC line is expected.", line)
                        End If
                        actionDescLines = 0
                        actionDesc = ""
                        mode = LineMode.ActionDesc
                    Case LineMode.ActionDesc
                        If l.GetWholeLine = "EDESC" Then
                            Dim r As System.Data.DataRow
                            With confData.ACTION
                                r = .NewRow()
                                r("ACTION_TITLE") = act.title
                                r("ACTION_COMMAND") = act.command
                                r("ACTION_TIMEOUT") = act.timeout
                                r("ACTION_COMMENT") = actionDesc
                                .Rows.Add(r)
                            End With
                            mode = LineMode.None
                        Else
                            ' Lines are kept as read, each followed by CR LF, including blank and
                            ' # lines.
                            actionDesc = actionDesc & line & vbCrLf
                            actionDescLines += 1
                            ' With DescLineMax 3 the fourth description line fails; the EDESC line
                            ' is not counted.
                            If actionDescLines > conf.DescLineMax Then
                                Throw New TrapdConfFormatException(lineCount, _
                                                                 "In ACTION Definition/DESC Field  lines too much.", line)
                            End If
                        End If

                    ' Keyword lines may come in any order and may repeat, a later one overwriting
                    ' an earlier. The first other line must be exactly SDESC, so a blank line here
                    ' fails because its token is empty.
                    Case LineMode.EventDef
                        Dim token As String = l.GetToken()
                        Select Case token
                            Case "EXEC"
                                ev.exec = l.GetRestLine
                            Case "FORMAT"
                                ev.format = l.GetRestLine()
                            Case "DISPLAY"
                                ev.display = l.GetRestLine()
                            Case "NODES"
                                ev.nodes = l.GetRestLine()
                            Case "FORWARD"
                                ev.forward = l.GetRestLine()
                            Case Else
                                If l.GetWholeLine <> "SDESC" Then
                                    Throw New TrapdConfFormatException(lineCount, _
                                                                      "In EVENT Definition SDESC line is expected.", line)
                                End If
                                mode = LineMode.EventDesc
                                eventDescLines = 0
                                eventDesc = ""
                        End Select
                    Case LineMode.EventDesc
                        If l.GetWholeLine = "EDESC" Then
                            Dim r As System.Data.DataRow
                            ' The row is only built here, so an event block that never reaches
                            ' EDESC adds nothing.
                            With confData._EVENT
                                r = .NewRow()
                                r("EVENT_NAME") = ev.eventName
                                r("EVENT_OID") = ev.oid
                                r("EVENT_CATEGORY") = ev.category
                                r("EVENT_SEVERITY") = ev.severity
                                r("EVENT_FORMAT") = ev.format
                                r("EVENT_FORWARD") = ev.forward
                                r("EVENT_DESCRIPTION") = eventDesc
                                r("EVENT_EXEC") = ev.exec
                                r("EVENT_DISPLAY") = ev.display
                                r("EVENT_NODES") = ev.nodes
                                .Rows.Add(r)
                            End With
                            mode = LineMode.None
                        Else
                            eventDesc = eventDesc & line & vbCrLf
                            eventDescLines += 1
                            If eventDescLines > conf.DescLineMax Then
                                Throw New TrapdConfFormatException(lineCount, _
                                                                 "In EVENT Definition/DESC Field lines too much.", line)
                            End If
                        End If
                End Select

            End While
            ' A file that ends inside an ACTION or EVENT block is refused; a cancelled read is not.
            If mode <> LineMode.None AndAlso Not bAborted Then
                Throw New TrapdConfFormatException(lineCount, "EDESC line is expected.", line)
            End If

        Catch ex As TrapdConfFormatException
            ' A format error is passed on unchanged.
            bAborted = True
            Throw ex
        Catch ex As System.Exception
            ' Any other error, such as a missing file or a table constraint failure, is reported
            ' as a general format error carrying the last line number and text.
            bAborted = True
            Throw New TrapdConfFormatException(lineCount, "Format invalid", line)
        Finally
            ' Each cleanup step has its own Try, so a failure in one, such as defFile still being
            ' Nothing when opening failed, neither skips AcceptChanges nor replaces the exception
            ' already being thrown.
            Try
                defFile.Close()
            Catch ex As System.Exception
            End Try
            Try
                ' Marks all loaded rows as unchanged, so the data starts with no pending edits.
                confData.AcceptChanges()
            Catch ex As System.Exception
            End Try
        End Try

    End Sub
    ''' <summary>
    ''' Overwrites the file (append is False) with sections in a fixed order: version, categories,
    ''' actions, enterprises, events. A VERSION row must exist, since the first row's value is read
    ''' directly.
    ''' </summary>
    Public Shared Sub Save(ByVal filename As String, ByVal confData As TrapdConfData)
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)
        Dim writer As System.IO.StreamWriter = New System.IO.StreamWriter(filename, False, enc)
        Try
            writer.WriteLine("VERSION " & CStr(confData.VERSION.Rows(0)("VERSION_STR")))
            writer.WriteLine("############################################################################" & vbCrLf & _
                             "#" & vbCrLf & _
                             "# Display Categories:" & vbCrLf & _
                             "#" & vbCrLf & _
                             "# Categories 0 and 1 are required, and cannot be modified by the user," & vbCrLf & _
                             "# however, their category names never show up.  These can be used" & vbCrLf & _
                             "# as categories in the trap formats below to ""IGNORE"" (don't log or" & vbCrLf & _
                             "# display) or to ""LOGONLY"" (don't display) events." & vbCrLf & _
                             "# Category 2 is required but it's title may be changed via this file." & vbCrLf & _
                             "#" & vbCrLf & _
                             "#")

            Dim view As System.Data.DataView
            Dim r As System.Data.DataRow
            Dim i As Integer

            ' Sorted by id; the second title is written only when present, and Load then copies
            ' the first title into it.
            view = New System.Data.DataView(confData.CATEGORY)
            view.Sort = "CATEGORY_ID"


            For i = 0 To view.Count - 1
                r = view.Item(i).Row

                ' Titles are quoted so that spaces survive reading with GetToken.
                writer.Write("CATEGORY " & CStr(r("CATEGORY_ID")) & " """ & CStr(r("CATEGORY_TITLE1")) & """")
                If r.IsNull("CATEGORY_TITLE2") OrElse CStr(r("CATEGORY_TITLE2")) = "" Then
                    writer.WriteLine()
                Else
                    writer.WriteLine(" """ & CStr(r("CATEGORY_TITLE2")) & """")
                End If

            Next
            view.Dispose()


            writer.WriteLine("############################################################################" & vbCrLf & _
                             "#" & vbCrLf & _
                             "# Operator-initiated (manual) Actions:" & vbCrLf & _
                             "#")

            view = New System.Data.DataView(confData.ACTION)
            view.Sort = "ACTION_TITLE"

            For i = 0 To view.Count - 1
                r = view.Item(i).Row
                ' Timeout and title are written as tokens and the command as the raw rest of the
                ' line, matching the order Load reads them.
                writer.WriteLine("ACTION " & CStr(r("ACTION_TIMEOUT")) & " """ & _
                                    CStr(r("ACTION_TITLE")) & """ " & CStr(r("ACTION_COMMAND")))
                writer.WriteLine("SDESC")
                ' The comment already ends each line with CR LF from Load, so Write is used rather
                ' than WriteLine, and EDESC starts on its own line.
                writer.Write(r("ACTION_COMMENT"))
                writer.WriteLine("EDESC")
            Next
            view.Dispose()

            writer.WriteLine("############################################################################" & vbCrLf & _
                             "#" & vbCrLf & _
                             "# Enterprise:" & vbCrLf & _
                             "#")

            view = New System.Data.DataView(confData.ENTERPRISE)
            view.Sort = "ENTERPRISE_NAME"
            ' Enterprises with an empty id are left out.
            view.RowFilter = "ENTERPRISE_ID <> ''"
            For i = 0 To view.Count - 1
                r = view.Item(i).Row
                ' Name first, then id, in the order Load reads them.
                writer.WriteLine("OID_ALIAS " & CStr(r("ENTERPRISE_NAME")) & " " & _
                                                        CStr(r("ENTERPRISE_ID")))
            Next
            view.Dispose()

            writer.WriteLine("############################################################################" & vbCrLf & _
                             "#" & vbCrLf & _
                             "# Event formats and actions:")

            view = New System.Data.DataView(confData._EVENT)
            view.Sort = "EVENT_NAME"
            For i = 0 To view.Count - 1
                r = view.Item(i).Row

                ' Three # lines precede each event; Load skips them because they fall between
                ' blocks.
                writer.Write("#" & vbCrLf & _
                             "#" & vbCrLf & _
                             "#" & vbCrLf)
                ' Name and OID are bare tokens and the category is quoted, matching Load's EVENT
                ' case.
                writer.WriteLine("EVENT " & CStr(r("EVENT_NAME")) & " " & CStr(r("EVENT_OID")) & _
                                   " """ & CStr(r("EVENT_CATEGORY")) & """ " & CStr(r("EVENT_SEVERITY")))
                ' A null optional field produces no keyword line, so a reload leaves that value
                ' unset.
                If Not r.IsNull("EVENT_FORMAT") Then
                    writer.WriteLine("FORMAT " & CStr(r("EVENT_FORMAT")))
                End If
                If Not r.IsNull("EVENT_EXEC") Then
                    writer.WriteLine("EXEC " & CStr(r("EVENT_EXEC")))
                End If
                If Not r.IsNull("EVENT_DISPLAY") Then
                    writer.WriteLine("DISPLAY " & CStr(r("EVENT_DISPLAY")))
                End If
                If Not r.IsNull("EVENT_NODES") Then
                    writer.WriteLine("NODES " & CStr(r("EVENT_NODES")))
                End If
                If Not r.IsNull("EVENT_FORWARD") Then
                    writer.WriteLine("FORWARD " & CStr(r("EVENT_FORWARD")))
                End If
                writer.WriteLine("SDESC")
                ' A null description gives an empty SDESC/EDESC pair, which Load accepts.
                If Not r.IsNull("EVENT_DESCRIPTION") Then
                    writer.Write(r("EVENT_DESCRIPTION"))
                End If
                writer.WriteLine("EDESC")
            Next

            ' Closing lines are comments that Load skips.
            writer.WriteLine("#")
            writer.WriteLine("# End of configuration for event formats and actions")
            writer.WriteLine("#")
        Finally
            ' Close flushes the buffered output; the file is incomplete until then. It runs after a
            ' failed write too, so the file is not left open.
            writer.Close()
        End Try

    End Sub

End Class
