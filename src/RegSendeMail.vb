Imports System.Text
Imports System.Net.Mail

''' <summary>
''' Registration form that fills hidden and visible boxes from caller-supplied values, mails the
''' customer's details over SMTP when Send is pressed, and reports True or False back to the caller
''' through p_PassValuesL slot 5. The mail boxes are reused for registration data: vp_Sendcc holds
''' the name, vp_SendBcc the address, vp_Attachment the city/state/zip and vp_Body the activation
''' key.
''' </summary>
Public Class RegSendeMail
    Private vp_cSelName As String = ""
    Private vp_UserID As String = Mid(v_UserSelName, 1, 3)
    ''' <summary>
    ''' True until the form is shown and again while it is closing; InputValidated does nothing
    ''' while it is set.
    ''' </summary>
    Private vp_Cancel As Boolean = True
    Private vp_STMPsrv As String = ""
    Private vp_UserName As String = ""
    Private vp_Password As String = ""
    Private vp_Port As String = ""
    ''' <summary>
    ''' Outcome handed to the caller in slot 5; it is True only after a send succeeds.
    ''' </summary>
    Private vp_cReturnStatus As Boolean = True
    ''' <summary>
    ''' Serves two roles: during Base_Load it tracks whether the settings checks passed, and
    ''' afterwards it records whether SmtpClient.Send completed. All_FormClosing asks for
    ''' confirmation whenever it is False.
    ''' </summary>
    Private vp_GoodEmailSent As Boolean = False

    ''' <summary>
    ''' Must run before the form loads, because Base_Load copies vp_cSelName into SetHeader; the
    ''' argument is only read.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cSelName As String)
        'Called from parent via ShowForm2(cForm,cSelName,ReturnValues)

        vp_cSelName = cSelName

    End Sub

    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetHeader.Text = vp_cSelName
        FormHeader.Text = "Product Registration..."

        ' Slots 5 to 10 of the caller's value table prefill the recipient, subject, activation
        ' key, city/state/zip, name and address boxes.
        vp_SendTo.Text = Trim(f_ReturnValuesC(5, 1))
        vp_Subject.Text = Trim(f_ReturnValuesC(6, 1))
        vp_Body.Text = Trim(f_ReturnValuesC(7, 1))
        vp_Attachment.Text = Trim(f_ReturnValuesC(8, 1))
        vp_Sendcc.Text = Trim(f_ReturnValuesC(9, 1))
        vp_SendBcc.Text = Trim(f_ReturnValuesC(10, 1))

        v_Msg = "CodeID not found... " & Trim(v_UserSelName) & "   Please see System Administrator..."

        Dim cAddress As String
        Dim cPhone As String
        Dim cDateCustom As String

        vp_SendFrom.Text = "websender@elmetrasoftware.example"
        vp_STMPsrv = "smtpout.secureserver.net"
        vp_UserName = "websender@elmetrasoftware.example"
        vp_Password = "<SMTP_PASSWORD>"
        vp_Port = "80"

        cAddress = "http://www.ElmeTraSoftware.example"
        cPhone = "ElmeTra Software"
        cDateCustom = "ProWDO (c)2012"

        'Concatenate Signature
        'Set up Signature Line
        vp_Signature.Text = " " & vbCr & cAddress & vbCr & cPhone & vbCr & cDateCustom

        ' Each failing check below overwrites v_Msg, so when several fail only the last message is
        ' shown.
        vp_GoodEmailSent = True
        If f_IsStringEmpty(vp_SendFrom.Text) Then
            v_Msg = "NO eMail Address Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If

        If f_IsStringEmpty(vp_STMPsrv) Then
            v_Msg = "NO STMP Server Name Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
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

        ' Fails only when all three boxes are empty; SendTo alone may be empty because SetUpEmail
        ' later falls back to the sender address.
        If f_IsStringEmpty(vp_SendTo.Text) And f_IsStringEmpty(vp_SendBcc.Text) And f_IsStringEmpty(vp_Sendcc.Text) Then
            v_Msg = "NO Send To eMail Address... " & Trim(v_UserSelName) & "   Please enter a valid SendTo eMail Address..."
            vp_GoodEmailSent = False
        End If

        If Not vp_GoodEmailSent Then
            v_MsgIcon = 3
            p_GetOkOnly()
            vp_cReturnStatus = False
            p_PassValuesL(5, vp_cReturnStatus)
            ' Closing from Load still raises All_FormClosing, which sees the flag False and asks
            ' the user to confirm quitting.
            Me.Close()
        End If

        ' Reset so the flag now means only "mail sent"; until Send succeeds, any close is treated
        ' as unregistered.
        vp_GoodEmailSent = False

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        Dim cCustomer As String
        Dim cAddress As String
        Dim cCityStateZip As String
        Dim cDashes As String
        'Use body to send license information and activation number
        Dim cActivationMess As String

        cCustomer = "Customer Name:   " & Trim(vp_Sendcc.Text)
        cAddress = "Address:         " & Trim(vp_SendBcc.Text)
        cCityStateZip = "City, State,Zip: " & Trim(vp_Attachment.Text)
        cDashes = "-----------------"
        cActivationMess = "Activation Key:  " & Trim(vp_Body.Text)
        ' Replaces the activation-key box with the full labelled body of five lines: name,
        ' address, city/state/zip, a dash rule and the key. SetUpEmail then reads these lines
        ' back.
        vp_Body.Text = cCustomer & vbCr & cAddress & vbCr & cCityStateZip & vbCr & cDashes & vbCr & cActivationMess

        ' Cleared so field validation stays active while the send runs.
        vp_Cancel = False
        p_ProGressBar(True, "Connecting to ElmeTraSoftware.example to Register your user license...", 2)
        SetUpEmail()
        p_ProGressBar(False, "Connecting to ElmeTraSoftware to Register your user license...", 2)
        v_WorkProGressBar.Hide()

        ' On failure SetUpEmail has already shown the error and the form stays open for another
        ' try. On success the True status is passed before Close, so All_FormClosing skips its
        ' prompt.
        If vp_GoodEmailSent Then
            vp_cReturnStatus = True
            p_PassValuesL(5, vp_cReturnStatus)
            v_Msg = "User License Registration Successful..."
            v_MsgIcon = 4
            p_GetOkOnly()
            Me.Close()
        End If

    End Sub

    Private Sub SetUpEmail()
        ' Each body and signature line is followed by <br> because the message is sent as HTML. A
        ' five-line body plus a four-line signature gives nine <br> tags; the signature's first
        ' line is the single space set in Base_Load.
        Dim NumberOfBodyLines As Integer = vp_Body.Lines.Count
        Dim cBodyLines As String = ""
        Dim cTmpString As String
        Dim i As Integer
        Dim j As Integer

        Dim MailMessage As System.Net.Mail.MailMessage
        Dim smtpClient As SmtpClient
        Dim SMTPCredential As System.Net.NetworkCredential

        'Concatenate Memo Lines and add HTML Break for CR/LF
        cTmpString = ""
        For i = 1 To NumberOfBodyLines
            cTmpString = vp_Body.Lines(i - 1)
            cBodyLines = cBodyLines + cTmpString + "<br>"
        Next

        NumberOfBodyLines = vp_Signature.Lines.Count
        cTmpString = ""
        For j = 1 To NumberOfBodyLines
            cTmpString = vp_Signature.Lines(j - 1)
            cBodyLines = cBodyLines + cTmpString + "<br>"
        Next

        ' An empty recipient falls back to the sender address, so the check below fails only when
        ' both are empty.
        If f_IsStringEmpty(vp_SendTo.Text) Then vp_SendTo.Text = vp_SendFrom.Text

        If f_IsStringEmpty(vp_SendTo.Text) Then
            v_Msg = "The SendTo eMail address cannot be empty... Try again..."
            v_MsgIcon = 3
            p_GetOkOnly()
            vp_GoodEmailSent = False
            Exit Sub
        End If
        'Load SendTo Address
        p_LoadEmailArray(vp_SendTo.Text)

        ' p_LoadEmailArray has split the recipient text into v_SendToAry; entry 0 becomes the
        ' first To address, passed to the constructor.
        MailMessage = New System.Net.Mail.MailMessage(vp_SendFrom.Text, v_SendToAry(0))
        MailMessage.IsBodyHtml = True
        MailMessage.BodyEncoding = System.Text.Encoding.Default
        MailMessage.Subject = vp_Subject.Text
        MailMessage.Body = cBodyLines

        ' Entries 1 to 49 are added until the first empty one, and a rejected address aborts the
        ' send with the flag False. The Cc and Bcc boxes are never added as recipients; their text
        ' travels only in the body.
        For i = 1 To 49
            If f_IsStringEmpty(v_SendToAry(i)) Then Exit For
            Try
                MailMessage.[To].Add(v_SendToAry(i))
            Catch ex As Exception
                vp_GoodEmailSent = False
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try
        Next

        'not recommended in .net 2005,update to 2008
        smtpClient = New SmtpClient()

        SMTPCredential = New System.Net.NetworkCredential(vp_UserName, vp_Password)
        smtpClient.Host = Trim(vp_STMPsrv)   'same
        smtpClient.UseDefaultCredentials = False
        smtpClient.Credentials = SMTPCredential
        smtpClient.Port = CInt(Trim(vp_Port))  'same

        ' Set before sending, so only an exception from Send leaves it False.
        vp_GoodEmailSent = True
        Try
            smtpClient.Send(MailMessage)
        Catch ex As Exception
            vp_GoodEmailSent = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

        MailMessage.Dispose()
        smtpClient = Nothing

    End Sub

    ''' <summary>
    ''' Send is enabled only when the recipient, name, address, subject and city/state/zip boxes are
    ''' all non-empty. It is disabled first and re-enabled only at the end.
    ''' </summary>
    Private Sub AnyTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vp_Sendcc.TextChanged, vp_SendBcc.TextChanged, vp_Subject.TextChanged, vp_Attachment.TextChanged, vp_Body.Leave, vp_Signature.Leave

        Dim bAllEntered As Boolean = True

        CmdApply.Enabled = False

        If f_IsStringEmpty(vp_SendTo.Text) Or f_IsStringEmpty(vp_Sendcc.Text) Or f_IsStringEmpty(vp_SendBcc.Text) Then
            bAllEntered = False
        End If

        If f_IsStringEmpty(vp_Subject.Text) Then bAllEntered = False

        If f_IsStringEmpty(vp_Attachment.Text) Then bAllEntered = False
        If bAllEntered Then
            CmdApply.Enabled = True
        Else
            If CmdApply.Enabled = True Then CmdApply.Enabled = False
        End If

    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Set first so InputValidated ignores focus changes while the close is in progress.
        vp_Cancel = True

        If vp_GoodEmailSent = False Then
            v_Msg = "Registering your user license will insure continued product support" & vbCr & _
                 "and access to free downloads of any updates as they are released." & vbCr & _
                 "Are you sure? Quit without registering your license..."
            v_MsgIcon = 2
            ' Answering No cancels the close and re-arms validation. Either way the caller
            ' receives False, which a later successful send replaces with True.
            p_GetYesNo()
            If v_ans = "No" Then
                vp_Cancel = False
                e.Cancel = True
            End If
            vp_cReturnStatus = False
            p_PassValuesL(5, vp_cReturnStatus)
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The recipient, body and signature boxes only hold values for the mail and are hidden.
    ''' Clearing vp_Cancel turns on field validation now that the form is visible.
    ''' </summary>
    Private Sub SendEmail_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        vp_Signature.Visible = False
        vp_Body.Visible = False
        vp_SendTo.Visible = False
        vp_Cancel = False
    End Sub

    ''' <summary>
    ''' Picks the recipient, name or address box by control-name prefix. The text is split with
    ''' p_LoadEmailArray, entries from 0 are passed to f_IsValidEmail until the first empty one, and
    ''' the first failure stops the scan.
    ''' </summary>
    Private Sub InputValidated(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim vp_TextBox As System.Windows.Forms.TextBox
        Dim cName As String
        Dim i As Integer
        Dim EmailAccptd As Boolean
        Dim cTitle As String
        Dim cMessage As String

        vp_TextBox = CType(sender, System.Windows.Forms.TextBox)
        cName = vp_TextBox.Name
        ' Skipped while the form is loading or closing.
        If vp_Cancel Then Exit Sub

        EmailAccptd = False
        If cName.StartsWith("vp_SendTo") Then
            If Len(Trim(vp_SendTo.Text)) > 0 Then
                'Iterate thru the array until breaking out at first empty cell
                p_LoadEmailArray(vp_SendTo.Text)
                For i = 0 To 49
                    If f_IsStringEmpty(v_SendToAry(i)) Then Exit For
                    If f_IsValidEmail(v_SendToAry(i)) = False Then
                        ' The flag is set when an address fails validation, and it triggers the
                        ' confirmation prompt below.
                        EmailAccptd = True
                        Exit For
                    End If
                Next
            End If
            If EmailAccptd Then
                cTitle = "Check Send To email address... "
                cMessage = "Continue with what's entered?"
                v_Msg = cTitle & vbCr & cMessage
                v_MsgIcon = 3
                p_GetYesNo()
                ' Any answer other than Yes returns focus to the box so the user can correct it.
                If v_ans <> "Yes" Then
                    vp_SendTo.Focus()
                    Exit Sub
                End If
            End If

        ElseIf cName.StartsWith("vp_Sendcc") Then

            If Len(Trim(vp_Sendcc.Text)) > 0 Then
                'Iterate thru the array until breaking out at first empty cell
                p_LoadEmailArray(vp_Sendcc.Text)
                ' Same scan as for the recipient box, applied to the box that holds the customer
                ' name.
                For i = 0 To 49
                    If f_IsStringEmpty(v_SendToAry(i)) Then Exit For
                    If f_IsValidEmail(v_SendToAry(i)) = False Then
                        EmailAccptd = True
                        Exit For
                    End If
                Next
            End If

            If EmailAccptd Then
                cTitle = "Check Send To CC email address... "
                cMessage = "Continue with what's entered?"
                v_Msg = cTitle & vbCr & cMessage
                v_MsgIcon = 3
                p_GetYesNo()
                If v_ans <> "Yes" Then
                    vp_Sendcc.Focus()
                    Exit Sub
                End If
            End If

        ElseIf cName.StartsWith("vp_SendBcc") Then

            If Len(Trim(vp_SendBcc.Text)) > 0 Then
                'Iterate thru the array until breaking out at first empty cell
                p_LoadEmailArray(vp_SendBcc.Text)
                ' Same scan again, applied to the box that holds the address line.
                For i = 0 To 49
                    If f_IsStringEmpty(v_SendToAry(i)) Then Exit For
                    If f_IsValidEmail(v_SendToAry(i)) = False Then
                        EmailAccptd = True
                        Exit For
                    End If
                Next
            End If

            If EmailAccptd Then
                cTitle = "Check Send To Bcc email address... "
                cMessage = "Continue with what's entered?"
                v_Msg = cTitle & vbCr & cMessage
                v_MsgIcon = 3
                p_GetYesNo()
                If v_ans <> "Yes" Then
                    vp_SendBcc.Focus()
                    Exit Sub
                End If
            End If

        End If


    End Sub

End Class
