' Drives the Reports and History lists and the report screen as a user would, then checks the
' results by querying the program's SQL Server Compact database directly. Each test starts from
' fresh databases and runs its steps on the UI thread. WithReports starts the program and opens a
' list, AddReport adds reports to it, and WithNewReport continues into the report screen. Open
' shows a modal form and hands it to the test's steps, and Answering records the message boxes
' shown inside each step. WaitFor pumps the message loop until a background load or a deferred
' click has finished, because most screens reload asynchronously after Save All or Apply.
Imports System.Data.Common
Imports System.Threading

''' <summary>
''' The Reports and History lists (SysRptMaster "O" and "C" from the main menu's buttons) and editing
''' a report (SysRptDetails from the list's Edit Reports button).
''' </summary>
Public Class ReportTests

    ''' <summary>Lets the program's background loads and timers run until the condition holds.</summary>
    Private Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        ' Gives up after 30 seconds. DoEvents runs deferred clicks, timers and background-load
        ' completions on this UI thread, and the 20 ms sleep keeps the loop from spinning.
        Dim limit As Date = Now.AddSeconds(30)
        Do Until condition()
            If Now > limit Then Throw New TimeoutException("The form did not get there")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>How many answering steps are under way; the innermost one answers the dialogs.</summary>
    Private Shared vp_Depth As Integer

    ''' <summary>Does a step as a user, answering the message boxes it shows; returns their texts.</summary>
    Private Shared Function Answering(ByVal userStep As Action, Optional ByVal answer As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        ' Each call takes the next depth as its level. Only the answerer whose level equals the
        ' current depth records and answers, so the innermost running step handles the dialogs.
        vp_Depth += 1
        Dim level As Integer = vp_Depth
        Using answerer As New DialogAnswerer(Function(f)
                                                 ' A step within this step answers its own dialogs.
                                                 If level <> vp_Depth Then Return True
                                                 If f.GetType().Name = "MessageBoxForm" Then
                                                     texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                                 End If
                                                 ' Without an answer function, every dialog gets
                                                 ' False and goes to the default handling. Message
                                                 ' texts are recorded either way.
                                                 Return answer IsNot Nothing AndAlso answer(f)
                                             End Function)
            Try
                userStep()
            Finally
                ' The depth is restored in Finally. Otherwise a failed step would leave it raised,
                ' and outer answerers would stop answering.
                vp_Depth -= 1
            End Try
        End Using
        Return texts
    End Function

    ''' <summary>Clicks a button of the form's tool strip (its navigator), which must be enabled.</summary>
    Private Shared Sub ClickTool(ByVal f As Form, ByVal name As String)
        ' The enabled check fails the test with the button's name rather than letting the click go
        ' unnoticed.
        Dim item As ToolStripItem = Find(Of ToolStrip)(f, "BaseBindingNavigator").Items(name)
        Assert.True(item.Enabled, name & " is disabled")
        item.PerformClick()
    End Sub

    ''' <summary>Types into the text box as a user does: the box gets the focus and then loses it.</summary>
    Private Shared Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        Dim box As TextBox = Find(Of TextBox)(f, name)
        ' The box loses the focus at the next Type or Click, and that is when the program's checks
        ' on leaving a box run. The findings test relies on this to trigger the area-code message.
        box.Focus()
        box.Text = text
    End Sub

    ''' <summary>Clicks the button that opens a form modally and hands the form to the user's steps once shown.</summary>
    Private Shared Sub Open(Of T As Form)(ByVal owner As Control, ByVal button As String, ByVal steps As Action(Of T))
        ' An exception from the steps is caught inside the modal form's loop and kept in failure.
        ' It is thrown again after the click has returned, wrapping the original. shown detects a
        ' button that never opened a form of type T.
        Dim failure As Exception = Nothing, shown As Boolean = False
        Using answerer As New DialogAnswerer(Function(f)
                                                 If Not TypeOf f Is T Then Return False
                                                 shown = True
                                                 Try
                                                     ' The steps run in their own Answering, one level
                                                     ' deeper, so their dialogs are recorded and answered
                                                     ' there.
                                                     Answering(Sub() steps(DirectCast(f, T)))
                                                 Catch ex As Exception
                                                     failure = ex
                                                 End Try
                                                 ' If the steps left the form open, it is closed
                                                 ' inside Answering, so any prompt raised on closing
                                                 ' is answered.
                                                 If f.Visible Then Answering(Sub() f.Close())
                                                 Return True
                                             End Function)
            Click(owner, button)
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
        Assert.True(shown, button & " opened no " & GetType(T).Name)
    End Sub

    ''' <summary>The list has finished loading when Refresh is enabled again.</summary>
    Private Shared Function Loaded(ByVal f As Form) As Func(Of Boolean)
        ' The result is a condition for WaitFor, not a one-off check.
        Return Function() Find(Of ToolStrip)(f, "BaseBindingNavigator").Items("CmdRefresh").Enabled
    End Function

    ''' <summary>Runs SQL on the program's database, the values going in as parameters @p0, @p1...</summary>
    Private Shared Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As DataRow()
        ' Each call opens its own connection to the program's database file, and values are bound
        ' as @p0, @p1 in order. INSERT and UPDATE produce a reader with no rows, so they return an
        ' empty array.
        Using connection As New System.Data.SqlServerCe.SqlCeConnection()
            connection.ConnectionString = "Data Source=" & Path.Combine(AppFolder, "GalsaBex.sdf")
            connection.Open()
            Dim command As DbCommand = connection.CreateCommand()
            command.CommandText = text
            For i As Integer = 0 To values.Length - 1
                Dim parameter As DbParameter = command.CreateParameter()
                parameter.ParameterName = "@p" & i
                parameter.Value = values(i)
                command.Parameters.Add(parameter)
            Next
            Dim table As New DataTable
            table.Load(command.ExecuteReader())
            Return table.Select()
        End Using
    End Function

    ''' <summary>Adds a report in the open list with the given service address, applies and saves it.</summary>
    Private Shared Sub AddReport(ByVal f As Form, ByVal address As String)
        ' Add may show messages, so it runs inside Answering. The three typed fields derive from
        ' the address, which keeps each report's values distinct.
        Answering(Sub() ClickTool(f, "CmdAddNewRec"))
        Type(f, "C_escrownoTextBox", "E-" & address)
        Type(f, "C_srvaddr1TextBox", address)
        Type(f, "C_bnameTextBox", "Ordered by " & address)
        Click(f, "CmdApply")
        ' Apply leaves Add off until the list is saved and reloaded.
        Assert.False(Find(Of ToolStrip)(f, "BaseBindingNavigator").Items("CmdAddNewRec").Enabled)
        ' Save All must show exactly one message, the save message, before the list reloads.
        Assert.Equal(v_SaveMessage, Answering(Sub() ClickTool(f, "CmdSaveAll")).Single())
        WaitFor(Loaded(f))
    End Sub

    ''' <summary>Starts the program and opens the Reports list from its button, for the user's steps.</summary>
    Private Shared Sub WithReports(ByVal steps As Action(Of GalsaBex.SysRptMaster), Optional ByVal button As String = "MainMasterBtn")
        Dim days As String = Nothing
        ' Only the program is started here; each test resets the databases itself before calling
        ' this.
        Dim menu As GalsaBex.MainMenu = StartProgram(days)
        ' The list's steps begin only after it has finished loading. Open closes the list if the
        ' steps leave it open, and then the menu is closed.
        Open(Of GalsaBex.SysRptMaster)(menu, button, Sub(f)
                                                        WaitFor(Loaded(f))
                                                        steps(f)
                                                    End Sub)
        menu.Close()
    End Sub

    ''' <summary>A findings line of the report, as the Details table holds it.</summary>
    Private Shared Sub AddDetailsLine(ByVal rptNo As String, ByVal keyId As String)
        ' The line is inserted directly, with status O, area code 1A, a price of 10 and the
        ' estimated flag set.
        Sql("INSERT INTO Details (c_keyid, c_rptno, c_statcode, c_areacode, c_price, c_estimated) VALUES (@p0, @p1, 'O', '1A', 10, 1)", keyId, rptNo)
    End Sub

    <Fact>
    Public Sub ReportsAddTwoWithCounterNumbersSaveAllAndDeleteOneWithItsDiagram()
        FreshDatabases()
        OnUi(Sub()
                 Dim jpg As String = Path.Combine(AppFolder, "JALRATOJpegs", "00000002.jpg")
                 WithReports(Sub(f)
                                 Assert.Equal("Open Reports Master File", Find(Of Label)(f, "FormHeader").Text)
                                 AddReport(f, "12 Oak Street")
                                 AddReport(f, "7 Elm Road")
                                 ' On a fresh database the counter yields an 8-digit report number
                                 ' and a 10-digit key, both zero-padded: 1 gives 00000001 and
                                 ' 0000000001.
                                 Dim saved As DataRow() = Sql("SELECT * FROM Master ORDER BY c_rptno")
                                 Assert.Equal({"00000001", "00000002"}, saved.Select(Function(r) CStr(r("c_rptno"))))
                                 Assert.Equal({"0000000001", "0000000002"}, saved.Select(Function(r) CStr(r("c_keyid"))))
                                 Assert.Equal({"12 Oak Street", "7 Elm Road"}, saved.Select(Function(r) CStr(r("c_srvaddr1"))))
                                 Assert.Equal("O", saved(1)("c_statcode"))
                                 ' Apply filled the defaults of a new report.
                                 Assert.Equal("DEF000", saved(1)("c_acctno"))
                                 Assert.True(CBool(saved(1)("c_typerpt1")))
                                 ' The second report has a findings line and a locked diagram; Delete and Save All remove all three.
                                 AddDetailsLine("00000002", "000000020001")
                                 ' A jpeg named after report 2 is put in place so that deleting
                                 ' the report can be shown to remove it.
                                 File.Copy(Path.Combine(AppFolder, "JALRATODiagrams", "Diagram_01.jpg"), jpg, True)
                                 ClickTool(f, "CmdMoveLastRec")
                                 Assert.Equal("00000002", Find(Of TextBox)(f, "C_rptnoTextBox").Text)
                                 Assert.StartsWith("This will Remove this Report", Answering(Sub() ClickTool(f, "CmdDeleteRec")).Single())
                                 ' The delete stays pending until Save All is enabled and clicked.
                                 ' The jpeg must still exist in the meantime.
                                 WaitFor(Function() Find(Of ToolStrip)(f, "BaseBindingNavigator").Items("CmdSaveAll").Enabled)
                                 Assert.True(File.Exists(jpg))
                                 Answering(Sub() ClickTool(f, "CmdSaveAll"))
                                 WaitFor(Loaded(f))
                             End Sub)
                 ' After Save All, the report, its Details line and its jpeg are all gone, and
                 ' only report 1 is left.
                 Assert.False(File.Exists(jpg))
                 Assert.Equal({"00000001"}, Sql("SELECT c_rptno FROM Master").Select(Function(r) CStr(r(0))))
                 Assert.Empty(Sql("SELECT * FROM Details"))
                 ' Counters go on past 32767 and are not handed out again.
                 Sql("UPDATE SysData SET c_invtcounter = 40000, c_shopcounter = 40000")
                 WithReports(Sub(f) AddReport(f, "3 Ash Lane"))
                 ' The new report uses counter value 40000, which gives report 00040000 and key
                 ' 0000040000, and leaves the counter at 40001.
                 Assert.Equal(40001D, CDec(Sql("SELECT c_invtcounter FROM SysData").Single()(0)))
                 Assert.Equal("0000040000", CStr(Sql("SELECT c_keyid FROM Master WHERE c_rptno = @p0", "00040000").Single()(0)))
             End Sub)
    End Sub

    <Fact>
    Public Sub CloseToHistoryShowsInHistoryAndReOpenPutsItBack()
        FreshDatabases()
        OnUi(Sub()
                 WithReports(Sub(f)
                                 ' The report screen's required fields are filled with "X" and a
                                 ' findings box is ticked, because Save All stays off until all of
                                 ' them are set.
                                 AddReport(f, "3 Pine Lane")
                                 ' Edited in the report screen first: closing must keep what it saved.
                                 Click(f, "CmdEdit")
                                 Open(Of GalsaBex.SysRptDetails)(f, "CmdEditRpt", Sub(d)
                                                                                      WaitFor(Loaded(d))
                                                                                      For Each field As String In {"C_srvstateTextBox", "C_srvzipTextBox", "C_pdescrip1TextBox", "C_tag1TextBox", "C_baddr1TextBox",
                                                                                                                   "C_baddr2TextBox", "C_oaddr1TextBox", "C_oaddr2TextBox", "C_snameTextBox", "C_saddr1TextBox", "C_saddr2TextBox"}
                                                                                          Type(d, field, "X")
                                                                                      Next
                                                                                      Click(d, "C_findings2CheckBox")
                                                                                      Type(d, "C_onameTextBox", "Olga Owner")
                                                                                      Type(d, "C_technameTextBox", "Tom Tech")
                                                                                      Type(d, "C_srvcityTextBox", "Springfield")
                                                                                      Answering(Sub() ClickTool(d, "CmdSaveAll"))
                                                                                      WaitFor(Loaded(d))
                                                                                  End Sub)
                                 ' The Details line is added so that closing can be shown to
                                 ' change the status of the report's lines too.
                                 AddDetailsLine("00000001", "000000010001")
                                 ' The list may reload the report first; then it is selected again.
                                 If Not Find(Of Button)(f, "CmdClearList").Enabled Then
                                     WaitFor(Loaded(f))
                                     Click(f, "CmdEdit")
                                 End If
                                 ' Closing asks for exactly one confirmation. The change is
                                 ' written only by Save All below.
                                 Assert.StartsWith("This will Close this Report", Answering(Sub() Click(f, "CmdClearList")).Single())
                                 WaitFor(Function() Find(Of ToolStrip)(f, "BaseBindingNavigator").Items("CmdSaveAll").Enabled)
                                 Answering(Sub() ClickTool(f, "CmdSaveAll"))
                                 WaitFor(Loaded(f))
                                 ' The Open list is empty after the save, since its only report
                                 ' now has status C.
                                 Assert.Equal(0, Find(Of DataGridView)(f, "MasterDataGridView").Rows.Count)
                             End Sub)
                 ' Both the report and its Details line now carry status C, and the fields saved
                 ' from the report screen are unchanged.
                 Assert.Equal("C", Sql("SELECT c_statcode FROM Master").Single()(0))
                 Assert.Equal({"Springfield", "Tom Tech", "Olga Owner"}, Sql("SELECT c_srvcity, c_techname, c_oname FROM Master").Single().ItemArray)
                 Assert.Equal("C", Sql("SELECT c_statcode FROM Details").Single()(0))
                 WithReports(Sub(f)
                                 ' The History button opens the same list form, with status C
                                 ' reports and a different header.
                                 Assert.Equal("Closed Reports History File", Find(Of Label)(f, "FormHeader").Text)
                                 Assert.Equal("3 Pine Lane", Find(Of TextBox)(f, "C_srvaddr1TextBox").Text)
                                 Click(f, "CmdEdit")
                                 ' In History the close button becomes Re-Open, and saving sets
                                 ' the status back to O.
                                 Assert.Equal("Re-Open Reports", Find(Of Button)(f, "CmdClearList").Text)
                                 Assert.StartsWith("This will Re-Open this Report", Answering(Sub() Click(f, "CmdClearList")).Single())
                                 WaitFor(Function() Find(Of ToolStrip)(f, "BaseBindingNavigator").Items("CmdSaveAll").Enabled)
                                 Answering(Sub() ClickTool(f, "CmdSaveAll"))
                                 WaitFor(Loaded(f))
                             End Sub, "MainHistoryBtn")
                 ' Re-Open restores status O on the report and on its line, and keeps the edited
                 ' fields.
                 Assert.Equal("O", Sql("SELECT c_statcode FROM Master").Single()(0))
                 Assert.Equal({"Springfield", "Tom Tech", "Olga Owner"}, Sql("SELECT c_srvcity, c_techname, c_oname FROM Master").Single().ItemArray)
                 Assert.Equal("O", Sql("SELECT c_statcode FROM Details").Single()(0))
             End Sub)
    End Sub

    ''' <summary>Adds a report in the list and opens it with Process and Edit Reports, for the user's steps.</summary>
    Private Shared Sub WithNewReport(ByVal steps As Action(Of GalsaBex.SysRptDetails))
        ' On fresh databases the report added here is always report 00000001, whose jpeg and
        ' Details keys the tests below expect.
        WithReports(Sub(f)
                        AddReport(f, "12 Oak Street")
                        Click(f, "CmdEdit")
                        Open(Of GalsaBex.SysRptDetails)(f, "CmdEditRpt", Sub(d)
                                                                             WaitFor(Loaded(d))
                                                                             steps(d)
                                                                         End Sub)
                    End Sub)
    End Sub

    Private Shared Sub ShowTab(ByVal d As Form, ByVal tab As String)
        ' As a click on the tab's header: the tab control takes the focus and shows the page.
        Find(Of TabControl)(d, "TabControl1").Focus()
        Find(Of TabControl)(d, "TabControl1").SelectedTab = Find(Of TabPage)(d, tab)
        ' DoEvents lets the tab change and its events run before the next step.
        Application.DoEvents()
    End Sub

    ''' <summary>Picks the first row of a lookup's list and presses its Apply (or Select) button.</summary>
    Private Shared Sub PickFirst(ByVal lookup As Form, ByVal grid As String, ByVal button As String)
        ' Lookups load their lists in the background. Both a first row and an enabled button are
        ' needed before picking.
        WaitFor(Function() Find(Of DataGridView)(lookup, grid).Rows.Count > 0 AndAlso Find(Of Button)(lookup, button).Enabled)
        Find(Of DataGridView)(lookup, grid).CurrentCell = Find(Of DataGridView)(lookup, grid).Rows(0).Cells(0)
        Click(lookup, button)
    End Sub

    <Fact>
    Public Sub EditReportTakesAddressFromLookupCopiesItAndSavesAll()
        FreshDatabases()
        ' An address as Address Setup writes it, every column filled.
        Sql("INSERT INTO Address VALUES (@p0, @p1, @p2, @p3, '', '', '', 'F', '', '', '', 0, 0, 0, 0, @p4)",
            "000001", "Ann Agent", "1 Main St", "Springfield, CA 90000", "ann@example.com")
        OnUi(Sub()
                 WithNewReport(Sub(d)
                                   Type(d, "C_srvcityTextBox", "Springfield")
                                   Type(d, "C_srvstateTextBox", "CA")
                                   Type(d, "C_srvzipTextBox", "90000")
                                   Type(d, "C_technameTextBox", "Tom Tech")
                                   Type(d, "C_pdescrip1TextBox", "One-story house")
                                   Type(d, "C_tag1TextBox", "X")
                                   ' The first address in the lookup fills the Ordered By name and
                                   ' address lines.
                                   Open(Of GalsaBex.SysAccounts)(d, "CmdAddr1Sch", Sub(a) PickFirst(a, "AddressDataGridView", "CmdEdit"))
                                   Assert.Equal("Ann Agent", Find(Of TextBox)(d, "C_bnameTextBox").Text)
                                   Assert.Equal("Springfield, CA 90000", Find(Of TextBox)(d, "C_baddr2TextBox").Text)
                                   ' The two Fill buttons copy the Ordered By details to the Owner
                                   ' and Sent To fields. The Sent To e-mail comes from the
                                   ' address's e-mail.
                                   Click(d, "CmdAddr2Fill")
                                   Click(d, "CmdAddr3Fill")
                                   Assert.Equal("ann@example.com", Find(Of TextBox)(d, "C_semailadrTextBox").Text)
                                   ' After the lookup and fills, Save All is still off. Ticking a
                                   ' findings box enables it.
                                   Assert.False(Find(Of ToolStrip)(d, "BaseBindingNavigator").Items("CmdSaveAll").Enabled)
                                   Click(d, "C_findings1CheckBox")
                                   Assert.True(Find(Of ToolStrip)(d, "BaseBindingNavigator").Items("CmdSaveAll").Enabled)
                                   Assert.Equal(v_SaveMessage, Answering(Sub() ClickTool(d, "CmdSaveAll")).Single())
                                   WaitFor(Loaded(d))
                                   ' The owner name is still shown after the save's reload, so the
                                   ' copied value was saved.
                                   Assert.Equal("Ann Agent", Find(Of TextBox)(d, "C_onameTextBox").Text)
                               End Sub)
                 Dim report As DataRow = Sql("SELECT * FROM Master").Single()
                 Assert.Equal({"Ann Agent", "Ann Agent", "Ann Agent", "Springfield", "Tom Tech"},
                              {"c_bname", "c_oname", "c_sname", "c_srvcity", "c_techname"}.Select(Function(c) CStr(report(c))))
                 Assert.True(CBool(report("c_findings1")))
             End Sub)
    End Sub

    ''' <summary>Adds a findings line: area code and price typed, its texts from the catalog lookups, Apply.</summary>
    Private Shared Sub AddFindingsLine(ByVal d As Form, ByVal areaCode As String)
        ' The catalog lookups fill the findings, recommendation and notes. As the assertions below
        ' expect, findings1 and findings3 come from the catalog's findings texts, while the
        ' recommendation and notes come from the R and N rows.
        Click(d, "CmdAddNewRec")
        Type(d, "Item_C_areacodeTextBox", areaCode)
        Type(d, "Item_C_priceTextBox", "25.00")
        Open(Of GalsaBex.LookUpFindings)(d, "CmdListFindings", Sub(l) PickFirst(l, "CatalogDataGridView", "CmdApply"))
        Type(d, "Item_C_findings2TextBox", "Garage " & areaCode)
        Open(Of GalsaBex.LookUpNotes)(d, "CmdListRecomm", Sub(l) PickFirst(l, "CatalogDataGridView", "CmdApply"))
        Open(Of GalsaBex.LookUpNotes)(d, "CmdListNotes", Sub(l) PickFirst(l, "CatalogDataGridView", "CmdApply"))
        Click(d, "CmdApply")
    End Sub

    <Fact>
    Public Sub FindingsTabAddsAndEditsLinesFromTheCatalogLookupsAndSaveAllWritesThem()
        FreshDatabases()
        ' There is one catalog row for each type code, F, R and N, so each lookup's first row is
        ' the one of its kind.
        Sql("INSERT INTO Catalog (c_keyid, c_findings1, c_findings2, c_rmdation, c_typecode) VALUES " &
            "('000000000000001', 'Subterranean termites', 'See diagram', '', 'F'), ('000000000000002', '', '', 'Treat the soil', 'R'), " &
            "('000000000000003', '', '', 'Owner was told', 'N')")
        OnUi(Sub()
                 WithNewReport(Sub(d)
                                   For Each field As String In {"C_srvcityTextBox", "C_srvstateTextBox", "C_srvzipTextBox", "C_technameTextBox", "C_pdescrip1TextBox", "C_tag1TextBox",
                                                                "C_baddr1TextBox", "C_baddr2TextBox", "C_onameTextBox", "C_oaddr1TextBox", "C_oaddr2TextBox",
                                                                "C_snameTextBox", "C_saddr1TextBox", "C_saddr2TextBox"}
                                       Type(d, field, "X")
                                   Next
                                   Click(d, "C_findings1CheckBox")
                                   ShowTab(d, "TabFindings")
                                   AddFindingsLine(d, "1A")
                                   AddFindingsLine(d, "2B")
                                   ' A double-click on the first line's row header edits that line.
                                   Dim grid As DataGridView = Find(Of DataGridView)(d, "DetailsDataGridView")
                                   grid.CurrentCell = grid.Rows(0).Cells(0)
                                   ' The grid's protected row-header double-click handler is
                                   ' invoked through reflection. It gets row 0, column -1 (the row
                                   ' header) and a two-click left-button event.
                                   GetType(DataGridView).GetMethod("OnRowHeaderMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid,
                                       {New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))})
                                   ' The edited line keeps its key and gets area code 1C, as the
                                   ' assertions below expect.
                                   Type(d, "Item_C_areacodeTextBox", "1C")
                                   Click(d, "CmdApply")
                                   ' An empty area code is refused when the box is left.
                                   Click(d, "CmdAddNewRec")
                                   ' Focusing the price box makes the empty area box lose the
                                   ' focus, and that raises the message.
                                   Assert.Equal({"Invalid Input - Must be at least 2 characters like 1A, 2A,1B etc..."}, Answering(Sub() Type(d, "Item_C_priceTextBox", "5")))
                                   ' Cancel discards the empty line, so only the two added lines
                                   ' are saved.
                                   Click(d, "CmdCancelEdit")
                                   ShowTab(d, "TabMaster")
                                   Assert.Equal(v_SaveMessage, Answering(Sub() ClickTool(d, "CmdSaveAll")).Single())
                                   WaitFor(Loaded(d))
                               End Sub)
                 Dim lines As DataRow() = Sql("SELECT * FROM Details ORDER BY c_keyid")
                 ' A line's key is the report number followed by a four-digit line number:
                 ' 00000001 and 0001 give 000000010001.
                 Assert.Equal({"000000010001", "000000010002"}, lines.Select(Function(r) CStr(r("c_keyid"))))
                 Assert.Equal({"1C", "2B"}, lines.Select(Function(r) CStr(r("c_areacode"))))
                 Assert.Equal({"Subterranean termites", "Garage 1A", "See diagram", "Treat the soil", "Owner was told", "00000001"},
                              {"c_findings1", "c_findings2", "c_findings3", "c_rmdation", "c_notes", "c_rptno"}.Select(Function(c) CStr(lines(0)(c))))
             End Sub)
    End Sub

    <Fact>
    Public Sub EmptyRequiredFieldKeepsSaveAllOffUntilFilled()
        FreshDatabases()
        OnUi(Sub()
                 WithNewReport(Sub(d)
                                   ' Every required field but the city filled: Save All stays off until the city is typed.
                                   For Each field As String In {"C_srvstateTextBox", "C_srvzipTextBox", "C_technameTextBox", "C_pdescrip1TextBox", "C_tag1TextBox",
                                                                "C_baddr1TextBox", "C_baddr2TextBox", "C_onameTextBox", "C_oaddr1TextBox", "C_oaddr2TextBox",
                                                                "C_snameTextBox", "C_saddr1TextBox", "C_saddr2TextBox"}
                                       Type(d, field, "X")
                                   Next
                                   Click(d, "C_findings2CheckBox")
                                   Dim saveAll As ToolStripItem = Find(Of ToolStrip)(d, "BaseBindingNavigator").Items("CmdSaveAll")
                                   Assert.False(saveAll.Enabled)
                                   Type(d, "C_srvcityTextBox", "Springfield")
                                   Assert.True(saveAll.Enabled)
                                   ' A single space counts as empty, so Save All goes off again.
                                   Type(d, "C_srvcityTextBox", " ")
                                   Assert.False(saveAll.Enabled)
                               End Sub)
             End Sub)
    End Sub

    <Fact>
    Public Sub DiagramTabShowsTheTemplatesOpensPaintAndLockCopiesTheDiagramToTheReportsJpeg()
        FreshDatabases()
        Dim jpg As String = Path.Combine(AppFolder, "JALRATOJpegs", "00000001.jpg")
        OnUi(Sub()
                 WithNewReport(Sub(d)
                                   ShowTab(d, "TabDiagram")
                                   Dim picture As PictureBox = Find(Of PictureBox)(d, "m_PictureBox")
                                   ' The combo lists 35 diagram templates. Index 2 is the third,
                                   ' Diagram_03.
                                   Assert.Equal(35, Find(Of ComboBox)(d, "m_ReportCombo").Items.Count)
                                   Find(Of ComboBox)(d, "m_ReportCombo").SelectedIndex = 2
                                   Assert.EndsWith("\JALRATODiagrams\Diagram_03.jpg", picture.ImageLocation)
                                   Assert.True(File.Exists(Path.Combine(AppFolder, "JALRATODiagrams", "Diagram_03.jpg")))
                                   ' Open starts Paint on a copy, then offers to reload it; Yes shows the copy.
                                   Assert.Equal({v_AfterOpenMessage}, Answering(Sub()
                                                                                    Click(d, "CmdOpenWord")
                                                                                    ' The message is answered by default, which reloads
                                                                                    ' the picture from the working copy named
                                                                                    ' Temp_Diagram_03.jpg.
                                                                                    WaitFor(Function() picture.ImageLocation.EndsWith("Temp_Diagram_03.jpg"))
                                                                                End Sub))
                                   Assert.StartsWith("mspaint ", File.ReadAllLines(Environment.GetEnvironmentVariable("HOSTS_LOG")).Last())
                                   ' Lock In Diagram copies the shown diagram to JALRATOJpegs\<report number>.jpg.
                                   File.Delete(jpg)
                                   ' The report's jpeg is deleted first, so its existence
                                   ' afterwards shows that ticking Lock copied the diagram. Once
                                   ' it is locked, the diagram combo is disabled.
                                   Click(d, "C_imglockedCheckBox")
                                   Assert.True(File.Exists(jpg))
                                   Assert.False(Find(Of ComboBox)(d, "m_ReportCombo").Enabled)
                               End Sub)
             End Sub)
    End Sub

End Class
