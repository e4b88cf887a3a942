Imports System.Data.SqlServerCe
Public Class MiscUpdate
    ''' <summary>
    ''' Operation code set by ReceiveVars and read once by DoWhat when the timer fires; it must be
    ''' set before the form is shown, or no case matches and the form just closes.
    ''' </summary>
    Dim vp_DoWhat As String = ""
    ''' <summary>
    ''' These paths are built when the form is constructed, so v_cCurtAppPath must already hold the
    ''' application folder by then. Backup 1 is kept as the first copy, backup 2 as the latest, and
    ''' the packed file is a temporary compaction target.
    ''' </summary>
    Dim strSource As String = Trim(v_cCurtAppPath) & "\GalsaBex.sdf"
    Dim strBackUp1 As String = Trim(v_cCurtAppPath) & "\GalsaBex001.sdf"
    Dim strBackUp2 As String = Trim(v_cCurtAppPath) & "\GalsaBex002.sdf"
    Dim strPacked As String = Trim(v_cCurtAppPath) & "\GalsaBexPack.sdf"
    ''' <summary>
    ''' Call this before showing the form; the value is only stored here, and the work starts later
    ''' from the Timer1 tick.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub

    Private Sub MiscUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A marquee style is used because none of the operations report a percentage; the label
        ' text is replaced by each operation before it starts work.
        ProgressBar1.Style = ProgressBarStyle.Marquee
        ProgressBar1.MarqueeAnimationSpeed = 30
        UpdTitle.Text = "Updating - User Logout"
    End Sub

    ''' <summary>
    ''' Timer1 is enabled in the designer, so this first tick runs after the form has loaded and
    ''' painted. Disabling it first keeps the operation from running twice, and the form closes
    ''' itself once the operation returns, even after an error message.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Call DoWhat()
        Me.Close()
    End Sub

    Private Sub DoWhat()
        ' Every counter code goes to the same routine, which reads vp_DoWhat again to choose the
        ' column and the padding width.
        Select Case vp_DoWhat
            Case "UserLogOn"
                Call pp_UserLogOn()
            Case "Compact"
                Call pp_Compact()
            Case "Restore"
                Call pp_Restore()
            Case "Backup"
                Call pp_Backup()
            Case "Backup2"
                Call pp_Backup2()
            Case "StoreNo"
                Call pp_SysCounter()
            Case "CatNo"
                Call pp_SysCounter()
            Case "InvtNo"
                Call pp_SysCounter()
            Case "CopNo"
                Call pp_SysCounter()
            Case "ShopNo"
                Call pp_SysCounter()
            Case "Shop2No"
                Call pp_SysCounter()
            Case "ManUPC"
                Call pp_SysCounter()

        End Select

    End Sub
  
    Private Sub pp_UserLogOn()
        Dim dtSysData As DataTable
        Dim x As Short
        Dim dtHead As DataTable
        Dim c_key As String = "0001"
        UpdTitle.Text = "Retreving System Options"
        ' Refresh forces a repaint now, because the work below runs on the UI thread and blocks
        ' normal painting until it finishes.
        UpdTitle.Refresh()
        ' ClearBeforeFill is set on both adapters, so each Fill replaces the table's rows rather
        ' than appending to them.
        SysDataTableAdapter.Fill(GalsaBexDataSet.SysData)
        dtSysData = GalsaBexDataSet.SysData
        For Each RowA As DataRow In dtSysData.Rows
            ' Reading Item on a deleted row throws, so such rows are skipped before any field is
            ' read.
            If RowA.RowState = DataRowState.Deleted Then
                Continue For
            End If
            ' Only the row whose trimmed key is "0001" supplies the options; the loop stops at the
            ' first match, and if none matches the globals keep their previous values.
            If Trim(RowA.Item("c_keyid")) = c_key Then
                v_cWareHouseOpt(0) = RowA.Item("c_selnameplus")
                v_cWareHouseOpt(1) = RowA.Item("C_autoexpire")
                v_cWareHouseOpt(2) = RowA.Item("C_filterdef")
                v_cWareHouseOpt(3) = RowA.Item("C_logo")
                v_UserSelName = RowA.Item("C_company")
                v_cExpireDays = RowA.Item("c_expiredef")
                Exit For
            End If
        Next

        ' Headers are blanked first so a code that is missing or inactive leaves an empty slot
        ' instead of a value from an earlier logon.
        For x = 0 To 28
            v_cTypeHeaders(x) = ""
        Next
        SelOptionsTableAdapter.Fill(GalsaBexDataSet.SelOptions)
        dtHead = GalsaBexDataSet.SelOptions
        For Each RowF As DataRow In dtHead.Rows
            If RowF.RowState = DataRowState.Deleted Then
                Continue For
            End If
            ' Each type maps its level 2, active codes to slots by their last digits, for example
            ' code "203" to slot 3, "214" to slot 14 and "225" to slot 25.
            If Trim(RowF.Item("c_typeid")) = "01" Then
                If Trim(RowF.Item("c_level")) = "2" And RowF.Item("c_active") = True Then
                    If Trim(RowF.Item("c_codeid")) = "201" Then v_cTypeHeaders(1) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "202" Then v_cTypeHeaders(2) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "203" Then v_cTypeHeaders(3) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "204" Then v_cTypeHeaders(4) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "205" Then v_cTypeHeaders(5) = RowF.Item("c_selname")
                End If
            End If
        Next

        For Each RowF As DataRow In dtHead.Rows
            If RowF.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If Trim(RowF.Item("c_typeid")) = "02" Then
                If Trim(RowF.Item("c_level")) = "2" And RowF.Item("c_active") = True Then
                    If Trim(RowF.Item("c_codeid")) = "211" Then v_cTypeHeaders(11) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "212" Then v_cTypeHeaders(12) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "213" Then v_cTypeHeaders(13) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "214" Then v_cTypeHeaders(14) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "215" Then v_cTypeHeaders(15) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "216" Then v_cTypeHeaders(16) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "217" Then v_cTypeHeaders(17) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "218" Then v_cTypeHeaders(18) = RowF.Item("c_selname")
                End If
            End If
        Next
        For Each RowF As DataRow In dtHead.Rows
            If RowF.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If Trim(RowF.Item("c_typeid")) = "03" Then
                If Trim(RowF.Item("c_level")) = "2" And RowF.Item("c_active") = True Then
                    If Trim(RowF.Item("c_codeid")) = "221" Then v_cTypeHeaders(21) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "222" Then v_cTypeHeaders(22) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "223" Then v_cTypeHeaders(23) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "224" Then v_cTypeHeaders(24) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "225" Then v_cTypeHeaders(25) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "226" Then v_cTypeHeaders(26) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "227" Then v_cTypeHeaders(27) = RowF.Item("c_selname")
                    If Trim(RowF.Item("c_codeid")) = "228" Then v_cTypeHeaders(28) = RowF.Item("c_selname")
                End If
            End If
        Next

    End Sub

   Private Sub pp_SysCounter()
        Dim dtSysData As DataTable
        Dim x As Integer
        Dim c As String
        Dim c_key As String = "0001"

        UpdTitle.Text = "Updating - System Counters"
        UpdTitle.Refresh()
        ' "NOGOOD" is passed first so that slot 9 holds that value if no row with key "0001" is
        ' found.
        Call p_PassValuesC(9, "NOGOOD")
        x = -1
        c = "NOGOOD00"
        SysDataTableAdapter.Fill(GalsaBexDataSet.SysData)
        dtSysData = GalsaBexDataSet.SysData
        For Each RowA As DataRow In dtSysData.Rows
            If RowA.RowState = DataRowState.Deleted Then
                Continue For
            End If
            ' Each branch keeps the counter text as read, stores the value plus one back into the
            ' row, and passes on the padded old value, so the number handed out is the one before
            ' the increment. If the text does not parse, TryParse leaves x at 0 and the stored
            ' counter becomes 1.
            If Trim(RowA.Item("c_keyid")) = c_key Then
                If vp_DoWhat = "StoreNo" Then
                    c = Trim(RowA.Item("c_storecounter"))
                    Integer.TryParse(RowA.Item("c_storecounter"), x)
                    RowA.Item("c_storecounter") = x + 1
                    ' Worked example: a stored "42" gives a 17-character string, y = 17, and Mid
                    ' from position 3 for 15 characters yields "000000000000042"; the row now
                    ' holds 43.
                    c = Trim("000000000000000" & c)
                    Dim y As Int16 = Len(c)
                    c = Mid(c, y - 14, 15)
                End If
                If vp_DoWhat = "InvtNo" Then
                    c = Trim(RowA.Item("c_invtcounter"))
                    Integer.TryParse(RowA.Item("c_invtcounter"), x)
                    RowA.Item("c_invtcounter") = x + 1
                    c = Trim("000000000000000" & c)
                    Dim y As Int16 = Len(c)
                    ' Inventory numbers keep the last 8 characters: "42" becomes "00000042".
                    c = Mid(c, y - 7, 8)
                End If
                If vp_DoWhat = "CatNo" Then
                    c = Trim(RowA.Item("c_catcounter"))
                    Integer.TryParse(RowA.Item("c_catcounter"), x)
                    RowA.Item("c_catcounter") = x + 1
                    c = Trim("000000000000000" & c)
                    Dim y As Int16 = Len(c)
                    c = Mid(c, y - 14, 15)
                End If
                If vp_DoWhat = "CopNo" Then
                    c = Trim(RowA.Item("c_copcounter"))
                    Integer.TryParse(RowA.Item("c_copcounter"), x)
                    RowA.Item("c_copcounter") = x + 1
                    c = Trim("000000000000000" & c)
                    Dim y As Int16 = Len(c)
                    c = Mid(c, y - 14, 15)
                End If
                If vp_DoWhat = "ShopNo" Then
                    c = Trim(RowA.Item("c_shopcounter"))
                    Integer.TryParse(RowA.Item("c_shopcounter"), x)
                    RowA.Item("c_shopcounter") = x + 1
                    c = Trim("000000000000000" & c)
                    Dim y As Int16 = Len(c)
                    ' Shop numbers keep the last 10 characters, while store, catalog, coupon and
                    ' Shop2 keep 15.
                    c = Mid(c, y - 9, 10)
                End If
                If vp_DoWhat = "Shop2No" Then
                    c = Trim(RowA.Item("c_shop2counter"))
                    Integer.TryParse(RowA.Item("c_shop2counter"), x)
                    RowA.Item("c_shop2counter") = x + 1
                    c = Trim("000000000000000" & c)
                    Dim y As Int16 = Len(c)
                    c = Mid(c, y - 14, 15)
                End If
                If vp_DoWhat = "ManUPC" Then
                    c = Trim(RowA.Item("c_upccounter"))
                    Integer.TryParse(RowA.Item("c_upccounter"), x)
                    RowA.Item("c_upccounter") = x + 1
                    ' Six zeros are prefixed here. For "42", c is "00000042", y = 8, and Mid
                    ' from position 3 for 6 characters gives "000042".
                    c = Trim("000000" & c)
                    Dim y As Int16 = Len(c)
                    c = Mid(c, y - 5, 6)
                End If

                Call p_PassValuesC(9, c)
                ' EndEdit commits any pending edit on the bound SysData list before the table is
                ' saved.
                SysDataBindingSource.EndEdit()
                Exit For
            End If
        Next

        Try
            ' Only SysDataTableAdapter is assigned in the manager, so this writes the changed
            ' counter row back. It also runs when no key row matched, which leaves nothing to
            ' save.
            Me.TableAdapterManager.UpdateAll(Me.GalsaBexDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub pp_Compact()
        UpdTitle.Text = "Compacting Databases....."
        UpdTitle.Refresh()
        Dim jrojro As JRO.JetEngine = Nothing
        Dim strAllDB As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strSource & ";Jet OLEDB:Engine Type=5"
        Dim strAllDB2 As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & strPacked & ";Jet OLEDB:Engine Type=5"
        Try
            ' The first backup is written only if it does not exist yet, so the earliest copy is
            ' kept, while backup 2 is overwritten on every compaction.
            If My.Computer.FileSystem.FileExists(strBackUp1) = False Then
                FileCopy(strSource, strBackUp1)
            End If
            FileCopy(strSource, strBackUp2)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' Each stage exits on failure without calling p_PassValuesL, so the success flag is
            ' set only after all three stages complete.
            Exit Sub
        End Try
        Try
            jrojro = New JRO.JetEngineClass()
            jrojro.CompactDatabase(strAllDB, strAllDB2)
            ' Releasing the COM object frees the engine reference right away instead of waiting
            ' for garbage collection.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(jrojro)
            jrojro = Nothing
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Try
            ' The compacted file replaces the source and the temporary packed file is then
            ' removed; if the copy fails, the packed file stays in place.
            FileCopy(strPacked, strSource)
            My.Computer.FileSystem.DeleteFile(strPacked)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Call p_PassValuesL(1, True)
    End Sub

    Private Sub pp_Restore()
        UpdTitle.Text = "Restoring Databases....."
        UpdTitle.Refresh()
        ' The flag read here picks which copy to restore: True takes backup 2, the copy refreshed
        ' on each compaction or Backup2, and False takes backup 1.
        Dim ll As Boolean = f_ReturnValuesL(2, 1)
        Try
            If ll Then
                If My.Computer.FileSystem.FileExists(strBackUp2) Then
                    FileCopy(strBackUp2, strSource)
                Else
                    ' A missing backup file ends the restore quietly, with no message and no
                    ' success flag.
                    Exit Sub
                End If
            Else
                If My.Computer.FileSystem.FileExists(strBackUp1) Then
                    FileCopy(strBackUp1, strSource)
                Else
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Call p_PassValuesL(1, True)

    End Sub

    Private Sub pp_Backup()
        UpdTitle.Text = "Backing Up Databases....."
        UpdTitle.Refresh()
        Try
            If My.Computer.FileSystem.FileExists(strSource) Then
                ' Unlike Backup2, this always overwrites backup 1 with the current database.
                FileCopy(strSource, strBackUp1)
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Call p_PassValuesL(1, True)
    End Sub

    Private Sub pp_Backup2()
        UpdTitle.Text = "Backing Up Databases....."
        UpdTitle.Refresh()
        Try
            If My.Computer.FileSystem.FileExists(strSource) Then
                ' Backup 1 is created only the first time, and backup 2 is refreshed on every run,
                ' which matches the backup copies made at the start of pp_Compact.
                If My.Computer.FileSystem.FileExists(strBackUp1) = False Then
                    FileCopy(strSource, strBackUp1)
                End If
                FileCopy(strSource, strBackUp2)
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        ' The success flag is set only when the source existed and both copies succeeded.
        Call p_PassValuesL(1, True)
    End Sub
End Class
