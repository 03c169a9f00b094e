Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The debugger treats this constructor as non-user code, so it is stepped over when Just My
    ''' Code is on. Every WithEvents field below starts as Nothing, so code added here that reads or
    ''' sets a control must come after InitializeComponent.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form release its window handle and child controls even if
        ' disposing the component container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and other managed
            ' objects must not be touched. AndAlso also skips the call when no container was ever
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call must run last and exactly once, whichever branch was taken above.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when the user confirms. On any other result,
    ''' SelectedPath should not be copied into elronix_path_textbox.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents domyslny_styl_tekstu As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents creditlabel As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label

    ''' <summary>
    ''' These arrays are Nothing until assigned. Reading Length or indexing them before that throws
    ''' NullReferenceException.
    ''' </summary>
    Private ustawienia() As String
    Private elronix_menu_all() As String
    Private elronix_menu_1() As String
    Private elronix_menu_2() As String
    ''' <summary>
    ''' Plain strings also start as Nothing, which is different from an empty string in comparisons
    ''' with String.IsNullOrEmpty excluded.
    ''' </summary>
    Private elronix_path As String
    Private elronix_url As String
    Private message As String

    Private file As String
End Class
