Public Class SysOptions

    ''' <summary>
    ''' Set True is what makes the navigation buttons leave change tracking on. Nothing in this
    ''' class assigns it, so it stays False.
    ''' </summary>
    Private vp_AddingNewItem As Boolean = False
    ''' <summary>
    ''' Gates all change handling. While it is False, C_AnyTextChanged and c_IsValidInput do
    ''' nothing, so text changes raised by data binding during a Fill are not treated as edits.
    ''' </summary>
    Private vp_InputHasChg As Boolean = False
    ''' <summary>
    ''' Mirrors whether Save All is enabled. True means the current entries passed p_SetApplyButton
    ''' and have not been saved, which is what makes FormClosing ask before leaving.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False

    Private Sub SysOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call p_ProGressBar(True, "Retreving System Data...", 1)
        ' Fill runs while vp_InputHasChg is still False, so the TextChanged events raised as bound
        ' controls receive the loaded values are ignored. Setting the flag before this line would
        ' run validation on every loaded field.
        Me.SysDataTableAdapter.Fill(Me.GalsaBexDataSet.SysData)
        Call p_ProGressBar(False, "Finalizing Load..............", 0)


        ' Orders the SysData rows by c_keyid, so the navigator's first/last buttons follow key
        ' order.
        Me.SysDataBindingSource.Sort = "c_keyid"
        Me.FormHeader.Text = "Global System Options"
        v_WorkProGressBar.Hide()
        ' Save starts disabled even though inputs are enabled below. It only turns on after a real
        ' edit passes p_SetApplyButton.
        vp_AllowSaveAll = False
        Me.CmdSaveAll.Enabled = False
        ' Enables the inputs and sets vp_InputHasChg to True. Only from this point on are user
        ' edits tracked.
        Call InputsOnOff(True)
    End Sub
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' These two controls are still bound, enabled and listed in the change handlers, so their
        ' row values are still saved and still checked by p_SetApplyButton; they are only hidden.
        Me.C_expiredefTextBox.Visible = False
        Me.C_autoexpireCheckBox.Visible = False
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        Call p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Validate followed by EndEdit pushes any value still being typed into the current
                ' SysData row. Without these, UpdateAll could miss the last edit.
                Me.Validate()
                p_WriteBoundValues(Me, Me.SysDataBindingSource)
                Me.SysDataBindingSource.EndEdit()
                ' Copies the four check states into the shared v_cWareHouseOpt slots 0 to 3 and
                ' the expiry text into v_cExpireDays. This happens before UpdateAll, so the
                ' globals change even if the database write then fails.
                v_cWareHouseOpt(0) = Me.C_selnameplusCheckBox.CheckState
                v_cWareHouseOpt(1) = Me.C_autoexpireCheckBox.CheckState
                v_cWareHouseOpt(2) = Me.C_felterdefCheckBox.CheckState
                v_cWareHouseOpt(3) = Me.C_logoCheckBox.CheckState
                v_cExpireDays = Me.C_expiredefTextBox.Text
                Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                Call p_GetOkOnly()
            End Try
            Try
                ' Runs whether or not the update succeeded. ClearBeforeFill is True, so the table
                ' is emptied and reloaded from the database, and unsaved row changes are
                ' discarded.
                Me.SysDataTableAdapter.Fill(Me.GalsaBexDataSet.SysData)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            vp_AllowSaveAll = False
            ' After a save attempt every input is disabled and vp_InputHasChg becomes False. The
            ' form accepts no further edits until it is reopened.
            Call InputsOnOff(False)
            Me.CmdSaveAll.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Enables or disables every editable control and sets vp_InputHasChg to the same value. This
    ''' means disabling inputs also stops change tracking and validation.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        Me.C_autoexpireCheckBox.Enabled = OnOff
        Me.C_expiredefTextBox.Enabled = OnOff
        Me.C_felterdefCheckBox.Enabled = OnOff
        Me.C_selnameplusCheckBox.Enabled = OnOff
        ' The second sub-group option depends on the first. When C_selnameplusCheckBox is
        ' unchecked, C_felterdefCheckBox stays disabled even with inputs on. Clicking
        ' C_selnameplusCheckBox reaches here through C_AnyTextChanged, so toggling it off greys
        ' out the second box at once.
        If OnOff = True And Me.C_selnameplusCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked Then
            Me.C_felterdefCheckBox.Enabled = False
        End If

        Me.C_companyTextBox.Enabled = OnOff
        Me.C_addr1TextBox.Enabled = OnOff
        Me.C_addr2TextBox.Enabled = OnOff
        Me.C_addr3TextBox.Enabled = OnOff
        Me.C_phone1TextBox.Enabled = OnOff
        Me.C_phone2TextBox.Enabled = OnOff

        Me.C_defstateTextBox.Enabled = OnOff
        Me.C_deftechTextBox.Enabled = OnOff
        Me.C_statelicnoTextBox.Enabled = OnOff
        Me.C_licregnoTextBox.Enabled = OnOff
        Me.C_logoCheckBox.Enabled = OnOff

        Me.C_emailadrTextBox.Enabled = OnOff
        Me.C_emailidTextBox.Enabled = OnOff
        Me.C_emailportTextBox.Enabled = OnOff
        Me.C_emailpwTextBox.Enabled = OnOff
        Me.C_emailsignTextBox.Enabled = OnOff
        Me.C_stmpsrvTextBox.Enabled = OnOff
        Me.m_IsSSL.Enabled = OnOff

        vp_InputHasChg = OnOff

    End Sub
    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMoveLastRec.Click, CmdMoveNextRec.Click, CmdMovePrvRec.Click
        ' Moving between records switches change tracking off unless vp_AddingNewItem is set.
        ' Later edits then neither re-check the entries nor enable Save.
        If vp_AddingNewItem Then
            vp_InputHasChg = True
        Else
            vp_InputHasChg = False
        End If

    End Sub
    ''' <summary>
    ''' One handler serves every editable control: TextChanged for text boxes and Click for check
    ''' boxes. Each change re-runs the full check and then re-applies enablement, which refreshes
    ''' the dependent sub-group box.
    ''' </summary>
    Private Sub C_AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_emailsignTextBox.TextChanged, m_IsSSL.Click, C_emailpwTextBox.TextChanged, C_emailportTextBox.TextChanged, C_emailidTextBox.TextChanged, C_emailadrTextBox.TextChanged, C_stmpsrvTextBox.TextChanged, C_logoCheckBox.Click, C_selnameplusCheckBox.Click, C_autoexpireCheckBox.Click, C_expiredefTextBox.TextChanged, C_companyTextBox.TextChanged, C_addr1TextBox.TextChanged, C_addr2TextBox.TextChanged, C_addr3TextBox.TextChanged, C_phone1TextBox.TextChanged, C_phone2TextBox.TextChanged, C_defstateTextBox.TextChanged, C_deftechTextBox.TextChanged, C_statelicnoTextBox.TextChanged, C_licregnoTextBox.TextChanged, C_felterdefCheckBox.Click
        If vp_InputHasChg Then
            Call p_SetApplyButton()
            Call InputsOnOff(True)
        End If
    End Sub
    ''' <summary>
    ''' Recomputes whether Save All may be enabled from the current values of all controls. A single
    ''' failing rule disables it, and vp_AllowSaveAll is kept equal to the button's state.
    ''' </summary>
    Private Sub p_SetApplyButton()
        If vp_InputHasChg Then
            Dim OkToApply As Boolean = True
            ' Any check box left in the Indeterminate state, such as one bound to a null column,
            ' blocks saving until it is set on or off.
            Select Case Me.C_selnameplusCheckBox.CheckState
                Case CheckState.Indeterminate
                    OkToApply = False
            End Select
            Select Case Me.C_felterdefCheckBox.CheckState
                Case CheckState.Indeterminate
                    OkToApply = False
            End Select
            Select Case Me.C_autoexpireCheckBox.CheckState
                Case CheckState.Indeterminate
                    OkToApply = False
            End Select
            Select Case Me.C_logoCheckBox.CheckState
                Case CheckState.Indeterminate
                    OkToApply = False
            End Select


            Select Case Me.m_IsSSL.CheckState
                Case CheckState.Indeterminate
                    OkToApply = False
            End Select
            ' The expiry value is still tested here even though its box is hidden after the form
            ' is shown.
            If ValidationUtilities.f_IsLessThanZeroInt(Me.C_expiredefTextBox.Text) Then
                OkToApply = False
            End If

            ' Company name, address lines one and two, default state, default inspector and both
            ' licence numbers are required. Address line three and both phones are not checked.
            If ValidationUtilities.f_IsStringEmpty(Me.C_companyTextBox.Text) Then
                OkToApply = False
            End If

            If ValidationUtilities.f_IsStringEmpty(Me.C_addr1TextBox.Text) Then
                OkToApply = False
            End If

            If ValidationUtilities.f_IsStringEmpty(Me.C_addr2TextBox.Text) Then
                OkToApply = False
            End If

            If ValidationUtilities.f_IsStringEmpty(Me.C_defstateTextBox.Text) Then
                OkToApply = False
            End If
            If ValidationUtilities.f_IsStringEmpty(Me.C_deftechTextBox.Text) Then
                OkToApply = False
            End If

            If ValidationUtilities.f_IsStringEmpty(Me.C_statelicnoTextBox.Text) Then
                OkToApply = False
            End If
            If ValidationUtilities.f_IsStringEmpty(Me.C_licregnoTextBox.Text) Then
                OkToApply = False
            End If
            ' The e-mail block is all-or-nothing. With no address, none of the other e-mail fields
            ' are checked. Once an address is entered, the logon ID, password, SMTP server and
            ' port all become required, and the port must also pass the less-than-one check.
            If ValidationUtilities.f_IsStringEmpty(Me.C_emailadrTextBox.Text) Then
            Else
                If ValidationUtilities.f_IsStringEmpty(Me.C_emailidTextBox.Text) Then
                    OkToApply = False
                End If
                If ValidationUtilities.f_IsStringEmpty(Me.C_emailportTextBox.Text) Then
                    OkToApply = False
                End If
                If ValidationUtilities.f_IsLessThanOneInt(Me.C_emailportTextBox.Text) Then
                    OkToApply = False
                End If
                If ValidationUtilities.f_IsStringEmpty(Me.C_emailpwTextBox.Text) Then
                    OkToApply = False
                End If
                If ValidationUtilities.f_IsStringEmpty(Me.C_stmpsrvTextBox.Text) Then
                    OkToApply = False
                End If
            End If

            If Not OkToApply Then
                vp_AllowSaveAll = False
                If Me.CmdSaveAll.Enabled = True Then
                    Me.CmdSaveAll.Enabled = False
                End If
            Else
                vp_AllowSaveAll = True
                Me.CmdSaveAll.Enabled = True
            End If
        End If

    End Sub


    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only asks when a valid, unsaved set of changes exists. Answering "No" cancels the close;
        ' any other answer lets the form close without saving.
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs when focus leaves a required text box. The sender's Name prefix selects which rule
    ''' applies, so each control must keep its name. The CType means only TextBox controls may be
    ''' added to this Handles list.
    ''' </summary>
    Private Sub c_IsValidInput(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_expiredefTextBox.Leave, C_companyTextBox.Leave, C_addr1TextBox.Leave, C_addr2TextBox.Leave, C_defstateTextBox.Leave, C_deftechTextBox.Leave, C_statelicnoTextBox.Leave, C_licregnoTextBox.Leave
        If vp_InputHasChg Then
            Dim InP As System.Windows.Forms.TextBox
            Dim z As String

            InP = CType(sender, System.Windows.Forms.TextBox)
            z = InP.Name
            ' v_Msg is set before each group of checks because p_GetOkOnly shows whatever v_Msg
            ' holds. The default-state check replaces it with its own message.
            v_Msg = "Invalid Input - Value cannot be negative..."

            If z.StartsWith("C_expiredefText") Then
                If ValidationUtilities.f_IsLessThanZeroInt(Me.C_expiredefTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    ' Each failed check shows the message and moves focus back to the offending
                    ' box. This repeats on every Leave until the value passes.
                    Me.C_expiredefTextBox.Focus()
                End If
            End If
            v_Msg = "Invalid Input - You should enter at least THREE characters..."
            If z.StartsWith("C_companyText") Then
                If ValidationUtilities.f_IsStringEmpty(Me.C_companyTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Me.C_companyTextBox.Focus()
                End If
            End If
            If z.StartsWith("C_addr1Text") Then
                If ValidationUtilities.f_IsStringEmpty(Me.C_addr1TextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Me.C_addr1TextBox.Focus()
                End If
            End If
            If z.StartsWith("C_addr2Text") Then
                If ValidationUtilities.f_IsStringEmpty(Me.C_addr2TextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Me.C_addr2TextBox.Focus()
                End If
            End If
            If z.StartsWith("C_defstateText") Then
                If ValidationUtilities.f_IsStringEmpty(Me.C_defstateTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Me.C_defstateTextBox.Focus()
                Else
                    ' A non-empty state is also passed with "CAAL" to f_IsThisCharPresent. When
                    ' that returns False, the message asks for CA or AL.
                    If f_IsThisCharPresent("CAAL", Me.C_defstateTextBox.Text) Then

                    Else
                        v_Msg = "Invalid Input - You must enter CA or AL"
                        v_MsgIcon = 3
                        Call p_GetOkOnly()
                        Me.C_defstateTextBox.Focus()

                    End If
                End If

            End If
            If z.StartsWith("C_deftechText") Then
                If ValidationUtilities.f_IsStringEmpty(Me.C_deftechTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Me.C_deftechTextBox.Focus()
                End If
            End If
            If z.StartsWith("C_statelicnoText") Then
                If ValidationUtilities.f_IsStringEmpty(Me.C_statelicnoTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Me.C_statelicnoTextBox.Focus()
                End If
            End If
            If z.StartsWith("C_licregnoText") Then
                If ValidationUtilities.f_IsStringEmpty(Me.C_licregnoTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Me.C_licregnoTextBox.Focus()
                End If
            End If
        End If

    End Sub

End Class
