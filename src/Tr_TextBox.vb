Option Strict On
Option Explicit On
Friend Class Tr_TextBox
    Inherits TextBox

    Protected Overrides ReadOnly Property CreateParams As System.Windows.Forms.CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            ' Adds transparency (WS_EX_TRANSPARENT) to the extended styles the base set.
            cp.ExStyle = cp.ExStyle Or 32
            Return cp
        End Get
    End Property

    Protected Overrides Sub OnPaintBackground(e As System.Windows.Forms.PaintEventArgs)
        'Do not call base here!
    End Sub

    Public Overrides Sub Refresh()
        ' Needs a parent; repaints the parent's covered area, including children.
        Parent.Invalidate(New Rectangle(Location, Size), True)
    End Sub
End Class
