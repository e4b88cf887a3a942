Imports System.Net.Mail
''' <summary>
''' The form reads its sender settings from the SysData row whose key is vp_UserID, fills the
''' address fields from the shared value store, and reports the outcome through p_PassValuesL slot
''' 5. That slot gets False on load failure, Cancel or a close without a send, and True only after a
''' successful send.
''' </summary>
Public Class SendeMail
    '******************************************************************************************************************
    'This program loads eMail items for the set record
    '******************************************************************************************************************
    Dim vp_cSelName As String = ""
    ''' <summary>
    ''' Fixed key passed to FillByKeyID and matched again against c_keyid, so every user of this
    ''' form reads the same SysData row.
    ''' </summary>
    Dim vp_UserID As String = "0001"
    ''' <summary>
    ''' While this is True, InputValidated returns at once. It starts True, becomes False in the
    ''' Shown handler, and is set True again by Cancel and by FormClosed.
    ''' </summary>
    Dim vp_Cancel As Boolean = True
    ''' <summary>
    ''' SMTP host from c_stmpsrv. It stays empty if no matching row is found, and the load checks
    ''' then refuse to open the form.
    ''' </summary>
    Dim vp_STMPsrv As String = "" 'eMail vars
    ''' <summary>
    ''' Login name for the SMTP credentials, read from c_emailid.
    ''' </summary>
    Dim vp_UserName As String = ""
    Dim vp_Password As String = ""
    ''' <summary>
    ''' Kept as text from c_emailport and converted when assigned to SmtpClient.Port.
    ''' </summary>
    Dim vp_Port As String = ""
    ''' <summary>
    ''' Display name for the From address. It is taken from c_company, or stays "Default" when that
    ''' column is null.
    ''' </summary>
    Dim vp_UserFullName As String = "Default"
    ''' <summary>
    ''' Value handed back through p_PassValuesL slot 5 when the form ends.
    ''' </summary>
    Dim vp_cReturnStatus As Boolean = True
    ''' <summary>
    ''' Does two jobs. During load it means a complete settings row was found, and after SetUpEmail
    ''' it means the message was sent. CmdApply_Click and FormClosed both read it in the second
    ''' sense.
    ''' </summary>
    Dim vp_GoodEmailSent As Boolean = False
    ''' <summary>
    ''' Turned on only when c_sslon is True; otherwise the SmtpClient runs without SSL.
    ''' </summary>
    Dim vp_UseSSL As Boolean = False
    '******************************************************************************************************************
    '******************************************************************************************************************
    Public Sub ReceiveVars(ByRef cSelName As String)
        '******************************************************************************************************************
        vp_cSelName = cSelName
    End Sub
    '******************************************************************************************************************

    '******************************************************************************************************************
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '******************************************************************************************************************
        'Data Load and read init. applies the first time...
        '******************************************************************************************************************

        SetHeader.Text = vp_cSelName
        ' Slots 5 to 10 of the shared value store supply the prefilled To, Subject, Body,
        ' Attachment, CC and Bcc fields. Trim also turns a Nothing value into an empty string.
        vp_SendTo.Text = Trim(f_ReturnValuesC(5, 1))
        vp_Subject.Text = Trim(f_ReturnValuesC(6, 1))
        vp_Body.Text = Trim(f_ReturnValuesC(7, 1))
        vp_Attachment.Text = Trim(f_ReturnValuesC(8, 1))
        vp_Sendcc.Text = Trim(f_ReturnValuesC(9, 1))
        vp_SendBcc.Text = Trim(f_ReturnValuesC(10, 1))
        ' Default message. Each failing check below overwrites it, so the last failing check
        ' decides what the user sees.
        v_Msg = "CodeID not found... " & Trim(v_UserSelName) & "   Please see System Administrator..."

        '*********************************************************************************************************************
        'eMail Data Setup
        '*********************************************************************************************************************
        If v_HasLogOn Then
            ' ClearBeforeFill is set in the designer, so after this call the table holds only the
            ' rows returned for this key.
            SysDataTableAdapter.FillByKeyID(GalsaBexDataSet.SysData, vp_UserID)
            With GalsaBexDataSet.SysData
                For Each x_Row As DataRow In .Rows
                    ' Reading an item of a deleted row throws, so such rows are skipped before any
                    ' column is touched.
                    If x_Row.RowState <> DataRowState.Deleted Then
                        ' Only the first row with a matching key is used, because Exit For below
                        ' stops the scan.
                        If Trim(x_Row.Item("c_keyid")) = vp_UserID Then
                            ' Each column is copied only when it is not DBNull, so a null column
                            ' leaves the field's initial value, which the checks below then catch.
                            If Not IsDBNull(x_Row.Item("c_emailadr")) Then
                                vp_SendFrom.Text = Trim(x_Row.Item("c_emailadr"))
                            End If
                            If Not IsDBNull(x_Row.Item("c_emailid")) Then
                                vp_UserName = Trim(x_Row.Item("c_emailid"))
                            End If
                            If Not IsDBNull(x_Row.Item("c_emailpw")) Then
                                vp_Password = Trim(x_Row.Item("c_emailpw"))
                            End If
                            If Not IsDBNull(x_Row.Item("c_emailport")) Then
                                vp_Port = Trim(x_Row.Item("c_emailport"))
                            End If
                            If Not IsDBNull(x_Row.Item("c_stmpsrv")) Then
                                vp_STMPsrv = Trim(x_Row.Item("c_stmpsrv"))
                            End If
                            If Not IsDBNull(x_Row.Item("c_company")) Then
                                vp_UserFullName = Trim(x_Row.Item("c_company"))
                            End If
                            If Not IsDBNull(x_Row.Item("c_sslon")) AndAlso x_Row.Item("c_sslon") = True Then
                                vp_UseSSL = True
                            End If
                            ' Set only when a matching row exists. The emptiness checks below can
                            ' still clear it.
                            vp_GoodEmailSent = True
                            Exit For
                        End If
                    End If
                Next
            End With
        End If
        '*********************************************************************************************************************

        '*********************************************************************************************************************
        If f_IsStringEmpty(vp_SendFrom.Text) Then 'Should have been caught at logon - Just Incase...
            ' The checks run in sequence and each one overwrites v_Msg. For example, if both the
            ' address and the port are missing, the user sees only the port message.
            v_Msg = "NO eMail Address Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_STMPsrv) Then
            v_Msg = "NO SMTP Server Name Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_UserName) Then
            v_Msg = "NO eMail Username Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_Password) Then
            v_Msg = "NO eMail Password Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_Port) Then
            v_Msg = "NO eMail Port Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        ' The form is refused only when all three recipient fields are empty; one filled CC or Bcc
        ' field is enough to continue.
        If f_IsStringEmpty(vp_SendTo.Text) And f_IsStringEmpty(vp_SendBcc.Text) And f_IsStringEmpty(vp_Sendcc.Text) Then
            v_Msg = "NO Send To eMail Address... " & Trim(v_UserSelName) & "   Please enter a valid SendTo eMail Address..."
            vp_GoodEmailSent = False
        End If
        ' On any failed check the user is told, False is reported, and the form closes from inside
        ' Load before it is ever shown. FormClosed then reports False a second time.
        If Not vp_GoodEmailSent Then
            v_MsgIcon = 3
            p_GetOkOnly()
            vp_cReturnStatus = False
            p_PassValuesL(5, vp_cReturnStatus)
            Me.Close()
        Else
            ' The settings are complete; from here on the flag means a confirmed send.
            vp_GoodEmailSent = False
        End If
        '*********************************************************************************************************************
    End Sub
    '******************************************************************************************************************
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        '******************************************************************************************************************
        'Cancel commits..."
        '******************************************************************************************************************

        vp_Cancel = True
        ' Cancel always reports False to the caller, whatever was typed.
        vp_cReturnStatus = False
        p_PassValuesL(5, vp_cReturnStatus)
        Me.Close()
    End Sub
    '******************************************************************************************************************
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        '******************************************************************************************************************
        'Apply commits..."
        '******************************************************************************************************************
        vp_Cancel = False
        '***********************************************************
        'Set pbar Start
        '***********************************************************
        p_ProGressBar(True, "Sending eMail Message...", 2)
        '***********************************************************
        SetUpEmail() 'Send Email from here...
        '***********************************************************
        'Set pbar final (100%)
        '***********************************************************
        p_ProGressBar(False, "Sending eMail Message........", 2)
        '***********************************************************
        v_WorkProGressBar.Hide()
        ' On failure the form stays open with the fields as entered. SetUpEmail has already shown
        ' the error, so the user can correct the fields and press Send again.
        If vp_GoodEmailSent Then
            vp_cReturnStatus = True
            p_PassValuesL(5, vp_cReturnStatus)
            v_Msg = "eMail has been sent..."
            v_MsgIcon = 4
            p_GetOkOnly()
            Me.Close()
        End If
    End Sub
    '******************************************************************************************************************
    Private Sub SetUpEmail()
        '******************************************************************************************************************
        'Prepare eMail and send
        '******************************************************************************************************************
        Dim xx_Smtp As SmtpClient
        Dim xx_Email As MailAddress
        Dim xx_ReceiveEmail As MailAddress
        Dim xx_mailMessage As MailMessage
        ' The body and then the signature are joined line by line into one HTML string. For
        ' example, body lines "Hi" and "Thanks" with signature "Regards" give
        ' "Hi<br>Thanks<br>Regards<br>".
        Dim cUpper As Integer = vp_Body.Lines.Count()
        Dim cLineItemText As String = ""
        Dim cCummulativeMessage As String = ""
        '------------------------------------------------------------------------------------------------------------------
        For cntr As Integer = 1 To cUpper
            ' The loop counter is one-based, while Lines is zero-based, hence cntr - 1.
            cLineItemText = vp_Body.Lines(cntr - 1)
            cCummulativeMessage = cCummulativeMessage & cLineItemText & "<br>" 'line break for html..."
        Next
        '------------------------------------------------------------------------------------------------------------------
        cUpper = vp_Signature.Lines.Count()
        ' The signature lines go after the body in the same string, so the signature always ends
        ' the message.
        cLineItemText = ""
        For cntr As Integer = 1 To cUpper
            cLineItemText = vp_Signature.Lines(cntr - 1)
            cCummulativeMessage = cCummulativeMessage & cLineItemText & "<br>" 'line break for html..."
        Next
        '------------------------------------------------------------------------------------------------------------------
        If f_IsStringEmpty(vp_SendTo.Text) Then
            ' A mail with only CC or Bcc recipients gets the sender as its To address, because
            ' MailMessage is built with a To address.
            vp_SendTo.Text = vp_SendFrom.Text 'forward to self if sendto is empty
        End If
        ' This check is reached only when the sender field is empty as well.
        If f_IsStringEmpty(vp_SendTo.Text) Then
            v_Msg = "The SendTo eMail address cannot be empty... Try again..."
            v_MsgIcon = 3
            p_GetOkOnly()
            vp_GoodEmailSent = False
            Exit Sub
        End If
        '------------------------------------------------------------------------------------------------------------------
        p_LoadEmailArray(vp_SendTo.Text)
        ' UTF-8 is the encoding for the display name, so a non-ASCII company name is kept intact
        ' in the header.
        xx_Email = New MailAddress(Trim(vp_SendFrom.Text), vp_UserFullName, System.Text.Encoding.UTF8)
        ' The first parsed address becomes the MailMessage's primary To recipient, which is why
        ' the To loop below starts at index 1.
        Try
            xx_ReceiveEmail = New MailAddress(Trim(v_SendToAry(0)))
        Catch ex As Exception
            'see documentation on "MailAddress"
            vp_GoodEmailSent = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            Exit Sub
        End Try
        xx_mailMessage = New MailMessage(xx_Email, xx_ReceiveEmail)
        ' HTML mode is needed for the <br> tags built above to act as line breaks.
        xx_mailMessage.IsBodyHtml = True
        xx_mailMessage.BodyEncoding = System.Text.Encoding.UTF8
        xx_mailMessage.Subject = Trim(vp_Subject.Text)
        xx_mailMessage.Body = cCummulativeMessage
        '------------------------------------------------------------------------------------------------------------------
        'Check and send...  SendTo
        For cntr As Integer = 1 To 49 'limit qty
            ' The first empty entry ends the list. Entries from 1 to 49 are added, giving at most
            ' 50 To addresses together with the primary one.
            If f_IsStringEmpty(v_SendToAry(cntr)) Then
                Exit For
            End If
            Try
                ' MailAddressCollection.Add parses the string and throws on a malformed address.
                ' One bad entry aborts the whole send and clears the success flag.
                xx_mailMessage.To.Add(Trim(v_SendToAry(cntr)))
            Catch ex As Exception
                'see documentation on "MailAddress"
                vp_GoodEmailSent = False
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                Exit Sub
            End Try
        Next
        '------------------------------------------------------------------------------------------------------------------
        'Check and send...  sendCC
        If Not f_IsStringEmpty(vp_Sendcc.Text) Then
            p_LoadEmailArray(vp_Sendcc.Text)
            ' CC and Bcc start at index 0, because none of their entries went into the
            ' constructor.
            For cntr As Integer = 0 To 49 'limit qty
                If f_IsStringEmpty(v_SendToAry(cntr)) Then
                    Exit For
                End If
                Try
                    xx_mailMessage.CC.Add(Trim(v_SendToAry(cntr)))
                Catch ex As Exception
                    'see documentation on "MailAddress"
                    vp_GoodEmailSent = False
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                    Exit Sub
                End Try
            Next
        End If
        '------------------------------------------------------------------------------------------------------------------
        If Not f_IsStringEmpty(vp_SendBcc.Text) Then
            p_LoadEmailArray(vp_SendBcc.Text)
            For cntr As Integer = 0 To 49 'limit qty
                If f_IsStringEmpty(v_SendToAry(cntr)) Then
                    Exit For
                End If
                Try
                    xx_mailMessage.Bcc.Add(Trim(v_SendToAry(cntr)))
                Catch ex As Exception
                    'see documentation on "MailAddress"
                    vp_GoodEmailSent = False
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                    Exit Sub
                End Try
            Next
        End If
        '------------------------------------------------------------------------------------------------------------------
        If Not f_IsStringEmpty(vp_Attachment.Text) Then
            Try
                Dim Attachment As System.Net.Mail.Attachment
                ' The Attachment constructor opens the file by path, so a missing or locked file
                ' fails here and the mail is not sent.
                Attachment = New System.Net.Mail.Attachment(Trim(vp_Attachment.Text))
                xx_mailMessage.Attachments.Add(Attachment)
            Catch ex As Exception
                vp_GoodEmailSent = False
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                Exit Sub
            End Try
        End If

        '------------------------------------------------------------------------------------------------------------------
        xx_Smtp = New SmtpClient
        ' The host, credentials, port and SSL flag all come from the SysData row read during load.
        With xx_Smtp
            .Host = vp_STMPsrv
            .UseDefaultCredentials = False
            .Credentials = New System.Net.NetworkCredential(vp_UserName, vp_Password, "")
            ' The string port is converted to Integer on assignment.
            .Port = vp_Port
            .DeliveryMethod = SmtpDeliveryMethod.Network
            ' Timeout is in milliseconds, so Send waits up to 30 seconds for the server.
            .Timeout = 30000
            .EnableSsl = vp_UseSSL
        End With
        ' Set just before Send, so only an exception from Send can leave this path reporting
        ' failure.
        vp_GoodEmailSent = True
        '------------------------------------------------------------------------------------------------------------------
        Try
            xx_Smtp.Send(xx_mailMessage)
        Catch ex As Exception
            vp_GoodEmailSent = False
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
        '------------------------------------------------------------------------------------------------------------------
        xx_mailMessage.Dispose()
        xx_Smtp.Dispose()
        xx_Smtp = Nothing
    End Sub
    '******************************************************************************************************************
    Private Sub AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles vp_Signature.Leave, vp_Body.Leave, vp_Attachment.TextChanged _
        , vp_SendTo.TextChanged, vp_Sendcc.TextChanged, vp_SendBcc.TextChanged, vp_Subject.TextChanged
        '******************************************************************************************************************
        Dim BtnStatus As Boolean = True
        ' Send is disabled first and enabled again only when at least one recipient field and the
        ' subject have text. For example, a subject of "Report" with only Bcc filled enables it,
        ' while an empty subject never does.
        CmdApply.Enabled = False
        If f_IsStringEmpty(vp_SendTo.Text) And f_IsStringEmpty(vp_Sendcc.Text) And f_IsStringEmpty(vp_SendBcc.Text) Then
            BtnStatus = False
        End If
        If f_IsStringEmpty(vp_Subject.Text) Then
            BtnStatus = False
        End If
        If BtnStatus = True Then CmdApply.Enabled = True
    End Sub

    '******************************************************************************************************************
    Private Sub SendEmail_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        '******************************************************************************************************************
        vp_Cancel = True
        ' Any close without a confirmed send, including the window's close box, reports False.
        ' After a successful send, CmdApply_Click has already reported True.
        If Not vp_GoodEmailSent Then
            vp_cReturnStatus = False
            p_PassValuesL(5, vp_cReturnStatus)
        End If
    End Sub
    '******************************************************************************************************************
    Private Sub SendEmail_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '******************************************************************************************************************
        vp_Cancel = False
    End Sub
    '******************************************************************************************************************
    Private Sub InputValidated(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles vp_SendTo.Validated, vp_SendBcc.Validated, vp_Sendcc.Validated
        '******************************************************************************************************************
        'This validates data fields on EXIT ONLY... ON Form Class
        '******************************************************************************************************************
        Dim v_Input As TextBox = sender
        ' The control's name tells which of the three recipient fields left focus. The sender is
        ' cast to TextBox because only text boxes are wired here.
        Dim cTextBoxName As String = v_Input.Name
        If vp_Cancel = True Then Exit Sub
        Dim CheckWtd As Boolean = False
        ' Only one of the three branches can match a given name. "vp_SendBcc" and "vp_Sendcc" do
        ' not start with "vp_SendTo".
        If cTextBoxName.StartsWith("vp_SendTo") Then
            If Len(Trim(vp_SendTo.Text)) > 0 Then
                'parse multiple email for array...
                p_LoadEmailArray(vp_SendTo.Text)
                For cntr As Integer = 0 To 49 'limit qty
                    If f_IsStringEmpty(v_SendToAry(cntr)) Then
                        Exit For
                    End If
                    ' Checking stops at the first address that f_IsValidEmail rejects. One bad
                    ' entry is enough to ask the user.
                    If Not (f_IsValidEmail(v_SendToAry(cntr))) Then
                        CheckWtd = True
                        Exit For
                    End If
                Next
            End If
        End If
        If CheckWtd = True Then
            Dim Msg As String = "Check Send To email address... "
            Dim Msg1 As String = "Continue with what's entered?"
            v_Msg = Msg & Chr(13) & Msg1
            v_MsgIcon = 3
            p_GetYesNo()
            ' An answer of Yes keeps the text as entered. Any other answer returns focus to the
            ' field for correction.
            If v_ans <> "Yes" Then
                vp_SendTo.Focus()
                Exit Sub
            End If
        Else
            '----------------------------------------------------
            If cTextBoxName.StartsWith("vp_Sendcc") Then
                If Len(Trim(vp_Sendcc.Text)) > 0 Then
                    'parse multiple email for array...
                    p_LoadEmailArray(vp_Sendcc.Text)
                    For cntr As Integer = 0 To 49 'limit qty
                        If f_IsStringEmpty(v_SendToAry(cntr)) Then
                            Exit For
                        End If
                        If Not (f_IsValidEmail(v_SendToAry(cntr))) Then
                            CheckWtd = True
                            Exit For
                        End If
                    Next
                End If
            End If
            ' The CC and Bcc checks sit in the Else branches because CheckWtd can only be set by
            ' the one branch whose name matched.
            If CheckWtd = True Then
                Dim Msg As String = "Check Send To CC email address... "
                Dim Msg1 As String = "Continue with what's entered?"
                v_Msg = Msg & Chr(13) & Msg1
                v_MsgIcon = 3
                p_GetYesNo()
                If v_ans <> "Yes" Then
                    vp_Sendcc.Focus()
                    Exit Sub
                End If
            Else
                '----------------------------------------------------
                If cTextBoxName.StartsWith("vp_SendBcc") Then
                    If Len(Trim(vp_SendBcc.Text)) > 0 Then
                        'parse multiple email for array...
                        p_LoadEmailArray(vp_SendBcc.Text)
                        For cntr As Integer = 0 To 49 'limit qty
                            If f_IsStringEmpty(v_SendToAry(cntr)) Then
                                Exit For
                            End If
                            If Not (f_IsValidEmail(v_SendToAry(cntr))) Then
                                CheckWtd = True
                                Exit For
                            End If
                        Next
                    End If
                End If
                If CheckWtd = True Then
                    Dim Msg As String = "Check Send To Bcc email address... "
                    Dim Msg1 As String = "Continue with what's entered?"
                    v_Msg = Msg & Chr(13) & Msg1
                    v_MsgIcon = 3
                    p_GetYesNo()
                    If v_ans <> "Yes" Then
                        vp_SendBcc.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If
        '====================================================================================================================
    End Sub
    '******************************************************************************************************************
    Private Sub CmdAttachment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAttachment.Click
        '******************************************************************************************************************
        Dim file As New OpenFileDialog()
        ' The filter entries are offered in this order, with the last one accepting any file.
        file.Filter = "Word Files (*.DOC) |*.DOC|Excel Files (*.XLS) |*.XLS|Adobe Files (*.PDF) |*.PDF|All Files (*.*) |*.*"
        file.Title = "Select File Attachment"
        file.ReadOnlyChecked = True
        file.AddExtension = True
        ' Only one file can be chosen, which matches the single Attachment added in SetUpEmail.
        file.Multiselect = False
        If file.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The full path goes into the field, and its TextChanged event re-runs AnyTextChanged
            ' to update the Send button.
            vp_Attachment.Text = file.FileName
        End If

        '******************************************************************************************************************
    End Sub
End Class
