' Lists projects from the Personen table of a local SQLite file in a grid, filters the list as the
' user types, soft-deletes or adds projects, and closes as a dialog with OK or Cancel. Each
' handler opens its own connection to the same file, runs its statement and closes it again.
' Delete and insert end by calling daten_lesen, so the grid and the project count show the change.
' Rows with sys_updt 2 are treated as deleted and are hidden from the normal list and the search.
' Deleting also negates the row's Projekt number, so the insert handler can reuse that number.
Imports System.Data
Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Data.SQLite


Public Class Form2
    ''' <summary>
    ''' Projektanzahl holds the row count of the last daten_lesen call; the search handler refills
    ''' the grid without changing it.
    ''' </summary>
    Dim Projekt_aktuell, Projektanzahl As Integer

    Private Sub daten_lesen()
        Dim Sql_Connection As New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        Sql_Connection.Open()
        Dim data_greif As New SQLiteDataAdapter
        Dim data_ds As New DataSet("lesen")
        ' Under SQL null logic a NULL sys_updt also fails this filter, so only rows with a
        ' non-null value other than 2 are listed.
        data_greif.SelectCommand = New SQLiteCommand("SELECT Projekt, Name1, Name2, Ort, Strasse from Personen WHERE NOT sys_updt = '2'", Sql_Connection)
        data_greif.Fill(data_ds, "lesen")
        Try
            DataGrid1.DataSource = data_ds.Tables("lesen")
        Catch exc As Exception
            MessageBox.Show("SQL Fehler beim lesen der Datensätze! " & exc.Message)
        End Try
        Sql_Connection.Close()
        ' The label counts the rows loaded here, so 12 listed rows give "12 Projekte".
        Projektanzahl = data_ds.Tables("lesen").Rows.Count
        lbl_projekte.Text = Projektanzahl.ToString & " Projekte"
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        daten_lesen()
        ' Index 1 preselects the second search field; the search handler uses the combo's shown
        ' text as the column name.
        cmb_suche.SelectedIndex = 1

    End Sub

    ''' <summary>
    ''' Runs on every change of the search text and reloads the grid from the database each time.
    ''' </summary>
    Private Sub txt_suche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_suche.TextChanged
        Dim Sql_Connection As New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        Try
            Dim daten_sql As String
            Dim data_greif As New SQLiteDataAdapter
            Dim data_ds As New DataSet("suche")
            Sql_Connection.Open()
            ' The field chosen in the combo box; the column of "Straße" is Strasse.
            Dim suchfeld As String
            If cmb_suche.Text = "Straße" Then
                suchfeld = "Strasse"
            Else
                suchfeld = cmb_suche.Text
            End If
            If txt_suche.Text <> "" Then
                ' A column name cannot be a parameter, so it is bracket-quoted with any ] doubled,
                ' while the typed text goes through @suche.
                daten_sql = "SELECT Projekt, Name1, Name2, Ort, Strasse from Personen WHERE [" & suchfeld.Replace("]", "]]") & "] LIKE @suche AND NOT sys_updt = '2'"
            Else
                ' Deleted rows stay out of the list, as in daten_lesen.
                daten_sql = "SELECT Projekt, Name1, Name2, Ort, Strasse from Personen WHERE NOT sys_updt = '2'"
            End If
            data_greif.SelectCommand = New SQLiteCommand(daten_sql, Sql_Connection)
            If txt_suche.Text <> "" Then
                ' The % on both sides makes a substring match: "berg" finds "Heidelberg" and
                ' "Bergstraße", since SQLite LIKE ignores case for ASCII letters.
                data_greif.SelectCommand.Parameters.AddWithValue("@suche", "%" & txt_suche.Text & "%")
            End If
            data_greif.Fill(data_ds, "suche")
            DataGrid1.DataSource = data_ds.Tables("suche")
            Sql_Connection.Close()
        Catch exc As Exception
            MessageBox.Show("Fehler bei der Suche in der Tabelle! " & exc.Message)
        Finally
            ' Finally also closes the connection when Open or Fill throws; closing an already
            ' closed connection has no effect.
            Sql_Connection.Close()
        End Try
    End Sub

    Private Sub Form2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Runs on every repaint, so the form is maximized again whenever it is redrawn.
        WindowState = FormWindowState.Maximized

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        'Projekt löschen
        Dim daten_sql As String
        ' The row stays but is marked 2 and its number is negated, so project 5 becomes -5 and the
        ' number 5 is free for PictureBox2_Click.
        daten_sql = "UPDATE Personen SET sys_updt = 2, Projekt = -@projekt WHERE Projekt = @projekt"
        ' Column 0 holds Projekt because every query that fills the grid selects Projekt first.
        ' An empty list has no current row and nothing to delete.
        If DataGrid1.CurrentRowIndex < 0 Then Exit Sub
        Dim projekt_wert As Object = DataGrid1.Item(DataGrid1.CurrentRowIndex, 0)
        Dim Sql_Connection As New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        Sql_Connection.Open()
        Dim data_greif As New SQLiteDataAdapter
        Dim data_ds As New DataSet("sql_execute")
        data_greif.SelectCommand = New SQLiteCommand(daten_sql, Sql_Connection)
        data_greif.SelectCommand.Parameters.AddWithValue("@projekt", projekt_wert)
        Try
            ' The connection is already open here; answering No skips the update, but the grid is
            ' still reloaded below.
            If MessageBox.Show("Sind sie sicher, dass sie das ausgewählte Projekt löschen wollen?", "Projekt löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                ' Fill executes the UPDATE, and no rows come back into data_ds.
                data_greif.Fill(data_ds, "sql_execute")
            End If
        Catch exc As Exception
            MessageBox.Show("Fehler beim löschen des aktuellen Projektes! " & exc.Message)
        End Try
        Sql_Connection.Close()
        daten_lesen()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        'neues Projekt anlegen
        Dim daten_sql As String
        Dim Sql_Connection As New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        Sql_Connection.Open()
        Dim data_greif As New SQLiteDataAdapter
        Dim data_ds As New DataSet("data_neu")
        Dim Projekt_leer As Integer = 0
        Dim Projekt_suchnummer As Integer = 1
        Dim sqliteDBCmd As New SQLiteCommand
        'SQLLite braucht diese Command-Methode, SQLserver scheint das nicht zu brauchen
        sqliteDBCmd.Connection = Sql_Connection
        ' Probes 1, 2, 3 and so on until a number has no row, which gives the smallest free
        ' positive Projekt: with 1, 2 and 4 in use, it checks 1 and 2 and then stops at 3.
        Do
            sqliteDBCmd.CommandText = "Select Projekt from Personen where Projekt = " & Projekt_suchnummer.ToString
            Dim sqliteReader As SQLiteDataReader = sqliteDBCmd.ExecuteReader()
            ' A missing row and a NULL Projekt both mark the number as free.
            If Not sqliteReader.Read() OrElse IsDBNull(sqliteReader("Projekt")) Then
                Projekt_leer = Projekt_suchnummer
            End If
            sqliteReader.Close()
            Projekt_suchnummer += 1

        Loop Until Projekt_leer > 0


        ' Only Projekt and sys_updt are set; sys_updt 3 passes the daten_lesen filter, so the
        ' empty new project appears in the reloaded list.
        daten_sql = "Insert into Personen (Projekt, sys_updt) values (" & Projekt_leer.ToString & ", 3)"
        data_greif.SelectCommand = New SQLiteCommand(daten_sql, Sql_Connection)
        data_greif.Fill(data_ds, "data_neu")
        Sql_Connection.Close()
        daten_lesen()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Testroutine
        Dim Sql_Connection As New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        Sql_Connection.Open()
        Dim data_greif As New SQLiteDataAdapter
        Dim data_ds As New DataSet("lesen")
        ' Shows every column and every row, deleted ones included, and leaves lbl_projekte
        ' unchanged.
        data_greif.SelectCommand = New SQLiteCommand("SELECT * from Personen", Sql_Connection)
        data_greif.Fill(data_ds, "lesen")
        Try
            DataGrid1.DataSource = data_ds.Tables("lesen")
        Catch exc As Exception
            MessageBox.Show("SQL Fehler beim lesen der Datensätze! " & exc.Message)
        End Try
        Sql_Connection.Close()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Calls Form1.daten_speichern only when Form1.Projekt is above 0; the dialog then returns
        ' OK to its caller.
        If Form1.Projekt > 0 Then
            'alle vorherigen Änderungen speichern
            Form1.daten_speichern()
        End If

        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

  
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        'Abbrechen
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()


    End Sub
End Class
