Partial Class Form_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_InputSelection As CustomControlsLib.MyButton
    Friend WithEvents txt_AutoSave As CustomControlsLib.MyTextBox
    Friend WithEvents Menu_Help_SignalConditioning As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Dummy As System.Windows.Forms.Panel
    Friend WithEvents Label_Dummy As System.Windows.Forms.Label
    Private WithEvents tk_MaxY As System.Windows.Forms.TrackBar

    Friend WithEvents GrpBox_MCA As System.Windows.Forms.GroupBox
    Friend WithEvents btn_HV As CustomControlsLib.MyButton
    Friend WithEvents txt_MCA_P15 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P14 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P13 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P12 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Thld As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Att As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Gain As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_P16 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_HV As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_ADC As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_DT2 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_DT1 As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_DT As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Hold As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Samp As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_Pre As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_MCA_Pre As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_ADC As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_DT2 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_DT1 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_DT As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Hold As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Samp As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P16 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P15 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P14 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P13 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_P12 As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Thld As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Att As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_Gain As System.Windows.Forms.Label
    Friend WithEvents btn_MCA_DT As CustomControlsLib.MyButton
    Friend WithEvents lbl_MCA_UL As System.Windows.Forms.Label
    Friend WithEvents lbl_MCA_LL As System.Windows.Forms.Label
    Friend WithEvents txt_MCA_LL As CustomControlsLib.MyTextBox
    Friend WithEvents txt_MCA_UL As CustomControlsLib.MyTextBox
    Friend WithEvents Cmb_MCA_COM As CustomControlsLib.MyComboBox

End Class
