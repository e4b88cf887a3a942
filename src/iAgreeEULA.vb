Imports System.Drawing.Printing
Imports System.IO
''' <summary>
''' Loading resets Apply to disabled and the box to unticked, and the Click handler then keeps the
''' two in step, so Apply is enabled only while the box is ticked.
''' </summary>
Public Class iAgreeEULA

    Private Sub EULA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Read a RichTextBox .RTF file to fill the RichTextBox
        Dim myStream As Stream = Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("GalsaBex.License_Agreement.rtf")
        ' The manifest name must match the root namespace plus the file name exactly for the
        ' embedded agreement text to be found.
        RichTextBox1.LoadFile(myStream, RichTextBoxStreamType.RichText)
        myStream.Close()

        'Populate the Corp Info and Version Info
        MainInfo.Text = "Sample Vendor Inc." & vbCrLf & _
                        "Anytown, USA" & vbCrLf & _
                        "(555)010-0100" & vbCrLf & _
                        "______________________________________________" & vbCrLf & _
                        "Product Version: " & Trim(v_ProductVersion) + "   Build: " + Trim(My.Application.Info.Trademark.ToString) & vbCrLf & _
                        Trim(My.Application.Info.Copyright.ToString) + " - " + Trim(My.Application.Info.CompanyName.ToString) + " - All rights reserved."

        'Now set the initial states of screen controls
        CmdApply.Enabled = False
        ' Setting CheckState from code does not raise Click, which is why Apply is disabled
        ' directly above rather than through the handler.
        iAgreeCheck.CheckState = CheckState.Unchecked

    End Sub


    ''' <summary>
    ''' Click fires after the box toggles, so CheckState here already holds the new value.
    ''' </summary>
    Private Sub IAgreeCheck_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iAgreeCheck.Click
        If iAgreeCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
            CmdApply.Enabled = True
        Else
            CmdApply.Enabled = False
        End If
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' Acceptance is passed on as 10 and "GOOD" to p_PassValuesC only when the box is ticked;
        ' the window closes either way.
        If iAgreeCheck.CheckState = System.Windows.Forms.CheckState.Checked Then
            'Agreement accepted
            p_PassValuesC(10, "GOOD")
        End If
        Me.Close()
    End Sub
End Class
