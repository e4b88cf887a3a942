Public Class LookUpNotes
    Dim vp_cSelName As String = ""
    Dim vp_cReTurnCode As String = ""
    Dim vp_FilterID As String = ""
#Region "  Receive Data from Calling Method "
    ''' <summary>
    ''' Load reads vp_cSelName, so this must be called before the form is shown; the argument is
    ''' only read, never written back.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cSelName As String)
        vp_cSelName = cSelName
    End Sub
#End Region
#Region "  Data Form Load Routine "
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormHeader.Text = vp_cSelName
        ' Any other name leaves vp_FilterID as "", and the fill below then runs with an empty type
        ' code.
        Select Case vp_cSelName
            Case "Notes"
                vp_FilterID = "N"
            Case "Recommendations"
                vp_FilterID = "R"
        End Select
        CatalogTableAdapter.FillByTypeCode(GalsaBexDataSet.Catalog, vp_FilterID)
        ' Clearing the result on load means that closing the window without Apply or a
        ' double-click leaves the empty value already passed on.
        vp_cReTurnCode = ""
        Call p_PassValuesC(5, vp_cReTurnCode)
    End Sub
#End Region
#Region "   Command Button Cancel Click Event "
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        vp_cReTurnCode = ""
        Call p_PassValuesC(5, vp_cReTurnCode)
        Me.Close()
    End Sub
#End Region
#Region "   Command Button Apply Click Event "
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' Cell 0 is the c_keyid column, the first one in the grid's column order.
        vp_cReTurnCode = CatalogDataGridView.CurrentRow.Cells(0).Value
        Call SetUpReturn()
        Me.Close()
    End Sub
#End Region
#Region "   Setup Returned Value Routine "
    Private Sub SetUpReturn()
        Dim vx_Found As Boolean = False
        Dim cFind As String
        ' The message is built before the search so that it quotes the selected key.
        v_Msg = "KeyID not found... " & Trim(vp_cReTurnCode) & "   Please see System Administrator..."
        With GalsaBexDataSet.Catalog
            cFind = Trim(vp_cReTurnCode)
            ' Deleted rows are skipped because reading their fields would throw.
            For Each myRow As DataRow In .Rows
                If myRow.RowState <> DataRowState.Deleted Then
                    ' Only the selected key is trimmed; the stored c_keyid is compared as it is.
                    If myRow("c_keyid") = cFind Then
                        vx_Found = True
                        ' vp_cReTurnCode is reused: before the loop it holds the key, and after a
                        ' match it holds the c_rmdation text.
                        vp_cReTurnCode = myRow("c_rmdation")
                        Exit For
                    End If
                End If
            Next
        End With
        If vx_Found Then
            Call p_PassValuesC(5, vp_cReTurnCode)
        Else
            ' On a miss the error is shown first, and only then is the empty value passed.
            v_MsgIcon = 1
            Call p_GetOkOnly()
            vp_cReTurnCode = ""
            Call p_PassValuesC(5, vp_cReTurnCode)
        End If
    End Sub
#End Region
#Region "   Lookup1 Data Grid Row Enter Event "
    Private Sub LookUp1DataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CatalogDataGridView.RowEnter
        If Not CmdApply.Enabled Then
            CmdApply.Enabled = True
        End If
    End Sub
#End Region
#Region "   Lookup1 Data Grid Row Header MouseDoubleClick Event "
    Private Sub LookUp1DataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles CatalogDataGridView.RowHeaderMouseDoubleClick
        ' A double-click takes the same path as Apply.
        vp_cReTurnCode = CatalogDataGridView.CurrentRow.Cells(0).Value
        Call SetUpReturn()
        Me.Close()
    End Sub
#End Region
End Class
