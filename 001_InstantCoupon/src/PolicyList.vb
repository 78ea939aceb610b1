Public Class PolicyList

    ' Fills the list from the server's policy table.
    Sub load_policy()
        ListBox1.DataSource = getTable("Select p_id, p_name from policy order by p_id")
        ListBox1.DisplayMember = "p_name"
        ListBox1.ValueMember = "p_id"
    End Sub

    ' Each showing starts with no choice, so closing without one leaves policyreturn empty.
    Private Sub PolicyList_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then policyreturn = ""
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click, ListBox1.DoubleClick
        If ListBox1.SelectedIndex >= 0 Then
            policyreturn = ListBox1.Text
            PolicyReturnid = ListBox1.SelectedValue.ToString
            Me.Close()
        End If
    End Sub
End Class
