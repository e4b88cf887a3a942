Public Class ProGressBar

    Private Sub ProGressBar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Only records the request: the load stops wherever v_CancelLoadDataSet is checked, and
    ''' disabling the button prevents repeat clicks.
    ''' </summary>
    Private Sub m_CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdCancel.Click
        m_CancelText.Text = "Please wait.... attempting to cancel current operation..."
        m_CmdCancel.Enabled = False
        v_CancelLoadDataSet = True
    End Sub
End Class
