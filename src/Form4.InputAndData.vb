' Handles input on two tab pages of a form, and loads and saves the room temperature for the
' current project in a local SQLite database. Typing into the temperature boxes or the area boxes
' sets a flag (updt_temp or updt_flaeche) through GotFocus or KeyPress. The TextChanged that
' follows copies the value into neighbouring controls, chosen by position in the tab page's
' control collection, then calls punkte_berechnen and clears the flag. LostFocus also clears the
' flag, so text that code writes into these boxes while the flag is off causes no recalculation.
' Loading sets leistung before the room temperature box, because that box recalculates without
' needing the flag.
Imports System.Data.SQLite


Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub txt_mitteltemp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_raumtemp.TextChanged, txt_temp36.TextChanged, txt_temp24.TextChanged, txt_temp28.TextChanged, txt_temp32.TextChanged, txt_temp16.TextChanged, txt_temp20.TextChanged, txt_temp4.TextChanged, txt_temp8.TextChanged, txt_temp12.TextChanged
        ' txt_raumtemp skips the flag check, so filling it from daten_lesen still recalculates.
        ' The nine temperature boxes act only after a keypress or focus has set updt_temp.
        If updt_temp = True Or CType(sender, TextBox).Name = "txt_raumtemp" Then
            ' An emptied box neither copies nor recalculates.
            If Not CType(sender, TextBox).Text = "" Then
                If CType(sender, TextBox).Name = "txt_temp4" Or CType(sender, TextBox).Name = "txt_temp8" _
                Or CType(sender, TextBox).Name = "txt_temp12" Or CType(sender, TextBox).Name = "txt_temp16" _
                Or CType(sender, TextBox).Name = "txt_temp20" Or CType(sender, TextBox).Name = "txt_temp24" _
                Or CType(sender, TextBox).Name = "txt_temp28" Or CType(sender, TextBox).Name = "txt_temp32" _
                Or CType(sender, TextBox).Name = "txt_temp36" Then
                    ' The sender's position in TabPage2.Controls decides the copy targets, so
                    ' reordering the controls on that page changes which boxes get filled.
                    Dim indx1 As Integer = TabPage2.Controls.IndexOf(CType(sender, TextBox))
                    ' Only every fourth position from 3 to 35 counts. For index 7 the loop writes
                    ' the value into the controls at 4, 5 and 6. A box at any other position still
                    ' recalculates but copies nothing.
                    If indx1 = 3 Or indx1 = 7 Or indx1 = 11 Or indx1 = 15 Or indx1 = 19 Or indx1 = 23 Or indx1 = 27 Or indx1 = 31 Or indx1 = 35 Then
                        For ix As Integer = indx1 - 3 To indx1 - 1
                            TabPage2.Controls.Item(ix).Text = TabPage2.Controls.Item(indx1).Text
                        Next
                    End If
                End If
                ' Runs after the copies, so the calculation sees the neighbouring boxes already
                ' updated.
                punkte_berechnen()
            End If
        End If
        ' Cleared after every change, including room temperature changes. The next KeyPress sets
        ' it again before the TextChanged of that keystroke fires.
        updt_temp = False
    End Sub

    Private Sub txt_temp_mittel_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_temp36.GotFocus, txt_temp24.GotFocus, txt_temp28.GotFocus, txt_temp32.GotFocus, txt_temp16.GotFocus, txt_temp20.GotFocus, txt_temp4.GotFocus, txt_temp8.GotFocus, txt_temp12.GotFocus
        updt_temp = True
    End Sub

    Private Sub txt_temp_mittel_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_temp36.KeyPress, txt_temp24.KeyPress, txt_temp28.KeyPress, txt_temp32.KeyPress, txt_temp16.KeyPress, txt_temp20.KeyPress, txt_temp4.KeyPress, txt_temp8.KeyPress, txt_temp12.KeyPress
        updt_temp = True
    End Sub

    Private Sub txt_temp_mittel_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_temp36.LostFocus, txt_temp24.LostFocus, txt_temp28.LostFocus, txt_temp32.LostFocus, txt_temp16.LostFocus, txt_temp20.LostFocus, txt_temp4.LostFocus, txt_temp8.LostFocus, txt_temp12.LostFocus
        ' Leaving a box switches the flag off, so later text set by code into that box is ignored.
        updt_temp = False
    End Sub
    Private Sub txt_flaechen_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_dim24.TextChanged, txt_dim27.TextChanged, txt_dim3.TextChanged, txt_dim6.TextChanged, txt_dim9.TextChanged, txt_dim12.TextChanged, txt_dim15.TextChanged, txt_dim18.TextChanged, txt_dim21.TextChanged
        ' Unlike the temperature handler, no box here bypasses the flag.
        If updt_flaeche = True Then
            If Not CType(sender, TextBox).Text = "" Then
                If CType(sender, TextBox).Name = "txt_dim3" Or CType(sender, TextBox).Name = "txt_dim6" Or CType(sender, TextBox).Name = "txt_dim9" Or CType(sender, TextBox).Name = "txt_dim12" _
                 Or CType(sender, TextBox).Name = "txt_dim15" Or CType(sender, TextBox).Name = "txt_dim18" Or CType(sender, TextBox).Name = "txt_dim21" Or CType(sender, TextBox).Name = "txt_dim24" _
               Or CType(sender, TextBox).Name = "txt_dim27" Then
                    ' Uses the same position scheme on TabPage1, but in groups of three.
                    Dim indx1 As Integer = TabPage1.Controls.IndexOf(CType(sender, TextBox))
                    ' For positions 2, 5, up to 26: at index 5 the control at 3 is set to "1" and
                    ' the control at 4 gets a copy of the entered value.
                    If indx1 = 2 Or indx1 = 5 Or indx1 = 8 Or indx1 = 11 Or indx1 = 14 Or indx1 = 17 Or indx1 = 20 Or indx1 = 23 Or indx1 = 26 Then
                        TabPage1.Controls.Item(indx1 - 2).Text = "1"
                        TabPage1.Controls.Item(indx1 - 1).Text = TabPage1.Controls.Item(indx1).Text
                    End If
                End If
                ' The copies above are made before this call.
                punkte_berechnen()
            End If
        End If
        updt_flaeche = False
    End Sub

    Private Sub txt_flaechen_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_dim24.GotFocus, txt_dim27.GotFocus, txt_dim3.GotFocus, txt_dim6.GotFocus, txt_dim9.GotFocus, txt_dim12.GotFocus, txt_dim15.GotFocus, txt_dim18.GotFocus, txt_dim21.GotFocus
        updt_flaeche = True
    End Sub

    Private Sub txt_flaechen_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_dim24.KeyPress, txt_dim27.KeyPress, txt_dim3.KeyPress, txt_dim6.KeyPress, txt_dim9.KeyPress, txt_dim12.KeyPress, txt_dim15.KeyPress, txt_dim18.KeyPress, txt_dim21.KeyPress
        updt_flaeche = True
    End Sub

    Private Sub txt_flaechen_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_dim24.LostFocus, txt_dim27.LostFocus, txt_dim3.LostFocus, txt_dim6.LostFocus, txt_dim9.LostFocus, txt_dim12.LostFocus, txt_dim15.LostFocus, txt_dim18.LostFocus, txt_dim21.LostFocus
        updt_flaeche = False
    End Sub

    Private Sub Form4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Runs on every paint, so the form returns to maximized whenever it redraws.
        Me.WindowState = FormWindowState.Maximized
    End Sub


    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        daten_lesen()
    End Sub

    Private Sub daten_lesen()
        ' A relative path, resolved against the process's current working directory.
        Dim cn As SQLiteConnection = New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        cn.Open()
        Dim sql As SQLiteCommand = New SQLiteCommand
        sql.Connection = cn
        sql.CommandText = "SELECT * from Personen where Projekt = @Projekt"
        ' Form1.Projekt selects the row, and only the first matching row is read.
        sql.Parameters.AddWithValue("@Projekt", Form1.Projekt)
        Dim myReader As SQLiteDataReader = sql.ExecuteReader()
        myReader.Read()

        ' leistung is set first, because filling txt_raumtemp below already recalculates.
        If IsDBNull(myReader.Item("Nennwaermeleistung")) OrElse myReader.Item("Nennwaermeleistung").ToString = "" Then
            ' A null or empty rated output becomes 0.
            leistung = 0
        Else
            leistung = CDbl(myReader.Item("Nennwaermeleistung"))
        End If
        If IsDBNull(myReader.Item("Temp_Raum")) = True Then
            ' Empty text makes the TextChanged handler skip the recalculation.
            txt_raumtemp.Text = ""
        Else
            txt_raumtemp.Text = myReader.Item("Temp_Raum").ToString
        End If
        myReader.Close()
        cn.Close()
    End Sub

    Private Sub daten_speichern()
        Try
            ' Like Form3, an empty field leaves the stored value untouched.
            If txt_raumtemp.Text <> "" Then
                Dim conn As SQLiteConnection = New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
                conn.Open()
                Dim da As New SQLiteDataAdapter
                Dim ds As New DataSet("update")
                ' The UPDATE runs through the adapter's Fill, which executes the command. It
                ' yields no rows, so nothing is loaded into the DataSet.
                da.SelectCommand = New SQLiteCommand("UPDATE Personen SET Temp_Raum= @Temp_Raum WHERE Projekt = @Projekt", conn)
                ' The text is stored as entered, without conversion to a number.
                da.SelectCommand.Parameters.AddWithValue("@Temp_Raum", txt_raumtemp.Text)
                da.SelectCommand.Parameters.AddWithValue("@Projekt", Form1.Projekt)
                da.Fill(ds, "update")
                conn.Close()
            End If
        Catch ex As Exception
            ' Errors are shown in a message box and not rethrown, so the caller cannot tell that
            ' the save failed.
            MessageBox.Show("SQL Fehler beim Schreiben in die Datenbank! " + ex.Message)
        End Try
    End Sub
End Class
