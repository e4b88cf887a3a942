Imports System.IO
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Convert

Public Class EULA


    ''' <summary>
    ''' On load the agreement text, the contact and version block, the installation folder, the
    ''' memory figures and the activation key are filled in, in that order, each from shared values
    ''' and assembly information.
    ''' </summary>
    Private Sub EULA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim stream As IO.Stream

        Dim thisAssembly As Reflection.Assembly
        thisAssembly = Reflection.Assembly.GetExecutingAssembly()
        ' The agreement is read from an embedded RTF resource, and the stream is closed once
        ' RichTextBox1 has loaded it.
        stream = thisAssembly.GetManifestResourceStream("GalsaBex.License_Agreement.rtf")
        RichTextBox1.LoadFile(stream, RichTextBoxStreamType.RichText)
        stream.Close()
        MainInfo.Text = "Northwind Tools" & vbNewLine & _
            "Lakeside, Anystate USA" & vbNewLine & _
            "(555)010-0100" & vbNewLine & _
        "______________________________________________" & vbNewLine & _
            "Product Version: " & Trim(v_ProductVersion) & _
            "   Build: " & Trim(My.Application.Info.Trademark.ToString) & vbNewLine & _
            Trim(My.Application.Info.Copyright.ToString) & " - " & _
            Trim(My.Application.Info.CompanyName.ToString) & " - All rights reserved."
        Me.m_InstallHead.Text = Trim(v_cCurtAppPath)
        'call system memory test
        Call pp_sysMemoryTest()

        m_LicenseKey.Text = v_UserIDlicense
        ' In trial mode the Register button is disabled, so m_SendEmail cannot run from this
        ' window.
        If Trim(v_UserIDlicense) = "TRIAL MODE" Then
            Me.CmdRegister.Enabled = False

        End If


    End Sub

    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub

    ''' <summary>
    ''' Fills the Memory Monitor panel from the live available memory, the shared total and limit
    ''' values, and the garbage collector's count.
    ''' </summary>
    Private Sub pp_sysMemoryTest()
        v_IsMemoryOverLimit = False

        Dim lngMem As Long

        Dim xPreciseResults As String

        Dim intGCState As Short
        'test system memory
        'total Memory +ulong(8 bytes, 64 bits) - 
        'Avail Memory +ulong(8 bytes, 64 bits) - 
        Dim sngMinAvailMem As ULong = My.Computer.Info.AvailablePhysicalMemory   'Available system memory

        Dim xMemPrecentage As Decimal = 0
        ' Used share = (total - available) / total * 100; for example, 8,000 total and 2,000
        ' available gives 6,000 / 8,000 * 100 = 75.
        xMemPrecentage = v_TotalPhyMemory - sngMinAvailMem
        xMemPrecentage = (xMemPrecentage / v_TotalPhyMemory) * 100
        intGCState = GC.MaxGeneration
        ' Passing False reads the collector's figure without forcing a collection first.
        lngMem = GC.GetTotalMemory(False) ' Get memory currently in use

        'show monitors
        MainTotalMemory.Text = v_TotalPhyMemory.ToString("N0") 'total physical system memory
        MainMemoryAvail.Text = sngMinAvailMem.ToString("N0")  'Available system memory
        ' Only the first two characters of the rounded percentage are kept, so 75.4 becomes "75";
        ' a value that rounds to "100" keeps three characters.
        xPreciseResults = Mid(xMemPrecentage.ToString("N0"), 1, 2)
        If xMemPrecentage.ToString("N0").Length > 2 Then
            xPreciseResults = Mid(xMemPrecentage.ToString("N0"), 1, 3)
        End If
        MainMemoryUsage.Text = xPreciseResults & "%"
        MainMemoryLimit.Text = v_MemUsagePrecentLimit.ToString("N0") & "%"

        ' Now show memory currently used by the GC:
        MainMemoryGCusage.Text = lngMem.ToString("N0")

    End Sub

    ' Registration ---------------------------------------------------
    ' Set up the mail environment.
    Private Sub CmdRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRegister.Click
        Call m_SendEmail()
    End Sub

    ''' <summary>
    ''' Slots 5 to 10 are set through p_PassValuesC before the dialog is created, with the licence
    ''' key in slot 7 and slots 8 to 10 cleared.
    ''' </summary>
    Private Sub m_SendEmail()
        'pre set values
        p_PassValuesC(5, "registration@vendor.example")
        p_PassValuesC(6, "ProWDO User License Registration")
        Dim xx As String = v_UserIDlicense
        p_PassValuesC(7, xx)
        p_PassValuesC(8, "")
        p_PassValuesC(9, "")
        p_PassValuesC(10, "")

        ' create the registration e-mail.
        Dim xRet As String = ""
        Dim xResultOk As Boolean
        Using rSendeMail As New RegSendeMail()
            rSendeMail.ReceiveVars(xRet)
            rSendeMail.TopLevel = True
            rSendeMail.ShowDialog()
        End Using

        ' The outcome is read from f_ReturnValuesL(5, 1) only after the dialog has closed and been
        ' disposed; when it is False, no message is shown.
        xResultOk = f_ReturnValuesL(5, 1)
        If xResultOk = True Then
            Dim xMsg, xMsgOut As String
            xMsg = "Congratulation..."
            xMsgOut = "You’re now a registered licensed user of ProWDO."


            ' The text and icon go into the shared v_Msg and v_MsgIcon before p_GetOkOnly is
            ' called.
            v_Msg = xMsg + vbCr + xMsgOut
            v_MsgIcon = 4

            Call p_GetOkOnly()
        End If

    End Sub


End Class
