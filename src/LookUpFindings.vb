''' <summary>
''' Fills the catalog grid with rows of one type code and returns the chosen row's two text parts
''' through p_PassValuesC slots 5 and 6. ReceiveVars must run before the form loads, because Load
''' reads vp_cSelName for both the header text and the filter. Slot 5 is cleared on load and on
''' cancel, so closing the form without a pick leaves it empty. Apply and a row-header double-click
''' both take the key from the grid's first column and resolve it through SetUpReturn.
''' </summary>
Public Class LookUpFindings

    Dim vp_cSelName As String = ""
    Dim vp_cReTurnCode As String = ""
    Dim vp_cReTurnCode2 As String = ""
    Dim vp_FilterID As String = ""

    Public Sub ReceiveVars(ByRef cSelName As String)

        vp_cSelName = cSelName

    End Sub

    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = vp_cSelName

        ' "Findings" maps to filter "F". Any other name keeps the current vp_FilterID, which is ""
        ' on first load.
        Select Case vp_cSelName
            Case "Findings"
                vp_FilterID = "F"
            Case "Nothing"
                vp_FilterID = ""
        End Select

        Me.CatalogTableAdapter.FillByTypeCode(Me.GalsaBexDataSet.Catalog, vp_FilterID)

        vp_cReTurnCode = ""
        p_PassValuesC(5, vp_cReTurnCode)

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click

        vp_cReTurnCode = ""
        p_PassValuesC(5, vp_cReTurnCode)
        Close()

    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        If CatalogDataGridView.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' Cells(0) is the c_keyid column, the first in the grid's column order.
        vp_cReTurnCode = CatalogDataGridView.CurrentRow.Cells(0).Value
        SetUpReturn()

        Close()

    End Sub

    Private Sub SetUpReturn()

        ' The message is built before the search because a match overwrites vp_cReTurnCode with
        ' the finding text.
        v_Msg = "KeyID not found... " & Trim(vp_cReTurnCode) & "   Please see System Administrator..."
        Dim v_Result As Boolean = False
        For Each v_DataRow As DataRow In GalsaBexDataSet.Catalog.Rows
            ' Deleted rows are skipped because reading their fields throws.
            If v_DataRow.RowState <> DataRowState.Deleted Then
                If v_DataRow("c_keyid") = Trim(vp_cReTurnCode) Then
                    v_Result = True
                    vp_cReTurnCode = v_DataRow("c_findings1")
                    vp_cReTurnCode2 = v_DataRow("c_findings2")
                    Exit For
                End If
            End If
        Next

        ' When no row matches, slot 6 keeps its earlier value and only slot 5 is cleared.
        If v_Result Then
            p_PassValuesC(5, vp_cReTurnCode)
            p_PassValuesC(6, vp_cReTurnCode2)
        Else
            v_MsgIcon = 1
            p_GetOkOnly()
            vp_cReTurnCode = ""
            p_PassValuesC(5, vp_cReTurnCode)
        End If

    End Sub

    Private Sub LookUp1DataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CatalogDataGridView.RowEnter

        If Not CmdApply.Enabled Then
            CmdApply.Enabled = True
        End If
    End Sub

    Private Sub LookUp1DataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles CatalogDataGridView.RowHeaderMouseDoubleClick

        vp_cReTurnCode = CatalogDataGridView.CurrentRow.Cells(0).Value
        SetUpReturn()

        Close()

    End Sub

End Class
