Public Class RptMaster
    ''' <summary>
    ''' Report mode. "P" gives the product list layout, and any other value, including the initial
    ''' empty one, gives the coupon list layout. ReceiveVars must run before the form loads, because
    ''' Base_Load reads this once.
    ''' </summary>
    Dim vp_doWhat As String = ""

    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_doWhat = cDoWhat
    End Sub

    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The fill must come first. Both combo boxes take filtered rows from this table, and
        ' setting SelectedIndex to 0 throws if a filtered list is empty.
        Me.CatalogTableAdapter.Fill(Me.GalsaBexDataSet.Catalog)
        FormHeader.Text = "Coupon List Report"
        m_DefSortHead.Text = "Default Sort is: Name Brand + Description"
        m_CatalogCheckBox.CheckState = CheckState.Checked
        m_CatalogComboBox.SelectedIndex = 0
        m_NameBrandCheckBox.CheckState = CheckState.Checked
        m_ManuFactComboBox.SelectedIndex = 0
        m_ExpCheckBox.CheckState = CheckState.Checked

        ' Coupon mode pins the category to all categories. Product mode unlocks it and disables
        ' the expiry box, which stays Checked.
        m_CatalogCheckBox.Enabled = False
        m_CatalogComboBox.Enabled = False
        m_ExpCheckBox.Enabled = True
        If vp_doWhat = "P" Then
            FormHeader.Text = "Product List Report"
            m_DefSortHead.Text = "Default Sort is: Catalog + Name Brand + Description"
            m_CatalogCheckBox.Enabled = True
            m_CatalogComboBox.Enabled = True
            m_ExpCheckBox.Enabled = False
        End If
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        Dim vl_template_name As String
        vl_template_name = ""
        Dim vl_manuf As String = Trim$(m_ManuFactComboBox.Text)
        Dim vl_catalog As String = Trim$(m_CatalogComboBox.Text)
        ' Builds a three-letter code: category-all Y/N, brand-all Y/N, then expiry A, N or E.
        ' Example: product mode with category unchecked, brand checked and expiry left checked
        ' gives "NYA".
        If m_CatalogCheckBox.CheckState = CheckState.Checked Then
            vl_template_name = "Y"
        Else
            vl_template_name = "N"
        End If
        If m_NameBrandCheckBox.CheckState = CheckState.Checked Then
            vl_template_name = vl_template_name & "Y"
        Else
            vl_template_name = vl_template_name & "N"
        End If
        If m_ExpCheckBox.CheckState = CheckState.Checked Then
            vl_template_name = vl_template_name & "A"
        End If
        If m_ExpCheckBox.CheckState = CheckState.Indeterminate Then
            vl_template_name = vl_template_name & "N"
        End If
        If m_ExpCheckBox.CheckState = CheckState.Unchecked Then
            vl_template_name = vl_template_name & "E"
        End If

        ' Shown modally, and Using disposes the dialog once it closes.
        Using rptView As New SysOptions
            rptView.TopLevel = True
            rptView.ShowDialog()
        End Using

    End Sub
End Class
