' Declares a Windows Forms form holding seventeen numbered text boxes, two labels, a main menu,
' two Boolean flags and a Double. The constructor only calls InitializeComponent. Dispose frees
' the component container, then lets the base form release its own resources.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' WithEvents lets handlers attach to these boxes through Handles clauses, and assigning a new
    ''' box to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents txt_dim6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim15 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim20 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim21 As System.Windows.Forms.TextBox
    Friend WithEvents txt_dim22 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_oberfl As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Private updt_temp As Boolean
    Private updt_flaeche As Boolean
    Private leistung As Double

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the container when disposing is False, as on a finalizer call, or when it
        ' was never created, so a null container is never touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form releases its handle even without a container.
        MyBase.Dispose(disposing)
    End Sub
End Class
