Imports GalsaBex.ValidationUtilities
Partial Public Class SysRptDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for confirmation, and only on "Yes" commits the form and writes every changed table in
    ''' one call. The reload at the end runs after both a successful save and a caught exception,
    ''' because it sits outside the Try, so the form always shows what was reloaded rather than the
    ''' unsaved edits.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Runs before EndEdit, so anything it writes into bound controls is part of the
                ' row that gets committed and saved.
                CalulateTotals()
                ' Clearing vp_InputHasChg switches change tracking off, so C_AnyTextChanged and
                ' p_SetApplyButton do nothing while the reload refills the controls and cannot
                ' turn Save back on.
                InputsOnOff(False)
                CmdsOnOff(False)
                p_ProGressBar(True, "Updating Coupon Data Tables...", 1)

                ' The order matters: Validate pushes the focused control's pending value into its
                ' binding, EndEdit commits the current row into GalsaBexDataSet, and only then
                ' does UpdateAll write the dataset. Without the first two steps the last edit
                ' could be left out of the save.
                Me.Validate()
                p_WriteBoundValues(Me, Me.MasterBindingSource)
                Me.MasterBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)
                p_ProGressBar(False, "Reloading Data Tables..............", 2)
                ' The progress bar is hidden on both the success and the exception path, so it
                ' never stays on screen after a failed update.
                v_WorkProGressBar.Hide()
            Catch ex As Exception
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' The same m_DataTablesUpd value is set before every TrdLoadTables call in this form,
            ' both here and in CmdRefresh_Click.
            m_DataTablesUpd = "1234567890ABFL"
            TrdLoadTables()
        End If
    End Sub

    ''' <summary>
    ''' Both buttons are disabled first, so a False argument always leaves them off. A True argument
    ''' turns Refresh back on only while the master tab is active, and turns Save on only when the
    ''' required-field check passed and vp_RptType is "O". For example, True on the master tab with
    ''' vp_AllowSaveAll True and vp_RptType "C" enables Refresh only.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean)

        CmdSaveAll.Enabled = False
        CmdRefresh.Enabled = False

        If (OnOff = True) And (vp_IsTabMaster = True) Then

            CmdRefresh.Enabled = OnOff
            If (vp_AllowSaveAll = True) And (vp_RptType = "O") Then
                CmdSaveAll.Enabled = OnOff
            End If
        End If

    End Sub

    ''' <summary>
    ''' Only sets the flag that gates change tracking. It does not enable or disable any control.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        vp_InputHasChg = OnOff
    End Sub

    ''' <summary>
    ''' The confirmation appears only when one of the pending-save flags is set. Otherwise the
    ''' tables are reloaded at once, and any unsaved edits in the controls are replaced by the
    ''' reloaded data.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        If vp_AllowSaveAll = True Or vp_AllowSaveAllFind = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Return
            End If
        End If
        InputsOnOff(False)
        CmdsOnOff(False)
        m_DataTablesUpd = "1234567890ABFL"
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Nothing happens while tabs are loading. Otherwise the page being entered decides which
    ''' commands and flags are on. Every tab except the master is reachable only while
    ''' vp_InputHasChg is True; if it is False, the user is sent back to the master tab.
    ''' </summary>
    Private Sub AnyTabPage_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabMaster.Enter, TabFindings.Enter, TabEstimate.Enter, TabComplete.Enter, TabDiagram.Enter
        If vp_IsTabLoading <> True Then
            ' Mono fires a page's Enter again each time the focus moves to a control within it,
            ' which would undo what the page set up (add or edit mode, the focused box); Windows
            ' fires it once as the page is entered, so a repeat for the same page is ignored.
            Static EnteredTab As Object = Nothing
            If sender Is EnteredTab Then Return
            EnteredTab = sender
            Dim Tab As TabPage
            Dim TabName As String
            Tab = CType(sender, System.Windows.Forms.TabPage)
            TabName = Tab.Name

            ' vp_IsTabActive mirrors the tracking flag at the moment of entry, and the Leave
            ' handler also uses it to decide whether to warn the user.
            vp_IsTabActive = vp_InputHasChg

            If vp_IsTabActive = True Then
                ' GetChar is 1-based, so this tests the 56th character of v_UsersOptions. An "N"
                ' there refuses entry to tabs whose name starts with "PeriodSales" and routes the
                ' user to the master tab through the Else branch below.
                If TabName.StartsWith("PeriodSales") AndAlso GetChar(v_UsersOptions, 56) = "N" Then
                    v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    vp_IsTabActive = False
                End If
            End If

            If vp_IsTabActive = True Then

                ' Cleared for every tab, so CmdsOnOff(True) re-enables Refresh only after the
                ' master branch sets it back to True.
                vp_IsTabMaster = False
                If TabName.StartsWith("TabMaster") = True Then
                    ' When findings or other-tab edits were flagged, the required-field check is
                    ' run again on returning to the master tab, so the Save button reflects the
                    ' current contents of every tab.
                    If vp_AllowSaveAllFind Or vp_AllowSaveAllOther Then
                        p_SetApplyButton()
                    End If
                    ' These per-tab flags gate the cost validation and the other-field change
                    ' handler, so they are cleared whenever the master tab is active.
                    vp_InputHasChg4 = False
                    vp_InputHasChg3 = False
                    vp_InputHasChg2 = False
                    vp_IsTabMaster = True
                    CmdsOnOff(True)
                End If

                If TabName.StartsWith("TabDiagram") = True Then
                    CmdsOnOff(False)
                    vp_InputHasChg3 = True
                    ' A locked image disables the template combo so the diagram cannot be
                    ' restarted from a template; an unlocked one lets the user pick a starting
                    ' template.
                    If C_imglockedCheckBox.CheckState = CheckState.Checked Then
                        m_DiagramHeader.Text = "Image Locked - Turn Lock In Diagram Off to Start Over..."
                        m_ReportCombo.Enabled = False
                    Else
                        m_DiagramHeader.Text = "Select Template Diagram as the Starting Point..."
                        m_ReportCombo.Enabled = True
                    End If
                    LoadReport()

                    ' For report type "C", the Word button and the lock checkbox are disabled
                    ' after the diagram loads.
                    If vp_RptType = "C" Then
                        CmdOpenWord.Enabled = False
                        C_imglockedCheckBox.Enabled = False
                    End If

                End If

                ' Save and Refresh stay disabled while the findings tab is in use.
                If TabName.StartsWith("TabFindings") = True Then
                    CmdsOnOff(False)
                    InputsOnOffD(False)
                    CmdsOnOffD(True, False, False, False)
                End If

                If TabName.StartsWith("TabEstimate") = True Then
                    CmdsOnOff(False)

                    ' The default note is inserted only when the first note line is empty, so an
                    ' existing note is never overwritten.
                    If f_IsStringEmpty(C_notnote1TextBox.Text) Then
                        C_notnote1TextBox.Text = "Owner or Authorized Representative shall contract others for completion of these items."
                    End If
                    ' This is set after the default note is written, so inserting that text does
                    ' not raise vp_AllowSaveAllOther through Other_TextChanged when the flag was
                    ' False on entry. From here on, cost validation and change flagging are
                    ' active.
                    vp_InputHasChg4 = True
                    CalulateTotals()
                    C_notnote1TextBox.Focus()
                End If

                ' Entering the completion tab also turns on vp_InputHasChg4, so edits to the
                ' completion notes and date are flagged.
                If TabName.StartsWith("TabComplete") = True Then
                    CmdsOnOff(False)
                    vp_InputHasChg4 = True
                    C_dtedoneDateTimePicker.Focus()
                End If

            Else

                ' Entry was refused, so all per-tab flags are cleared and the master tab is forced
                ' back into view with its commands restored.
                vp_InputHasChg4 = False
                vp_InputHasChg3 = False
                vp_InputHasChg2 = False

                TabControl1.SelectedTab = TabMaster
                vp_IsTabMaster = True
                CmdsOnOff(True)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Only the findings and diagram tabs have leave rules. Both only warn; neither stops the user
    ''' from leaving.
    ''' </summary>
    Private Sub AnyTabPage_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabFindings.Leave, TabDiagram.Leave
        If vp_IsTabLoading <> True Then
            If vp_IsTabActive = True Then
                Dim Tab As TabPage
                Dim TabName As String
                Tab = CType(sender, System.Windows.Forms.TabPage)
                TabName = Tab.Name

                If TabName.StartsWith("TabFindings") = True Then
                    v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
                    ' An enabled Cancel Edit button means a detail edit is still open. It is
                    ' discarded through DetailsBindingSource.CancelEdit, and the totals are
                    ' recalculated to match.
                    If CmdCancelEdit.Enabled Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        DetailsBindingSource.CancelEdit()
                        CmdsOnOffD(False, False, False, False)
                        InputsOnOffD(False)
                        CalulateTotals()
                    End If
                End If

                If TabName.StartsWith("TabDiagram") = True Then
                    v_Msg = "Changes made during Diagram Mode will be lost, You should complete the Diagram by Locking before leaving this Tab Page..."
                    ' The warning appears only while the diagram is unlocked, but vp_InputHasChg3
                    ' is cleared in either case.
                    If C_imglockedCheckBox.CheckState = CheckState.Unchecked Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                    End If
                    vp_InputHasChg3 = False
                End If
            End If
        End If
    End Sub

    Private Sub TabChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim ps As String

        If vp_IsTabLoading <> True Then
            If vp_IsTabActive = True Then

                ps = CStr(TabControl1.SelectedIndex)

                If ps = "0" Then
                    Return
                End If


            End If
        End If
    End Sub

    Private Sub c_IsValidCost(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_costamt1TextBox.Leave, C_costamt2TextBox.Leave, C_costamt3TextBox.Leave
        If vp_InputHasChg4 = True Then
            Dim t As TextBox
            Dim TextName As String
            Dim tcost1 As Single
            Dim ttotal As Single

            tcost1 = 0.0
            ttotal = 0.0

            t = CType(sender, TextBox)
            TextName = t.Name

            v_Msg = "Invalid Input - Value must be greater than Zero..."

            ' The box that raised the event is identified by its name prefix, so only that box's
            ' value is checked here.
            If TextName.StartsWith("C_costamt1Text") = True Then
                If f_IsLessThanZeroDec(C_costamt1TextBox.Text) = True Then
                    v_MsgIcon = 3 : p_GetOkOnly()
                    C_costamt1TextBox.Focus()
                    Return
                End If
            End If

            If TextName.StartsWith("C_costamt2Text") = True Then
                If f_IsLessThanZeroDec(C_costamt2TextBox.Text) = True Then
                    v_MsgIcon = 3 : p_GetOkOnly()
                    C_costamt2TextBox.Focus()
                    Return
                End If
            End If

            If TextName.StartsWith("C_costamt3Text") = True Then
                If f_IsLessThanZeroDec(C_costamt3TextBox.Text) = True Then
                    v_MsgIcon = 3 : p_GetOkOnly()
                    C_costamt3TextBox.Focus()
                    Return
                End If
            End If

            If TextName.StartsWith("C_costamt4Text") = True Then
                If f_IsLessThanZeroDec(C_costamt4TextBox.Text) = True Then
                    v_MsgIcon = 3 : p_GetOkOnly()
                    C_costamt4TextBox.Focus()
                    Return
                End If
            End If

            If TextName.StartsWith("C_costamt5Text") = True Then
                If f_IsLessThanZeroDec(C_costamt5TextBox.Text) = True Then
                    v_MsgIcon = 3 : p_GetOkOnly()
                    C_costamt5TextBox.Focus()
                    Return
                End If
            End If

            ' A failed parse, such as a blank box, sets the output to 0, so empty lines add
            ' nothing. For example, "100", "25.5" and "" give 125.5.
            Decimal.TryParse(C_costamt1TextBox.Text, tcost1)
            ttotal = ttotal + tcost1
            Decimal.TryParse(C_costamt2TextBox.Text, tcost1)
            ttotal = ttotal + tcost1
            Decimal.TryParse(C_costamt3TextBox.Text, tcost1)
            ttotal = ttotal + tcost1

            ' "N2" uses the current culture, so in an English (United States) culture 1234.5
            ' appears as "1,234.50".
            C_costamt4TextBox.Text = ttotal.ToString("N2")
        End If
    End Sub

    ''' <summary>
    ''' Each edit to a master-tab field, check box or work date re-runs the required-field check,
    ''' but only while change tracking is on.
    ''' </summary>
    Private Sub C_AnyTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_oemailadrTextBox.TextChanged, C_bemailadrTextBox.TextChanged, C_semailadrTextBox.TextChanged, C_findings8CheckBox.Click, C_findings7CheckBox.Click, C_findings6CheckBox.Click, C_findings5CheckBox.Click, C_findings4CheckBox.Click, C_findings3CheckBox.Click, C_findings2CheckBox.Click, C_findings1CheckBox.Click, C_typerpt5CheckBox.Click, C_typerpt4CheckBox.Click, C_typerpt3CheckBox.Click, C_typerpt2CheckBox.Click, C_typerpt1CheckBox.Click, C_oaddr3TextBox.TextChanged, C_oaddr2TextBox.TextChanged, C_oaddr1TextBox.TextChanged, C_onameTextBox.TextChanged, C_caseno2TextBox.TextChanged, C_saddr3TextBox.TextChanged, C_saddr2TextBox.TextChanged, C_saddr1TextBox.TextChanged, C_snameTextBox.TextChanged, C_baddr3TextBox.TextChanged, C_baddr2TextBox.TextChanged, C_baddr1TextBox.TextChanged, C_bnameTextBox.TextChanged, C_pdescrip3TextBox.TextChanged, C_pdescrip2TextBox.TextChanged, C_pdescrip1TextBox.TextChanged, C_caseno1TextBox.TextChanged, C_fhacasenoTextBox.TextChanged, C_vacasenoTextBox.TextChanged, C_escrownoTextBox.TextChanged, C_srvzipTextBox.TextChanged, C_srvstateTextBox.TextChanged, C_srvcityTextBox.TextChanged, C_srvaddr2TextBox.TextChanged, C_srvaddr1TextBox.TextChanged, C_buildnoTextBox.TextChanged, C_cntycodeTextBox.TextChanged, C_technameTextBox.TextChanged, C_dteworkedDateTimePicker.ValueChanged, C_tag3TextBox.TextChanged, C_tag2TextBox.TextChanged, C_tag1TextBox.TextChanged
        If vp_InputHasChg = True Then
            p_SetApplyButton()
        End If
    End Sub

    Private Sub p_SetApplyButton()
        If vp_InputHasChg = True Then
            Dim ChkOK As Boolean = True

            If C_typerpt1CheckBox.CheckState = CheckState.Unchecked And C_typerpt2CheckBox.CheckState = CheckState.Unchecked And C_typerpt3CheckBox.CheckState = CheckState.Unchecked And _
                C_typerpt4CheckBox.CheckState = CheckState.Unchecked And C_typerpt5CheckBox.CheckState = CheckState.Unchecked Then
                ChkOK = False
            End If

            If C_findings1CheckBox.CheckState = CheckState.Unchecked And C_findings2CheckBox.CheckState = CheckState.Unchecked And C_findings3CheckBox.CheckState = CheckState.Unchecked And _
                C_findings4CheckBox.CheckState = CheckState.Unchecked And C_findings5CheckBox.CheckState = CheckState.Unchecked And C_findings6CheckBox.CheckState = CheckState.Unchecked And _
                C_findings7CheckBox.CheckState = CheckState.Unchecked And C_findings8CheckBox.CheckState = CheckState.Unchecked Then
                ChkOK = False
            End If

            'county
            If vp_DefState = "AL" Then
                If f_IsStringEmpty(C_cntycodeTextBox.Text) Then
                    ChkOK = False
                End If
            End If


            If f_IsStringEmpty(C_srvaddr1TextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_srvcityTextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_srvstateTextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_srvzipTextBox.Text) Then
                ChkOK = False
            End If

            'firm
            If f_IsStringEmpty(C_technameTextBox.Text) Then
                ChkOK = False
            End If

            'report to
            If f_IsStringEmpty(C_bnameTextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_baddr1TextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_baddr2TextBox.Text) Then
                ChkOK = False
            End If

            'cc'd to
            If f_IsStringEmpty(C_onameTextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_oaddr1TextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_oaddr2TextBox.Text) Then
                ChkOK = False
            End If

            'supervised by
            If f_IsStringEmpty(C_snameTextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_saddr1TextBox.Text) Then
                ChkOK = False
            End If
            If f_IsStringEmpty(C_saddr2TextBox.Text) Then
                ChkOK = False
            End If

            'property
            If f_IsStringEmpty(C_pdescrip1TextBox.Text) Then
                ChkOK = False
            End If
            ' The three tags are joined before the test, so filling any one of them is enough.
            If f_IsStringEmpty(C_tag1TextBox.Text + C_tag2TextBox.Text + C_tag3TextBox.Text) Then
                ChkOK = False
            End If

            'estimate
            If f_IsLessThanZeroDec(C_costamt1TextBox.Text) Then ChkOK = False
            If f_IsLessThanZeroDec(C_costamt2TextBox.Text) Then ChkOK = False
            If f_IsLessThanZeroDec(C_costamt3TextBox.Text) Then ChkOK = False
            If f_IsLessThanZeroDec(C_costamt4TextBox.Text) Then ChkOK = False
            If f_IsLessThanZeroDec(C_costamt5TextBox.Text) Then ChkOK = False

            If ChkOK = True Then
                vp_AllowSaveAll = True
                ' f_GetStrDate is called first so that v_StrToDayDate holds today's date before it
                ' is copied.
                f_GetStrDate(True)
                CmdsOnOff(True)
                ' The updated date is restamped every time the check passes, which means on every
                ' tracked edit while the form is valid. This box is not in the change handler's
                ' list, so writing to it does not trigger the check again.
                C_dteupdatedTextBox.Text = v_StrToDayDate
            Else
                ' Save is turned off only if it was previously allowed, which avoids needless
                ' button toggling on every keystroke while the form is invalid.
                If vp_AllowSaveAll = True Then
                    vp_AllowSaveAll = False
                    CmdsOnOff(False)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' In Visual Basic, And binds more tightly than Or. The prompt therefore appears when
    ''' vp_AllowSaveAll is True, or when vp_AllowSaveAllFind is True and the report type is "O".
    ''' Answering "No" keeps the form open.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If vp_AllowSaveAll = True Or (vp_AllowSaveAllFind = True) And (vp_RptType = "O") Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub


    Private Sub SetFilter()

    End Sub

    Private Sub NOTUSED_C_keyidTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If vp_InputHasChg = False And vp_AddMode = False Then
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the combined service address whenever the zip box is left. For example, building
    ''' "12", address "Main St", no second line, city "Mobile", state "AL" and zip "36602" give "12
    ''' - Main St - Mobile, AL 36602". With no building or city the result is "Main St, AL 36602".
    ''' </summary>
    Private Sub C_srvzipTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_srvzipTextBox.Leave
        Dim st As String
        st = Trim(C_buildnoTextBox.Text)
        If Not (f_IsStringEmpty(st)) Then
            st = st + " - " + Trim(C_srvaddr1TextBox.Text)
        Else
            st = Trim(C_srvaddr1TextBox.Text)
        End If
        If Not (f_IsStringEmpty(C_srvaddr2TextBox.Text)) Then
            st = st + " - " + Trim(C_srvaddr2TextBox.Text)
        End If
        If Not (f_IsStringEmpty(C_srvcityTextBox.Text)) Then
            st = st + " - " + Trim(C_srvcityTextBox.Text) + ", " + Trim(C_srvstateTextBox.Text)
            st = st + " " + Trim(C_srvzipTextBox.Text)
        Else
            st = st + ", " + Trim(C_srvstateTextBox.Text) + " " + Trim(C_srvzipTextBox.Text)
        End If
        Dim L As Int16 = Len(st)
        ' The combined text is cut to its first 150 characters; Mid is 1-based.
        If L > 150 Then st = Mid(st, 1, 150)
        C_srvaddressTextBox.Text = st
        FormHeader.Text = Trim(C_srvaddr1TextBox.Text)
    End Sub

    ''' <summary>
    ''' Slots 5 to 9 of the shared value store carry a party's name, three address lines and email.
    ''' The report-to party is always written into them first. Fill buttons copy those values into
    ''' the cc'd or supervised party, and search buttons open the account lookup and read the slots
    ''' back afterwards.
    ''' </summary>
    Private Sub AnyCmdAddrSch_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles CmdAddr1Sch.Click, CmdAddr2Fill.Click, CmdAddr2Sch.Click, CmdAddr3Fill.Click, CmdAddr3Sch.Click

        Dim t As Button
        Dim TextName As String
        Dim Fill As Boolean

        t = CType(sender, Button)
        TextName = t.Name
        Fill = False

        p_PassValuesC(5, C_bnameTextBox.Text)
        p_PassValuesC(6, C_baddr1TextBox.Text)
        p_PassValuesC(7, C_baddr2TextBox.Text)
        p_PassValuesC(8, C_baddr3TextBox.Text)
        p_PassValuesC(9, C_bemailadrTextBox.Text)

        If TextName.StartsWith("CmdAddr2Fill") = True Then
            Fill = True
            ' The fill buttons read slots 5 to 9 straight back after the report-to values were
            ' passed in, and copy them only when the name slot is not empty. An empty report-to
            ' name therefore leaves the target party unchanged.
            If Not f_IsStringEmpty(f_ReturnValuesC(5, 1)) Then
                C_onameTextBox.Text = Trim(f_ReturnValuesC(5, 1))
                C_oaddr1TextBox.Text = Trim(f_ReturnValuesC(6, 1))
                C_oaddr2TextBox.Text = Trim(f_ReturnValuesC(7, 1))
                C_oaddr3TextBox.Text = Trim(f_ReturnValuesC(8, 1))
                C_oemailadrTextBox.Text = Trim(f_ReturnValuesC(9, 1))
            End If
        End If

        If TextName.StartsWith("CmdAddr3Fill") = True Then
            Fill = True
            If Not f_IsStringEmpty(f_ReturnValuesC(5, 1)) Then
                C_snameTextBox.Text = Trim(f_ReturnValuesC(5, 1))
                C_saddr1TextBox.Text = Trim(f_ReturnValuesC(6, 1))
                C_saddr2TextBox.Text = Trim(f_ReturnValuesC(7, 1))
                C_saddr3TextBox.Text = Trim(f_ReturnValuesC(8, 1))
                C_semailadrTextBox.Text = Trim(f_ReturnValuesC(9, 1))
            End If
        End If

        Dim tp As String = ""

        ' The slots are emptied before the lookup opens and before a fill returns, so the
        ' report-to values are not left in the slots for the dialog or for later calls.
        p_PassValuesC(5, tp)
        p_PassValuesC(6, tp)
        p_PassValuesC(7, tp)
        p_PassValuesC(8, tp)
        p_PassValuesC(9, tp)

        If Fill = True Then
            Return
        End If

        ' The dialog is modal and is disposed when the Using block ends. The code that follows
        ' runs only after the dialog closes.
        Using f As New SysAccounts
            f.ReceiveVars("L")
            f.TopLevel = True
            f.ShowDialog()
        End Using

        ' Because the slots were emptied beforehand, a party's fields are overwritten only when
        ' the slots hold a name after the dialog closes. Otherwise that party's fields stay as
        ' they were.
        If TextName.StartsWith("CmdAddr1Sch") = True Then
            If Not f_IsStringEmpty(f_ReturnValuesC(5, 1)) Then
                C_bnameTextBox.Text = Trim(f_ReturnValuesC(5, 1))
                C_baddr1TextBox.Text = Trim(f_ReturnValuesC(6, 1))
                C_baddr2TextBox.Text = Trim(f_ReturnValuesC(7, 1))
                C_baddr3TextBox.Text = Trim(f_ReturnValuesC(8, 1))
                C_bemailadrTextBox.Text = Trim(f_ReturnValuesC(9, 1))
            End If
        End If

        If TextName.StartsWith("CmdAddr2Sch") = True Then
            If Not f_IsStringEmpty(f_ReturnValuesC(5, 1)) Then
                C_onameTextBox.Text = Trim(f_ReturnValuesC(5, 1))
                C_oaddr1TextBox.Text = Trim(f_ReturnValuesC(6, 1))
                C_oaddr2TextBox.Text = Trim(f_ReturnValuesC(7, 1))
                C_oaddr3TextBox.Text = Trim(f_ReturnValuesC(8, 1))
                C_oemailadrTextBox.Text = Trim(f_ReturnValuesC(9, 1))
            End If
        End If

        If TextName.StartsWith("CmdAddr3Sch") = True Then
            If Not f_IsStringEmpty(f_ReturnValuesC(5, 1)) Then
                C_snameTextBox.Text = Trim(f_ReturnValuesC(5, 1))
                C_saddr1TextBox.Text = Trim(f_ReturnValuesC(6, 1))
                C_saddr2TextBox.Text = Trim(f_ReturnValuesC(7, 1))
                C_saddr3TextBox.Text = Trim(f_ReturnValuesC(8, 1))
                C_semailadrTextBox.Text = Trim(f_ReturnValuesC(9, 1))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Edits to estimate amounts, notes, remarks and the completion date count as changes only
    ''' while vp_InputHasChg4 is set. The resulting vp_AllowSaveAllOther flag makes the master tab
    ''' re-run the required-field check on the next entry.
    ''' </summary>
    Private Sub Other_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_costamt3TextBox.TextChanged, C_costamt2TextBox.TextChanged, C_costamt1TextBox.TextChanged, C_estamt1TextBox.TextChanged, C_notnote4TextBox.TextChanged, C_notnote3TextBox.TextChanged, C_notnote2TextBox.TextChanged, C_notnote1TextBox.TextChanged, C_remarks3TextBox.TextChanged, C_remarks2TextBox.TextChanged, C_remarks1TextBox.TextChanged, C_ncompnote3TextBox.TextChanged, C_ncompnote2TextBox.TextChanged, C_ncompnote1TextBox.TextChanged, C_scompnote3TextBox.TextChanged, C_scompnote2TextBox.TextChanged, C_scompnote1TextBox.TextChanged, C_compnote3TextBox.TextChanged, C_compnote2TextBox.TextChanged, C_compnote1TextBox.TextChanged, C_dtedoneDateTimePicker.ValueChanged, _
                            C_costamt5TextBox.TextChanged
        If vp_InputHasChg4 = True Then
            vp_AllowSaveAllOther = True
        End If
    End Sub

End Class
