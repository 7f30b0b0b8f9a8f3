''' <summary>What every window shares: focus, keys, and the focus look of buttons and number boxes.</summary>
Public Module Module_Utils

    Friend NumFocusColor As Color = Color.FromArgb(255, 255, 200)

    ''' <summary>The focused control inside a container (the container itself when none is).</summary>
    Friend Function FindFocussedControl(ByVal c As Control) As Control
        Dim cc = TryCast(c, ContainerControl)
        While cc IsNot Nothing AndAlso cc.ActiveControl IsNot Nothing
            c = cc.ActiveControl
            cc = TryCast(c, ContainerControl)
        End While
        ' A group box is no ContainerControl: look for its focused child.
        Dim f = c
        While f.ContainsFocus AndAlso Not f.Focused
            Dim child = f.Controls.Cast(Of Control).FirstOrDefault(Function(x) x.ContainsFocus)
            If child Is Nothing Then Exit While
            f = child
        End While
        Return f
    End Function

    ''' <summary>
    ''' The keys every window shares; True when handled. Escape ends a dialog as a cancel, and
    ''' hides another window other than the main one and gives the focus back to the main window.
    ''' </summary>
    Friend Function Common_keys(ByVal keyData As Keys, ByVal f As Form) As Boolean
        If keyData = Keys.Escape AndAlso f IsNot Form_Main Then
            If f.Modal Then f.DialogResult = DialogResult.Cancel : Return True
            f.Hide()
            Form_Main.Activate()
            Return True
        End If
        Return False
    End Function

    Friend Sub btn_Enter(ByVal sender As Object)
        Dim b = CType(sender, Control)
        b.Font = New Font(b.Font, FontStyle.Bold)
    End Sub

    Friend Sub btn_Leave(ByVal sender As Object)
        Dim b = CType(sender, Control)
        b.Font = New Font(b.Font, FontStyle.Regular)
    End Sub

    Friend Sub txt_num_enter(ByVal sender As Object)
        Dim t = CType(sender, TextBox)
        t.BackColor = NumFocusColor
        t.SelectAll()
    End Sub

    Friend Sub txt_num_leave(ByVal sender As Object)
        CType(sender, TextBox).BackColor = SystemColors.Window
    End Sub

End Module
