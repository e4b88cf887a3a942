Imports System.Data.SqlServerCe
Partial Public Class SysRptDetails
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enables or disables every editable field, radio button and lookup button of the line-item
    ''' panel together. It also sets vp_InputHasChg2 to the same value. The change handlers below
    ''' only act while that flag is True, so text the binding writes into the fields while they are
    ''' disabled never starts an Apply check.
    ''' </summary>
    Private Sub InputsOnOffD(ByVal OnOff As Boolean)
        Me.Item_C_areacodeTextBox.Enabled = OnOff
        Me.Item_C_priceTextBox.Enabled = OnOff
        Me.M_SectionComBoBox.Enabled = OnOff
        Me.Item_C_inspectedCheckBox.Enabled = OnOff
        Me.Item_C_estimatedCheckBox.Enabled = OnOff
        Me.Item_C_findings1TextBox.Enabled = OnOff
        Me.Item_C_findings2TextBox.Enabled = OnOff
        Me.Item_C_findings3TextBox.Enabled = OnOff
        Me.Item_C_rmdationTextBox.Enabled = OnOff
        Me.Item_C_notesTextBox.Enabled = OnOff
        Me.ItemRadio1.Enabled = OnOff
        Me.ItemRadio2.Enabled = OnOff
        Me.ItemRadio3.Enabled = OnOff
        Me.ItemRadio4.Enabled = OnOff
        Me.ItemRadio5.Enabled = OnOff
        Me.ItemRadio6.Enabled = OnOff
        Me.StruRadio1.Enabled = OnOff
        Me.StruRadio2.Enabled = OnOff
        Me.StruRadio3.Enabled = OnOff
        Me.StruRadio4.Enabled = OnOff
        Me.StruRadio5.Enabled = OnOff
        Me.StruRadio6.Enabled = OnOff
        Me.StruRadio7.Enabled = OnOff
        Me.StruRadio8.Enabled = OnOff
        Me.CmdListFindings.Enabled = OnOff
        Me.CmdListNotes.Enabled = OnOff
        Me.CmdListRecomm.Enabled = OnOff
        vp_InputHasChg2 = OnOff
    End Sub

    ''' <summary>
    ''' Sets the command buttons and grid for the current mode. OnOff drives Add, Delete and the
    ''' grid, while OnOffApply and OnOffCancel drive their own buttons. Callers pass (True, False,
    ''' False, False) for browsing, (False, False, False, True) when editing starts, and (False,
    ''' False, True, True) once the entry is complete enough to apply.
    ''' </summary>
    Private Sub CmdsOnOffD(ByVal OnOff As Boolean, _
                 ByVal OnOffEdit As Boolean, _
                 ByVal OnOffApply As Boolean, _
                 ByVal OnOffCancel As Boolean)
        Me.CmdAddNewRec.Enabled = OnOff
        Me.CmdDelete.Enabled = OnOff
        Me.CmdApply.Enabled = OnOffApply
        Me.CmdCancelEdit.Enabled = OnOffCancel

        Dim cWareHouseOpt As String = v_cWareHouseOpt(0)
        Dim cAllowSaveAll As String = vp_AllowSaveAll
        Me.DetailsDataGridView.Enabled = OnOff

        'If options = C then disable commands, but allow to enter/exit row
        If vp_RptType = "C" Then
            Me.CmdAddNewRec.Enabled = False
            Me.CmdDelete.Enabled = False
            Me.CmdApply.Enabled = False
            Me.CmdCancelEdit.Enabled = False
            Me.DetailsDataGridView.Enabled = True
        End If

        'Prevent dbl click add new if rowcount is zero rows
        If Me.DetailsBindingSource.Count = 0 Then
            Me.DetailsDataGridView.Enabled = False
            Me.CmdDelete.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Starts a new line item: adds a row to DetailsBindingSource, gives it the next key id, then
    ''' fills in the defaults. vp_AddMode is set before AddNew so that the key id's TextChanged
    ''' handler does not arm the timer that reloads the radios from the row's stored codes.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click

        Try

            vp_AddMode = True
            p_ShowNewRow(Me.DetailsBindingSource, Me.DetailsBindingSource.AddNew())
            f_SetNewKeyIDnow()

            Me.Item_C_inspectedCheckBox.CheckState = CheckState.Checked
            Me.Item_C_estimatedCheckBox.CheckState = CheckState.Checked
            ' Section defaults to the first combo entry. The text box is copied by hand because
            ' vp_InputHasChg2 can still be False here, and in that case the combo's
            ' SelectedIndexChanged handler does not write it.
            Me.M_SectionComBoBox.SelectedIndex = 0
            Me.Item_C_sectionTextBox.Text = Trim(Me.M_SectionComBoBox.Text)
            Me.Item_C_selnameTextBox.Text = "na"
            Me.Item_C_spare1TextBox.Text = "na"
            Me.Item_C_spare2TextBox.Text = "0"
            Me.Item_C_spare3TextBox.Text = "0.00"
            Me.Item_C_spare4CheckBox.CheckState = CheckState.Checked
            Me.Item_C_statcodeTextBox.Text = "O"
            Me.Item_C_typefindingsTextBox.Text = "1"
            Me.Item_C_typestruTextBox.Text = "1"
            Me.Item_C_rptnoTextBox.Text = Me.C_rptnoTextBox.Text
            Me.Item_C_priceTextBox.Text = "0.00"

            ' True copies the stored codes into the radios, so the "1" defaults above leave
            ' ItemRadio1 and StruRadio1 checked.
            Call SetRadioFindings(True)
            Call SetRadioStructure(True)

            Call InputsOnOffD(True)
            ' Add, Delete and the grid go off and only Cancel is on; Apply stays off until
            ' SetItemApply finds every required field filled.
            Call CmdsOnOffD(False, False, False, True)

            Me.Item_C_areacodeTextBox.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Commits the current edit and returns to browsing mode. The key counter only advances after a
    ''' committed add, so a cancelled add reuses the same key number next time.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        ' EndEdit pushes the bound field values into the current row of the Details table.
        p_WriteBoundValues(Me, Me.DetailsBindingSource)
        Me.DetailsBindingSource.EndEdit()

        If vp_AddMode = True Then
            vp_KeyIDCount = vp_KeyIDCount + 1
        End If
        vp_AddMode = False
        vp_HasCleared = False
        ' vp_AllowSaveAllFind is raised on every apply, as it is after a delete.
        vp_AllowSaveAllFind = True

        Call InputsOnOffD(False)
        Call CmdsOnOffD(True, False, False, False)

    End Sub


    ''' <summary>
    ''' Builds the key id of a new row as the report number followed by a four-digit sequence from
    ''' vp_KeyIDCount + 1. Example: a count of 6 gives "7", padded to "00007" (length 5); Mid from
    ''' position 2 for 4 characters yields "0007", so report "R100" gets "R1000007". Only the last
    ''' four digits are kept, so a sequence of 12345 gives "2345".
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()

        Dim cWork1 As String
        Dim cWork2 As String
        Dim nLen1 As Short
        cWork1 = vp_KeyIDCount + 1
        cWork1 = "0000" & Trim(cWork1)
        nLen1 = Len(Trim(cWork1))

        cWork2 = Me.C_rptnoTextBox.Text
        Me.Item_C_keyidTextBox.Text = cWork2 & Mid(cWork1, nLen1 - 3, 4)

    End Sub

    ''' <summary>
    ''' Radio clicks only act while inputs are enabled. The checked findings radio is written back
    ''' into Item_C_typefindingsTextBox as "1" to "6", and the Apply check runs again.
    ''' </summary>
    Private Sub AnyItemRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemRadio1.Click, ItemRadio2.Click, ItemRadio3.Click, ItemRadio4.Click, ItemRadio5.Click, ItemRadio6.Click
        If vp_InputHasChg2 = True Then
            Call SetRadioFindings(False)
            Call SetItemApply()
        End If

    End Sub

    ''' <summary>
    ''' Same as the findings radios, writing the checked structure radio as "1" to "8" into
    ''' Item_C_typestruTextBox.
    ''' </summary>
    Private Sub AnyStruRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StruRadio1.Click, StruRadio2.Click, StruRadio3.Click, StruRadio4.Click, StruRadio5.Click, StruRadio6.Click, StruRadio7.Click, StruRadio8.Click
        If vp_InputHasChg2 = True Then
            Call SetRadioStructure(False)
            Call SetItemApply()
        End If
    End Sub

    ''' <summary>
    ''' Two-way sync between Item_C_typestruTextBox and the eight structure radios. True checks the
    ''' radio matching the stored code; False writes the checked radio's number into the text box. A
    ''' stored code outside "1" to "8" leaves the radios as they were. The parameter is only read,
    ''' although it is passed ByRef.
    ''' </summary>
    Private Sub SetRadioStructure(ByRef cDoWhat As Boolean)

        If cDoWhat = True Then
            Select Case Me.Item_C_typestruTextBox.Text
                Case Is = "1"
                    Me.StruRadio1.Checked = True
                Case Is = "2"
                    Me.StruRadio2.Checked = True
                Case Is = "3"
                    Me.StruRadio3.Checked = True
                Case Is = "4"
                    Me.StruRadio4.Checked = True
                Case Is = "5"
                    Me.StruRadio5.Checked = True
                Case Is = "6"
                    Me.StruRadio6.Checked = True
                Case Is = "7"
                    Me.StruRadio7.Checked = True
                Case Is = "8"
                    Me.StruRadio8.Checked = True
            End Select
        Else
            If Me.StruRadio1.Checked = True Then Me.Item_C_typestruTextBox.Text = "1"
            If Me.StruRadio2.Checked = True Then Me.Item_C_typestruTextBox.Text = "2"
            If Me.StruRadio3.Checked = True Then Me.Item_C_typestruTextBox.Text = "3"
            If Me.StruRadio4.Checked = True Then Me.Item_C_typestruTextBox.Text = "4"
            If Me.StruRadio5.Checked = True Then Me.Item_C_typestruTextBox.Text = "5"
            If Me.StruRadio6.Checked = True Then Me.Item_C_typestruTextBox.Text = "6"
            If Me.StruRadio7.Checked = True Then Me.Item_C_typestruTextBox.Text = "7"
            If Me.StruRadio8.Checked = True Then Me.Item_C_typestruTextBox.Text = "8"

        End If

    End Sub

    ''' <summary>
    ''' Same two-way sync for findings codes "1" to "6". In the True direction it also selects the
    ''' section combo entry matching Item_C_sectionTextBox: "Section I" to "Section VIII" give index
    ''' 0 to 7. The comparison is made after Trim and is case-exact, and any other text leaves the
    ''' combo selection unchanged.
    ''' </summary>
    Private Sub SetRadioFindings(ByRef cDoWhat As Boolean)

        If cDoWhat = True Then
            Select Case Me.Item_C_typefindingsTextBox.Text
                Case Is = "1"
                    Me.ItemRadio1.Checked = True
                Case Is = "2"
                    Me.ItemRadio2.Checked = True
                Case Is = "3"
                    Me.ItemRadio3.Checked = True
                Case Is = "4"
                    Me.ItemRadio4.Checked = True
                Case Is = "5"
                    Me.ItemRadio5.Checked = True
                Case Is = "6"
                    Me.ItemRadio6.Checked = True
            End Select

            Dim cDoIt As String
            cDoIt = Trim(Me.Item_C_sectionTextBox.Text)
            Select Case cDoIt
                Case Is = "Section I"
                    Me.M_SectionComBoBox.SelectedIndex = 0
                Case Is = "Section II"
                    Me.M_SectionComBoBox.SelectedIndex = 1
                Case Is = "Section III"
                    Me.M_SectionComBoBox.SelectedIndex = 2
                Case Is = "Section IV"
                    Me.M_SectionComBoBox.SelectedIndex = 3
                Case Is = "Section V"
                    Me.M_SectionComBoBox.SelectedIndex = 4
                Case Is = "Section VI"
                    Me.M_SectionComBoBox.SelectedIndex = 5
                Case Is = "Section VII"
                    Me.M_SectionComBoBox.SelectedIndex = 6
                Case Is = "Section VIII"
                    Me.M_SectionComBoBox.SelectedIndex = 7
            End Select

        Else
            If Me.ItemRadio1.Checked = True Then Me.Item_C_typefindingsTextBox.Text = "1"
            If Me.ItemRadio2.Checked = True Then Me.Item_C_typefindingsTextBox.Text = "2"
            If Me.ItemRadio3.Checked = True Then Me.Item_C_typefindingsTextBox.Text = "3"
            If Me.ItemRadio4.Checked = True Then Me.Item_C_typefindingsTextBox.Text = "4"
            If Me.ItemRadio5.Checked = True Then Me.Item_C_typefindingsTextBox.Text = "5"
            If Me.ItemRadio6.Checked = True Then Me.Item_C_typefindingsTextBox.Text = "6"

        End If

    End Sub


    ''' <summary>
    ''' One handler serves the three lookup buttons, telling them apart by the start of the button's
    ''' Name. Findings open LookUpFindings; recommendations and notes open LookUpNotes with the kind
    ''' text "Recommendations" or "Notes". The chosen values are read back afterwards with
    ''' f_ReturnValuesC.
    ''' </summary>
    Private Sub AnyCmdList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdListFindings.Click, CmdListRecomm.Click, CmdListNotes.Click
        Dim cName As String
        Dim cFind As String
        Dim cKind As String
        Dim lookUpNotesForm As LookUpNotes

        Dim btn As Button = CType(sender, Button)
        cName = btn.Name

        cFind = ""
        ' Slot 5 is written with an empty string before any dialog opens, and slot 5 is what each
        ' branch reads back afterwards.
        Call p_PassValuesC(5, cFind)

        ' "Comment" is only a fallback; each of the three buttons this handler serves replaces it.
        cKind = "Comment"
        If cName.StartsWith("CmdListRecomm") = True Then
            cKind = "Recommendations"
        End If
        If cName.StartsWith("CmdListNotes") = True Then
            cKind = "Notes"
        End If

        If cName.StartsWith("CmdListFindings") = True Then
            cKind = "Findings"
            Using LookUpFindingsForm As New LookUpFindings
                LookUpFindingsForm.ReceiveVars(cKind)
                LookUpFindingsForm.TopLevel = True
                LookUpFindingsForm.ShowDialog()
            End Using

            ' Findings are copied only when slot 5 is not empty. Slot 5 fills
            ' Item_C_findings1TextBox and slot 6 fills Item_C_findings3TextBox, while findings2 is
            ' left to be typed. Each assignment raises TextChanged, which reruns the Apply check
            ' while editing.
            If f_IsStringEmpty(f_ReturnValuesC(5, 1)) = False Then
                Me.Item_C_findings1TextBox.Text = Trim(f_ReturnValuesC(5, 1))
                Me.Item_C_findings3TextBox.Text = Trim(f_ReturnValuesC(6, 1))
            End If
        Else
            ' The Try/Finally disposes the dialog even if ShowDialog throws, the same as the Using
            ' block above.
            lookUpNotesForm = New LookUpNotes()
            Try
                lookUpNotesForm.ReceiveVars(cKind)
                lookUpNotesForm.TopLevel = True
                lookUpNotesForm.ShowDialog()
            Finally
                If lookUpNotesForm IsNot Nothing Then
                    DirectCast(lookUpNotesForm, IDisposable).Dispose()
                End If
            End Try

            ' Slot 5 goes to the recommendation or the notes field, chosen again by the button
            ' name.
            If cName.StartsWith("CmdListRecomm") = True AndAlso f_IsStringEmpty(f_ReturnValuesC(5, 1)) = False Then
                Me.Item_C_rmdationTextBox.Text = Trim(f_ReturnValuesC(5, 1))
            End If
            If cName.StartsWith("CmdListNotes") = True AndAlso f_IsStringEmpty(f_ReturnValuesC(5, 1)) = False Then
                Me.Item_C_notesTextBox.Text = Trim(f_ReturnValuesC(5, 1))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Outside add mode, a change of key id arms the timer to reload the radios and section combo
    ''' from the shown row's stored codes. The counter starts at 2 and the tick handler acts when it
    ''' reaches 3, so this runs on the first tick, about 250 ms later, rather than inside this
    ''' event.
    ''' </summary>
    Private Sub Item_C_keyidTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item_C_keyidTextBox.TextChanged

        If vp_AddMode = False Then
            Timer1.Interval = 250
            vp_TimerCall = "2"
            vp_TimerCounter = 2
            vp_TimerOnOff = True
            Timer1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Discards uncommitted changes to the current row; for a row created by AddNew, CancelEdit
    ''' drops the pending new row. vp_KeyIDCount is not advanced, so the next add produces the same
    ''' key id.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click

        vp_AddMode = False
        Me.DetailsBindingSource.CancelEdit()

        vp_HasCleared = False

        Call InputsOnOffD(False)
        Call CmdsOnOffD(True, False, False, False)

    End Sub

    ''' <summary>
    ''' Asks for confirmation through p_GetYesNo, which leaves its answer in v_ans; only the answer
    ''' "No" stops the delete.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Dim bPromptOk As Boolean

        bPromptOk = True
        v_Msg = "Are you sure? Delete this record.."
        v_MsgIcon = 2 'Yes no
        p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If
        If bPromptOk = True Then

            Try

                vp_AddMode = False
                vp_HasCleared = False
                ' Removes the current row through the binding. CmdsOnOffD then also disables the
                ' grid and Delete if this left zero rows.
                DetailsBindingSource.RemoveCurrent()
                vp_AllowSaveAllFind = True

                Call CmdsOnOffD(True, False, False, False)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Double-clicking a row header edits the current row in place, and only for report type "O".
    ''' No new row is added, so Apply commits that row and Cancel reverts it.
    ''' </summary>
    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DetailsDataGridView.RowHeaderMouseDoubleClick

        If vp_RptType = "O" Then
            Call InputsOnOffD(True)
            Call CmdsOnOffD(False, False, False, True)
            Me.Item_C_areacodeTextBox.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Shared change handler: the check boxes are hooked on Click and the text boxes on
    ''' TextChanged. While vp_InputHasChg2 is False, that is while the inputs are disabled, changes
    ''' made by the binding are ignored.
    ''' </summary>
    Private Sub Item_Any_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item_C_spare4CheckBox.Click, Item_C_areacodeTextBox.TextChanged, Item_C_priceTextBox.TextChanged, Item_C_estimatedCheckBox.Click, Item_C_inspectedCheckBox.Click, Item_C_findings1TextBox.TextChanged, Item_C_findings2TextBox.TextChanged, Item_C_findings3TextBox.TextChanged, Item_C_notesTextBox.TextChanged, Item_C_rmdationTextBox.TextChanged

        If vp_InputHasChg2 = True Then
            Call SetItemApply()
        End If
    End Sub

    ''' <summary>
    ''' Clearing the text first makes the second assignment a real change of Text, even when the
    ''' section name is the same as before.
    ''' </summary>
    Private Sub M_SectionComBoBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_SectionComBoBox.SelectedIndexChanged
        If vp_InputHasChg2 = True Then

            Me.Item_C_sectionTextBox.Text = ""
            Me.Item_C_sectionTextBox.Text = Trim(Me.M_SectionComBoBox.Text)
            Call SetItemApply()
        End If

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the area code or price box while editing. Each message is set just
    ''' before its check. On an invalid value the user is told through p_GetOkOnly and focus is put
    ''' back on the box, so an empty area code, or a price rejected by f_IsLessThanZeroDec, keeps
    ''' the cursor there.
    ''' </summary>
    Private Sub Item_IsValidInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Item_C_areacodeTextBox.Leave, Item_C_priceTextBox.Leave

        If vp_InputHasChg2 = True Then
            Dim tbx As TextBox = CType(sender, TextBox)
            Dim cName As String
            cName = tbx.Name

            v_Msg = "Invalid Input - Must be at least 2 characters like 1A, 2A,1B etc..."
            If cName.StartsWith("Item_C_areacodeText") = True Then
                If f_IsStringEmpty(Me.Item_C_areacodeTextBox.Text) = True Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Me.Item_C_areacodeTextBox.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - Must be at a value greater than Zero (0.00)..."
            If cName.StartsWith("Item_C_priceText") = True Then
                If f_IsLessThanZeroDec(Me.Item_C_priceTextBox.Text) = True Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Me.Item_C_priceTextBox.Focus()
                    Exit Sub
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recomputes whether the line item may be applied. Every check box must be checked or
    ''' unchecked, not indeterminate. Area code, all three findings fields and the recommendation
    ''' must be non-empty, and the price must pass f_IsLessThanZeroDec. Notes are not required.
    ''' </summary>
    Private Sub SetItemApply()

        Dim b_AllowApply As Boolean
        b_AllowApply = True

        If Me.Item_C_inspectedCheckBox.CheckState = CheckState.Indeterminate Then b_AllowApply = False
        If Me.Item_C_estimatedCheckBox.CheckState = CheckState.Indeterminate Then b_AllowApply = False
        If Me.Item_C_spare4CheckBox.CheckState = CheckState.Indeterminate Then b_AllowApply = False
        If f_IsStringEmpty(Me.Item_C_areacodeTextBox.Text) = True Then b_AllowApply = False
        If f_IsLessThanZeroDec(Me.Item_C_priceTextBox.Text) = True Then b_AllowApply = False
        If f_IsStringEmpty(Me.Item_C_findings1TextBox.Text) = True Then b_AllowApply = False
        If f_IsStringEmpty(Me.Item_C_findings2TextBox.Text) = True Then b_AllowApply = False
        If f_IsStringEmpty(Me.Item_C_findings3TextBox.Text) = True Then b_AllowApply = False
        If f_IsStringEmpty(Me.Item_C_rmdationTextBox.Text) = True Then b_AllowApply = False

        ' When every check passes, the date-updated field is stamped with v_StrToDayDate, which
        ' f_GetStrDate(True) fills just before, and Apply joins Cancel as enabled.
        If b_AllowApply = True Then
            Call f_GetStrDate(True)
            Call CmdsOnOffD(False, False, True, True)
            Me.C_dteupdatedTextBox.Text = v_StrToDayDate
        Else
            ' When a field later fails, Apply is switched off again but Cancel stays on; if Apply
            ' was already off, nothing changes.
            If CmdApply.Enabled = True Then
                Call CmdsOnOffD(False, False, False, True)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sums c_price over the rows of the Details table whose c_estimated is True and shows the
    ''' total with two decimals. Deleted rows are skipped because their values can no longer be
    ''' read. A price that does not parse adds 0, since TryParse sets its output to zero on failure.
    ''' Example: estimated rows of 100 and 25.5 plus an unestimated 50 show "125.50".
    ''' </summary>
    Private Sub CalulateTotals()
        Dim dTable1 As DataTable
        Dim dcRec As System.Data.DataRow

        Dim wPriceNum As Decimal = 0.0
        Dim wEstTotals As Decimal = 0.0
        dTable1 = Me.GalsaBexDataSet.Details

        For Each dcRec In dTable1.Rows
            If dcRec.RowState <> DataRowState.Deleted Then
                If Trim(dcRec.Item("c_estimated")) = True Then
                    Decimal.TryParse(dcRec.Item("c_price"), wPriceNum)
                    wEstTotals = Decimal.Add(wEstTotals, wPriceNum)
                End If
            End If
        Next

        Me.C_estamt1TextBox.Text = wEstTotals.ToString("N2")
    End Sub

    ''' <summary>
    ''' Shared timer for two delayed jobs, chosen by vp_TimerCall. Each tick adds one to
    ''' vp_TimerCounter, and nothing happens until it reaches 3. Job "2" starts at 2 and fires on
    ''' the first tick; job "1" starts at 0 and fires on the third tick, about 1.5 s after Paint was
    ''' started. Both jobs stop the timer, so each runs once per arming.
    ''' </summary>
    Private Sub AfterCall_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Clearing vp_TimerOnOff is enough to stop the timer at its next tick.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter = vp_TimerCounter + 1
        If vp_TimerCounter < 3 Then
            Exit Sub
        End If


        Select Case vp_TimerCall
            Case Is = "1"

                Call AfterExtApp(cSaveImage)

            Case Is = "2"
                vp_TimerOnOff = False
                Timer1.Enabled = False
                Call SetRadioFindings(True)
                Call SetRadioStructure(True)

        End Select

    End Sub

    ''' <summary>
    ''' While vp_InputHasChg3 is True, choosing a template maps combo index n to the two-digit image
    ''' number n + 1, then loads that diagram. For example, 0 gives "01" and 34 gives "35". An index
    ''' outside 0 to 34, such as -1 when the selection is cleared, keeps the previous number.
    ''' </summary>
    Private Sub m_ReportCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ReportCombo.SelectedIndexChanged

        If vp_InputHasChg3 = True Then

            Select Case Me.m_ReportCombo.SelectedIndex
                Case Is = 0
                    vp_ImageNumber = "01"
                Case Is = 1
                    vp_ImageNumber = "02"
                Case Is = 2
                    vp_ImageNumber = "03"
                Case Is = 3
                    vp_ImageNumber = "04"
                Case Is = 4
                    vp_ImageNumber = "05"
                Case Is = 5
                    vp_ImageNumber = "06"
                Case Is = 6
                    vp_ImageNumber = "07"
                Case Is = 7
                    vp_ImageNumber = "08"
                Case Is = 8
                    vp_ImageNumber = "09"
                Case Is = 9
                    vp_ImageNumber = "10"
                Case Is = 10
                    vp_ImageNumber = "11"
                Case Is = 11
                    vp_ImageNumber = "12"
                Case Is = 12
                    vp_ImageNumber = "13"
                Case Is = 13
                    vp_ImageNumber = "14"
                Case Is = 14
                    vp_ImageNumber = "15"
                Case Is = 15
                    vp_ImageNumber = "16"
                Case Is = 16
                    vp_ImageNumber = "17"
                Case Is = 17
                    vp_ImageNumber = "18"
                Case Is = 18
                    vp_ImageNumber = "19"
                Case Is = 19
                    vp_ImageNumber = "20"
                Case Is = 20
                    vp_ImageNumber = "21"
                Case Is = 21
                    vp_ImageNumber = "22"
                Case Is = 22
                    vp_ImageNumber = "23"
                Case Is = 23
                    vp_ImageNumber = "24"
                Case Is = 24
                    vp_ImageNumber = "25"
                Case Is = 25
                    vp_ImageNumber = "26"
                Case Is = 26
                    vp_ImageNumber = "27"
                Case Is = 27
                    vp_ImageNumber = "28"
                Case Is = 28
                    vp_ImageNumber = "29"
                Case Is = 29
                    vp_ImageNumber = "30"
                Case Is = 30
                    vp_ImageNumber = "31"
                Case Is = 31
                    vp_ImageNumber = "32"
                Case Is = 32
                    vp_ImageNumber = "33"
                Case Is = 33
                    vp_ImageNumber = "34"
                Case Is = 34
                    vp_ImageNumber = "35"
            End Select

            Call LoadReport()

        End If


    End Sub

    ''' <summary>
    ''' Works out the file paths for the current diagram and shows it. Templates sit in JALRATODiagrams
    ''' under the start-up path as Diagram_NN.jpg. A report's own image is JALRATOJpegs, then the report
    ''' number plus ".jpg". The working copy for editing is Temp_Diagram_NN.jpg in the user's
    ''' documents folder. These paths are kept in shared fields read later by CmdOpenWord_Click and
    ''' the lock check box.
    ''' </summary>
    Private Sub LoadReport()

        If vp_InputHasChg3 = True Then
            Dim cImageFullPath As String

            vp_RptName = "Diagram_" & Trim(vp_ImageNumber) & ".jpg"

            m_ImageHeader.Text = "Diagram Image " & Trim(vp_ImageNumber) & " - " & vp_RptName

            vp_LoadPathDef = Trim(vp_AppStartUpPath) & "\JALRATODiagrams\" & vp_RptName
            vp_LoadPathJpg = Trim(vp_AppStartUpPath) & "\JALRATOJpegs\" & Trim(vp_RptNo) & ".jpg"

            vp_SavePathDoc = Trim(Environment.GetFolderPath(Environment.SpecialFolder.Personal)) & "\" & "Temp_" & vp_RptName
            vp_SavePathJpg = Trim(vp_AppStartUpPath) & "\JALRATOJpegs\" & Trim(vp_RptNo) & ".jpg"

            'default
            cImageFullPath = vp_LoadPathDef
            ' The template is shown unless the diagram is locked and the report's own jpg exists.
            ' vp_IsThisRptNoImage records which of the two is shown, so that locking later does
            ' not copy the report's image onto itself.
            vp_IsThisRptNoImage = False
            If Me.C_imglockedCheckBox.CheckState = CheckState.Checked Then
                If My.Computer.FileSystem.FileExists(vp_LoadPathJpg) = True Then
                    cImageFullPath = vp_LoadPathJpg
                    m_ImageHeader.Text = "Diagram Image - " & Trim(vp_LoadPathJpg)
                    vp_IsThisRptNoImage = True
                End If
            End If

            Try
                Call p_ProGressBar(True, "Loading Diagram Image - " & vp_RptName, 1)
                Me.m_PictureBox.ImageLocation = cImageFullPath
                ' cSaveImage keeps the path shown; it is the file the lock check box copies into
                ' JALRATOJpegs and the file reloaded after Paint.
                cSaveImage = cImageFullPath
                Call p_ProGressBar(False, "Loading Diagram Image - " & vp_RptName, 0)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

            ' The progress bar is hidden after the Try block, so it also goes away when loading
            ' throws.
            v_WorkProGressBar.Hide()
            Me.CmdRefreshDia.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Opens the diagram in Paint (mspaint.exe) for editing. A locked report whose jpg exists is
    ''' edited in place; otherwise the temporary file in the documents folder is edited. While
    ''' unlocked, the template is copied over that temporary file on every click, so each edit
    ''' starts from the template.
    ''' </summary>
    Private Sub CmdOpenWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOpenWord.Click

        If vp_InputHasChg3 = True Then
            cSaveImage = vp_SavePathDoc
            vp_IsThisRptNoImage = False
            If Me.C_imglockedCheckBox.CheckState = CheckState.Checked Then
                If My.Computer.FileSystem.FileExists(vp_LoadPathJpg) = True Then
                    cSaveImage = vp_LoadPathJpg
                    vp_IsThisRptNoImage = True
                End If
            Else
                If My.Computer.FileSystem.FileExists(vp_LoadPathDef) = True Then
                    FileCopy(vp_LoadPathDef, cSaveImage)
                End If
            End If

            ' Covers a locked report with no jpg yet: cSaveImage is still the temporary path, so
            ' the template is copied there before Paint opens it.
            If My.Computer.FileSystem.FileExists(cSaveImage) = False Then
                FileCopy(vp_LoadPathDef, cSaveImage)
            End If

            Dim startInfo As New ProcessStartInfo("mspaint.exe")
            ' The path is wrapped in quotes so that folders with spaces reach Paint as one
            ' argument.
            startInfo.Arguments = """" & cSaveImage & """"
            startInfo.Verb = "open"
            ' Process.Start returns at once without waiting for Paint. The timer is then armed for
            ' job "1" with a 500 ms interval and a counter of 0, which brings up the reload prompt
            ' about 1.5 s later.
            Process.Start(startInfo)

            Timer1.Interval = 500
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Click is raised after the check box has toggled, so CheckState here is the new state.
    ''' Locking disables template selection and copies the image in cSaveImage to the report's jpg
    ''' in JALRATOJpegs, unless the shown image already is that jpg. Unlocking asks first; answering No
    ''' puts the check back and leaves before p_SetApplyButton, and setting CheckState in code does
    ''' not raise Click again.
    ''' </summary>
    Private Sub C_imglockedCheckBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_imglockedCheckBox.Click

        If Me.C_imglockedCheckBox.CheckState = CheckState.Checked Then
            Me.m_DiagramHeader.Text = "Image Locked - Turn (Lock In Diagram) Off to Start Over..."
            Me.m_ReportCombo.Enabled = False
            Me.CmdRefreshDia.Enabled = False
            If vp_IsThisRptNoImage = False Then
                If My.Computer.FileSystem.FileExists(cSaveImage) = True Then
                    FileCopy(cSaveImage, vp_SavePathJpg)
                End If
            End If
        Else
            v_Msg = "You would only Turn OFF (Lock In Diagram) to completely start over with a new Diagram Template... If you continue you will most likely lose this current diagram for this report..."
            v_Msg = v_Msg & vbCr & "Are you sure? Turn (Lock In Diagram) Off..."
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                Me.C_imglockedCheckBox.CheckState = CheckState.Checked
                Exit Sub
            End If
            Me.m_DiagramHeader.Text = "Select Template Diagram as the Starting Point..."
            Me.m_ReportCombo.Enabled = True
        End If
        Call p_SetApplyButton()

    End Sub

    ''' <summary>
    ''' Runs from the timer after Paint was started. The timer is stopped first, so no further tick
    ''' reaches here while the prompt is open. Yes reloads the picture from cFileName, the file
    ''' handed to Paint; No leaves CmdRefreshDia enabled.
    ''' </summary>
    Private Sub AfterExtApp(ByRef cFileName As String)

        vp_TimerOnOff = False
        Timer1.Enabled = False
        Me.CmdRefreshDia.Enabled = False
        v_Msg = v_AfterOpenMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Call p_ProGressBar(True, "Loading Diagram Image - " & vp_RptName, 1)
                Me.m_PictureBox.ImageLocation = cFileName
                Call p_ProGressBar(False, "Loading Diagram Image - " & vp_RptName, 0)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

            v_WorkProGressBar.Hide()
        Else
            Me.CmdRefreshDia.Enabled = True
        End If

    End Sub
End Class
