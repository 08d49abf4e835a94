' Sets up the main window, runs the application on it and frees its designer components on
' disposal, and holds a 5-by-10 table of heating cost constants for a formula.
Imports System.Drawing.Drawing2D
Imports System.Math


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Gibt die Heizkostenkonstanten für die Formel an
    Private heiz_const(,) As Double = New Double(4, 9) { _
        {16.3, 20.27, 24.21, 31.95, 46.95, 75.0, 147.6, 217.8, 285.6, 414}, _
        {11.5, 14.3, 17.06, 22.5, 33.0, 52.5, 103.0, 151.5, 198.0, 285.0}, _
        {9.9, 12.3, 14.68, 19.35, 28.35, 45.0, 88.4, 130.2, 170.4, 246.0}, _
        {6.7, 8.32, 9.92, 13.05, 19.05, 30.0, 58.8, 86.4, 112.8, 162.0}, _
        {4.5, 5.59, 6.66, 8.75, 12.75, 20.0, 39.0, 57.0, 74.0, 105.0} _
        }

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Shared Sub Main()
        ' Blocks in the message loop until the form closes.
        Application.Run(Form1)
    End Sub

    'Windows Form-Designer erfordert diese Methode.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on explicit disposal, and may be Nothing when the designer
        ' created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs last so the base form frees its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
