Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer generierter Code "


#End Region

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Dim i As New Form2
        If i.ShowDialog() = DialogResult.OK Then
            ' The project number is taken from the first column of the row selected in Form2. CInt
            ' throws if that cell is not numeric.
            Projekt = CInt(i.DataGrid1.Item(i.DataGrid1.CurrentRowIndex, 0))
            daten_laden()
            ' The personal-data list is reopened only if it was shown at its small size.
            If Me.List_pers.Size = pers_size_small Then
                persoenlich_oeffnen()
            End If
        Else

        End If
    End Sub

    Private Sub btn_ventilation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim i As New Form3
        If i.ShowDialog() = DialogResult.OK Then
            ' Setting Txt_vent.Text also raises Txt_abgas_TextChanged when the text changes, so
            ' generation and scoring are recalculated twice.
            Me.Txt_vent.Text = i.lbl_ventilationsverlust.Text
            Heizlast()
            Berechnung_Erzeuger(-1)
            Auswertung_Punkte()
        Else

        End If

    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        Heizlast()
        Berechnung_Erzeuger(-1)
        Berechnung_Uebergabe(-1)
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    ''' <summary>
    ''' One handler serves all three loss fields, because each of them feeds the generation
    ''' calculation.
    ''' </summary>
    Private Sub Txt_abgas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_vent.TextChanged, Txt_abgas.TextChanged, Txt_oberfl.TextChanged
        Berechnung_Erzeuger(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub Txt_eigenePkt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_eigenePkt.TextChanged
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub txt_pumpe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub Check_verdeckt_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_verdeckt.CheckStateChanged
        Berechnung_Uebergabe(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub Cmb_daemmung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    Public Sub DrawPolygonPoint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Der Pen, der das Polygon zeichnen soll.
        Dim blackPen As New Pen(Color.Black, 3)
        ' Einige Punkte, die das Polygon bilden.
        Dim point1 As New Point(50, 50)
        Dim point2 As New Point(100, 25)
        Dim point3 As New Point(200, 5)
        Dim point4 As New Point(250, 50)
        Dim point5 As New Point(300, 100)
        Dim point6 As New Point(350, 200)
        Dim point7 As New Point(250, 250)
        ' Erzeugt ein Punkt - Array, als Parameter für die
        ' DrawPolygon Methode.
        Dim curvePoints() As Point = _
            New Point() {point1, point2, point3, point4, point5, _
            point6, point7}
        ' Zeichnen des Polygons.
        e.Graphics.DrawPolygon(blackPen, curvePoints)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim DB As New SQLite.SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        DB.Open()
        Dim sqlString As String
        Dim OleDbAdapter1 As New SQLite.SQLiteDataAdapter
        Dim DataSet1 As New DataSet("data_neu")
        Dim i As Integer = 0
        Dim Projekt_neu As Integer = 1

        Dim cmdGetItems As New SQLite.SQLiteCommand

        cmdGetItems.Connection = DB

        ' Probes upward from 1 until a number has no row in Personen, so the new project takes the
        ' lowest free positive number. Numbers freed by deletion are negated, so they become free
        ' again.
        Do
            cmdGetItems.CommandText = "Select Projekt from Personen where Projekt = @Projekt"
            ' The command object is reused on each pass, so the old @Projekt value must be cleared
            ' before adding the new one.
            cmdGetItems.Parameters.Clear()
            cmdGetItems.Parameters.AddWithValue("@Projekt", Projekt_neu)
            Dim reader = cmdGetItems.ExecuteReader()

            ' i stays 0 until a free number is found, and that is what ends the loop. Projekt_neu
            ' is incremented after the assignment, so i keeps the free value.
            If Not reader.Read() OrElse IsDBNull(reader.Item("Projekt")) Then
                i = Projekt_neu
            End If
            ' The reader must be closed before the next ExecuteReader on the same connection.
            reader.Close()
            Projekt_neu = Projekt_neu + 1
        Loop Until i > 0

        sqlString = "Insert into Personen (Projekt, sys_updt) values (@Projekt, 3)"

        OleDbAdapter1.SelectCommand = New SQLite.SQLiteCommand(sqlString, DB)
        OleDbAdapter1.SelectCommand.Parameters.AddWithValue("@Projekt", i)
        ' Fill is used only to run the INSERT. The data set stays empty.
        OleDbAdapter1.Fill(DataSet1, "data_neu")

        DB.Close()
        daten_laden()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

        ' The row is not removed. Its number is negated and sys_updt is set to 2, so lookups by a
        ' positive project number no longer match it.
        Dim test As String = "UPDATE Personen SET sys_updt = 2, Projekt = -@Projekt WHERE Projekt = @Projekt"
        Dim DB As New SQLite.SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        DB.Open()
        Dim OleDbAdapter1 As New SQLite.SQLiteDataAdapter
        Dim DataSet1 As New DataSet("sql_execute")
        OleDbAdapter1.SelectCommand = New SQLite.SQLiteCommand(test, DB)
        OleDbAdapter1.SelectCommand.Parameters.AddWithValue("@Projekt", Projekt)
        Try
            If MessageBox.Show("Sind sie sicher, dass sie das ausgewählte Projekt löschen wollen?", "Projekt löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                ' The UPDATE runs only after the user confirms with Yes.
                OleDbAdapter1.Fill(DataSet1, "sql_execute")
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim löschen des aktuellen Projektes! " & ex.Message)
        End Try
        DB.Close()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        If TabControl1.SelectedIndex = 1 Then
            Heizlast()
            Berechnung_Erzeuger(-1)
            Auswertung_Punkte()
        End If
        If TabControl1.SelectedIndex = 2 Then
            Heizlast()
            Berechnung_Verteilung(-1)
            Auswertung_Punkte()
        End If
        If TabControl1.SelectedIndex = 2 Then
            Heizlast()
            Berechnung_Uebergabe(-1)
            Auswertung_Punkte()
        End If

    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Up Then

        End If
        If e.KeyCode = Keys.Down Then

        End If
        If e.KeyCode = Keys.Left Then

        End If
        If e.KeyCode = Keys.Right Then

        End If
        If e.KeyCode = Keys.Enter Then

        End If
    End Sub

    Private Sub btn_oberflaeche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As New Form4
        If i.ShowDialog() = DialogResult.OK Then
            Me.Txt_oberfl.Text = i.lbl_oberfl.Text
            Heizlast()
            Berechnung_Erzeuger(-1)
            Auswertung_Punkte()
        Else

        End If
    End Sub

End Class
