' These tests drive the setup screens through the main menu or its button, run scripted steps on
' each open screen, and check both the dialog messages collected along the way and the rows the
' screen shows when opened again. OnScreen holds the shared flow: it finds and clicks the entry,
' runs one step each time the screen is offered while no load is running, then closes the screen.
' Type simulates a user tabbing out of a box, Password answers the admin prompt, and Rows reads
' the screen's bound rows. Most tests start from FreshDatabases, so the keys and counts they
' expect depend on that empty starting state.
Imports GalsaBex.ValidationUtilities

''' <summary>
''' The setup screens opened from the main menu (Findings, Recommendations/Notes, Address, Options,
''' User Setup) and the rules they rest on.
''' </summary>
Public Class SetupScreenTests

    ''' <summary>
    ''' Clicks the menu item (or the button) of the main menu, and on the screen it opens runs each
    ''' step in turn once no load is running, then closes the screen. Returns the messages shown.
    ''' </summary>
    Private Shared Function OnScreen(Of T As Form)(ByVal menu As Form, ByVal item As String, ByVal ParamArray steps() As Action(Of T)) As List(Of String)
        ' The index i persists across calls of the lambda below and advances once per handled
        ' call, so step k runs on the k-th call and the call after the last step closes the
        ' screen.
        Dim messages As New List(Of String), i As Integer = 0
        ' The lambda returns False for forms of any other type, so only the screen of type T is
        ' scripted here.
        Using answerer As New DialogAnswerer(Function(f)
                                                 If Not TypeOf f Is T Then Return False
                                                 ' While a load runs, True is returned without
                                                 ' running a step or advancing i, so the same step is
                                                 ' tried again on a later call instead of acting on a
                                                 ' half-loaded screen.
                                                 If v_cThreadRunning(1) OrElse v_WorkProGressBar.Visible Then Return True
                                                 ' The inner answerer is scoped to a single step, so
                                                 ' the admin password prompt raised by an Add or Save
                                                 ' in that step is answered. Its messages are
                                                 ' appended as each step ends, before those of the
                                                 ' outer answerer.
                                                 Using inner As New DialogAnswerer(AddressOf Password)
                                                     ' Steps receive the form cast to T. With steps
                                                     ' exhausted, closing the form ends the session, so
                                                     ' passing no steps at all just opens and closes the
                                                     ' screen.
                                                     If i < steps.Length Then steps(i)(CType(f, T)) Else f.Close()
                                                     messages.AddRange(inner.Messages)
                                                 End Using
                                                 ' i is advanced for the closing call as well, which
                                                 ' is harmless because the form is gone afterwards.
                                                 i += 1
                                                 Return True
                                             End Function)
            ' Only the top-level items of each MenuStrip and their direct drop-down items are
            ' searched by Name; a deeper submenu item is not found here and falls through to the
            ' button path.
            Dim menuItem As ToolStripItem = menu.Controls.OfType(Of MenuStrip)().SelectMany(Function(m) m.Items.OfType(Of ToolStripMenuItem)()) _
                .SelectMany(Function(m) {CType(m, ToolStripItem)}.Concat(m.DropDownItems.Cast(Of ToolStripItem)())).FirstOrDefault(Function(m) m.Name = item)
            ' Names that match no menu item, such as the main-menu button used by the address
            ' test, are clicked as a control instead.
            If menuItem IsNot Nothing Then menuItem.PerformClick() Else Click(menu, item)
            ' The outer answerer's messages come after every step's messages, so a test comparing
            ' the whole list sees step messages first.
            messages.AddRange(answerer.Messages)
        End Using
        Return messages
    End Function

    ''' <summary>Answers the screen's own password prompt with the administrator password.</summary>
    Private Shared Function Password(ByVal f As Form) As Boolean
        ' Forms with any other title are declined, so other dialogs reach the outer answerer or
        ' the test's own checks.
        If f.Text <> "Admin Security" Then Return False
        ' The prompt's first TextBox gets the password, which means changing vp_Password changes
        ' what every later prompt receives.
        f.Controls.OfType(Of TextBox)().First().Text = vp_Password
        Click(f, "OK")
        Return True
    End Function

    ''' <summary>
    ''' Shared and writable so a test can set a wrong password for one click and restore it. Until
    ''' it is put back, every prompt in any test gets the changed value.
    ''' </summary>
    Private Shared vp_Password As String = "$642"

    ''' <summary>Types into the box and leaves it, as a user tabbing on does.</summary>
    Private Shared Sub Type(ByVal f As Form, ByVal name As String, ByVal text As String)
        ' The search includes child controls at any depth, and First throws if no control has that
        ' name.
        Dim box As Control = f.Controls.Find(name, True).First()
        box.Text = text
        ' These protected handlers are raised in the order a real focus change would raise them,
        ' so screens that validate on Leave or Validating react as they would to a user.
        For Each ev As String In {"OnLeave", "OnValidating", "OnValidated"}
            ' OnValidating needs a CancelEventArgs. The Cancel flag a handler sets is not read
            ' here, so OnValidated is raised after it in every case.
            Dim arg As EventArgs = If(ev = "OnValidating", New System.ComponentModel.CancelEventArgs(), EventArgs.Empty)
            ' Reflection is needed because these On methods are protected members of Control.
            GetType(Control).GetMethod(ev, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {arg})
        Next
    End Sub

    ''' <summary>The rows the screen shows through its binding source.</summary>
    Private Shared Function Rows(ByVal f As Form, ByVal source As String) As List(Of DataRowView)
        ' The BindingSource is read from a non-public instance property named by the caller, and
        ' GetValue's result is assigned to a BindingSource without an explicit cast.
        Dim bs As BindingSource = f.GetType().GetProperty(source, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
        ' bs.List reflects the source's current filter and sort, which is why the address test can
        ' read filtered rows through this method.
        Return bs.List.Cast(Of DataRowView)().ToList()
    End Function

    <Fact>
    Public Sub FindingsAddEditDeleteSaveComeBackAfterReopening()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 ' Each add reads the key box after Add New, so the first findings line carries
                 ' the key just handed out. The first add gives "Termites at 000000000000000".
                 Dim add As Action(Of GalsaBex.SysCatalog2) = Sub(f)
                                                                   ClickItem(f, "CmdAddNewRec")
                                                                   Type(f, "C_findings1TextBox", "Termites at " & Find(Of TextBox)(f, "C_keyidTextBox").Text)
                                                                   Type(f, "C_findings2TextBox", "repair wood")
                                                                   Click(f, "CmdApply")
                                                               End Sub
                 ' Three adds followed by the delete-then-edit step and a save are five calls; a
                 ' sixth call closes the screen.
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SysCatalog2)(menu, "ToolStripFileFindingsSetup",
                     add, add, add,
                     Sub(f)
                         ' The delete removes the current row, which is the third one added. The
                         ' edit then applies to the second row, whose first line becomes "Dry rot
                         ' at" while its second line stays "repair wood".
                         ClickItem(f, "CmdDeleteRec")
                         Click(f, "CmdEdit")
                         Type(f, "C_findings1TextBox", "Dry rot at")
                         Click(f, "CmdApply")
                     End Sub,
                     Sub(f) ClickItem(f, "CmdSaveAll"))
                 Dim rowsAfter As List(Of DataRowView) = Nothing
                 ' Reopening the screen reloads from the database, so these rows prove the save
                 ' rather than the in-memory state.
                 OnScreen(Of GalsaBex.SysCatalog2)(menu, "ToolStripFileFindingsSetup", Sub(f) rowsAfter = Rows(f, "CatalogBindingSource"))
                 ' The counter handed out consecutive 15-digit keys; the third row was deleted.
                 Assert.Equal({"000000000000000", "000000000000001"}, rowsAfter.Select(Function(r) r("c_keyid").ToString()))
                 Assert.Equal({"Termites at 000000000000000", "Dry rot at"}, rowsAfter.Select(Function(r) r("c_findings1").ToString()))
                 Assert.Equal({"repair wood", "repair wood"}, rowsAfter.Select(Function(r) r("c_findings2").ToString()))
                 ' Only the delete confirmation and the save message appear, so the adds and the
                 ' edit raised no dialog.
                 Assert.Equal({"Are you sure? Delete this record..", v_SaveMessage}, messages)
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub RecommendationsAndNotesAreKeptApartByTheirRadios()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 ' The curried Func builds one add step per text, so each call of add yields a
                 ' separate step.
                 Dim add As Func(Of String, Action(Of GalsaBex.SysCatalog)) = Function(text) Sub(f)
                                                                                                ClickItem(f, "CmdAddNewRec")
                                                                                                Type(f, "C_rmdationTextBox", text)
                                                                                                Click(f, "CmdApply")
                                                                                            End Sub
                 ' Both Checked and a click are raised, so a handler on either the checked change
                 ' or the click switches the screen to notes.
                 Dim notes As Action(Of GalsaBex.SysCatalog) = Sub(f)
                                                                   Find(Of RadioButton)(f, "mManufactureRadio").Checked = True
                                                                   Click(f, "mManufactureRadio")
                                                               End Sub
                 ' A finding shown in Findings Setup first: its text must not reach the recommendations and notes.
                 OnScreen(Of GalsaBex.SysCatalog2)(menu, "ToolStripFileFindingsSetup",
                     Sub(f)
                         ClickItem(f, "CmdAddNewRec")
                         Type(f, "C_findings1TextBox", "Termites")
                         Type(f, "C_findings2TextBox", "attic")
                         Click(f, "CmdApply")
                     End Sub, Sub(f) ClickItem(f, "CmdSaveAll"))
                 ' The edit step changes the row that is current after the second add, which makes
                 ' "Treat with borate" become "Treat the attic with borate".
                 OnScreen(Of GalsaBex.SysCatalog)(menu, "ToolStripFileNotesSetup",
                     add("Replace the sill plate"), add("Treat with borate"),
                     Sub(f)
                         Click(f, "CmdEdit")
                         Type(f, "C_rmdationTextBox", "Treat the attic with borate")
                         Click(f, "CmdApply")
                     End Sub,
                     notes, add("Owner was present"), Sub(f) ClickItem(f, "CmdSaveAll"))
                 Dim recommendations As List(Of DataRowView) = Nothing, remarks As List(Of DataRowView) = Nothing
                 ' Three steps run on the reopened screen: read the default list, switch to notes,
                 ' read again. Recommendations and notes therefore come from the same binding
                 ' source under different radios.
                 OnScreen(Of GalsaBex.SysCatalog)(menu, "ToolStripFileNotesSetup",
                     Sub(f) recommendations = Rows(f, "CatalogBindingSource"),
                     notes, Sub(f) remarks = Rows(f, "CatalogBindingSource"))
                 Assert.Equal({"Replace the sill plate", "Treat the attic with borate"}, recommendations.Select(Function(r) r("c_rmdation").ToString()))
                 Assert.Equal({"R", "R"}, recommendations.Select(Function(r) r("c_typecode").ToString()))
                 ' Keys start at one because the finding saved first already took 000000000000000,
                 ' showing that Findings and Notes draw from one counter.
                 Assert.Equal({"000000000000001", "000000000000002"}, recommendations.Select(Function(r) r("c_keyid").ToString()))
                 Assert.Equal({"Owner was present"}, remarks.Select(Function(r) r("c_rmdation").ToString()))
                 Assert.Equal({"N"}, remarks.Select(Function(r) r("c_typecode").ToString()))
                 ' Every recommendation and note row has an empty findings text, so the finding
                 ' added earlier did not carry its text into these rows.
                 Assert.Equal({"", "", ""}, recommendations.Concat(remarks).Select(Function(r) r("c_findings1").ToString()))
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub CatalogTextMustNotBeEmptyAndADuplicateAsks()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 ' All edits happen in one step, so the messages must appear in exactly this
                 ' order.
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SysCatalog)(menu, "ToolStripFileNotesSetup",
                     Sub(f)
                         ClickItem(f, "CmdAddNewRec")
                         ' Blank-only text is refused with the three-character message and leaves
                         ' Apply disabled.
                         Type(f, "C_rmdationTextBox", "   ")
                         Assert.False(Find(Of Button)(f, "CmdApply").Enabled)
                         Type(f, "C_rmdationTextBox", "Treat with borate")
                         ' Cleared again, the box turns Apply back off.
                         Find(Of TextBox)(f, "C_rmdationTextBox").Text = ""
                         ' The text was set without Type, so no Leave or Validating ran. Apply
                         ' turning off therefore comes from the text change itself.
                         Assert.False(Find(Of Button)(f, "CmdApply").Enabled)
                         Type(f, "C_rmdationTextBox", "Treat with borate")
                         Click(f, "CmdApply")
                         ClickItem(f, "CmdAddNewRec")
                         ' The trailing space still triggers the duplicate question, so the
                         ' comparison ignores it.
                         Type(f, "C_rmdationTextBox", "Treat with borate ")
                         ' Cancelling the unsaved duplicate row brings up the exit message as the
                         ' third entry.
                         Click(f, "CmdCancelEdit")
                     End Sub)
                 Assert.Equal({"Invalid Input - Must be at least 3 characters long",
                               "This Description (Treat with borate) already exist..." & Chr(13) & "Are you sure? Continue with this duplication...",
                               v_ExitMessage}, messages)
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub AddressAddFilterAndSaveFromTheMainButton()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 Dim add As Func(Of String, String, Action(Of GalsaBex.SysAccounts)) = Function(name, street) Sub(f)
                                                                                                              ClickItem(f, "CmdAddNewRec")
                                                                                                              Type(f, "C_acctnameTextBox", name)
                                                                                                              Type(f, "C_addr1TextBox", street)
                                                                                                              Type(f, "C_addr2TextBox", "Fresno, CA 93701")
                                                                                                              Type(f, "C_emailadrTextBox", "office@example.com;sales@example.com")
                                                                                                              Click(f, "CmdApply")
                                                                                                          End Sub
                 ' The screen is opened from the main-menu button, which exercises the fallback
                 ' click path in OnScreen.
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SysAccounts)(menu, "MainAddressBtn",
                     add("Baker Homes", "1 Elm St"), add("Adams Realty", "9 Oak Ave"),
                     Sub(f)
                         ' The edit applies to the row current after the second add, which the
                         ' later filter shows is Adams Realty.
                         Click(f, "CmdEdit")
                         Type(f, "C_phone1TextBox", "555-0100")
                         Click(f, "CmdApply")
                     End Sub,
                     Sub(f) ClickItem(f, "CmdSaveAll"))
                 Dim all As List(Of DataRowView) = Nothing, byName As List(Of DataRowView) = Nothing, byStreet As List(Of DataRowView) = Nothing
                 ' Reopened through the menu item, the same screen shows the rows saved from the
                 ' button path.
                 OnScreen(Of GalsaBex.SysAccounts)(menu, "ToolStripFileAddrSetup",
                     Sub(f)
                         all = Rows(f, "AddressBindingSource")
                         ' Setting the filter text directly re-filters the binding source, with no
                         ' Leave needed. The name radio is in effect first, so "Ada" keeps only
                         ' Adams Realty.
                         Find(Of TextBox)(f, "m_AddrFilter").Text = "Ada"
                         byName = Rows(f, "AddressBindingSource")
                         ' With the address radio, the same filter box matches the first street
                         ' line, so "1 Elm" selects Baker Homes.
                         Find(Of RadioButton)(f, "m_RadioAddress").Checked = True
                         Click(f, "m_RadioAddress")
                         Find(Of TextBox)(f, "m_AddrFilter").Text = "1 Elm"
                         byStreet = Rows(f, "AddressBindingSource")
                     End Sub)
                 ' Only the save message appears, so each semicolon-separated email in the list
                 ' passed its check.
                 Assert.Equal({v_SaveMessage}, messages)
                 ' The keys are sorted before the comparison because the row order in the view is
                 ' not fixed by this test. Six-digit account numbers start at zero on a fresh
                 ' database.
                 Assert.Equal({"000000", "000001"}, all.Select(Function(r) r("c_acctno").ToString()).OrderBy(Function(k) k))
                 Assert.Equal({"Adams Realty"}, byName.Select(Function(r) r("c_acctname").ToString()))
                 Assert.Equal("555-0100", byName(0)("c_phone1").ToString())
                 Assert.Equal({"Baker Homes"}, byStreet.Select(Function(r) r("c_acctname").ToString()))
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub AddressNeedsNameAndTwoLinesAndChecksEachEmail()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SysAccounts)(menu, "ToolStripFileAddrSetup",
                     Sub(f)
                         ClickItem(f, "CmdAddNewRec")
                         Type(f, "C_acctnameTextBox", "Baker Homes")
                         Type(f, "C_addr1TextBox", "1 Elm St")
                         ' Name and the first line leave Apply disabled until the second line is
                         ' filled.
                         Assert.False(Find(Of Button)(f, "CmdApply").Enabled)
                         Type(f, "C_addr2TextBox", "Fresno, CA")
                         Assert.True(Find(Of Button)(f, "CmdApply").Enabled)
                         ' The second address lacks a dot after the @, so the check of each
                         ' address in the list raises a question even though the first address is
                         ' valid.
                         Type(f, "C_emailadrTextBox", "office@example.com;sales@example")
                         Click(f, "CmdCancelEdit")
                     End Sub)
                 ' Cancelling this screen raised no exit message, so the email question is the
                 ' only message.
                 Assert.Equal({"Check email address... " & Chr(13) & "Continue with what's entered?"}, messages)
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub OptionsAddedBehindThePasswordNameTheHeadersOnTheNextStart()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 Dim add As Func(Of String, String, Action(Of GalsaBex.SelOptions)) = Function(code, name) Sub(f)
                                                                                                             ClickItem(f, "CmdAddNewRec")
                                                                                                             ' The key box is retyped with its own value only so
                                                                                                             ' its leave and validation handlers run on the key
                                                                                                             ' the screen proposes.
                                                                                                             Type(f, "C_keyidTextBox", Find(Of TextBox)(f, "C_keyidTextBox").Text)
                                                                                                             Type(f, "C_codeidTextBox", code)
                                                                                                             Type(f, "C_optionTextBox", name)
                                                                                                             ' The add-code checkbox is cleared on every row
                                                                                                             ' added through this helper.
                                                                                                             Find(Of CheckBox)(f, "C_addcodeCheckBox").Checked = False
                                                                                                             Click(f, "CmdApply")
                                                                                                         End Sub
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SelOptions)(menu, "ToolStripSystemOptions",
                     Sub(f)
                         ' Filtering to type "01" makes new rows take that type, which is checked
                         ' on reopening.
                         Find(Of TextBox)(f, "m_TypeIDFilter").Text = "01"
                         Click(f, "CmdFilter")
                     End Sub,
                     add("202", "Inspector"), add("203", "Owner"),
                     Sub(f)
                         ' The edit renames the row current after the second add, code 203, so its
                         ' option becomes "Buyer".
                         Click(f, "CmdEdit")
                         Type(f, "C_optionTextBox", "Buyer")
                         Click(f, "CmdApply")
                         ClickItem(f, "CmdSaveAll")
                     End Sub)
                 ' Only the first message is checked; any later messages are not pinned.
                 Assert.Equal(v_SaveMessage, messages(0))
                 menu.Close()
                 ' A fresh start reloads the headers from the saved options, which shows that the
                 ' saved names are read at start-up.
                 menu = StartProgram(Nothing)
                 Assert.Equal("Inspector", v_cTypeHeaders(2))
                 Assert.Equal("Buyer", v_cTypeHeaders(3))
                 Dim rowsAfter As List(Of DataRowView) = Nothing
                 OnScreen(Of GalsaBex.SelOptions)(menu, "ToolStripSystemOptions", Sub(f) rowsAfter = Rows(f, "SelOptionsBindingSource"))
                 ' Trim lets the match work however the stored code is padded.
                 Dim added = rowsAfter.Where(Function(r) {"202", "203"}.Contains(Trim(r("c_codeid"))))
                 Assert.Equal({"01", "01"}, added.Select(Function(r) r("c_typeid").ToString()))
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub OptionsRefuseAWrongPasswordAndCodesThatAreNotThreeDigitsOrTaken()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SelOptions)(menu, "ToolStripSystemOptions",
                     Sub(f)
                         Find(Of TextBox)(f, "m_TypeIDFilter").Text = "01"
                         Click(f, "CmdFilter")
                         ' The wrong value stays in effect only for this one Add New, so the
                         ' refused add yields the invalid-password message. It is restored before
                         ' the next add.
                         vp_Password = "1234"
                         ClickItem(f, "CmdAddNewRec")
                         vp_Password = "$642"
                         ClickItem(f, "CmdAddNewRec")
                         ' Each field is first given a refused value and then an accepted one. The
                         ' messages are, in order: "1" as a key, "20" as a code, then the taken
                         ' key and the taken code on the second add.
                         Type(f, "C_keyidTextBox", "1")
                         Type(f, "C_keyidTextBox", "009")
                         Type(f, "C_codeidTextBox", "20")
                         Type(f, "C_codeidTextBox", "202")
                         Type(f, "C_optionTextBox", "Inspector")
                         Click(f, "CmdApply")
                         ClickItem(f, "CmdAddNewRec")
                         ' "009" was used by the row just applied, so the key is rejected as
                         ' taken. "010" is then accepted, and code "202" is rejected as taken.
                         Type(f, "C_keyidTextBox", "009")
                         Type(f, "C_keyidTextBox", "010")
                         Type(f, "C_codeidTextBox", "202")
                         Click(f, "CmdCancelEdit")
                     End Sub)
                 ' Take(5) ignores any message raised by the final cancel.
                 Assert.Equal({"Invalid Password... This process requires a unique password for security reasons... Most options cannot be added without Administrator password...",
                               "Invalid Key ID - Must be 0-9", "Invalid Code ID - Must be 0-9",
                               "Key ID already exist.. please enter a unique code from 0-9...",
                               "Code ID already exist.. please enter a unique code from 0-9..."}, messages.Take(5))
                 menu.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub UserSetupSavesOnlyWhenItsChecksPassAndShowsTheValuesAgain()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 Dim fill As New Dictionary(Of String, String) From {
                     {"C_companyTextBox", "Valley Pest Control"}, {"C_addr1TextBox", "12 Main St"}, {"C_addr2TextBox", "Fresno, CA 93701"},
                     {"C_defstateTextBox", "AL"}, {"C_deftechTextBox", "J. Smith"}, {"C_statelicnoTextBox", "PR 1234"}, {"C_licregnoTextBox", "FR 5678"},
                     {"C_emailadrTextBox", "office@example.com"}, {"C_emailidTextBox", "office"}, {"C_emailpwTextBox", "secret"},
                     {"C_stmpsrvTextBox", "127.0.0.1"}, {"C_emailportTextBox", "2525"}, {"C_emailsignTextBox", "Regards"}}
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SysOptions)(menu, "ToolStripSystemUserSetup",
                     Sub(f)
                         ' Every field is filled through Type, so each field's leave and
                         ' validation handlers run in dictionary order.
                         For Each pair In fill
                             Type(f, pair.Key, pair.Value)
                         Next
                         ' The logo checkbox is enabled once the fields are filled. It is then
                         ' checked, and reopening shows that this state was saved.
                         Assert.True(Find(Of CheckBox)(f, "C_logoCheckBox").Enabled)
                         Find(Of CheckBox)(f, "C_logoCheckBox").Checked = True
                         Assert.True(CmdSaveAllEnabled(f))
                         ' A port of zero disables Save All without adding a message, which is why
                         ' the expected list has only three entries.
                         Type(f, "C_emailportTextBox", "0")
                         Assert.False(CmdSaveAllEnabled(f))
                         Type(f, "C_emailportTextBox", "2525")
                         ' An empty company name adds the three-character message and disables
                         ' saving.
                         Type(f, "C_companyTextBox", "")
                         Assert.False(CmdSaveAllEnabled(f))
                         Type(f, "C_companyTextBox", "Valley Pest Control")
                         ' "NY" is refused with the two-state message, and restoring "AL" makes
                         ' saving possible again.
                         Type(f, "C_defstateTextBox", "NY")
                         Type(f, "C_defstateTextBox", "AL")
                         Assert.True(CmdSaveAllEnabled(f))
                         ClickItem(f, "CmdSaveAll")
                     End Sub)
                 Assert.Equal({"Invalid Input - You should enter at least THREE characters...", "Invalid Input - You must enter CA or AL", v_SaveMessage}, messages)
                 Dim shown As New Dictionary(Of String, String)
                 OnScreen(Of GalsaBex.SysOptions)(menu, "ToolStripSystemUserSetup",
                     Sub(f)
                         For Each name In fill.Keys
                             shown(name) = Find(Of Control)(f, name).Text
                         Next
                         Assert.True(Find(Of CheckBox)(f, "C_logoCheckBox").Checked)
                     End Sub)
                 ' Every typed value reads back unchanged after reopening, so the save stored all
                 ' thirteen fields.
                 Assert.Equal(fill, shown)
                 menu.Close()
             End Sub)
    End Sub

    Private Shared Function CmdSaveAllEnabled(ByVal f As Form) As Boolean
        ' Only ToolStrips placed directly on the form are searched, and First throws if no Save
        ' All item exists.
        Return f.Controls.OfType(Of ToolStrip)().SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(Function(x) x.Name = "CmdSaveAll").Enabled
    End Function

    <Fact>
    Public Sub ValidationRules()
        ' Nothing, and strings of only spaces, count as empty; a letter with spaces around it does
        ' not.
        Assert.True(f_IsStringEmpty(Nothing))
        Assert.True(f_IsStringEmpty("   "))
        Assert.False(f_IsStringEmpty(" a "))
        ' Surrounding spaces are accepted. A domain with no dot, a missing @, and two @ signs are
        ' each refused.
        Assert.True(f_IsValidEmail(" john.doe+x@mail.example.com "))
        Assert.False(f_IsValidEmail("john@example"))
        Assert.False(f_IsValidEmail("john.example.com"))
        Assert.False(f_IsValidEmail("a@b@example.com"))
        ' The one-digit check accepts exactly one digit, so "07" fails. The three-digit check
        ' needs exactly three digits and refuses Nothing.
        Assert.True(f_IsValidID1d("7"))
        Assert.False(f_IsValidID1d("07"))
        Assert.True(f_IsValidID3d("000"))
        Assert.False(f_IsValidID3d("20"))
        Assert.False(f_IsValidID3d("2a1"))
        Assert.False(f_IsValidID3d(Nothing))
        ' The integer check returns False for "1,000" even with its thousands separator, and True
        ' for "-1" and for "1.5".
        Assert.False(f_IsLessThanZeroInt("1,000"))
        Assert.True(f_IsLessThanZeroInt("-1"))
        Assert.True(f_IsLessThanZeroInt("1.5"))
        ' For decimals, "1,234.50" passes, while a small negative value and text that is not a
        ' number both return True.
        Assert.False(f_IsLessThanZeroDec("1,234.50"))
        Assert.True(f_IsLessThanZeroDec("-0.01"))
        Assert.True(f_IsLessThanZeroDec("abc"))
        ' Zero and the empty string return True; "25" returns False.
        Assert.True(f_IsLessThanOneInt("0"))
        Assert.False(f_IsLessThanOneInt("25"))
        Assert.True(f_IsLessThanOneInt(""))
        ' These pin the results as they stand: True for "a", False for one space, False for " a "
        ' and True for "01".
        Assert.True(f_IsInputEmpty("a"))
        Assert.False(f_IsInputEmpty(" "))
        Assert.False(f_IsInputEmpty2(" a "))
        Assert.True(f_IsInputEmpty2("01"))
    End Sub

    <Fact>
    Public Sub AddWithoutTheCounterRowIsRefused()
        FreshDatabases()
        OnUi(Sub()
                 Dim menu As GalsaBex.MainMenu = StartProgram(Nothing)
                 ' The row counter table is emptied through the sqlite3 command-line tool, so that
                 ' tool must be reachable on the PATH, because UseShellExecute is False.
                 Dim info As New ProcessStartInfo("sqlite3", """" & Path.Combine(AppFolder, "GalsaBex.sdf") & """ ""DELETE FROM SysData""")
                 info.UseShellExecute = False
                 ' Waiting for exit ensures the table is empty before the screen tries to take a
                 ' key.
                 Process.Start(info).WaitForExit()
                 ' Starting at -1 makes the count check fail if the step never ran.
                 Dim count As Integer = -1
                 Dim messages As List(Of String) = OnScreen(Of GalsaBex.SysCatalog2)(menu, "ToolStripFileFindingsSetup",
                     Sub(f)
                         ClickItem(f, "CmdAddNewRec")
                         count = Rows(f, "CatalogBindingSource").Count
                     End Sub)
                 ' Without counter rows, Add New is refused with this single message and no row is
                 ' added to the list.
                 Assert.Equal({"Counter not found... Check with administrator..."}, messages)
                 Assert.Equal(0, count)
                 menu.Close()
             End Sub)
    End Sub

End Class
