''' <summary>
''' Print Reports (SysPrtReports from the reports list: templates, WordPad, Print, e-mail) and the
''' report and diagram template screens of the File menu.
''' </summary>
Public Class PrintTests

    ''' <summary>The user's company (California) and mail account, and report 00000001 with two findings lines.</summary>
    Private Const ReportSql As String =
        "UPDATE [SysData] SET [c_company] = 'Acme Pest Control', [c_statelicno] = 'PR1234', [c_defstate] = 'CA', " &
        "[c_emailadr] = 'office@acme.test', [c_emailid] = 'office', [c_emailpw] = 'secret', [c_stmpsrv] = '127.0.0.1';" &
        "INSERT INTO [Master] ([c_keyid], [c_rptno], [c_statcode], [c_escrowno], [c_srvaddress], [c_bname], [c_oname], [c_sname], " &
        "[c_dteadded], [c_dteworked], [c_techname], [c_remarks1], [c_findings1], [c_spareyes1], [c_spareyes2], [c_imglocked], [c_bemailadr], [c_oemailadr], [c_semailadr]) " &
        "VALUES ('0000000001', '00000001', 'O', 'ESC-77', '12 Oak Lane, Sacramento, CA 95825', 'Bob Buyer', 'Olga Owner', 'Sam Sender', " &
        "'2026-12-01 00:00:00', '2026-12-10 00:00:00', 'Joe Tech', 'Roof checked', 1, 0, 0, 0, 'bob@buyer.test', 'olga@owner.test', 'sam@sender.test');" &
        "INSERT INTO [Details] ([c_keyid], [c_rptno], [c_statcode], [c_section], [c_findings1], [c_rmdation], [c_typefindings], [c_typestru], [c_inspected], [c_estimated], [c_price]) " &
        "VALUES ('000000010001', '00000001', '1', 'Section 1', 'Subterranean termites at garage', 'Treat soil', '1', '1', 1, 1, 200)," &
        "('000000010002', '00000001', '2', 'Section 2', 'Dry rot at deck', 'Replace boards', '2', '1', 1, 1, 150);"

    ''' <summary>
    ''' Starts the sqlite3 command-line tool on the program's database file, with the path quoted so
    ''' spaces survive, and pipes the statements to its standard input. Closing the input lets the
    ''' tool read to the end and exit. WaitForExit makes sure the rows are written before the
    ''' program is started and reads them.
    ''' </summary>
    Private Shared Sub Sql(ByVal text As String)
        Dim info As New ProcessStartInfo("sqlite3", """" & Path.Combine(AppFolder, "GalsaBex.sdf") & """")
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        Using p As Process = Process.Start(info)
            p.StandardInput.Write(text)
            p.StandardInput.Close()
            p.WaitForExit()
        End Using
    End Sub

    ''' <summary>Fresh databases with the report, and the started main menu.</summary>
    Private Shared Function StartWithReport(Optional ByVal moreSql As String = "") As GalsaBex.MainMenu
        ' The order matters: the databases are reset first, then the report rows are inserted, and
        ' only then is the program started, so that it loads them. moreSql runs after ReportSql,
        ' so its UPDATEs act on the rows just inserted.
        FreshDatabases()
        Sql(ReportSql & moreSql)
        Dim days As String = Nothing
        Return StartProgram(days)
    End Function

    ''' <summary>
    ''' Opens the reports list from the main menu's Reports button, processes the report and clicks
    ''' Print Reports; the forms opened from there are handed to answer. The list is closed when Print
    ''' Reports closes. Returns the messages shown.
    ''' </summary>
    Private Shared Function ThroughPrintReports(ByVal menu As GalsaBex.MainMenu, ByVal answer As Func(Of Form, Boolean)) As List(Of String)
        ' This flag makes sure the list is processed only once, even when the answerer hands the
        ' same list form over again.
        Dim opened As Boolean = False
        Using answerer As New DialogAnswerer(Function(f)
                                                 If TypeOf f Is GalsaBex.SysRptMaster Then
                                                     ' The list is acted on only after its Edit button is
                                                     ' enabled, that is, after the list has loaded and a
                                                     ' report is current.
                                                     If Not opened AndAlso Find(Of Button)(f, "CmdEdit").Enabled Then
                                                         opened = True
                                                         Click(f, "CmdEdit")
                                                         ' The Print Reports click is deferred until this
                                                         ' callback has returned, so it runs from the list's
                                                         ' message loop. When Print Reports closes, the click
                                                         ' returns and the list is closed, which ends the
                                                         ' Reports button click made below.
                                                         f.BeginInvoke(New MethodInvoker(Sub()
                                                                                             Click(f, "CmdPrintList")
                                                                                             f.Close()
                                                                                         End Sub))
                                                     End If
                                                     ' Every call for the list returns True, so the
                                                     ' caller's answer function never receives the list.
                                                     Return True
                                                 End If
                                                 ' Any other form goes to the caller's answer
                                                 ' function: Print Reports, message boxes, viewers
                                                 ' and e-mail screens. A False result leaves the form
                                                 ' to the answerer's default handling.
                                                 Return answer(f)
                                             End Function)
            ' By the time this click returns, the list has been closed by the deferred step, so
            ' every message of the run has been recorded.
            Click(menu, "MainMasterBtn")
            ' The messages are copied into a new list here, before the answerer is disposed at the
            ' end of the Using block.
            Return answerer.Messages.ToList()
        End Using
    End Function

    ''' <summary>
    ''' Reads the last command line written to the log named by HOSTS_LOG. It has to be read right
    ''' after the program launches an external program and before any other launch adds a line.
    ''' </summary>
    Private Shared Function LastHostCall() As String
        Return File.ReadAllLines(Environment.GetEnvironmentVariable("HOSTS_LOG")).Last()
    End Function

    ''' <summary>
    ''' This is the working copy of report 06 that Print Reports writes to My Documents before
    ''' launching WordPad. The first test edits this file to act as the user's save.
    ''' </summary>
    Private Shared ReadOnly WorkingFile06 As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Temp_JALRATOReport_06.rtf")

    <Fact>
    Public Sub PrintReportsFillsTemplatesOpensWordPadWithReloadAndPrintsReportRows()
        ' stage drives the sequence. At 0 the test reads both templates and clicks Open. At 1 it
        ' answers the after-open message by editing the working file. At 2 it reads the reloaded
        ' text, prints and closes.
        Dim text01 As String = "", text06 As String = "", reloaded As String = "", wordPad As String = "", viewer As String = ""
        Dim stage As Integer = 0
        Dim messages As List(Of String) = Nothing
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartWithReport()
                 messages = ThroughPrintReports(menu,
                     Function(f)
                         If TypeOf f Is GalsaBex.SysPrtReports Then
                             Dim box As RichTextBox = Find(Of RichTextBox)(f, "RichTextBox1")
                             If stage = 0 Then
                                 text01 = box.Text
                                 ' Index 5 is the sixth template, the one that expects report 06
                                 ' and its working file. The box is read straight after the
                                 ' selection, because changing the selection reloads the text.
                                 Find(Of ComboBox)(f, "m_ReportCombo").SelectedIndex = 5
                                 text06 = box.Text
                                 stage = 1
                                 ' Open is clicked after this callback returns. The message box it
                                 ' shows is then handled at stage 1 below.
                                 f.BeginInvoke(New MethodInvoker(Sub() Click(f, "CmdOpenWord")))
                             ElseIf stage = 2 Then
                                 reloaded = box.Text
                                 stage = 3
                                 f.BeginInvoke(New MethodInvoker(Sub()
                                                                     Click(f, "CmdPrint")
                                                                     f.Close()
                                                                 End Sub))
                             End If
                             Return True
                         End If
                         ' The message box is recognised by its type name and by the shared
                         ' message text matching v_AfterOpenMessage. Returning False lets the
                         ' default answer close it, and the assertions on reloaded expect the
                         ' edited file to be loaded afterwards. That reload brings Print Reports
                         ' back to this function at stage 2.
                         If f.GetType().Name = "MessageBoxForm" AndAlso stage = 1 AndAlso v_Msg = v_AfterOpenMessage Then
                             ' WordPad's stand-in has been called; the file is saved as WordPad would.
                             wordPad = LastHostCall()
                             ' The replacement works on the raw RTF text, so it depends on the
                             ' remark appearing there as plain text.
                             File.WriteAllText(WorkingFile06, File.ReadAllText(WorkingFile06).Replace("Roof checked", "Roof checked in WordPad"))
                             stage = 2
                             Return False
                         End If
                         ' Print opens PrtStdReports. The first child control of its viewer holds
                         ' the text read by the assertions: parameters as "Name = value" and data
                         ' rows as "column=value".
                         If TypeOf f Is GalsaBex.PrtStdReports Then
                             viewer = Find(Of Control)(f, "ReportViewer1").Controls(0).Text
                             f.Close()
                             Return True
                         End If
                         Return False
                     End Function)
                 ' Closing the main menu ends the program before the assertions run off the UI
                 ' thread.
                 menu.Close()
             End Sub)
        Assert.Contains("Report No: 00000001", text01)
        Assert.Contains("Property: 12 Oak Lane, Sacramento, CA 95825", text01)
        Assert.Contains("Ordered By: Bob Buyer", text01)
        Assert.Contains("Owner: Olga Owner", text01)
        Assert.Contains("Inspector: Joe Tech", text01)
        Assert.Contains("Escrow No: ESC-77", text06)
        Assert.Contains("Findings: X", text06)
        Assert.Contains("Remarks: Roof checked", text06)
        ' No "{c_" marker is left in either template, so every field marker was replaced with
        ' report data.
        Assert.DoesNotContain("{c_", text01 & text06)
        Assert.StartsWith("wordpad ", wordPad)
        Assert.EndsWith("Temp_JALRATOReport_06.rtf", wordPad)
        Assert.Contains(v_AfterOpenMessage, messages)
        Assert.Contains("Remarks: Roof checked in WordPad", reloaded)
        ' California, findings page with text: the addendum layout without signature block.
        Assert.Contains("Report: WDO-Report-06", viewer)
        Assert.Contains("Layout: GalsaBex.CalReport06a.rdlc", viewer)
        Assert.Contains("OrderNum = 00000001", viewer)
        Assert.Contains("MainCompany = Acme Pest Control", viewer)
        Assert.Contains("StateLicNo = PR1234", viewer)
        Assert.Contains("NextPageNumber = 5", viewer)
        ' Both Details lines of report 00000001 appear among the viewer's rows, one per findings
        ' text.
        Assert.Contains("c_escrowno=ESC-77", viewer)
        Assert.Contains("c_findings1=Subterranean termites at garage", viewer)
        Assert.Contains("c_findings1=Dry rot at deck", viewer)
    End Sub

    <Fact>
    Public Sub EmailFromPrintReportsReachesTheServerWithTheReportsAddresses()
        ' The sink writes each received message as a file in this folder. The folder is cleared
        ' first, so the Single call below sees only this test's mail.
        Dim folder As String = Path.Combine(AppFolder, "mail")
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        ' User Setup's port holds four digits: the first free port from 2525 on.
        Dim sink As Net.Sockets.TcpListener = Nothing
        ' A SocketException means the port is taken, and the loop moves on to the next one. If no
        ' port from 2525 to 2999 starts, sink stays Nothing and reading its endpoint fails.
        For port As Integer = 2525 To 2999
            Try
                sink = Global.SmtpSink.SmtpSink.Start(port, folder)
                Exit For
            Catch ex As Net.Sockets.SocketException
            End Try
        Next
        Dim messages As List(Of String) = Nothing
        Try
            ' The port is read back from the listener and written into the user's mail settings,
            ' so the program sends its mail to this sink.
            Dim port As Integer = CType(sink.LocalEndpoint, Net.IPEndPoint).Port
            OnUi(Sub()
                     Dim menu As GalsaBex.MainMenu = StartWithReport("UPDATE [SysData] SET [c_emailport] = '" & port & "';")
                     ' asked ensures Email is clicked once. sending ensures the mail screen's Send
                     ' button is clicked once.
                     Dim asked As Boolean = False, sending As Boolean = False
                     messages = ThroughPrintReports(menu,
                         Function(f)
                             If TypeOf f Is GalsaBex.SysPrtReports Then
                                 If Not asked Then
                                     asked = True
                                     f.BeginInvoke(New MethodInvoker(Sub()
                                                                         Click(f, "CmdEmail")
                                                                         f.Close()
                                                                     End Sub))
                                 End If
                                 Return True
                             End If
                             ' While Send is still disabled, the e-mail screen is passed over. The
                             ' answerer hands it over again once the button is enabled.
                             If TypeOf f Is GalsaBex.SendeMail AndAlso Not sending AndAlso Find(Of Button)(f, "CmdApply").Enabled Then
                                 sending = True
                                 Find(Of RichTextBox)(f, "vp_Body").Text = "Please find the report."
                                 ' Send runs after this callback returns. Its "eMail has been
                                 ' sent..." message then goes to the default handling and is
                                 ' recorded.
                                 f.BeginInvoke(New MethodInvoker(Sub() Click(f, "CmdApply")))
                                 Return True
                             End If
                             Return False
                         End Function)
                     menu.Close()
                 End Sub)
        Finally
            ' Stopping the sink in Finally frees the port even when the UI steps throw.
            sink.Stop()
        End Try
        Assert.Contains("eMail has been sent...", messages)
        ' Exactly one message file is expected.
        Dim mail As String = File.ReadAllText(Directory.GetFiles(folder).Single())
        Assert.Contains("MAIL FROM:<office@acme.test>", mail)
        ' All three report addresses are envelope recipients. The headers, however, name only the
        ' Sent To address as To, and the Ordered By and Owner addresses as Cc.
        Assert.Contains("RCPT TO:<sam@sender.test>", mail)
        Assert.Contains("RCPT TO:<bob@buyer.test>", mail)
        Assert.Contains("RCPT TO:<olga@owner.test>", mail)
        Assert.Contains("To: sam@sender.test", mail)
        Assert.Contains("Cc: bob@buyer.test, olga@owner.test", mail)
        Assert.Contains("Subject: WDO Inspection Report", mail)
    End Sub

    <Fact>
    Public Sub EmailIsRefusedWithoutAddressesAndABadAddressSendsNothing()
        ' refused holds the messages of the run with no addresses. failed gathers the messages of
        ' both bad-address runs.
        Dim refused As List(Of String) = Nothing, failed As New List(Of String)
        Dim shown As New List(Of String), stayedOpen As New List(Of Boolean)
        OnUi(Sub()
                 ' No e-mail address in the report: Print Reports refuses before SendeMail opens.
                 Dim menu As GalsaBex.MainMenu = StartWithReport("UPDATE [Master] SET [c_bemailadr] = '', [c_oemailadr] = '', [c_semailadr] = '';")
                 Dim asked As Boolean = False
                 refused = ThroughPrintReports(menu,
                     Function(f)
                         ' Only the first Print Reports form is acted on. Every other form gets
                         ' False and so gets the default answer, including the refusal message.
                         If Not TypeOf f Is GalsaBex.SysPrtReports OrElse asked Then Return False
                         asked = True
                         f.BeginInvoke(New MethodInvoker(Sub()
                                                             Click(f, "CmdEmail")
                                                             f.Close()
                                                         End Sub))
                         Return True
                     End Function)
                 menu.Close()
                 ' A malformed Ordered By (CC) or Sent To (To) address: the send stops with the address error and SendeMail stays open.
                 For Each bad As String In {"[c_bemailadr] = 'bob at buyer'", "[c_semailadr] = 'sam at sender'"}
                     ' Each pass starts from fresh databases and spoils one address. The flags are
                     ' reset, so each pass clicks Email and Send once.
                     menu = StartWithReport("UPDATE [SysData] SET [c_emailport] = '1';UPDATE [Master] SET " & bad & ";")
                     asked = False
                     Dim sent As Boolean = False, first As Boolean = True
                     failed.AddRange(ThroughPrintReports(menu,
                         Function(f)
                             If TypeOf f Is GalsaBex.SysPrtReports AndAlso Not asked Then
                                 asked = True
                                 f.BeginInvoke(New MethodInvoker(Sub()
                                                                     Click(f, "CmdEmail")
                                                                     f.Close()
                                                                 End Sub))
                             ElseIf TypeOf f Is GalsaBex.SendeMail AndAlso Not sent Then
                                 sent = True
                                 f.BeginInvoke(New MethodInvoker(Sub()
                                                                     Click(f, "CmdApply")
                                                                     ' Visible is read as soon as the Send click returns.
                                                                     ' True means the e-mail screen stayed open after the
                                                                     ' address error.
                                                                     stayedOpen.Add(f.Visible)
                                                                     f.Close()
                                                                 End Sub))
                             ElseIf f.GetType().Name = "MessageBoxForm" AndAlso sent AndAlso first Then
                                 first = False
                                 ' The text of the message form is read from its private
                                 ' msgbox_text field through reflection.
                                 shown.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                             End If
                             ' True is returned for both screens, so neither gets a default
                             ' answer. Message boxes get False and are answered by default.
                             Return TypeOf f Is GalsaBex.SysPrtReports OrElse TypeOf f Is GalsaBex.SendeMail
                         End Function))
                     menu.Close()
                 Next
             End Sub)
        Assert.Contains("No email Address - You should enter at least one email address...", refused)
        ' Each of the two passes shows the address error exactly once.
        Assert.Equal(Enumerable.Repeat("The specified string is not in the form required for an e-mail address.", 2), shown)
        Assert.Equal({True, True}, stayedOpen)
        Assert.DoesNotContain("eMail has been sent...", failed)
    End Sub

    <Fact>
    Public Sub ReportTemplateInsertedAndSavedIsTheOnePrinted()
        ' This test edits the program's real template file. Its text is kept here and written back
        ' in Finally, so later tests find it unchanged.
        Dim template As String = Path.Combine(AppFolder, "GalsaBex", "JALRATOReport_01.rtf")
        Dim original As String = File.ReadAllText(template)
        Dim header As String = "", saved As String = "", wordPad As String = "", printed As String = ""
        Dim messages As New List(Of String), marginsNoteBottom As Integer, insertTop As Integer
        Try
            OnUi(Sub()
                     Dim menu As GalsaBex.MainMenu = StartWithReport()
                     Dim stage As Integer = 0
                     ' Stage 0 edits the template, inserts a field and saves. Stage 1 waits for
                     ' the save message, reads the saved file and clicks Open. Stage 2 waits for
                     ' the after-open message, records the launch and closes.
                     Using answerer As New DialogAnswerer(Function(f)
                                                              If Not TypeOf f Is GalsaBex.RptSetUp Then Return False
                                                              Dim box As RichTextBox = Find(Of RichTextBox)(f, "RichTextBox1")
                                                              If stage = 0 Then
                                                                  header = Find(Of Control)(f, "FormHeader").Text
                                                                  ' The label's bottom and the Insert button's top are
                                                                  ' captured here for the layout assertion below.
                                                                  marginsNoteBottom = Find(Of Label)(f, "Label3").Bottom
                                                                  insertTop = Find(Of Button)(f, "CmdInsert").Top
                                                                  ' A new line after the Inspector line, the Escrow Number row picked, Insert, then Save.
                                                                  box.Select(box.Text.IndexOf("{c_techname}") + "{c_techname}".Length, 0)
                                                                  box.SelectedText = vbLf & "Escrow: "
                                                                  Dim grid As DataGridView = Find(Of DataGridView)(f, "SelOptionsDataGridView")
                                                                  ' The first cell's value is trimmed before it is
                                                                  ' compared, so padding in the field list does not
                                                                  ' stop the Escrow Number row from being found.
                                                                  grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) Trim(r.Cells(0).Value) = "c_escrowno").Cells(0)
                                                                  Click(f, "CmdInsert")
                                                                  stage = 1
                                                                  ' Save All is clicked after this callback returns.
                                                                  ' Its confirmation message is what lets stage 1
                                                                  ' proceed.
                                                                  f.BeginInvoke(New MethodInvoker(Sub() ClickItem(f, "CmdSaveAll")))
                                                              ElseIf stage = 1 AndAlso Not answerer.Messages.Count = 0 Then
                                                                  saved = File.ReadAllText(template)
                                                                  stage = 2
                                                                  f.BeginInvoke(New MethodInvoker(Sub() Click(f, "CmdOpenWord")))
                                                              ElseIf stage = 2 AndAlso answerer.Messages.Contains(v_AfterOpenMessage) Then
                                                                  wordPad = LastHostCall()
                                                                  f.Close()
                                                              End If
                                                              Return True
                                                          End Function)
                         ClickItem(menu, "ToolStripFileRptSetup")
                         messages.AddRange(answerer.Messages)
                     End Using
                     ' Print Reports then opens on the same report, and its box shows the first
                     ' template with the inserted Escrow field filled from the report.
                     messages.AddRange(ThroughPrintReports(menu,
                         Function(f)
                             If Not TypeOf f Is GalsaBex.SysPrtReports Then Return False
                             printed = Find(Of RichTextBox)(f, "RichTextBox1").Text
                             f.Close()
                             Return True
                         End Function))
                     menu.Close()
                 End Sub)
        Finally
            File.WriteAllText(template, original)
        End Try
        Assert.Equal("Report Form 01 - JALRATOReport_01.rtf", header)
        ' The margins note leaves the Insert button free to be clicked.
        Assert.True(marginsNoteBottom <= insertTop, "Label3 covers Insert")
        Assert.StartsWith("You have selected to Save this Report Form - JALRATOReport_01.rtf...", messages(0))
        ' The saved RTF escapes the marker's braces with backslashes, which is why the expected
        ' text contains \{ and \}.
        Assert.Contains("Escrow: \{c_escrowno\}", saved)
        Assert.StartsWith("wordpad ", wordPad)
        Assert.EndsWith("JALRATOReport_01.rtf", wordPad)
        Assert.Contains(v_AfterOpenMessage, messages)
        Assert.Contains("Escrow: ESC-77", printed)
    End Sub

    <Fact>
    Public Sub AReportTemplateThatCannotBeLoadedLeavesNoOtherReportsTextToSaveOrPrint()
        ' Report-02's template is moved aside so that loading it fails. It is moved back in
        ' Finally.
        Dim template As String = Path.Combine(AppFolder, "GalsaBex", "JALRATOReport_02.rtf")
        Dim shown As New List(Of String)
        ' Picks Report-02 on the screen once, reads the box after the load's message and closes.
        Dim pickSecond As Func(Of Type, Func(Of Form, Boolean)) = Function(screen)
                                                                      Dim picked As Boolean = False
                                                                      Return Function(f)
                                                                                 If Not f.GetType() Is screen Then Return False
                                                                                 If Not picked Then
                                                                                     picked = True
                                                                                     f.BeginInvoke(New MethodInvoker(Sub()
                                                                                                                         ' Index 1 selects Report-02, and the box is read
                                                                                                                         ' after the failed load.
                                                                                                                         Find(Of ComboBox)(f, "m_ReportCombo").SelectedIndex = 1
                                                                                                                         shown.Add(Find(Of RichTextBox)(f, "RichTextBox1").Text)
                                                                                                                         f.Close()
                                                                                                                     End Sub))
                                                                                 End If
                                                                                 Return True
                                                                             End Function
                                                                  End Function
        File.Move(template, template & ".away")
        Try
            OnUi(Sub()
                     Dim menu As GalsaBex.MainMenu = StartWithReport()
                     Using answerer As New DialogAnswerer(pickSecond(GetType(GalsaBex.RptSetUp)))
                         ClickItem(menu, "ToolStripFileRptSetup")
                     End Using
                     ' The messages are not checked; only the two box texts recorded in shown are.
                     ThroughPrintReports(menu, pickSecond(GetType(GalsaBex.SysPrtReports)))
                     menu.Close()
                 End Sub)
        Finally
            File.Move(template & ".away", template)
        End Try
        ' Neither screen keeps Report-01's text under Report-02's name.
        Assert.Equal({"", ""}, shown)
    End Sub

    <Fact>
    Public Sub DiagramTemplatesPreviewEachDiagramOpenPaintWithReloadAndRefresh()
        ' The lists are filled in descending index order, so position 35 - n holds diagram n. For
        ' example, diagram 1 (index 0) is at position 34, and diagram 35 (index 34) is at position
        ' 0.
        Dim headers As New List(Of String), locations As New List(Of String)
        Dim paint As String = "", afterRefresh As String = ""
        Dim messages As List(Of String) = Nothing
        OnUi(Sub()
                 Dim days As String = Nothing
                 FreshDatabases()
                 Dim menu As GalsaBex.MainMenu = StartProgram(days)
                 Dim stage As Integer = 0
                 Using answerer As New DialogAnswerer(Function(f)
                                                          If Not TypeOf f Is GalsaBex.DiaGramSetUp Then Return False
                                                          Dim picture As PictureBox = Find(Of PictureBox)(f, "m_PictureBox")
                                                          If stage = 0 Then
                                                              Dim combo As ComboBox = Find(Of ComboBox)(f, "m_ReportCombo")
                                                              ' The loop counts down, so it ends on index 0. That
                                                              ' first diagram is the one opened in Paint and
                                                              ' refreshed afterwards.
                                                              For i As Integer = 34 To 0 Step -1
                                                                  combo.SelectedIndex = i
                                                                  headers.Add(Find(Of Control)(f, "FormHeader").Text)
                                                                  locations.Add(picture.ImageLocation)
                                                              Next
                                                              stage = 1
                                                              f.BeginInvoke(New MethodInvoker(Sub() Click(f, "CmdOpenWord")))
                                                          ElseIf stage = 1 AndAlso answerer.Messages.Contains(v_AfterOpenMessage) Then
                                                              paint = LastHostCall()
                                                              ' ImageLocation is cleared, so the value read after
                                                              ' Refresh shows that Refresh set it again.
                                                              picture.ImageLocation = Nothing
                                                              ClickItem(f, "CmdRefresh")
                                                              afterRefresh = picture.ImageLocation
                                                              f.Close()
                                                          End If
                                                          Return True
                                                      End Function)
                     ClickItem(menu, "ToolStripFileDiaSetup")
                     messages = answerer.Messages.ToList()
                 End Using
                 menu.Close()
             End Sub)
        For n As Integer = 1 To 35
            ' The "00" format pads the number to two digits; for example, 7 gives
            ' "Diagram_07.jpg".
            Dim name As String = "Diagram_" & n.ToString("00") & ".jpg"
            Assert.Equal("Diagram Image " & n.ToString("00") & " - " & name, headers(35 - n))
            Assert.EndsWith("\JALRATODiagrams\" & name, locations(35 - n))
            ' Loading each file proves it is a readable image, and the Using block releases the
            ' file afterwards.
            Using image As Drawing.Image = Drawing.Image.FromFile(Path.Combine(AppFolder, "JALRATODiagrams", name))
                Assert.True(image.Width > 0)
            End Using
        Next
        ' On this screen Paint is launched on the template path itself, the last one selected,
        ' which is Diagram_01.
        Assert.Equal("mspaint " & locations.Last(), paint)
        Assert.Equal({v_AfterOpenMessage}, messages)
        Assert.Equal(locations.Last(), afterRefresh)
    End Sub

End Class
