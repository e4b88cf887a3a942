Partial Public Class SysRptDetails
	Inherits System.Windows.Forms.Form

#Region " Receive Variables from Main Form "

    ''' <summary>
    ''' Set arguments in calling form
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub ReceiveVars(ByVal cRptNo As String, ByVal cRptType As String)

        vp_RptNo = cRptNo
        vp_RptType = cRptType

    End Sub

#End Region

#Region " Form Base Events "

    ''' <summary>
    ''' Load form and transfer values
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_FormatBindings(Me)

        ' Index 1 of v_cThreadRunning decides the path. When it is set, the message text and icon
        ' go into v_Msg and v_MsgIcon, p_GetOkOnly is called, and the form closes from inside
        ' Load, so none of the loading steps in the Else branch run.
        If v_cThreadRunning(1) Then

            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()

        Else

            ' The order matters: every tab is selected first, then inputs and commands are turned
            ' off, and m_DataTablesUpd is assigned before TrdLoadTables is called. The controls
            ' stay disabled from the moment the table load starts.
            LoadTabValues()
            InputsOnOff(False)
            CmdsOnOff(False)
            ' The full character string is assigned here, right before TrdLoadTables, so it is in
            ' place when that call begins.
            m_DataTablesUpd = "1234567890ABTL"
            TrdLoadTables()

        End If

    End Sub

    ''' <summary>
    ''' Need to this shown event to override the LoadTabValues command (finding of real root cause)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' Shown fires after Load has finished, including the tab switching in LoadTabValues.
        ' Visibility set here is therefore the final state the user sees, whatever the tab
        ' selections did to these controls.
        C_typerpt1CheckBox.Visible = False
        C_typerpt2CheckBox.Visible = False
        C_typerpt3CheckBox.Visible = False
        C_typerpt4CheckBox.Visible = False
        C_typerpt5CheckBox.Visible = False

        ' Each findings check box listed below is hidden one by one, so only the names written
        ' here are affected.
        C_findings1CheckBox.Visible = False
        C_findings2CheckBox.Visible = False
        C_findings3CheckBox.Visible = False
        C_findings4CheckBox.Visible = False
        C_findings5CheckBox.Visible = False
        C_findings6CheckBox.Visible = False
        C_findings7CheckBox.Visible = False
        C_findings8CheckBox.Visible = False

        ' The item and structure radio buttons are hidden together with the text boxes next to
        ' them, so the user never sees those choices directly.
        ItemRadio1.Visible = False
        ItemRadio2.Visible = False
        ItemRadio3.Visible = False
        ItemRadio4.Visible = False
        ItemRadio5.Visible = False
        ItemRadio6.Visible = False
        Item_C_sectionTextBox.Visible = False

        StruRadio1.Visible = False
        StruRadio2.Visible = False
        StruRadio3.Visible = False
        StruRadio4.Visible = False
        StruRadio5.Visible = False
        StruRadio6.Visible = False
        StruRadio7.Visible = False
        StruRadio8.Visible = False
        ' These Item_C_ text boxes stay on the form but are hidden, so they keep any values while
        ' the user cannot see or edit them.
        Item_C_selnameTextBox.Visible = False
        Item_C_statcodeTextBox.Visible = False
        Item_C_rptnoTextBox.Visible = False
        Item_C_typefindingsTextBox.Visible = False
        Item_C_typestruTextBox.Visible = False

        Item_C_spare1TextBox.Visible = False
        Item_C_spare2TextBox.Visible = False
        Item_C_spare3TextBox.Visible = False

        ' The key, status code and account number boxes are hidden the same way and stay on the
        ' form with their values.
        C_keyidTextBox.Visible = False
        C_statcodeTextBox.Visible = False
        C_acctnoTextBox.Visible = False

        ' The four escrow company boxes are hidden too; nothing here changes their contents.
        C_esccompanyTextBox.Visible = False
        C_escofficeTextBox.Visible = False
        C_escaddressTextBox.Visible = False
        C_escphonesTextBox.Visible = False

    End Sub

#End Region

#Region " Load Combos "

    ''' <summary>
    ''' Load values for tab selected 
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub LoadTabValues()

        ' Each selection makes that page the visible tab once, in this order. Ending on TabMaster
        ' leaves it as the page shown when the form opens.
        TabControl1.SelectedTab = TabComplete
        TabControl1.SelectedTab = TabEstimate
        TabControl1.SelectedTab = TabFindings
        TabControl1.SelectedTab = TabDiagram
        TabControl1.SelectedTab = TabMaster

        ' The flag is cleared only after all five selections. During them it keeps whatever value
        ' it already had, because this method never sets it to True.
        vp_IsTabLoading = False

    End Sub

    ''' <summary>
    ''' Loads column tags for state selected
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub LoadHeaders()

        ' Only "AL" and "CA" are handled. For any other value of vp_DefState, including an empty
        ' one, every heading label keeps its designer text.
        Select Case vp_DefState

            Case "AL"

                ' For AL, two headings both describe findings. m_HeadFindings shows active
                ' infestation and m_HeadRepType shows previous infestation, so the report type
                ' heading takes a different meaning.
                m_HeadDescripOfProperty.Text = "Main Structure 1st Line, Other - 2nd"
                m_HeadFindings.Text = "Findings - Active Infestation"
                m_HeadRepType.Text = "Findings - Previous Infestation"

                ' The order-by column is headed as the seller and the owner column as the buyer.
                m_HeadOrderBy.Text = "Seller"
                m_HeadOwner.Text = "Buyer"

                ' The three tag columns become the A, B and C check marks. m_HeadTags titles the
                ' group as Part B infestation.
                m_HeadTag1.Text = "A. (X)"
                m_HeadTag2.Text = "B. (X)"
                m_HeadTag3.Text = "C. (X)"
                m_HeadTags.Text = "Infestation as follow (Part B)"

                m_HeadCompleteOne.Text = "Findings (Part B)  ST,PPB,WB"
                m_HeadCompleteTwo.Text = "Findings (Part B)  DT and WF"
                m_HeadRemarks.Text = "Remarks/Additional Findings (Part A)"

                ' The date headings are reused for treatment dates under AL. Escrow, VA, FHA and
                ' both misc case labels now name the ST, PPB, WB, DT and WF dates, and the county
                ' code heading becomes construction type.
                m_HeadCompletedDate.Text = "Date of Treatment"
                m_HeadEscrow.Text = "Treatment/Expire Date (ST)"
                m_HeadVA.Text = "Date (PPB)"
                m_HeadFHA.Text = "Date (WB)"
                m_HeadMiscCase1.Text = "Date (DT)"
                m_HeadMiscCase2.Text = "Date (WF)"
                m_HeadCntyCode.Text = "Construction Type"

            Case "CA"

                ' For CA, these four headings are emptied, and every other heading keeps its
                ' existing text. AL never touches these four, so each state changes a separate set
                ' of labels.
                m_HeadPartBa.Text = ""
                m_HeadPartBb.Text = ""
                m_HeadContType.Text = ""
                m_HeadPrvTreated.Text = ""

        End Select

    End Sub

#End Region

End Class
