Public Class MainMenu
    ''' <summary>
    ''' Runs these startup steps in a fixed order: build the version text, find the program folder,
    ''' clear the thread flags, show the setup dialogs, check the logon, then run the memory test.
    ''' The logon check comes after both p_SetSysVars and p_SysStartUp have shown their modal
    ''' dialogs, so it sees any value of v_HasLogOn that those dialogs leave behind.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'this form is first to be called
        Call p_SetCheckStateBinding()
        If v_HasLogOn Then 'passed by mdimain logon
        End If

        ' The four parts come from the assembly version, and Build is read before Revision.
        Dim iMajor, iMinor, iRevision, iBuild As Integer

        iMajor = My.Application.Info.Version.Major
        iMinor = My.Application.Info.Version.Minor
        iBuild = My.Application.Info.Version.Build
        iRevision = My.Application.Info.Version.Revision
        v_ProductVersion = Trim(iMajor.ToString) & "." & Trim(iMinor.ToString) & "." & Trim(iBuild.ToString) & "." & Trim(iRevision.ToString)

        Dim is_NetworkDeployed As Boolean = My.Application.IsNetworkDeployed
        MainInfo.Text = "______________________________________________" & vbCrLf & "Product Version: " & Trim(v_ProductVersion) _
        & "   Build: " & Trim(My.Application.Info.Trademark.ToString) & vbCrLf _
        & Trim(My.Application.Info.Copyright.ToString) & " - " _
        & Trim(My.Application.Info.CompanyName.ToString) & " - All rights reserved."

        If Mid(v_CompNo, 1, 3) = "001" Then
        End If

   
        ' CodeBase is a URI string; its local path gives the program's folder on every platform,
        ' and later builds paths such as the restore file name.
        v_cCurtAppPath = System.IO.Path.GetDirectoryName(New Uri(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase).LocalPath)

        ' Only indexes 1 through 4 are reset here. Index 0 is left as it is.
        v_cThreadRunning(1) = False 'initialize threadrunning
        v_cThreadRunning(2) = False
        v_cThreadRunning(3) = False
        v_cThreadRunning(4) = False

        ' p_SetSysVars must run first. It fills the shared prompt strings and shows the
        ' "UserLogOn" dialog before the startup dialog opens.
        Call p_SetSysVars()
        'this program STARTUP is the main sequencing of system processing
        Call p_SysStartUp()
        'This maintenance program will be the starting point for system options and end point as well.
        'Validate user logon name and password here and allow or deny access..


        If v_HasLogOn = False Then 'passed by mdimain logon
            ' Closing from inside Load ends the main form. Exit Sub skips the memory test, which
            ' runs only for a logged-on user.
            Me.Close()
            Exit Sub
        End If

        ' The result is not acted on here. Each menu handler below runs the test again and reads
        ' v_IsMemoryOverLimit before it opens its screen.
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future

    End Sub

#Region "Record: Process"
    ''' <summary>
    ''' Shows SysStartUp modally, so Load waits here until it closes. The Using block disposes the
    ''' form once ShowDialog returns.
    ''' </summary>
    Private Sub p_SysStartUp()

        Using mTask As New SysStartUp
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' Fills the shared prompt strings used by other screens. Each one is two sentences joined by a
    ''' carriage return so the message box shows them on separate lines. It then runs the
    ''' "UserLogOn" dialog and sets warehouse option 10.
    ''' </summary>
    Private Sub p_SetSysVars()

        Dim v_Message1 As String
        Dim v_Message2 As String

        v_Message1 = "This action will update all changed records back to live database store.."  'not needed because do immediate saves with committrans
        v_Message2 = "Are you sure? Save All Changes..."
        v_SaveMessage = v_Message1 & vbCr & v_Message2

        v_Message1 = "Changes made during this session have NOT been updated back to live database store.."
        v_Message2 = "Are you sure? Exit without saving changes..."
        v_ExitMessage = v_Message1 & vbCr & v_Message2

        v_Message1 = "Changes made during this session have NOT been updated back to live database store.."
        v_Message2 = "Are you sure? Refresh without saving changes..."
        v_RefreshMessage = v_Message1 & vbCr & v_Message2

        v_Message1 = "DataGridView Error - An Invalid Character has been entered that does not match the Cell Format.."
        v_Message2 = "Please re-enter value making sure to match format..."
        v_DataGridMessage = v_Message1 & vbCr & v_Message2

        v_Message1 = "LoadDataThread Error - It's not recommended to load more than one program at a time.. If this error continues, you may need to exit ProWDO and startup again.."
        v_Message2 = "This program may be closed depending on process..."
        v_ThreadRunMessage = v_Message1 & vbCr & v_Message2

        v_Message1 = "External Application Call – You should Close the called external application before returning to ProWDO to avoid documents or images from getting damaged... You should also Refresh this screen after Saving any documents or images to insure you are viewing the latest copy from within ProWDO..."
        v_Message2 = "Would you like to Refresh Now?"
        v_AfterOpenMessage = v_Message1 & vbCr & v_Message2

        'remove the no user component started options
        Using XMisc As New MiscUpdate
            ' The mode string is passed before ShowDialog, so the form already has it when its
            ' Load event fires on first display.
            XMisc.ReceiveVars("UserLogOn")
            XMisc.TopLevel = True
            XMisc.ShowDialog()
        End Using
        ' Set to True every time, whatever the dialog did.
        v_cWareHouseOpt(10) = True


    End Sub

