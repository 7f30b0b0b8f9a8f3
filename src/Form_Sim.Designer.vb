Partial Class Form_Sim
    Inherits System.Windows.Forms.Form

    Friend WithEvents txt_B As CustomControlsLib.MyTextBox
    Friend WithEvents btn_Refx3 As CustomControlsLib.MyButton
    Friend WithEvents txt_F_Refx3 As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_Refx3 As System.Windows.Forms.Label
    Friend WithEvents txt_Refx3 As CustomControlsLib.MyTextBox
    Friend WithEvents tk_Refx3 As System.Windows.Forms.TrackBar
    Friend WithEvents btn_Refx2 As CustomControlsLib.MyButton
    Friend WithEvents txt_F_Refx2 As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_Refx2 As System.Windows.Forms.Label
    Friend WithEvents txt_Refx2 As CustomControlsLib.MyTextBox
    Friend WithEvents tk_Refx2 As System.Windows.Forms.TrackBar
    Friend WithEvents btn_Refx1 As CustomControlsLib.MyButton
    Friend WithEvents txt_F_Refx1 As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_Refx1 As System.Windows.Forms.Label
    Friend WithEvents txt_Refx1 As CustomControlsLib.MyTextBox
    Friend WithEvents tk_Refx1 As System.Windows.Forms.TrackBar
    Friend WithEvents txt_BG As CustomControlsLib.MyTextBox
    Friend WithEvents tk_BG As System.Windows.Forms.TrackBar
    Friend WithEvents btn_C1 As CustomControlsLib.MyButton
    Friend WithEvents btn_C10 As CustomControlsLib.MyButton
    Friend WithEvents btn_C9 As CustomControlsLib.MyButton
    Friend WithEvents btn_C8 As CustomControlsLib.MyButton
    Friend WithEvents btn_C6 As CustomControlsLib.MyButton
    Friend WithEvents btn_C5 As CustomControlsLib.MyButton
    Friend WithEvents btn_C4 As CustomControlsLib.MyButton
    Friend WithEvents btn_C3 As CustomControlsLib.MyButton
    Friend WithEvents btn_C2 As CustomControlsLib.MyButton
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents btn_BG As CustomControlsLib.MyButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_Active As CustomControlsLib.MyButton
    Friend WithEvents btn_C7 As CustomControlsLib.MyButton
    Friend WithEvents btn_S7 As CustomControlsLib.MyButton
    Friend WithEvents txt_F7 As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_S7 As System.Windows.Forms.Label
    Friend WithEvents txt_S7 As CustomControlsLib.MyTextBox
    Friend WithEvents tk_S7 As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
