Partial Public Class SysRptDetails
    Inherits System.Windows.Forms.Form

    '6-12-2012
    '6-12-2012-2

    ''' <summary>
    ''' Stops the timer so it cannot run alongside the manual reload, then shows cSaveImage in the
    ''' picture box with progress feedback. An exception from the reload is reported in a critical
    ''' message box instead of being raised.
    ''' </summary>
    Private Sub CmdRefreshDia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefreshDia.Click
        Dim MyException As System.Exception
        If vp_InputHasChg3 = True Then

            vp_TimerOnOff = False
            Timer1.Enabled = False

            If My.Computer.FileSystem.FileExists(cSaveImage) = True Then
                Try
                    p_ProGressBar(True, "Loading Diagram Image - " + vp_RptName, 1)
                    m_PictureBox.ImageLocation = cSaveImage
                    p_ProGressBar(False, "Loading Diagram Image - " + vp_RptName, 0)
                Catch caughtEx As System.Exception
                    MyException = caughtEx
                    'ErrorToString() : updated to use inbuilt syntax 20110619
                    MsgBox(MyException.Message, MsgBoxStyle.Critical)
                End Try
                ' Runs after the Try block, so the progress window is hidden whether the image
                ' loaded or an exception was shown.
                v_WorkProGressBar.Hide()
            End If
        End If
        ' Disabled on every click, even when no change was pending or the file was missing.
        CmdRefreshDia.Enabled = False
    End Sub

    ''' <summary>
    ''' Starts the background load of this report's Details and Master tables, keyed by vp_RptNo.
    ''' The results come back through the LoadDataThread1 events below.
    ''' </summary>
    Private Sub TrdLoadTables()

        ' Characters 3 and 4 are set to "y" so both Details and Master merge, character 13 is
        ' carried over from the previous value, and "L" is appended as the load marker that
        ' m_CompleteHandle checks for.
        m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        p_ProGressBar(True, "Loading Report Details Data...", 5)
        ' The results arrive later on the LoadDataSetComplete, LoadDataSetError or
        ' LoadDataSetCancel event, so nothing after this call can rely on the data being present.
        LoadDataThread1.WhatThread("SysRptDetails", "na", "na", "Details", "Master", "na", "na", "na", "na", "na", "na", vp_RptNo, "Load")

    End Sub


    '6-12-2012
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)

        ' Runs on the form's thread through BeginInvoke. A completion is ignored unless the load
        ' marker is present, and character 13 being "T" selects the first-run path that also
        ' labels the options and loads the diagram.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1

            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If

        ' Cleared whether or not the merge ran, so another load can start once this completion is
        ' handled.
        v_cThreadRunning(1) = False


    End Sub
    ''' <summary>
    ''' Reached through BeginInvoke when the loader reports a failed table. It stops the running
    ''' flag, hides progress, shows the table name in an OK-only message and then closes the form,
    ''' because the details cannot be shown without the data.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & _
                    "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub


    ''' <summary>
    ''' Passes the loader's progress title to p_ProGressBar on the form's thread.
    ''' </summary>
    Public Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    '6-12-2012-1
    Public Sub m_CancelHandle()
        ' Same shutdown path as m_ErrorHandle, used when the loader reports a cancel: it clears
        ' the running flag, hides progress, shows the message and closes the form.
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & _
        "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub


    ''' <summary>
    ''' These handlers only queue work with BeginInvoke and return without waiting, so the form's
    ''' controls and bound dataset are updated on the thread that owns the form rather than the
    ''' thread raising the event.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThread1.LoadDataSetComplete

        BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    ''' <summary>
    ''' Forwards the failing table name to m_ErrorHandle on the form's thread.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    ''' <summary>
    ''' Forwards the progress title to m_ProgressBarHandle on the form's thread.
    ''' </summary>
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    '6-12-2012-2
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' Copies the loaded tables into the bound dataset, reads system defaults, works out
    ''' vp_KeyIDCount and, on the first run, labels the options and loads the diagram. It ends by
    ''' enabling inputs and commands.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finilizing Report Details Load...", 0)

        ' Each table is cleared before Merge so it holds exactly the loaded rows. The clone's copy
        ' is then emptied so a later completion cannot merge stale rows.
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.GalsaBexDataSet.Details.Clear()
            Me.GalsaBexDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()

        End If


        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.GalsaBexDataSet.Master.Clear()
            Me.GalsaBexDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
        End If


        ' Character 6 triggers the same Master reload as character 4. With the flags set by
        ' TrdLoadTables it is "5", so this block is skipped.
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            Me.GalsaBexDataSet.Master.Clear()
            Me.GalsaBexDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
        End If



        ' Filled on the form's thread during the merge, so a slow query here blocks the window.
        Me.SysDataTableAdapter.Fill(Me.GalsaBexDataSet.SysData)
        Dim SysDataTable1 As System.Data.DataTable = Me.GalsaBexDataSet.SysData

        Dim SysRecord As DataRow
        For Each SysRecord In SysDataTable1.Rows()

            ' Deleted rows are skipped because reading their current field values throws.
            If SysRecord.RowState <> DataRowState.Deleted Then
                ' Only the first row whose trimmed key is "0001" supplies the licence numbers,
                ' default state and default technician; Exit For ignores any later duplicates.
                If Trim(SysRecord("c_keyid")) = "0001" Then
                    m_StateLicNo.Text = SysRecord("c_statelicno")
                    m_LicRegNo.Text = SysRecord("c_licregno")

                    vp_DefState = SysRecord("c_defstate")

                    ' The default technician is used only when the loaded record left the name
                    ' empty, so an existing name is kept.
                    If f_IsStringEmpty(C_technameTextBox.Text) = True Then
                        C_technameTextBox.Text = SysRecord("c_deftech")

                    End If
                    Exit For
                End If
            End If
        Next

        Dim tmp1 As Short
        Dim tmp2 As Short


        ' Moving to the last row makes the bound key text box show the last Details key. If
        ' characters 9 to 12 do not parse, TryParse leaves tmp1 at 0.
        DetailsBindingSource.MoveLast()

        Short.TryParse(Mid(Item_C_keyidTextBox.Text, 9, 4), tmp1)
        vp_KeyIDCount = tmp1

        ' Returns to the first row so the form opens on the first Details record.
        DetailsBindingSource.MoveFirst()


        ' CType to Short throws OverflowException when the row count exceeds 32767.
        tmp2 = CType(DetailsBindingSource.Count, Short)
        If tmp2 > vp_KeyIDCount Then
            vp_KeyIDCount = tmp2
        End If

        ' Labels and the diagram are set only on the first run, so later reloads keep the current
        ' labels and image.
        If cFirstRun = True Then
            LoadHeaders()
            Dim z As Short
            ' Only header slots 1 to 5, 11 to 18 and 21 to 28 are used; the other values of z
            ' match no block. A control is shown only when its trimmed header is not empty and is
            ' never hidden here, so a blank header leaves the designer's visibility as it was.
            For z = 1 To 34

                If z = 1 Then
                    C_typerpt1CheckBox.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_typerpt1CheckBox.Text) = False Then
                        C_typerpt1CheckBox.Visible = True
                    End If
                End If


                If z = 2 Then
                    C_typerpt2CheckBox.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_typerpt2CheckBox.Text) = False Then
                        C_typerpt2CheckBox.Visible = True
                    End If
                End If

                If z = 3 Then
                    C_typerpt3CheckBox.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_typerpt3CheckBox.Text) = False Then
                        C_typerpt3CheckBox.Visible = True
                    End If
                End If

                If z = 4 Then
                    C_typerpt4CheckBox.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_typerpt4CheckBox.Text) = False Then
                        C_typerpt4CheckBox.Visible = True
                    End If
                End If

                If z = 5 Then
                    C_typerpt5CheckBox.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_typerpt5CheckBox.Text) = False Then
                        C_typerpt5CheckBox.Visible = True
                    End If
                End If


                ' Finding headers 11 to 16 also label ItemRadio1 to ItemRadio6, while headers 17
                ' and 18 label only checkboxes, since there are only six item radios.
                If z = 11 Then
                    C_findings1CheckBox.Text = Trim(v_cTypeHeaders(z))
                    ItemRadio1.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(C_findings1CheckBox.Text) = False Then
                        C_findings1CheckBox.Visible = True
                        ItemRadio1.Visible = True
                    End If
                End If

                If z = 12 Then
                    C_findings2CheckBox.Text = Trim(v_cTypeHeaders(z))
                    ItemRadio2.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_findings2CheckBox.Text) = False Then
                        C_findings2CheckBox.Visible = True
                        ItemRadio2.Visible = True
                    End If
                End If

                If z = 13 Then
                    C_findings3CheckBox.Text = Trim(v_cTypeHeaders(z))
                    ItemRadio3.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_findings3CheckBox.Text) = False Then
                        C_findings3CheckBox.Visible = True
                        ItemRadio3.Visible = True
                    End If
                End If

                If z = 14 Then
                    C_findings4CheckBox.Text = Trim(v_cTypeHeaders(z))
                    ItemRadio4.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_findings4CheckBox.Text) = False Then
                        C_findings4CheckBox.Visible = True
                        ItemRadio4.Visible = True
                    End If
                End If


                If z = 15 Then
                    C_findings5CheckBox.Text = Trim(v_cTypeHeaders(z))
                    ItemRadio5.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_findings5CheckBox.Text) = False Then
                        C_findings5CheckBox.Visible = True
                        ItemRadio5.Visible = True
                    End If
                End If


                If z = 16 Then
                    C_findings6CheckBox.Text = Trim(v_cTypeHeaders(z))
                    ItemRadio6.Text = Trim(v_cTypeHeaders(z))
                    If f_IsStringEmpty(C_findings6CheckBox.Text) = False Then
                        C_findings6CheckBox.Visible = True
                        ItemRadio6.Visible = True
                    End If
                End If

                If z = 17 Then
                    C_findings7CheckBox.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(C_findings7CheckBox.Text) = False Then
                        C_findings7CheckBox.Visible = True
                    End If
                End If

                If z = 18 Then
                    C_findings8CheckBox.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(C_findings8CheckBox.Text) = False Then
                        C_findings8CheckBox.Visible = True
                    End If
                End If

                'new radio buttons added 20130807
                If z = 21 Then
                    StruRadio1.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio1.Text) = False Then
                        StruRadio1.Visible = True
                    End If
                End If

                If z = 22 Then
                    StruRadio2.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio2.Text) = False Then
                        StruRadio2.Visible = True
                    End If
                End If

                If z = 23 Then
                    StruRadio3.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio3.Text) = False Then
                        StruRadio3.Visible = True
                    End If
                End If

                If z = 24 Then
                    StruRadio4.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio4.Text) = False Then
                        StruRadio4.Visible = True
                    End If
                End If

                If z = 25 Then
                    StruRadio5.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio5.Text) = False Then
                        StruRadio5.Visible = True
                    End If
                End If
                If z = 26 Then
                    StruRadio6.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio6.Text) = False Then
                        StruRadio6.Visible = True
                    End If
                End If

                If z = 27 Then
                    StruRadio7.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio7.Text) = False Then
                        StruRadio7.Visible = True
                    End If
                End If

                If z = 28 Then
                    StruRadio8.Text = Trim(v_cTypeHeaders(z))

                    If f_IsStringEmpty(StruRadio8.Text) = False Then
                        StruRadio8.Visible = True
                    End If
                End If
                '20130807 end

            Next

            '6-12-2012
            m_ReportCombo.SelectedIndex = 0
            vp_RptName = "Diagram_" + Trim(vp_ImageNumber) + ".jpg"
            m_ImageHeader.Text = "Diagram Image " + Trim(vp_ImageNumber) + " - " + vp_RptName

            ' For example, a start-up path of "C:\App" and image number 3 give
            ' "C:\App\JALRATODiagrams\Diagram_3.jpg".
            vp_LoadPathDef = Trim(vp_AppStartUpPath) & "\JALRATODiagrams\" & vp_RptName

            Try
                ' Any exception from setting the location is shown in a critical message box and
                ' the load carries on.
                m_PictureBox.ImageLocation = vp_LoadPathDef
            Catch caughtEx As System.Exception
                Dim MyException As System.Exception = caughtEx
                'ErrorToString() : updated to use inbuilt syntax 20110619
                MsgBox(MyException.Message, MsgBoxStyle.Critical)
            End Try

        End If
        p_ProGressBar(False, "Completed Process......", 0)


        vp_AllowSaveAll = False
        vp_AllowSaveAllFind = False
        vp_AllowSaveAllOther = False

        ' The form header shows the trimmed service address from the loaded record.
        FormHeader.Text = Trim(C_srvaddr1TextBox.Text)

        vp_IsTabMaster = True

        ' Inputs and commands are enabled only after the merge, so the user cannot edit before the
        ' data is bound.
        InputsOnOff(True)
        CmdsOnOff(True)

        v_WorkProGressBar.Hide()

    End Sub


    'sub evented on to handle completion of the thread loads.
    '6-12-2012-1 add cancel handler in case they close the form
    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' The delegate signatures match the loader events exactly, so the arguments passed to
    ''' BeginInvoke line up with each handle method's parameters.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

End Class
