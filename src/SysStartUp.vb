Public Class SysStartUp
    Private vp_sysCharDate As String = ""
    Private vp_sysCharKey As String = ""
    Private vp_sysExpDate As Date = Date.Now
    Private vp_keyCharDate As String = ""
    Private vp_keyCharKey As String = ""
    Private vp_keyExpDate As Date = Date.Now

    Private vp_StillGood As Boolean = False
    Private vp_DaysLeft As Int16 = 0
    Private vp_ErrorCode As String = ""
    Private vp_TryCount As Int16 = 0
    Private vp_pmak01 As String = ""
    Private vp_pmak02 As String = ""
    Private vp_pmak03 As String = ""
    Private vp_pmak04 As String = ""
    Private vp_pmak05 As String = ""
    Private vp_sysid01 As String = ""
    Private vp_sysid02 As String = ""
    Private vp_sysid03 As String = ""
    Private vp_sysid04 As String = ""
    Private vp_sysid05 As String = ""
    Private vp_copCounter As Int16 = 0

    Private vp_HasAlreadyDone As Boolean = False

    ''' <summary>
    ''' Runs once when the form opens. It fills both datasets, runs p_SetUp, and then either closes
    ''' at once or leaves the form open for a key or a trial choice. On every early close,
    ''' v_HasLogOn tells the caller whether the program may go on.
    ''' </summary>
    Private Sub SysStartUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both fills must come before p_SetUp, which reads its codes only from the in-memory SysID
        ' and SysData tables.
        Me.SysIDTableAdapter.Fill(Me.LaSystemDataSet.SysID)
        Me.SysDataTableAdapter.Fill(Me.GalsaBexDataSet.SysData)

        ' These defaults stand unless p_SetUp finds a matching stored key, so a close on failure
        ' leaves the user logged off in trial mode.
        v_HasLogOn = False
        v_UserIDlicense = "TRIAL MODE"
        Me.FormHeader.Text = "Product Activation"
        Me.m_PhoneNumber.Text = ""

        ' Both buttons start disabled. Continue is enabled below only when trial days remain, and
        ' Apply only after m_ActivationKey_Leave accepts a key.
        Me.CmdApply.Enabled = False
        Me.CmdContinue.Enabled = False
        Me.m_ActivationKey.Enabled = True

        p_SetUp()
        ' p_SetUp stops at its first failed check with vp_StillGood False and vp_ErrorCode set, so
        ' the message shows which stage failed.
        If vp_StillGood = False Then
            Dim q1 As String = "(" & vp_ErrorCode & ") Problem trying to setup Activation Key or 14 Day Trial..."
            Dim q2 As String = "Please contact Bluefield Software at 1.555.010.0199 for help or try again..."
            v_Msg = q1 & Chr(13) & q2
            v_MsgIcon = 1
            p_GetOkOnly()

            v_HasLogOn = False
            Me.Close()
            Exit Sub
        End If

        ' A stored key that matched the decoded program key skips this screen entirely and logs
        ' the user on.
        If vp_HasAlreadyDone = True Then
            v_HasLogOn = True
            Me.Close()
            Exit Sub
        End If

        If vp_DaysLeft > 0 Then
            Me.CmdContinue.Enabled = True
        End If
        ' With no days left, only the key entry stays usable, and the contact number is shown.
        If vp_DaysLeft = 0 Then
            Me.m_PhoneNumber.Text = "1.555.010.0199"
        End If

    End Sub

    ''' <summary>
    ''' Checks the stored codes in a fixed order and returns at the first failure, leaving
    ''' vp_ErrorCode set and vp_StillGood False. On first use it also writes the trial expiry and
    ''' status codes and asks for licence acceptance. Finally it either recognises a saved key or
    ''' works out the trial days left. Each lookup stage sets vp_StillGood True only on success, so
    ''' the flag is reset before the next stage.
    ''' </summary>
    Private Sub p_SetUp()
        ' Key values of the one SysData row and the one SysID row that this form reads and writes;
        ' other rows are ignored.
        Dim vp_keyIDSysData As String = "0001"
        Dim vp_dataKey As String = "LA01"
        Dim vp_dataKeyID As String = Nothing

        Dim dataSysTable As DataTable = Nothing
        Dim dataSysRow As DataRow = Nothing
        Dim datLaSysTable As DataTable = Nothing
        Dim datLaSysRow As DataRow = Nothing

        Dim vp_realDate1 As Date
        Dim vp_theDate As String = ""
        Dim vp_xDate As String = ""
        Dim vp_PassA As Int16 = 0

        '##  Get system data for system codes
        dataSysTable = Me.GalsaBexDataSet.SysData
        ' Deleted rows are skipped because reading their fields would throw. The first row whose
        ' trimmed c_keyid matches is used.
        For Each dataSysRow In dataSysTable.Rows
            If dataSysRow.RowState = DataRowState.Deleted Then Continue For
            vp_dataKeyID = dataSysRow("c_keyid")
            If Trim(vp_dataKeyID) = vp_keyIDSysData Then
                vp_sysid01 = dataSysRow("c_sysid01")
                vp_sysid02 = dataSysRow("c_sysid02")
                vp_sysid03 = dataSysRow("c_sysid03")
                vp_sysid04 = dataSysRow("c_sysid04")
                vp_sysid05 = dataSysRow("c_sysid05")
                ' If c_copcounter is not a valid Int16, TryParse leaves vp_copCounter at 0.
                Int16.TryParse(dataSysRow("c_copcounter"), vp_copCounter)
                vp_StillGood = True
                Exit For
            End If
        Next
        If vp_StillGood = False Then
            vp_ErrorCode = "1"
            Exit Sub
        End If
        vp_StillGood = False
        '##  Get codes from program
        datLaSysTable = Me.LaSystemDataSet.SysID
        For Each datLaSysRow In datLaSysTable.Rows
            If datLaSysRow.RowState = DataRowState.Deleted Then Continue For
            vp_dataKeyID = datLaSysRow("c_keyid")
            If Trim(vp_dataKeyID) = vp_dataKey Then
                vp_pmak01 = datLaSysRow("c_pmak01")
                vp_pmak02 = datLaSysRow("c_pmak02")
                vp_pmak03 = datLaSysRow("c_pmak03")
                vp_pmak04 = datLaSysRow("c_pmak04")
                vp_pmak05 = datLaSysRow("c_pmak05")
                vp_StillGood = True
                Exit For
            End If
        Next
        If vp_StillGood = False Then
            vp_ErrorCode = "2"
            Exit Sub
        End If
        vp_StillGood = False
        '##  Verification check
        If f_IsThisCharPresent("359", vp_pmak01) = False Then
            vp_ErrorCode = "3"
            Exit Sub
        End If
        If Trim(vp_pmak04) <> Trim(vp_sysid04) Then
            vp_ErrorCode = "4"
            Exit Sub
        End If
        ' Passes only when vp_pmak05 trims to "3" and vp_sysid01 trims to the same value; either
        ' mismatch gives code 5.
        If Not (Trim(vp_pmak05) = "3") Or Not (Trim(vp_pmak05) = Trim(vp_sysid01)) Then
            vp_ErrorCode = "5"
            Exit Sub
        End If
        '##  Primary Exit Code
        If Trim(vp_pmak01) = "9" Then
            If f_IsThisCharPresent("012", vp_sysid05) = False Then
                vp_ErrorCode = "6"
                Exit Sub
            End If
        End If

        ' Code 7 is set before the checks, and vp_StillGood is already False. Setup therefore
        ' fails if the character at position 1, 7, 11 or 13 of vp_pmak03 is a digit.
        vp_ErrorCode = "7"
        Dim validChars1 As String = "1234567890"
        If f_IsThisCharPresent(validChars1, Mid(vp_pmak03, 1, 1)) = True Then Exit Sub
        Dim validChars3 As String = "1234567890"
        If f_IsThisCharPresent(validChars3, Mid(vp_pmak03, 7, 1)) = True Then Exit Sub
        Dim validChars6 As String = "1234567890"
        If f_IsThisCharPresent(validChars6, Mid(vp_pmak03, 11, 1)) = True Then Exit Sub
        Dim validChars9 As String = "1234567890"
        If f_IsThisCharPresent(validChars9, Mid(vp_pmak03, 13, 1)) = True Then Exit Sub

        '##  Activate Code If
        vp_xDate = ""
        vp_PassA = 0
        ' First-use branch. It runs only while vp_pmak01 passes the "35" check, and it sets
        ' vp_pmak01 to "9", so later runs skip it.
        If f_IsThisCharPresent("35", vp_pmak01) = True Then
            Dim vp_daysB As Int16 = 14
            If Trim(vp_pmak01) = "3" Then
                vp_sysid05 = "0"
            End If
            ' Example: vp_pmak01 "5" with vp_copCounter 11 gives a one-day expiry and status "3";
            ' with a counter of 10 or less the trial stays 14 days.
            If Trim(vp_pmak01) = "5" And vp_copCounter > 10 Then
                vp_sysid05 = "3"
                vp_daysB = 1
            End If
            vp_sysExpDate = Date.Now.AddDays(vp_daysB)
            ' f_ReturnStrDate returns its text through v_StrToDayDate, which is read on the next
            ' line.
            f_ReturnStrDate(False, vp_sysExpDate)
            vp_sysCharDate = v_StrToDayDate
            ' Keeps characters 1-2, 4-5 and 7-10 and drops the separators. For a returned string
            ' AB/CD/EFGH the result is ABCDEFGH.
            vp_keyCharDate = Mid(vp_sysCharDate, 1, 2) & Mid(vp_sysCharDate, 4, 2) & Mid(vp_sysCharDate, 7, 4)
            vp_xDate = ""
            vp_PassA = Len(Trim(vp_keyCharDate))
            ' Reverses the digits, so ABCDEFGH becomes HGFEDCBA, before the string is passed to
            ' p_Encryption, whose output is read from slot 21.
            For vp_LoopBeg As Integer = 1 To vp_PassA
                vp_xDate = Mid(vp_keyCharDate, vp_LoopBeg, 1) & vp_xDate
            Next
            p_Encryption(True, vp_xDate)
            vp_sysCharDate = f_ReturnValuesC(21, 1)
            For Each dataSysRow In dataSysTable.Rows
                If dataSysRow.RowState = DataRowState.Deleted Then Continue For
                vp_dataKeyID = dataSysRow("c_keyid")
                If Trim(vp_dataKeyID) = vp_keyIDSysData Then
                    dataSysRow("c_sysid02") = Trim(vp_sysCharDate)
                    vp_sysid02 = dataSysRow("c_sysid02")
                    ' The status column defaults to "3". It becomes "1" when vp_sysid05 was "0"
                    ' and "2" when it was "1". Both tests read the variable, not the row, so the
                    ' value cannot advance twice.
                    dataSysRow("c_sysid05") = "3"
                    If vp_sysid05 = "0" Then
                        dataSysRow("c_sysid05") = "1"
                    End If
                    If vp_sysid05 = "1" Then
                        dataSysRow("c_sysid05") = "2"
                    End If
                    vp_StillGood = True
                    Exit For
                End If
            Next
            If vp_StillGood = False Then
                vp_ErrorCode = "8"
                Exit Sub
            End If
            vp_StillGood = False

            For Each datLaSysRow In datLaSysTable.Rows
                If datLaSysRow.RowState = DataRowState.Deleted Then Continue For
                vp_dataKeyID = datLaSysRow("c_keyid")
                If Trim(vp_dataKeyID) = vp_dataKey Then
                    ' vp_pmak02 keeps the unreversed, unencoded date string. It is the reference
                    ' that the decoded c_sysid02 must later equal.
                    datLaSysRow("c_pmak01") = "9"
                    datLaSysRow("c_pmak02") = vp_keyCharDate
                    vp_pmak01 = datLaSysRow("c_pmak01")
                    vp_pmak02 = datLaSysRow("c_pmak02")
                    vp_StillGood = True
                    Exit For
                End If
            Next
            If vp_StillGood = False Then
                vp_ErrorCode = "9"
                Exit Sub
            End If
            vp_StillGood = False

            ' Slot 10 is preset to "NOGOOD" before the licence dialog opens. Any other value found
            ' there afterwards counts as acceptance.
            Call p_PassValuesC(10, "NOGOOD")
            Using iAgree As iAgreeEULA = New iAgreeEULA
                iAgree.TopLevel = True
                iAgree.ShowDialog()
            End Using
            ' On refusal the sub exits before p_SaveBack, so the row changes above stay in memory
            ' only and are never written to the database.
            If Trim(f_ReturnValuesC(10, 1)) = "NOGOOD" Then
                vp_ErrorCode = "10"
                Exit Sub
            End If

            Call p_SaveBack()

            If vp_StillGood = False Then
                vp_ErrorCode = "11"
                Exit Sub
            End If
        End If     '<-- End Activate If

        ' From here on, both first-use and later runs take the same path. vp_StillGood is True
        ' unless a check below fails.
        vp_StillGood = True
        ' Decodes vp_pmak03 through p_Encryption and slot 21. The result is the only key that
        ' CmdApply and m_ActivationKey_Leave accept.
        p_Encryption(False, vp_pmak03)
        vp_keyCharKey = Trim(f_ReturnValuesC(21, 1))
        vp_sysCharKey = Trim(vp_sysid03)
        vp_keyCharDate = Trim(vp_pmak02)

        ' The stored date code must have a non-digit at positions 1, 3 and 5; a digit at any of
        ' them gives code 12.
        vp_ErrorCode = "12"
        Dim validCharsA As String = "1234567890"
        If f_IsThisCharPresent(validCharsA, Mid(vp_sysid02, 1, 1)) = True Then
            vp_StillGood = False
            Exit Sub
        End If
        Dim validCharsC As String = "1234567890"
        If f_IsThisCharPresent(validCharsC, Mid(vp_sysid02, 3, 1)) = True Then
            vp_StillGood = False
            Exit Sub
        End If
        Dim validCharsE As String = "1234567890"
        If f_IsThisCharPresent(validCharsE, Mid(vp_sysid02, 5, 1)) = True Then
            vp_StillGood = False
            Exit Sub
        End If

        p_Encryption(False, vp_sysid02)
        vp_sysCharDate = f_ReturnValuesC(21, 1)
        vp_xDate = ""
        vp_PassA = Len(Trim(vp_sysCharDate))
        ' Undoes the reversal made at first use, so the decoded text can be compared directly with
        ' vp_pmak02.
        For vp_LoopBeg As Integer = 1 To vp_PassA
            vp_xDate = Mid(vp_sysCharDate, vp_LoopBeg, 1) & vp_xDate
        Next
        vp_sysCharDate = vp_xDate

        vp_ErrorCode = "13"
        ' The date decoded from SysData must equal the plain date kept in SysID; any difference
        ' ends setup with code 13.
        If vp_sysCharDate <> vp_keyCharDate Then		'Possible License Set-Back
            vp_StillGood = False
            Exit Sub
        End If

        ' A previously applied key, saved in c_sysid03, that equals the decoded key marks the copy
        ' as licensed and ends setup with success.
        If vp_keyCharKey = vp_sysCharKey Then
            v_UserIDlicense = vp_keyCharKey
            vp_HasAlreadyDone = True
            Exit Sub
        End If

        ' Rebuilds ABCDEFGH as AB/CD/EFGH so that CDate can parse it under the current culture.
        vp_sysCharDate = Mid(vp_sysCharDate, 1, 2) & "/" & Mid(vp_sysCharDate, 3, 2) & "/" & Mid(vp_sysCharDate, 5, 4)
        vp_realDate1 = CDate(vp_sysCharDate)
        vp_theDate = f_ReturnDaysOld(vp_realDate1, Date.Now)
        ' An unparsable result leaves vp_DaysLeft at 0. A negative count is then clamped to 0, so
        ' an expired trial shows 0 and Continue stays disabled.
        Int16.TryParse(vp_theDate, vp_DaysLeft)
        If vp_DaysLeft < 0 Then
            vp_DaysLeft = 0
        End If
        Me.m_DaysLeft.Text = vp_DaysLeft.ToString("N0")

        ' The final code is not shown to the user, because the Load handler reports vp_ErrorCode
        ' only when vp_StillGood is False.
        vp_StillGood = True
        vp_ErrorCode = "14"

    End Sub

    ''' <summary>
    ''' Commits pending control edits and binding-source edits, then writes SysData and then SysID.
    ''' vp_StillGood becomes True only if both updates finish. If the first update throws, the
    ''' second is skipped and the error text is shown.
    ''' </summary>
    Private Sub p_SaveBack()
        Try
            Me.Validate()
            Me.SysDataBindingSource.EndEdit()
            Me.SysIDBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)
            Me.TableAdapterManagerSysID.UpdateAll(Me.LaSystemDataSet)
            vp_StillGood = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub CmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdContinue.Click
        v_HasLogOn = False
        ' vp_StillGood is rechecked because a lockout in m_ActivationKey_Leave or a failed save in
        ' CmdApply clears it even while days remain.
        If vp_StillGood = True And vp_DaysLeft > 0 Then
            v_HasLogOn = True
            Me.Close()
        End If
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' Compares trimmed text with the decoded program key, so Apply succeeds only for the key
        ' that m_ActivationKey_Leave has already accepted.
        If vp_StillGood = True And Trim(Me.m_ActivationKey.Text) = Trim(vp_keyCharKey) Then
            Dim vp_keyIDSysData As String = "0001"
            Dim vp_dataKeyID As String = Nothing
            Dim dataSysTable As DataTable = Nothing
            Dim dataSysRow As DataRow = Nothing

            '##  Get system data for system codes
            dataSysTable = Me.GalsaBexDataSet.SysData
            ' Every non-deleted row keyed "0001" gets the key; this loop has no Exit For.
            For Each dataSysRow In dataSysTable.Rows
                If dataSysRow.RowState = DataRowState.Deleted Then Continue For
                vp_dataKeyID = dataSysRow("c_keyid")
                If Trim(vp_dataKeyID) = vp_keyIDSysData Then
                    dataSysRow("c_sysid03") = Me.m_ActivationKey.Text
                End If
            Next
            ' Cleared so that only a successful p_SaveBack sets it again. A failed save therefore
            ' stops activation and also blocks CmdContinue.
            vp_StillGood = False

            Call p_SaveBack()

            If vp_StillGood = False Then Exit Sub
            ' The key is already saved at this point, so activation stands whatever the outcome of
            ' the notice.
            Call m_SendEmail()

            v_HasLogOn = True
            v_UserIDlicense = Me.m_ActivationKey.Text
            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' Passes the recipient, subject and key through slots 5-10 to the RegSendeMail dialog. It then
    ''' reads the send result from slot 5 of f_ReturnValuesL and picks the message to show; both
    ''' outcomes tell the user they are licensed.
    ''' </summary>
    Private Sub m_SendEmail()
        Call p_PassValuesC(5, "registration@vendor.example")
        Call p_PassValuesC(6, "ProWDO User License Registration")
        Dim License_CopiesOf As String = Me.m_ActivationKey.Text
        Call p_PassValuesC(7, License_CopiesOf)
        Call p_PassValuesC(8, "")
        Call p_PassValuesC(9, "")
        Call p_PassValuesC(10, "")

        Dim vp_ReadIn As String = "User License Activation"
        Dim vp_SendStatus As Boolean
        Dim q1, q2, q3 As String
        Using AppFrmData As RegSendeMail = New RegSendeMail
            AppFrmData.ReceiveVars(vp_ReadIn)
            AppFrmData.TopLevel = True
            AppFrmData.ShowDialog()
        End Using
        vp_SendStatus = f_ReturnValuesL(5, 1)

        q1 = "Congratulation..."
        q2 = "You’re now a licensed user of ProWDO."
        q3 = "You should Register your copy, see EULA link on Main Menu..."
        If vp_SendStatus = True Then
            q2 = "You’re now a registered licensed user of ProWDO."
            v_Msg = q1 & Chr(13) & q2
            v_MsgIcon = 4
            p_GetOkOnly()
        Else
            v_Msg = q1 & Chr(13) & q2 & Chr(13) & q3
            v_MsgIcon = 4
            p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' Entering the box again disables Apply, so any edited key has to pass m_ActivationKey_Leave
    ''' before it can be applied.
    ''' </summary>
    Private Sub m_ActivationKey_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ActivationKey.Enter
        If vp_DaysLeft > 0 Then
            Me.CmdContinue.Enabled = True		'Enable this so the user can exit the program
        End If
        Me.CmdApply.Enabled = False				'Disable this so the user cannot make any changes
    End Sub

    Private Sub m_ActivationKey_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ActivationKey.Leave

        ' Preset here because every format check below shows this message.
        v_Msg = "The Activation Key you entered " & Me.m_ActivationKey.Text & " is Incorrect."
        v_MsgIcon = 1

        ' Leaving the box empty does not count as an attempt.
        If f_IsStringEmpty(Me.m_ActivationKey.Text) = True Then Exit Sub

        vp_TryCount = vp_TryCount + 1
        ' Attempts one to three are checked. The fourth non-empty leave locks the whole form, and
        ' the user can only close it.
        If vp_TryCount > 3 Then
            Dim w1 As String = "Activation Session has timed out..."
            Dim w2 As String = "Please contact Bluefield Software at 1.555.010.0199 for help or try again..."
            v_Msg = w1 & Chr(13) & w2
            Call p_GetOkOnly()
            vp_StillGood = False
            v_HasLogOn = False
            Me.CmdApply.Enabled = False
            Me.CmdContinue.Enabled = False
            Me.m_ActivationKey.Enabled = False
            Me.m_PhoneNumber.Text = "1.555.010.0199"
            Me.m_ActivationKey.Text = ""
            Exit Sub
        End If

        ' The key must have the form DDDD-DDDD-DDDD-DDDD: digits everywhere except dashes at
        ' positions 5, 10 and 15. The first failing position shows the message and returns focus
        ' to the box.
        Dim validChars1 As String = "1234567890"
        If f_IsThisCharPresent(validChars1, Mid(Me.m_ActivationKey.Text, 1, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars2 As String = "1234567890"
        If f_IsThisCharPresent(validChars2, Mid(Me.m_ActivationKey.Text, 2, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars3 As String = "1234567890"
        If f_IsThisCharPresent(validChars3, Mid(Me.m_ActivationKey.Text, 3, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars4 As String = "1234567890"
        If f_IsThisCharPresent(validChars4, Mid(Me.m_ActivationKey.Text, 4, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars5 As String = "-"
        If f_IsThisCharPresent(validChars5, Mid(Me.m_ActivationKey.Text, 5, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars6 As String = "1234567890"
        If f_IsThisCharPresent(validChars6, Mid(Me.m_ActivationKey.Text, 6, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars7 As String = "1234567890"
        If f_IsThisCharPresent(validChars7, Mid(Me.m_ActivationKey.Text, 7, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars8 As String = "1234567890"
        If f_IsThisCharPresent(validChars8, Mid(Me.m_ActivationKey.Text, 8, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validChars9 As String = "1234567890"
        If f_IsThisCharPresent(validChars9, Mid(Me.m_ActivationKey.Text, 9, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsA As String = "-"
        If f_IsThisCharPresent(validCharsA, Mid(Me.m_ActivationKey.Text, 10, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsB As String = "1234567890"
        If f_IsThisCharPresent(validCharsB, Mid(Me.m_ActivationKey.Text, 11, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsC As String = "1234567890"
        If f_IsThisCharPresent(validCharsC, Mid(Me.m_ActivationKey.Text, 12, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsD As String = "1234567890"
        If f_IsThisCharPresent(validCharsD, Mid(Me.m_ActivationKey.Text, 13, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsE As String = "1234567890"
        If f_IsThisCharPresent(validCharsE, Mid(Me.m_ActivationKey.Text, 14, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsF As String = "-"
        If f_IsThisCharPresent(validCharsF, Mid(Me.m_ActivationKey.Text, 15, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsG As String = "1234567890"
        If f_IsThisCharPresent(validCharsG, Mid(Me.m_ActivationKey.Text, 16, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsH As String = "1234567890"
        If f_IsThisCharPresent(validCharsH, Mid(Me.m_ActivationKey.Text, 17, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsI As String = "1234567890"
        If f_IsThisCharPresent(validCharsI, Mid(Me.m_ActivationKey.Text, 18, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If
        Dim validCharsJ As String = "1234567890"
        If f_IsThisCharPresent(validCharsJ, Mid(Me.m_ActivationKey.Text, 19, 1)) = False Then
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If

        ' This comparison is exact, without trimming, unlike the one in CmdApply.
        If Me.m_ActivationKey.Text <> vp_keyCharKey Then
            Dim z1 As String = "The Activation Key you entered " & Me.m_ActivationKey.Text & " is Incorrect."
            Dim z2 As String = "Please contact Bluefield Software at 1.555.010.0199 for help or try again..."
            v_Msg = z1 & Chr(13) & z2
            Call p_GetOkOnly()
            Me.m_ActivationKey.Focus()
            Exit Sub
        End If

        ' Continue is disabled so that the accepted key either gets applied or is edited again,
        ' which re-disables Apply.
        Me.CmdApply.Enabled = True
        Me.CmdContinue.Enabled = False			'Disable this so the user can limit changes
        Me.CmdApply.Focus()

    End Sub

    Private Sub PurchaseLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PurchaseLink.LinkClicked
        ' Opens the purchase page through the shell, normally in the default browser.
        System.Diagnostics.Process.Start("http://www.vendor.example/prowdo_purchase.htm")
    End Sub

End Class
