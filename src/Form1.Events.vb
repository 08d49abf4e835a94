' Declares part of Form1, replacing the inherited MouseClick event with its own.
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports System.Math

Partial Public Class Form1
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Handlers attached through a Form1 reference bind here, not to Control.MouseClick.
   ''' </summary>
   Public Shadows Event MouseClick As System.Windows.Forms.MouseEventHandler
End Class
