Partial Class Form_buffer
    Inherits System.Windows.Forms.Form

    Friend WithEvents Group_Adv As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GB_BS_X As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_A As CustomControlsLib.MyTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_BS_Offset As System.Windows.Forms.Label
    Friend WithEvents txt_C As CustomControlsLib.MyTextBox
    Friend WithEvents tk_B As System.Windows.Forms.TrackBar
    Friend WithEvents lbl_BS_X_Multiply As System.Windows.Forms.Label
    Friend WithEvents txt_B As CustomControlsLib.MyTextBox
    Friend WithEvents btn_SaveAs As CustomControlsLib.MyButton
    Friend WithEvents btn_load As CustomControlsLib.MyButton
    Friend WithEvents cmb_Refs As System.Windows.Forms.ComboBox
    Friend WithEvents btn_GraphType As CustomControlsLib.MyButton
    Friend WithEvents txt_Width As CustomControlsLib.MyTextBox
    Friend WithEvents btn_Copy_Selected As CustomControlsLib.MyButton
    Friend WithEvents cmb_CopyFrom As System.Windows.Forms.ComboBox
    Friend WithEvents txt_AdjY As CustomControlsLib.MyTextBox
    Friend WithEvents btn_Color As CustomControlsLib.MyButton
    Friend WithEvents btn_Filter As CustomControlsLib.MyButton
    Friend WithEvents btn_Buf_Show As CustomControlsLib.MyButton
    Friend WithEvents tk_C As System.Windows.Forms.TrackBar
    Friend WithEvents tk_A As System.Windows.Forms.TrackBar
    Friend WithEvents btn_UseBKG As CustomControlsLib.MyButton
    Friend WithEvents btn_CalibOverride As CustomControlsLib.MyButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txt_Max As CustomControlsLib.MyTextBox
    Friend WithEvents txt_Min As CustomControlsLib.MyTextBox
    Friend WithEvents cmb_BG As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Filter As CustomControlsLib.MyTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn_Settle As CustomControlsLib.MyButton
    Friend WithEvents btn_Browse As CustomControlsLib.MyButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
