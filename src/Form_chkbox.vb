' Checkbox-list dialog that sets OK and hides instead of closing, so the caller can read the
' checks afterward; item 0 acts as a check-all toggle.
Option Strict On
Public Class Form_chkbox
    Friend OK As Boolean = False
    Private Sub btn_chkbox_select_ClickButtonArea(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btn_chkbox_select.ClickButtonArea
        OK = True
        Me.Hide()
    End Sub

    Private Sub cbox_Click(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles cbox.ItemCheck
        If Not EventsAreEnabled Or Not cbox.Created Then Exit Sub
        ' SetItemChecked raises ItemCheck again for each later item, but those calls do nothing
        ' because their index is above 0.
        If e.Index = 0 Then
            For i As Integer = 1 To cbox.Items.Count - 1
                cbox.SetItemChecked(i, e.NewValue = CheckState.Checked)
            Next
        End If
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Return Common_keys(keyData, Me)
    End Function

End Class
