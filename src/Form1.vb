' Declares part of the main window: a tab control with two tab pages, 39 check boxes, a file-name
' constant and the program's entry point. Each control is declared WithEvents, so methods in this
' class can bind to its events with Handles clauses. Main hands the form to Application.Run, which
' drives the user interface until the form closes.
Option Strict On
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tabModel As System.Windows.Forms.TabControl
    Friend WithEvents tbpgTreephase As System.Windows.Forms.TabPage
    Friend WithEvents tbpgsinglephase As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The check boxes are listed out of numeric order. This has no effect, because the fields are
    ''' reached by name and not by position.
    ''' </summary>
    Friend WithEvents chkOvs126 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs053 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs036 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs019 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs052 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs051 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs050 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs049 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs048 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs047 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs046 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs045 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs044 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs043 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs042 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs041 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs040 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs039 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs038 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs037 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs035 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs034 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs033 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs032 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs031 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs030 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs029 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs028 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs027 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs026 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs025 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs024 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs023 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs022 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs021 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs020 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs018 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs017 As System.Windows.Forms.CheckBox
    Friend WithEvents chkOvs016 As System.Windows.Forms.CheckBox

#Region " Variables "

    ''' <summary>
    ''' The name has no directory. Any file call given it resolves against the process's current
    ''' working directory, which need not be the folder of the executable.
    ''' </summary>
    Private Const ConstFileName As String = "PROFILE.DAT"       'Desired file name

#End Region

#Region "Resources"                      'LOCAL VARIABLES FOR RESOURCES

#End Region

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for the clipboard, drag and drop and the
    ''' common dialogs. Without this attribute those features can fail at run time.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' My.Forms creates the default Form1 instance on first access. Run blocks here, processing
        ' messages, and returns only after that form closes, which ends the program.
        Application.Run(My.Forms.Form1)
    End Sub

#End Region

End Class
