Option Explicit On

Imports System
Imports System.IO.MemoryStream
Imports System.IO.FileStream
Imports System.Security.Permissions.FileIOPermissionAccess

''' <summary>
''' Previews one diagram image from the JALRATODiagrams folder under the startup path, opens it in Paint
''' and offers to reload it afterwards; the flag vp_AllowSaveAll decides whether Refresh, switching
''' templates and closing must first be confirmed.
''' </summary>
Public Class DiaGramSetUp

    ''' <summary>
    ''' Load and save paths are both set by LoadReport to the same file, so Save, Refresh and the
    ''' after-edit reload all read the file that Paint was given.
    ''' </summary>
    Dim vp_LoadPath1 As String = ""
    Dim vp_SavePath1 As String = ""
    Dim vp_ReportType As String = ""
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_RptName As String = ""
    ''' <summary>
    ''' Counts timer ticks since Paint was started; AfterCall_Timer1_Tick acts only once this
    ''' reaches 4.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Selects which after-call action the tick handler runs; only "1" is handled.
    ''' </summary>
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False

    ''' <summary>
    ''' Read once when the form is constructed, so every path this form builds is rooted at the
    ''' application folder.
    ''' </summary>
    Dim vp_AppStartUpPath As String = Application.StartupPath()

    ''' <summary>
    ''' The value stored here is overwritten when the form loads, because Base_Load selects index 0
    ''' and the combo handler then sets vp_ReportType to "01".
    ''' </summary>
    Public Sub ReceiveVars(ByVal cReport As String)
        vp_ReportType = cReport
    End Sub

    Private Sub Base_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Moving from no selection to index 0 raises SelectedIndexChanged, which loads the first
        ' template.
        m_ReportCombo.SelectedIndex = 0

    End Sub

    Private Sub LoadReport()

        ' Example: index 4 gives type "05", file name "Diagram_05.jpg" and path
        ' StartupPath\JALRATODiagrams\Diagram_05.jpg.
        vp_RptName = "Diagram_" + Trim(vp_ReportType) + ".jpg"
        FormHeader.Text = "Diagram Image " + Trim(vp_ReportType) + " - " + vp_RptName

        vp_LoadPath1 = Trim(vp_AppStartUpPath) + "\JALRATODiagrams\" + vp_RptName
        vp_SavePath1 = Trim(vp_AppStartUpPath) + "\JALRATODiagrams\" + vp_RptName
        Try

            Main.p_ProGressBar(True, "Loading Diagram Image - " & vp_RptName, 1)
            m_PictureBox.ImageLocation = vp_LoadPath1
            Main.p_ProGressBar(False, "Loading Diagram Image - " & vp_RptName, 0)
        Catch ex As Exception

            ' If setting the image location throws, the message is shown and the closing progress
            ' call is skipped.
            MsgBox(ex.Message, , MsgBoxStyle.Critical)

        End Try

        ' Hiding the progress bar here, after the Try, keeps it from staying visible when the load
        ' failed.
        v_WorkProGressBar.Hide()
        CmdOpenWord.Enabled = True
        ' A freshly loaded template counts as having no pending changes, so Save stays disabled
        ' and no prompts appear.
        vp_AllowSaveAll = False
        CmdSaveAll.Enabled = False

    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            ' Answering "No" cancels the close, so the form stays open with its state unchanged.
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If


    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        ' Chr(13) splits the prompt onto a second line.
        v_Msg = "You have selected to Save this Report Form - " + vp_RptName + "... This will overwrite the existing template of this form..." & Chr(13) & "Are you sure? Save this report form"
        v_MsgIcon = 3
        Main.p_GetYesNo()
        If v_ans = "No" Then
            Exit Sub
        End If

        Try

            Main.p_ProGressBar(True, "Updating Report Form - " & vp_RptName, 1)
            ' After confirmation the image is reloaded from the template path, and the flags are
            ' reset only when that succeeds.
            m_PictureBox.ImageLocation = vp_LoadPath1
            Main.p_ProGressBar(False, "Updating Report Form - " & vp_RptName, 0)
            CmdSaveAll.Enabled = False
            vp_AllowSaveAll = False
            CmdOpenWord.Enabled = True
        Catch ex As Exception

            MsgBox(ex.Message, , MsgBoxStyle.Critical)

        End Try

        v_WorkProGressBar.Hide()

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' Confirmation is asked only while changes are pending; otherwise Refresh reloads at once.
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If

        Try

            Main.p_ProGressBar(True, "Loading Diagram Image - " & vp_RptName, 1)
            m_PictureBox.ImageLocation = vp_LoadPath1
            Main.p_ProGressBar(False, "Loading Diagram Image - " & vp_RptName, 0)
            CmdSaveAll.Enabled = False
            vp_AllowSaveAll = False
            CmdOpenWord.Enabled = True
        Catch ex As Exception

            MsgBox(ex.Message, , MsgBoxStyle.Critical)

        End Try

        v_WorkProGressBar.Hide()

    End Sub

    Private Sub CmdOpenWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOpenWord.Click

        Dim startInfo As New System.Diagnostics.ProcessStartInfo("mspaint.exe")
        ' The path is wrapped in quotes so that a startup folder containing spaces still reaches
        ' Paint as one argument.
        startInfo.Arguments = """" & vp_SavePath1 & """"
        startInfo.Verb = "open"
        System.Diagnostics.Process.Start(startInfo)
        ' 500 ms ticks with the counter reset to zero mean the reload prompt comes on the fourth
        ' tick, about two seconds after Paint starts, not when it closes.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

    Private Sub AfterCall_Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' A tick arriving after AfterExtApp cleared the switch just stops the timer.
        If Not vp_TimerOnOff Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter = vp_TimerCounter + 1
        ' Ticks 1 to 3 return here; from tick 4 the selected action runs.
        If vp_TimerCounter < 4 Then Exit Sub

        Select Case vp_TimerCall
            Case "1"

                AfterExtApp(vp_SavePath1)

        End Select

    End Sub

    Private Sub AfterExtApp(ByRef cFileName As String)

        ' The timer is stopped before the prompt because the modal Yes/No box keeps processing
        ' messages, and further ticks would otherwise call this method again while it is still
        ' open.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        v_Msg = v_AfterOpenMessage
        v_MsgIcon = 3
        Main.p_GetYesNo()
        ' Any answer other than "Yes" leaves the preview showing the image as it was before
        ' editing.
        If v_ans = "Yes" Then

            Try
                Main.p_ProGressBar(True, "Loading Diagram Image - " & vp_RptName, 1)
                m_PictureBox.ImageLocation = cFileName
                Main.p_ProGressBar(False, "Loading Diagram Image - " & vp_RptName, 0)

            Catch ex As Exception

                MsgBox(ex.Message, , MsgBoxStyle.Critical)

            End Try
            v_WorkProGressBar.Hide()

        End If


    End Sub

    Private Sub m_ReportCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ReportCombo.SelectedIndexChanged

        ' With pending changes, "No" leaves the combo on its new index but returns before the
        ' preview is reloaded.
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If

        ' Index n maps to the two-digit string for n + 1, for example index 9 to "10"; an index
        ' outside 0 to 34 leaves vp_ReportType as it was.
        Select Case m_ReportCombo.SelectedIndex

            Case 0
                vp_ReportType = "01"
            Case 1
                vp_ReportType = "02"
            Case 2
                vp_ReportType = "03"
            Case 3
                vp_ReportType = "04"
            Case 4
                vp_ReportType = "05"
            Case 5
                vp_ReportType = "06"
            Case 6
                vp_ReportType = "07"
            Case 7
                vp_ReportType = "08"
            Case 8
                vp_ReportType = "09"
            Case 9
                vp_ReportType = "10"
            Case 10
                vp_ReportType = "11"
            Case 11
                vp_ReportType = "12"
            Case 12
                vp_ReportType = "13"
            Case 13
                vp_ReportType = "14"
            Case 14
                vp_ReportType = "15"
            Case 15
                vp_ReportType = "16"
            Case 16
                vp_ReportType = "17"
            Case 17
                vp_ReportType = "18"
            Case 18
                vp_ReportType = "19"
            Case 19
                vp_ReportType = "20"
            Case 20
                vp_ReportType = "21"
            Case 21
                vp_ReportType = "22"
            Case 22
                vp_ReportType = "23"
            Case 23
                vp_ReportType = "24"
            Case 24
                vp_ReportType = "25"
            Case 25
                vp_ReportType = "26"
            Case 26
                vp_ReportType = "27"
            Case 27
                vp_ReportType = "28"
            Case 28
                vp_ReportType = "29"
            Case 29
                vp_ReportType = "30"
            Case 30
                vp_ReportType = "31"
            Case 31
                vp_ReportType = "32"
            Case 32
                vp_ReportType = "33"
            Case 33
                vp_ReportType = "34"
            Case 34
                vp_ReportType = "35"
        End Select

        Call LoadReport()

    End Sub

End Class
