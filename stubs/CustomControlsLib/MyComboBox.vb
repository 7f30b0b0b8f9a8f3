' Stand-in for the control library the program was built with: its combo box.
Namespace CustomControlsLib
    Public Class MyComboBox
        Inherits ComboBox
    End Class
End Namespace