#End Region

#Region "Record: Edit"

#End Region

#Region "Events: Menu Strip Events..."

    ''' <summary>
    ''' Opens the licence text as a modal window and disposes it on close.
    ''' </summary>
    Private Sub LinkEULA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkEULA.Click
        Using mTask As New EULA
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using

    End Sub


    ''' <summary>
    ''' Every setup handler follows the same pattern: run the memory test, stop if
    ''' v_IsMemoryOverLimit is set, otherwise show the screen modally. Findings opens SysCatalog2,
    ''' and Notes below opens SysCatalog.
    ''' </summary>
    Private Sub MunFileFindings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFileFindingsSetup.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New SysCatalog2
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub

    Private Sub MunFileNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFileNotesSetup.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New SysCatalog
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The menu item and the main-screen button share this handler through one Handles clause, so
    ''' both open the same accounts screen with flag "F".
    ''' </summary>
    Private Sub MunFileAddress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFileAddrSetup.Click, MainAddressBtn.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New SysAccounts
            mTask.ReceiveVars("F") 'flag the skip of the master report options for this accounts program
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The Options menu item opens SelOptions, while User Setup below opens SysOptions.
    ''' </summary>
    Private Sub MunSysOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSystemOptions.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New SelOptions
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub
    Private Sub MunSysUserSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSystemUserSetup.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New SysOptions
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' History and Reports both open SysRptMaster. They differ only in the mode passed: "C" here
    ''' and "O" for the Reports button.
    ''' </summary>
    Private Sub MunMainHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainHistoryBtn.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New SysRptMaster
            mTask.ReceiveVars("C")
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub


    Private Sub MunRptMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainMasterBtn.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New SysRptMaster
            mTask.ReceiveVars("O")
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Closes the main form. This handler only calls Close and does no other work first.
    ''' </summary>
    Private Sub MunExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripExitExit.Click

        Me.Close()

    End Sub
    Private Sub NOT_USED_MunSysCompact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim v_Msg1 As String = "This option will Compact and Repair the GalsaBex Database..."
        Dim v_Msg2 As String = "Are you sure? Continue to Compact this Database."
        v_Msg = v_Msg1 & vbCr & v_Msg2
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then Exit Sub
        Call p_PassValuesL(1, False) 'common passing with last parm set false
        Using mTask As New MiscUpdate
            mTask.ReceiveVars("Compact")
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
        Dim xSaveOK_NC As Boolean = f_ReturnValuesL(1, 1)
        If xSaveOK_NC Then
            v_Msg = "The Database GalsaBex has been compacted..."
            v_MsgIcon = 4
            Call p_GetOkOnly()
        End If

    End Sub
    ''' <summary>
    ''' Unlike most handlers, this one has no memory test. It confirms with the user, chooses the
    ''' backup source through slot 2, then runs MiscUpdate in "Restore" mode and reports the result
    ''' it finds in slot 1.
    ''' </summary>
    Private Sub MunSysRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSysUtilityRestore.Click

        Dim v_Msg1 As String = "This option will Restore the GalsaBex Database..."
        Dim v_Msg2 As String = "From last Operations: Empty Tables or Backup Database..."
        Dim v_Msg3 As String = "Are you sure? Continue to Restore this Database."
        v_Msg = v_Msg1 & vbCr & v_Msg2 & vbCr & v_Msg3
        v_MsgIcon = 2
        Call p_GetYesNo()
        ' Only the answer "No" stops the restore. Any other value of v_ans continues.
        If v_ans = "No" Then Exit Sub
        ' The prompt below treats this file's presence as a second copy, the one taken before
        ' Empty Tables.
        Dim restoreFrom As String = Trim(v_cCurtAppPath) & "\GalsaBex002.sdf"
        ' Slot 2 is reset to False before the check, so a True from an earlier restore never
        ' carries over. Without that file, the Backup Database copy is used.
        Call p_PassValuesL(2, False) 'common passing with last parm set false
        If My.Computer.FileSystem.FileExists(restoreFrom) Then
            v_Msg1 = "System indicates two backup copies of GalsaBex exist..."
            v_Msg2 = "One is before the Empty Tables operation..."
            v_Msg3 = "Would you like to restore from that backup? Otherwise the last copy from the Backup Database operation is used..."
            v_Msg = v_Msg1 & vbCr & v_Msg2 & vbCr & v_Msg3
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "Yes" Then
                ' Setting slot 2 to True chooses the pre-Empty-Tables copy.
                Call p_PassValuesL(2, True) 'restore database before Emptying Data Tables
            End If
        End If

        ' Slot 1 is cleared before the dialog. After it closes, f_ReturnValuesL(1, 1) reads the
        ' slot, and only a True left there produces the success message.
        Call p_PassValuesL(1, False) 'common passing with last parm set false
        Using mTask As New MiscUpdate
            mTask.ReceiveVars("Restore")
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
        Dim xSaveOK_NC As Boolean = f_ReturnValuesL(1, 1)
        If xSaveOK_NC Then
            v_Msg = "The Database GalsaBex has been restored..."
            v_MsgIcon = 4
            Call p_GetOkOnly()
        Else
            v_Msg = "A problem prevented a restore, a Backup file may not exist..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' The backup offer is optional. SysEmpty opens after it whether the user declined the backup
    ''' or the backup failed.
    ''' </summary>
    Private Sub MunSysEmpty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSysUtilityEmpty.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Dim v_Msg1 As String = "You should Make a Backup copy of the GalsaBex before"
        Dim v_Msg2 As String = "running this Empty Tables Utility so you can easily restore..."
        Dim v_Msg3 As String = "Would like to make a backup copy now?"
        v_Msg = v_Msg1 & vbCr & v_Msg2 & vbCr & v_Msg3
        v_MsgIcon = 3
        Call p_GetYesNo()
        If v_ans = "Yes" Then
            Call p_PassValuesL(1, False) 'common passing with last parm set false
            Using mTask As New MiscUpdate
                ' Uses the "Backup2" mode, not the "Backup" mode used by the Backup Database menu
                ' item.
                mTask.ReceiveVars("Backup2")
                mTask.TopLevel = True
                mTask.ShowDialog()
            End Using
            ' Reads slot 1, which was cleared just before the dialog, so only a True written
            ' during this backup counts as success.
            Dim xSaveOK_NC As Boolean = f_ReturnValuesL(1, 1)
            If xSaveOK_NC Then
                v_Msg = "A backup copy of the Database GalsaBex has completed..."
                v_MsgIcon = 4
                Call p_GetOkOnly()
            Else
                v_Msg = "A problem prevented a backup..."
                v_MsgIcon = 3
                Call p_GetOkOnly()
            End If
        End If


        ' Reached on every path past the memory test, with or without a completed backup.
        Using mTask As New SysEmpty
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Has no memory test. It confirms, clears slot 1, runs MiscUpdate in "Backup" mode, then reads
    ''' slot 1 to pick the success or failure message.
    ''' </summary>
    Private Sub MunSysBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSysUtilityBackup.Click

        Dim v_Msg1 As String = "This option will Make a Backup copy of the"
        Dim v_Msg2 As String = "GalsaBex database so you can easily restore..."
        Dim v_Msg3 As String = "Are you sure? Continue to Backup this Database."
        v_Msg = v_Msg1 & vbCr & v_Msg2 & vbCr & v_Msg3
        v_MsgIcon = 3
        Call p_GetYesNo()
        If v_ans = "No" Then Exit Sub
        Call p_PassValuesL(1, False) 'common passing with last parm set false
        Using mTask As New MiscUpdate
            mTask.ReceiveVars("Backup")
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
        Dim xSaveOK_NC As Boolean = f_ReturnValuesL(1, 1)
        If xSaveOK_NC Then
            v_Msg = "A backup copy of the Database GalsaBex has completed..."
            v_MsgIcon = 4
            Call p_GetOkOnly()
        Else
            v_Msg = "A problem prevented a backup..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
        End If


    End Sub


    ''' <summary>
    ''' Report and diagram template setup both pass mode "01" before showing their screens.
    ''' </summary>
    Private Sub MunSysReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFileRptSetup.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New RptSetUp
            mTask.ReceiveVars("01")
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using
    End Sub

    Private Sub MunSysDiagrams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFileDiaSetup.Click
        Call p_SysMemoryTest() 'tests Virtual Memory if Windows crashes in near future
        If v_IsMemoryOverLimit Then Exit Sub

        Using mTask As New DiaGramSetUp
            mTask.ReceiveVars("01")
            mTask.TopLevel = True
            mTask.ShowDialog()
        End Using

    End Sub
    ''' <summary>
    ''' Reloads the page the browser is showing now. If the user has followed links, that page can
    ''' differ from the start address set in the designer.
    ''' </summary>
    Private Sub RefreshLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshLink.Click
        WebBrowser1.Refresh()
    End Sub
#End Region


End Class
