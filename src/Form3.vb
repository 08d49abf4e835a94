' Edits and stores the ventilation figures of the current project, and computes a ventilation loss
' percentage from them. On load, daten_lesen fills the text boxes and the heat-output label from
' the Personen row whose Projekt equals Form1.Projekt. After that, Berechnung_ventilation
' recomputes the result whenever one of the five text boxes changes. MenuItem2 calls
' daten_speichern, which writes the non-empty fields and marks the row as changed, and then closes
' the form with OK. MenuItem1 closes it with Cancel and writes nothing.
Imports System.Data.SQLite

Public Class Form3
    ''' <summary>
    ''' Last result of Berechnung_ventilation, rounded to two places and raised to 0 when negative;
    ''' the same value is shown in lbl_ventilationsverlust.
    ''' </summary>
    Dim pkt_ventilation As Double

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Database errors are caught and shown inside daten_speichern, so the form still closes
        ' with OK after a failed save.
        daten_speichern()
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Form3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Runs on every repaint, so the form is put back to maximized whenever it is drawn.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub daten_lesen()
        Dim cn As SQLiteConnection = New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        cn.Open()
        Dim sql As SQLiteCommand = New SQLiteCommand
        sql.Connection = cn
        sql.CommandText = "SELECT * from Personen where Projekt = @Projekt"
        sql.Parameters.AddWithValue("@Projekt", Form1.Projekt)
        Dim myReader As SQLiteDataReader = sql.ExecuteReader()
        ' Only the first row matching the project is read; NULL columns become empty boxes.
        myReader.Read()

        If IsDBNull(myReader.Item("Vent_geschw")) = True Then
            txt_geschw.Text = ""
        Else
            txt_geschw.Text = myReader.Item("Vent_geschw").ToString
        End If
        If IsDBNull(myReader.Item("Vent_Resttemp")) = True Then
            txt_resttemp.Text = ""
        Else
            txt_resttemp.Text = myReader.Item("Vent_Resttemp").ToString
        End If
        ' The nominal heat output goes into a label, not a text box, so this form cannot edit it,
        ' yet daten_speichern still writes it back.
        If IsDBNull(myReader.Item("Nennwaermeleistung")) = True Then
            lbl_leistung.Text = ""
        Else
            lbl_leistung.Text = myReader.Item("Nennwaermeleistung").ToString
        End If

        If IsDBNull(myReader.Item("Vent_durchmesser")) = True Then
            txt_durchmesser.Text = ""
        Else
            txt_durchmesser.Text = myReader.Item("Vent_durchmesser").ToString
        End If

        If IsDBNull(myReader.Item("Temp_Raum")) = True Then
            txt_raumtemp.Text = ""
        Else
            txt_raumtemp.Text = myReader.Item("Temp_Raum").ToString
        End If

        If IsDBNull(myReader.Item("Temp_Aussen")) = True Then
            txt_aussentemp.Text = ""
        Else
            txt_aussentemp.Text = myReader.Item("Temp_Aussen").ToString
        End If
        myReader.Close()
        cn.Close()
        ' Filling the text boxes above already raises TextChanged, but the calculation waits until
        ' all six are numbers. This call covers a label-only difference.
        Berechnung_ventilation()
    End Sub
    Private Sub daten_speichern()
        Try
            ' Only rows 0 and 1 are used: row 0 holds the sys_updt value and row 1 the timestamp.
            ' The parameter step checks row 0 to decide whether to bind both.
            Dim t_userdata(50, 1) As String 'Hier werden übergangsweise die Userdaten gespeichert
            Dim sqlupdate As String
            Dim spalte_gesetzt As Boolean = False
            Dim changes As Boolean = False

            Dim cn As New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
            cn.Open()
            Dim cmdsql As New SQLiteCommand
            cmdsql.Connection = cn
            cmdsql.CommandText = "SELECT * from Personen where Projekt = @Projekt"
            cmdsql.Parameters.AddWithValue("@Projekt", Form1.Projekt)
            ' This reader supplies the stored values for the change check. It is closed before a
            ' second connection performs the write.
            Dim myReader As SQLiteDataReader = cmdsql.ExecuteReader
            myReader.Read()
            Dim tcount As Integer = 0

            ' Only non-empty fields are placed in the SET list, so an emptied box leaves the
            ' stored value untouched. spalte_gesetzt inserts a comma before every column after the
            ' first.
            sqlupdate = "UPDATE Personen SET "
            If txt_geschw.Text <> "" Then
                sqlupdate = sqlupdate + " Vent_geschw= @Vent_geschw"
                spalte_gesetzt = True
            End If

            ' The change check runs whether or not the box is empty, so a cleared box still counts
            ' as a change even though its column is left out of the SET list.
            If Not (myReader.Item("Vent_geschw") = txt_geschw.Text) Then
                changes = True
            End If

            If txt_resttemp.Text <> "" Then
                If spalte_gesetzt Then
                    sqlupdate = sqlupdate + ","
                End If
                sqlupdate = sqlupdate + " Vent_Resttemp= @Vent_Resttemp"
                spalte_gesetzt = True
            End If

            If Not (myReader.Item("Vent_Resttemp") = txt_resttemp.Text) Then
                changes = True
            End If

            If lbl_leistung.Text <> "" Then
                If spalte_gesetzt Then
                    sqlupdate = sqlupdate + ","
                End If
                sqlupdate = sqlupdate + " Nennwaermeleistung= @Nennwaermeleistung"
                spalte_gesetzt = True
            End If

            If Not (myReader.Item("Nennwaermeleistung") = lbl_leistung.Text) Then
                changes = True
            End If

            If txt_durchmesser.Text <> "" Then
                If spalte_gesetzt Then
                    sqlupdate = sqlupdate + ","
                End If
                sqlupdate = sqlupdate + " Vent_durchmesser= @Vent_durchmesser"
                spalte_gesetzt = True
            End If

            If Not (myReader.Item("Vent_durchmesser") = txt_durchmesser.Text) Then
                changes = True
            End If

            If txt_raumtemp.Text <> "" Then
                If spalte_gesetzt Then
                    sqlupdate = sqlupdate + ","
                End If
                sqlupdate = sqlupdate + " Temp_Raum= @Temp_Raum"
                spalte_gesetzt = True
            End If

            If Not (myReader.Item("Temp_Raum") = txt_raumtemp.Text) Then
                changes = True
            End If

            If txt_aussentemp.Text <> "" Then
                If spalte_gesetzt Then
                    sqlupdate = sqlupdate + ","
                End If
                sqlupdate = sqlupdate + " Temp_Aussen= @Temp_Aussen"
                spalte_gesetzt = True
            End If

            If Not (myReader.Item("Temp_Aussen") = txt_aussentemp.Text) Then
                changes = True
            End If

            ' When anything differs, sys_updt is set to 1 and sys_date to DateString followed
            ' directly by TimeString. If the stored sys_updt is already 3, the fields are written
            ' but these two columns stay as they are.
            If changes And Not (myReader.Item("sys_updt") = "3") Then
                t_userdata(tcount, 0) = "sys_updt"
                t_userdata(tcount, 1) = "1"
                tcount = tcount + 1
                t_userdata(tcount, 0) = "sys_date"
                t_userdata(tcount, 1) = DateString + TimeString
                If spalte_gesetzt Then
                    sqlupdate = sqlupdate + ","
                End If
                sqlupdate = sqlupdate + " sys_updt= @sys_updt, sys_date= @sys_date"
                spalte_gesetzt = True
            End If

            myReader.Close()
            cn.Close()
            ' With every field empty and nothing changed there is nothing to write.
            If Not spalte_gesetzt Then Exit Sub

            ' Example: with only txt_geschw and txt_raumtemp filled and nothing changed, the
            ' statement ends as SET Vent_geschw= @Vent_geschw, Temp_Raum= @Temp_Raum WHERE Projekt
            ' = @Projekt.
            sqlupdate += " WHERE Projekt = "
            sqlupdate += "@Projekt"

            Dim conn As SQLiteConnection = New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
            conn.Open()

            Dim da As New SQLiteDataAdapter
            Dim ds As New DataSet("update")

            da.SelectCommand = New SQLiteCommand(sqlupdate, conn)
            ' Parameters are added under exactly the same conditions that built the SET list, so
            ' every placeholder gets a value; a new column has to be added in both places.
            If txt_geschw.Text <> "" Then
                da.SelectCommand.Parameters.AddWithValue("@Vent_geschw", txt_geschw.Text)
            End If
            If txt_resttemp.Text <> "" Then
                da.SelectCommand.Parameters.AddWithValue("@Vent_Resttemp", txt_resttemp.Text)
            End If
            If lbl_leistung.Text <> "" Then
                da.SelectCommand.Parameters.AddWithValue("@Nennwaermeleistung", lbl_leistung.Text)
            End If
            If txt_durchmesser.Text <> "" Then
                da.SelectCommand.Parameters.AddWithValue("@Vent_durchmesser", txt_durchmesser.Text)
            End If
            If txt_raumtemp.Text <> "" Then
                da.SelectCommand.Parameters.AddWithValue("@Temp_Raum", txt_raumtemp.Text)
            End If
            If txt_aussentemp.Text <> "" Then
                da.SelectCommand.Parameters.AddWithValue("@Temp_Aussen", txt_aussentemp.Text)
            End If
            If t_userdata(0, 0) = "sys_updt" Then
                da.SelectCommand.Parameters.AddWithValue("@sys_updt", t_userdata(0, 1))
                da.SelectCommand.Parameters.AddWithValue("@sys_date", t_userdata(1, 1))
            End If
            da.SelectCommand.Parameters.AddWithValue("@Projekt", Form1.Projekt)
            ' Fill runs the UPDATE text held in the adapter's select command. The DataSet is only
            ' the target of that call.
            da.Fill(ds, "update")
            conn.Close()

        Catch ex As Exception
            ' The error is only shown and not rethrown, so callers cannot tell whether the save
            ' succeeded.
            MessageBox.Show("SQL Fehler beim Schreiben in die Datenbank! " + ex.Message)
        End Try
    End Sub
    Private Sub Berechnung_ventilation()
        ' All six values must be numbers in the device culture. Until then the result label and
        ' warning keep their previous state.
        If IsNumeric(txt_geschw.Text) Then
            If IsNumeric(txt_resttemp.Text) Then
                If IsNumeric(lbl_leistung.Text) Then
                    If IsNumeric(txt_durchmesser.Text) Then
                        If IsNumeric(txt_raumtemp.Text) Then
                            If IsNumeric(txt_aussentemp.Text) Then
                                Dim Geschwindigkeit As Double = CType(txt_geschw.Text, Double)
                                Dim Restt30s As Double = CType(txt_resttemp.Text, Double)
                                ' The label value is multiplied by 1000, and the loss below is
                                ' divided by this scaled output.
                                Dim Kesselleistung As Double = 1000 * CType(lbl_leistung.Text, Double)
                                Dim Durchmesser As Double = CType(txt_durchmesser.Text, Double)
                                Dim Raumtemp As Double = CType(txt_raumtemp.Text, Double)
                                Dim Aussentemp As Double = CType(txt_aussentemp.Text, Double)

                                ' Example: diameter 0.1, speed 1, residual temperature 120, room
                                ' 20, label 20 and outside 15. The cross-section is 0.007854, the
                                ' loss is 0.007854*1*1.2*0.279*100 = 0.26295, and after
                                ' /20000*3600 it becomes 0.04733. The factor (273+15)/288 is 1, so
                                ' the result is 4.7331, rounded to 4.73, with no warning.
                                Dim Querschnitt As Double = Math.PI / 4 * Durchmesser ^ 2
                                Dim Ventilationsverlust As Double = Querschnitt * Geschwindigkeit * 1.2 * 0.279 * (Restt30s - Raumtemp)
                                Ventilationsverlust = Ventilationsverlust / Kesselleistung * 3600

                                Dim thermischFaktor As Double = (273 + Aussentemp) / 288

                                pkt_ventilation = Ventilationsverlust * thermischFaktor * 100
                                pkt_ventilation = Math.Round(pkt_ventilation, 2)

                                ' Results above 70 or below 0 show lbl_falsch. A negative result
                                ' is then displayed as 0, while one above 70 is displayed
                                ' unchanged.
                                If pkt_ventilation > 70 Or pkt_ventilation < 0 Then
                                    lbl_falsch.Visible = True
                                    If pkt_ventilation < 0 Then
                                        pkt_ventilation = 0
                                    End If
                                Else
                                    lbl_falsch.Visible = False
                                End If
                                lbl_ventilationsverlust.Text = pkt_ventilation.ToString
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' One handler serves the five text boxes. lbl_leistung is not among them because it only
    ''' changes in daten_lesen.
    ''' </summary>
    Private Sub txt_geschw_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_geschw.TextChanged, txt_resttemp.TextChanged, txt_durchmesser.TextChanged, txt_raumtemp.TextChanged, txt_aussentemp.TextChanged
        Berechnung_ventilation()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loading the stored values also triggers the first calculation, through TextChanged and
        ' the explicit call at the end of daten_lesen.
        daten_lesen()
    End Sub
End Class
