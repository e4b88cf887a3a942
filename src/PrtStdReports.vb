Imports Microsoft.Reporting.WinForms
''' <summary>
''' Form that builds one state inspection report. Its fields carry the caller's choices from
''' ReceiveVars and the values read from the data, through Load, p_LoadData, LoadReport and
''' p_PrtReport, into the report parameters.
''' </summary>
Public Class PrtStdReports
    Dim vp_RptNo As String = ""
    Dim vp_ReportName As String = ""
    ''' <summary>
    ''' Sent as the NumberOfPages parameter. Alabama layouts 04 and 05 overwrite it with the terms
    ''' heading text.
    ''' </summary>
    Dim vp_NumberOfPages As String = "6"
    ''' <summary>
    ''' Holds the caller's next page number minus one, set in ReceiveVars.
    ''' </summary>
    Dim vp_NextPageNumber As Short = 0
    ''' <summary>
    ''' Filled in LoadReport from the master row's c_dteworked via f_ReturnStrDate.
    ''' </summary>
    Dim vp_InspectionDate As String = ""
    ''' <summary>
    ''' Tech name from the master row, or "ZNULL" when it is null. Several layouts overwrite it with
    ''' a heading string.
    ''' </summary>
    Dim vp_TechName As String = ""
    Dim vp_StateLicNo As String = ""
    Dim vp_SrvAddress As String = ""
    Dim vp_TextBody As String = ""
    ''' <summary>
    ''' Becomes the viewer's DisplayName, which the viewer offers as the default name when the
    ''' report is exported.
    ''' </summary>
    Dim vp_SaveTitle As String = "Default Save filename"
    Dim vp_DiaGramImage As String = "Full Path of Image"
    Dim vp_MainCompany As String = "Your Company Name"
    ''' <summary>
    ''' Kept as the California address only when no matching Address row is found. It is sent as
    ''' DefAddr only for California reports 01 and 08.
    ''' </summary>
    Dim vp_DefAddressCA As String = "1418 Howe Avenue, Suite 18, Sacramento, California, 95825-3204."
    ''' <summary>
    ''' Set by LoadReport when there is nothing to report. Load then shows v_Msg and closes the
    ''' form.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False
    ''' <summary>
    ''' Empty copy of the dataset's structure, used to rebuild Details in sorted order.
    ''' </summary>
    Dim GalsaBexDataSetClone As System.Data.DataSet
    Dim vp_MainPageTitle As String = "WOOD DESTROYING PESTS AND ORGANISMS INSPECTION REPORT" 'Main Title of FRAME
    ''' <summary>
    ''' Two-digit report code that chooses the row rewrites, the sort, the empty checks and the
    ''' layout.
    ''' </summary>
    Dim vp_ReportType As String = "01"

    ''' <summary>
    ''' Must be called before the form loads, because Load reads every value stored here.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cReport As String, ByVal cRptNo As String, ByVal cReportName As String, ByVal cTextBody As String, ByVal cTotalPages As String, ByVal cNextPage As Short)
        vp_ReportType = cReport
        vp_RptNo = cRptNo
        vp_ReportName = cReportName
        vp_TextBody = cTextBody
        vp_NumberOfPages = cTotalPages
        ' Stores one less than the page passed in. For example, cNextPage 3 is sent to the report
        ' as NextPageNumber 2.
        vp_NextPageNumber = cNextPage - 1
    End Sub
    ''' <summary>
    ''' Order matters here. p_LoadData fills the tables, and LoadReport filters and sorts them and
    ''' then calls p_PrtReport to set the layout and parameters. Only after that is the viewer
    ''' refreshed.
    ''' </summary>
    Private Sub PrtStdReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_PrtVersion.Text = "Default - v1.2"
        Me.FormHeader.Text = vp_ReportName

        p_LoadData(True)
        LoadReport()
        v_WorkProGressBar.Hide()
        ' LoadReport has put the reason in v_Msg. It is shown as a warning before the form closes.
        If vp_SkipLoad Then
            v_MsgIcon = 3 'WARNING
            p_GetOkOnly()
            Me.Close()
        End If
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' These bound controls exist only so LoadReport and p_PrtReport can read values from the
    ''' current binding row. They are read during Load and hidden here once the form is on screen.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.C_addr1TextBox.Visible = False
        Me.C_addr2TextBox.Visible = False
        Me.C_addr3TextBox.Visible = False
        Me.C_companyTextBox.Visible = False
        Me.C_defstateTextBox.Visible = False
        Me.C_deftechTextBox.Visible = False
        Me.C_keyidTextBox.Visible = False
        Me.C_licregnoTextBox.Visible = False
        Me.C_statelicnoTextBox.Visible = False
        Me.C_logoCheckBox.Visible = False
        Me.C_phone1TextBox.Visible = False
        Me.C_phone2TextBox.Visible = False
    End Sub
    ''' <summary>
    ''' Loads settings row "0001", the master and detail rows for vp_RptNo, and every Address row.
    ''' It then rewrites grouping columns in Details for report types 06 and 07 before LoadReport
    ''' sorts and filters them.
    ''' </summary>
    Private Sub p_LoadData(ByVal DoWhat As Boolean)
        Dim dt_Data As DataTable 'RE
        Dim dr_Data As DataRow

        Try
            p_ProGressBar(True, "Building Report - Loading Data (Stage 1 of 7)", 6)
            ' SysData feeds the hidden company, licence, state and logo controls through
            ' SysDataBindingSource.
            SysDataTableAdapter.FillByKeyID(Me.GalsaBexDataSet.SysData, "0001")
            p_ProGressBar(False, "Building Report - Loading Data (Stage 2 of 7)", 1)
            Me.MasterTableAdapter.FillByRptNo(Me.GalsaBexDataSet.Master, vp_RptNo)
            Me.DetailsTableAdapter.FillByRptNo(Me.GalsaBexDataSet.Details, vp_RptNo)
            Me.AddressTableAdapter.Fill(Me.GalsaBexDataSet.Address)

            dt_Data = Me.GalsaBexDataSet.Details
            For Each dr_Data In dt_Data.Rows
                ' For type 06 every finding starts in one group, c_statcode "0" named "All Items".
                ' This is unchanged when v_cWareHouseOpt(0) is false.
                If vp_ReportType = "06" Then
                    dr_Data.Item("c_selname") = "All Items"
                    dr_Data.Item("c_statcode") = "0"
                    ' With v_cWareHouseOpt(2) set, rows are grouped by c_typefindings using
                    ' headers 11 to 18; otherwise by c_typestru using headers 21 to 28. Code "n"
                    ' maps to header 10+n or 20+n. For example, c_typefindings "3" gives
                    ' c_statcode "3" and c_selname Trim(v_cTypeHeaders(13)).
                    If v_cWareHouseOpt(0) Then
                        If v_cWareHouseOpt(2) Then
                            ' c_statcode takes the raw code even when it is outside 1 to 8. In
                            ' that case c_selname stays "All Items".
                            dr_Data.Item("c_statcode") = dr_Data.Item("c_typefindings")
                            Select Case dr_Data.Item("c_typefindings")
                                Case "1"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(11))
                                Case "2"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(12))
                                Case "3"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(13))
                                Case "4"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(14))
                                Case "5"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(15))
                                Case "6"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(16))
                                Case "7"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(17))
                                Case "8"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(18))
                            End Select
                        Else
                            dr_Data.Item("c_statcode") = dr_Data.Item("c_typestru")
                            Select Case dr_Data.Item("c_typestru")
                                Case "1"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(21))
                                Case "2"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(22))
                                Case "3"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(23))
                                Case "4"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(24))
                                Case "5"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(25))
                                Case "6"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(26))
                                Case "7"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(27))
                                Case "8"
                                    dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(28))
                            End Select
                        End If
                    End If
                End If
                ' Type 07 only renames each finding from its c_typefindings header and leaves
                ' c_statcode as loaded.
                If vp_ReportType = "07" Then
                    Select Case dr_Data.Item("c_typefindings")
                        Case "1"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(11))
                        Case "2"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(12))
                        Case "3"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(13))
                        Case "4"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(14))
                        Case "5"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(15))
                        Case "6"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(16))
                        Case "7"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(17))
                        Case "8"
                            dr_Data.Item("c_selname") = Trim(v_cTypeHeaders(18))
                    End Select
                End If
            Next

        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "Will return to calling program...."
            v_MsgIcon = 3 'WARNING
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds Details so its rows appear in the sort order chosen for the report type. It then
    ''' reads the master fields and the California address, and ends by calling p_PrtReport. On the
    ''' empty cases it sets vp_SkipLoad and returns before p_PrtReport runs.
    ''' </summary>
    Private Sub LoadReport()
        Dim dt_FrD As DataTable 'ALL FINDINGS
        Dim dt_Data As DataTable 'SUB OF FINDINGS
        Dim ary_SelKeyIds As Object() 'KEY ID TO LOOK FOR
        Dim ary_SelRptData As Object() 'TEMP HOLDING
        Dim dr_framatrixData As DataRow
        Dim dr_reportsData As DataRow
        Dim l_IsEmpty As Boolean = True
        Dim dr_AddrData As Object

        p_ProGressBar(False, "Building Report - Detail Findings (Stage 3 of 7)", 5)
        ' Clone copies the tables' structure without their rows. The clone's Details table
        ' receives only the imported rows.
        GalsaBexDataSetClone = Me.GalsaBexDataSet.Clone
        GalsaBexDataSetClone.Clear()

        dt_Data = GalsaBexDataSetClone.Tables("Details")    'from Clone
        dt_FrD = Me.GalsaBexDataSet.Details                 'from Real

        ' Counted before the sort is applied. Sorting reorders the rows but does not change the
        ' count.
        Dim nDetailCount As Short = DetailsBindingSource.Count
        ' Type 06 sorts by the c_statcode grouping written in p_LoadData, so findings of one group
        ' sit together. Other types sort by key id.
        If vp_ReportType = "06" Then
            DetailsBindingSource.Sort = "c_statcode"
        Else
            DetailsBindingSource.Sort = "c_keyid"
        End If
        DetailsBindingSource.MoveFirst()
        ReDim ary_SelKeyIds(nDetailCount)
        ReDim ary_SelRptData(nDetailCount)

        Dim iCount As Integer

        ' Walks the sorted binding source row by row. C_keyidTextBox is bound to
        ' DetailsBindingSource's c_keyid, so its text is the current row's key after each move.
        ' This captures the keys in sorted order. MoveNext is skipped on the last row.
        For iCount = 0 To nDetailCount - 1
            ary_SelKeyIds(iCount) = Me.C_keyidTextBox.Text
            l_IsEmpty = False
            If iCount < nDetailCount - 1 Then DetailsBindingSource.MoveNext()
        Next
        p_ProGressBar(False, "Building Report - Detail Findings (Stage 4 of 7)", 5)
        ' Only types 06, 07 and Alabama 03 stop when there are no findings. Other types build the
        ' report without detail rows.
        If l_IsEmpty And vp_ReportType = "06" Then
            v_Msg = "(1) No Detail Findings found to report for Criteria given..."
            vp_SkipLoad = True
            Exit Sub
        End If
        If l_IsEmpty And vp_ReportType = "03" And Trim(Me.C_defstateTextBox.Text) = "AL" Then
            v_Msg = "(1) No Detail Findings found to report for Criteria given..."
            vp_SkipLoad = True
            Exit Sub
        End If
        If l_IsEmpty And vp_ReportType = "07" Then
            v_Msg = "(1) No Detail Findings found to report for Criteria given..."
            vp_SkipLoad = True
            Exit Sub
        End If
        Dim nItemCount As Single = 0.0
        Dim nSubSetCount As Single = 0.0
        Dim nTotalValue As Single = 0.0
        Dim nFindings As Single = 0.0
        Dim nInspAccess As Single = 0.0
        l_IsEmpty = True

        ' For each key in sorted order, copies every Details row with that key into the clone, so
        ' the clone's row order follows the sort. For example, keys sorted to "A", "B" put all "A"
        ' rows before all "B" rows. A blank key ends the loop.
        For iCount = 0 To nDetailCount - 1
            Dim cTempStrKey As String = ""

            If Trim(ary_SelKeyIds(iCount)) = "" Then Exit For
            cTempStrKey = Trim(ary_SelKeyIds(iCount))
            For Each dr_framatrixData In dt_FrD.Rows
                If Trim(dr_framatrixData.Item("c_keyid")) = cTempStrKey Then
                    dt_Data.ImportRow(dr_framatrixData)
                    l_IsEmpty = False
                End If
            Next
        Next
        p_ProGressBar(False, "Building Report - Report Master (Stage 5 of 7)", 5)
        ' Unlike the checks above, this sets only the message and leaves vp_SkipLoad false, so the
        ' report is still built.
        If l_IsEmpty Then v_Msg = "(2) No Detail Findings found to report for Criteria given..."
        l_IsEmpty = True

        ' The real Details table is emptied and refilled from the clone. The rows bound to the
        ' report then appear in the collected order.
        Me.GalsaBexDataSet.Details.Clear()
        dt_FrD.Merge(dt_Data)

        ' Takes the first master row whose trimmed c_rptno equals vp_RptNo and stops there.
        For Each dr_reportsData In Me.GalsaBexDataSet.Master.Rows
            If Trim(dr_reportsData.Item("c_rptno")) = vp_RptNo Then
                'LOADS ONCE....?
                If Not IsDBNull(dr_reportsData.Item("c_srvaddress")) Then
                    vp_SrvAddress = Trim(dr_reportsData.Item("c_srvaddress"))
                Else
                    vp_SrvAddress = "ZNULL"
                End If
                ' The formatted date is read from v_StrToDayDate right after this call.
                f_ReturnStrDate(False, dr_reportsData.Item("c_dteworked"))
                vp_InspectionDate = v_StrToDayDate 'ALTERNATE CONVERSION FROM LONG FORMAT
                If Not IsDBNull(dr_reportsData.Item("c_techname")) Then
                    vp_TechName = Trim(dr_reportsData.Item("c_techname"))
                Else
                    vp_TechName = "ZNULL"
                End If
                l_IsEmpty = False
                Exit For
            End If
        Next

        ' Without a master row there is no address, date or tech, so the report is skipped.
        If l_IsEmpty Then
            v_Msg = "(3) No Master record found to report for Criteria given..."
            vp_SkipLoad = True
            Exit Sub
        End If


        vp_StateLicNo = Trim(Me.C_statelicnoTextBox.Text)

        ' California reports look for the Address row whose trimmed c_acctname matches the board
        ' name and join its two address lines with a space. dr_AddrData is an Object, so these
        ' members are resolved at run time.
        If Trim(Me.C_defstateTextBox.Text) = "CA" Then
            For Each dr_AddrData In Me.GalsaBexDataSet.Address.Rows
                If Trim(dr_AddrData.c_acctname) = "Structural Pest Control Board" Then
                    vp_DefAddressCA = Trim(dr_AddrData.c_addr1) & " " & Trim(dr_AddrData.c_addr2)
                    Exit For
                End If
            Next
        End If
        p_PrtReport()
    End Sub
    ''' <summary>
    ''' Chooses the layout by state (the C_defstateTextBox value) and report type, and builds the
    ''' image paths as file URIs. It then sends the parameters and names the report. A state other
    ''' than "AL" or "CA" leaves the layout unchanged.
    ''' </summary>
    Private Sub p_PrtReport()
        p_ProGressBar(False, "Building Report - Finalizing  (Stage 6 of 7)", 5)
        Dim cMyAppPath As String = Application.StartupPath
        ' Logo file used by the "a" layouts, which are chosen only when v_cWareHouseOpt(3) is set
        ' and this file exists.
        Dim cDefImage As String = cMyAppPath & "\Logos\WdoStyle3.jpg"
        vp_MainCompany = Trim(Me.C_companyTextBox.Text)
        ' Diagram for this report number. For example, report "12345" looks for "<startup
        ' path>\JALRATOJpegs\12345.jpg".
        Dim cFullJpgImage As String = cMyAppPath & "\JALRATOJpegs\" & Trim(vp_RptNo) & ".jpg"
        Dim b_HasDiagram As Boolean = False
        Dim b_UseCalLogo As Boolean = False
        ' Title used by any case below that does not set its own title.
        vp_MainPageTitle = "of Standard Inspection Report"
        Dim cTermsString As String = "PLEASE READ: IMPORTANT INFORMATION CONCERNING THE TERMS OF THIS INSPECTION."
        Dim cExtString As String = "PLEASE READ: IMPORTANT INFORMATION CONCERNING THIS INSPECTION."

        If Trim(Me.C_defstateTextBox.Text) = "AL" Then
            Select Case vp_ReportType
                Case "01"
                    vp_MainPageTitle = "OFFICIAL ALABAMA WOOD INFESTATION INSPECTION REPORT - Part A"
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport01.rdlc"
                    'save default title
                    vp_SaveTitle = "WDO-Report-01"
                    If v_cWareHouseOpt(3) Then
                        If My.Computer.FileSystem.FileExists(cDefImage) Then
                        End If
                    End If
                Case "02"
                    'ALL BASED ON FindingsDocIn.Report Heading_02-14-2010
                    vp_MainPageTitle = "OFFICIAL ALABAMA WOOD INFESTATION INSPECTION REPORT - Part B"
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport02.rdlc"
                    If My.Computer.FileSystem.FileExists(cFullJpgImage) Then
                        cFullJpgImage = "file:///" + Trim(cFullJpgImage)
                    Else
                        cFullJpgImage = "file:///" + cMyAppPath & "\JALRATOJpegs\" & "00000000.jpg"
                    End If
                    vp_SaveTitle = "WDO-Report-02"
                    b_HasDiagram = True
                    If v_cWareHouseOpt(3) Then
                        If My.Computer.FileSystem.FileExists(cDefImage) Then
                        End If
                    End If
                Case "03"
                    vp_MainPageTitle = "OFFICIAL ALABAMA WOOD INFESTATION INSPECTION REPORT - Part B"
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport03.rdlc"
                    If My.Computer.FileSystem.FileExists(cFullJpgImage) Then
                        cFullJpgImage = "file:///" + Trim(cFullJpgImage)
                    Else
                        cFullJpgImage = "file:///" + cMyAppPath & "\JALRATOJpegs\" & "00000000.jpg"
                    End If
                    vp_SaveTitle = "WDO-Report-03"
                    b_HasDiagram = True
                Case "04"
                    vp_MainPageTitle = "Alabama Wood Infestation Inspection Report - Part C (Terms)"
                    ' These terms layouts receive the terms heading through the NumberOfPages
                    ' parameter.
                    vp_NumberOfPages = cTermsString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport04.rdlc"
                    vp_SaveTitle = "WDO-Report-04"
                Case "05"
                    vp_MainPageTitle = "Alabama Wood Infestation Inspection Report - Part D (Terms)"
                    vp_NumberOfPages = cTermsString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport05.rdlc"
                    vp_SaveTitle = "WDO-Report-05"
                Case "06"
                    'CALIFORNIA PAR E DOES NOT HAVE A SIGNATURE BLOCK
                    vp_SaveTitle = "WDO-Report-06"
                    vp_MainPageTitle = "Wood Destroying Organism Infestation Inspection Addendum"
                    ' An empty text body picks the layout with a signature block. Any text picks
                    ' the "a" layout, which shows the text instead.
                    If ValidationUtilities.f_IsStringEmpty(vp_TextBody) Then
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport06.rdlc" 'based on Report_addendum_07-05-2009.rpt
                    Else
                        'If text body isn't empty, no signature block is used...
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport06a.rdlc" 'based on Report_addendum_alt-07-05-2009.rpt
                    End If
                Case "07"
                    vp_MainPageTitle = "Alabama Wood Infestation Inspection Report - Part E (Estimates)"
                    If ValidationUtilities.f_IsStringEmpty(vp_TextBody) Then
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport07.rdlc" 'based on Report_estimate_07-05-2009.rpt
                    Else
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.AlaReport07a.rdlc" 'based on Report_estimate_alt_07-05-2009.rpt
                    End If
                    vp_SaveTitle = "WDO-Report-07"
                Case "08"
                    vp_MainPageTitle = "STANDARD NOTICE OF WORK COMPLETED AND NOT COMPLETED"
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport08.rdlc"
                    vp_SaveTitle = "WDO-Report-08"
                    If v_cWareHouseOpt(3) Then
                        If My.Computer.FileSystem.FileExists(cDefImage) Then
                            cDefImage = "file:///" + Trim(cDefImage)
                            ' Switches to the logo variant and flags that MainLogoPath1 must be
                            ' sent with the file URI.
                            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport08a.rdlc"
                            b_UseCalLogo = True
                        End If
                    End If
                Case "09"
                    ' Types 09 and 10 carry their heading text in the TechName parameter.
                    vp_TechName = cExtString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport09.rdlc"
                    vp_SaveTitle = "WDO-Report-09"
                Case "10"
                    'CALIFORNIA PAR E EMPTY VERSION
                    'SAME AS 09 FOR NOW. MUST MATCH CAL 10 if CHANGED???
                    vp_TechName = cExtString '(SEE 09 ABOVE)
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport10.rdlc"
                    vp_SaveTitle = "WDO-Report-10"
            End Select
        End If

        If Trim(Me.C_defstateTextBox.Text) = "CA" Then
            Select Case vp_ReportType
                Case "01"
                    vp_MainPageTitle = "WOOD DESTROYING PESTS AND ORGANISMS INSPECTION REPORT"
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport01.rdlc"
                    If My.Computer.FileSystem.FileExists(cFullJpgImage) Then
                        cFullJpgImage = "file:///" + Trim(cFullJpgImage)
                    Else
                        cFullJpgImage = "file:///" + cMyAppPath & "\JALRATOJpegs\" & "00000000.jpg"
                    End If
                    vp_SaveTitle = "WDO-Report-01"
                    b_HasDiagram = True
                    If v_cWareHouseOpt(3) Then
                        If My.Computer.FileSystem.FileExists(cDefImage) Then
                            cDefImage = "file:///" + Trim(cDefImage)
                            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport01a.rdlc"
                            b_UseCalLogo = True
                        End If
                    End If
                Case "02"
                    ' California types 02 to 05 pass the terms heading through TechName, replacing
                    ' the tech name read from the master row.
                    vp_TechName = cTermsString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport02.rdlc"
                    vp_SaveTitle = "WDO-Report-02"
                Case "03"
                    vp_TechName = cTermsString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport03.rdlc"
                    vp_SaveTitle = "WDO-Report-03"
                Case "04"
                    vp_TechName = cTermsString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport04.rdlc"
                    vp_SaveTitle = "WDO-Report-04"
                Case "05"
                    vp_TechName = cTermsString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport05.rdlc"
                    vp_SaveTitle = "WDO-Report-05"
                Case "06"
                    vp_SaveTitle = "WDO-Report-06"
                    ' Same choice as the Alabama addendum: the "a" layout is used only when
                    ' vp_TextBody has text.
                    If ValidationUtilities.f_IsStringEmpty(vp_TextBody) Then
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport06.rdlc"
                    Else
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport06a.rdlc"
                    End If
                Case "07"
                    If ValidationUtilities.f_IsStringEmpty(vp_TextBody) Then
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport07.rdlc"
                    Else
                        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport07a.rdlc"
                    End If
                    vp_SaveTitle = "WDO-Report-07"
                Case "08"
                    vp_MainPageTitle = "STANDARD NOTICE OF WORK COMPLETED AND NOT COMPLETED"
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport08.rdlc"
                    vp_SaveTitle = "WDO-Report-08"
                    If v_cWareHouseOpt(3) Then
                        If My.Computer.FileSystem.FileExists(cDefImage) Then
                            cDefImage = "file:///" + Trim(cDefImage)
                            Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport08a.rdlc"
                            b_UseCalLogo = True
                        End If
                    End If
                Case "09"
                    vp_TechName = cExtString
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport09.rdlc"
                    vp_SaveTitle = "WDO-Report-09"
                Case "10"
                    'CALIFORNIA PAR E EMPTY VERSION
                    'SAME AS 09 FOR NOW. MUST MATCH CAL 10 if CHANGED???
                    vp_TechName = cExtString '(SEE 09 ABOVE)
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "GalsaBex.CalReport10.rdlc"
                    vp_SaveTitle = "WDO-Report-10"
            End Select
        End If

        ' Every report gets these eleven parameters. HeadAry sends the whole v_cTypeHeaders array,
        ' and NextPageNumber is converted to text.
        Dim params As New List(Of ReportParameter)
        params.Add(New ReportParameter("MainPageTitle", vp_MainPageTitle))
        params.Add(New ReportParameter("SrvAddress", vp_SrvAddress))
        params.Add(New ReportParameter("InspectionDate", vp_InspectionDate))
        params.Add(New ReportParameter("OrderNum", vp_RptNo))
        params.Add(New ReportParameter("NumberOfPages", vp_NumberOfPages))
        params.Add(New ReportParameter("SubTextBody", vp_TextBody))
        params.Add(New ReportParameter("TechName", vp_TechName))
        params.Add(New ReportParameter("StateLicNo", vp_StateLicNo))
        params.Add(New ReportParameter("HeadAry", v_cTypeHeaders))
        params.Add(New ReportParameter("MainCompany", vp_MainCompany))
        params.Add(New ReportParameter("NextPageNumber", vp_NextPageNumber))
        ' Diagram, logo and California address are added only for the layouts chosen together with
        ' them: the diagram flag, the logo flag, and California types 01 and 08.
        If b_HasDiagram Then params.Add(New ReportParameter("DiagramImage", cFullJpgImage))
        If b_UseCalLogo Then params.Add(New ReportParameter("MainLogoPath1", cDefImage))
        If Trim(Me.C_defstateTextBox.Text) = "CA" AndAlso (vp_ReportType = "01" Or vp_ReportType = "08") Then params.Add(New ReportParameter("DefAddr", vp_DefAddressCA))
        Me.ReportViewer1.LocalReport.SetParameters(params)

        ' The save title chosen above becomes the report's display name after the parameters are
        ' set.
        Me.ReportViewer1.LocalReport.DisplayName = vp_SaveTitle
        p_ProGressBar(False, "Building Report - Finalizing  (Stage 7 of 7)", 5)
    End Sub

End Class
