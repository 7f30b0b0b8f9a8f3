Partial Class Form_Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents btn_Adv As CustomControlsLib.MyButton
    Friend WithEvents ToolStripButton_SpecSim As System.Windows.Forms.ToolStripButton
    Friend WithEvents btn_Cal As CustomControlsLib.MyButton
    Friend WithEvents btn_Refs As CustomControlsLib.MyButton
    Friend WithEvents btn_SaveAsBkg As CustomControlsLib.MyButton
    Friend WithEvents MenuTools_Colors As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_MaxEnergy As CustomControlsLib.MyTextBox
    Friend WithEvents ReferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_MinY As CustomControlsLib.MyTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_Snote_xx As System.Windows.Forms.TextBox
    Friend WithEvents txt_Snote2 As CustomControlsLib.MyTextBox
    Friend WithEvents grp_PeakInfo As System.Windows.Forms.GroupBox
    Friend WithEvents btn_PI_Float As CustomControlsLib.MyButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_PI_FWHM As CustomControlsLib.MyTextBox
    Friend WithEvents btn_PI_Auto As CustomControlsLib.MyButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_PI_Height As CustomControlsLib.MyTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_PI_Base As CustomControlsLib.MyTextBox
    Friend WithEvents txt_PI_Value As CustomControlsLib.MyTextBox
    Friend WithEvents txt_PI_Energy As CustomControlsLib.MyTextBox
    Friend WithEvents txt_snote As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_PI_Energy As CustomControlsLib.MyButton
    Friend WithEvents dg_IsoParam As System.Windows.Forms.DataGridView
    Friend WithEvents btn_PI_Value As CustomControlsLib.MyButton
    Friend WithEvents RawName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Misc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cs137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cs134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents K40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThSer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ref1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ref2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ref3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_PI_Weight As CustomControlsLib.MyTextBox
    Friend WithEvents lbl_PI_Weight As System.Windows.Forms.Label
    Friend WithEvents lbl_PI_g As System.Windows.Forms.Label
    Friend WithEvents btn_dg_OK As CustomControlsLib.MyButton
    Friend WithEvents btn_Spectrum As CustomControlsLib.MyButton
End Class
