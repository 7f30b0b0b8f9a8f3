' Declares a Windows form's controls and a few shared state fields, and disposes its component
' container when the form is disposed.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports CustomControlsLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_buffer
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach to these controls through Handles clauses; assigning
    ''' a new control to one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents btn_ResComp As CustomControlsLib.MyButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_Y As CustomControlsLib.MyTextBox
    Friend WithEvents txt_X As CustomControlsLib.MyTextBox
    Friend WithEvents btn_Copy_Current As CustomControlsLib.MyButton
    Friend WithEvents txt_ResCompRight As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ResCompLeft As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ResCompCenter As CustomControlsLib.MyTextBox
    Friend WithEvents txt_ResCompSize As CustomControlsLib.MyTextBox
    Friend WithEvents cmb_File As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Save As CustomControlsLib.MyButton
    Friend WithEvents btn_GenSpecSim As CustomControlsLib.MyButton
    Friend WithEvents btn_BackToCurrent As CustomControlsLib.MyButton
    Friend WithEvents btn_AutoAdjXY As CustomControlsLib.MyButton
    Friend WithEvents btn_CalibOntop As CustomControlsLib.MyButton
    Friend WithEvents txt_UserText As TextBox
    Friend WithEvents btn_BGFilter As CustomControlsLib.MyButton
    Friend WithEvents lbl_O As Label
    Friend WithEvents btn_UseEne As CustomControlsLib.MyButton
    Friend WithEvents btn_BGShow As CustomControlsLib.MyButton

    Friend ID As Integer = 12
    Friend N As Integer = 0
    Friend SpeN As cSpectrum
    Friend Ref123 As Boolean = False
    Friend nref As Integer = 1
    Friend SpecSim As Boolean = False
    ''' <summary>
    ''' Busy starts True, so any code that checks it treats the form as busy until something sets it
    ''' to False.
    ''' </summary>
    Friend Busy As Boolean = True
    ''' <summary>
    ''' Holds no button until code assigns one.
    ''' </summary>
    Private btn As MyButton = Nothing

    ''' <summary>
    ''' InitializeComponent has to run first, or the control fields stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
        Try
            ' A False disposing means a finalizer call, so the managed container is left alone
            ' then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
