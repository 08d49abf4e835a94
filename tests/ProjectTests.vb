Imports SmartDeviceProject1

''' <summary>
''' The project jobs on a fresh database: Form2's list and search, new, delete, open and save, each
''' started from the main window's menu or Form2's buttons as a user starts it.
''' </summary>
Public Class ProjectTests
    ''' <summary>
    ''' Seeds projects 1, 2 and 4, all not deleted (sys_updt '0'), so 3 is the lowest free number.
    ''' Tests extend the VALUES list by appending ", (...)" rows to this string.
    ''' </summary>
    Private Const Three As String = "INSERT INTO Personen (Projekt, sys_updt, Name1, Name2, Ort) VALUES (1, '0', 'Anna', 'Alt', 'Berlin'), (2, '0', 'Bernd', 'Bach', 'Hamburg'), (4, '0', 'Dora', 'Dach', 'Bonn')"

    ''' <summary>
    ''' Returns Name1 of every row in the grid's DataTable, in grid order, so a test can compare
    ''' what the list shows with an array. The assignment assumes the grid is bound to a DataTable.
    ''' </summary>
    Private Shared Function Names(ByVal list As Form2) As String()
        Dim t As DataTable = list.DataGrid1.DataSource
        Return t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Name1"))).ToArray()
    End Function

    <Fact>
    Public Sub ListShowsTheProjectsThatAreNotDeletedWithTheirCount()
        Ui.Run(Sub()
                   ' Adds a fourth row with a negative project number and sys_updt '2'. The list
                   ' must leave it out, and the count label must not include it.
                   Ui.Exec(Three & ", (-3, '2', 'Carl', 'Chor', 'Celle')")
                   Dim shown() As String = Nothing, count As String = ""
                   ' The callback copies what it reads into outer locals. The assertions then run
                   ' after InList has returned.
                   Ui.InList(Ui.Main(), Sub(l)
                                         shown = Names(l)
                                         count = l.lbl_projekte.Text
                                         l.MenuItem1.PerformClick()
                                     End Sub)
                   Assert.Equal({"Anna", "Bernd", "Dora"}, shown)
                   Assert.Equal("3 Projekte", count)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchFiltersByTheChosenFieldAndAnEmptyTextListsAll()
        Ui.Run(Sub()
                   ' The deleted row's Name2 'Lach' and Ort 'Hamburg' would match both searches
                   ' below. Neither result may contain Carl, so the search also hides deleted
                   ' rows.
                   Ui.Exec(Three & ", (-3, '2', 'Carl', 'Lach', 'Hamburg')")
                   Ui.Exec("UPDATE Personen SET Strasse = 'Hauptstr. 1' WHERE Projekt = 4")
                   Dim byOrt() As String = Nothing, byName2() As String = Nothing, byStreet() As String = Nothing, all() As String = Nothing
                   Dim d = Ui.InList(Ui.Main(), Sub(l)
                                                 ' Index 3 searches Ort: "Ham" matches only Hamburg,
                                                 ' giving Bernd. Index 2 searches Name2: "ach"
                                                 ' matches Bach and Dach but not Alt. That shows the
                                                 ' match is not limited to the start of the field.
                                                 l.cmb_suche.SelectedIndex = 3
                                                 l.txt_suche.Text = "Ham"
                                                 byOrt = Names(l)
                                                 l.cmb_suche.SelectedIndex = 2
                                                 l.txt_suche.Text = "ach"
                                                 byName2 = Names(l)
                                                 ' The field is chosen here by its text rather than
                                                 ' by index. Only Dora has a street, set by the
                                                 ' UPDATE above.
                                                 l.cmb_suche.Text = "Straße"
                                                 l.txt_suche.Text = "Haupt"
                                                 byStreet = Names(l)
                                                 ' Clearing the text brings back every project that
                                                 ' is not deleted, in project order.
                                                 l.txt_suche.Text = ""
                                                 all = Names(l)
                                                 l.MenuItem1.PerformClick()
                                             End Sub)
                   ' No message box may appear during any of the searches.
                   Assert.Empty(d.Messages)
                   Assert.Equal({"Bernd"}, byOrt)
                   Assert.Equal({"Bernd", "Dora"}, byName2)
                   Assert.Equal({"Dora"}, byStreet)
                   Assert.Equal({"Anna", "Bernd", "Dora"}, all)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewFromTheListTakesTheLowestFreeNumber()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   Dim count As String = ""
                   Ui.InList(Ui.Main(), Sub(l)
                                         ' With projects 1, 2 and 4 present, the new project gets
                                         ' number 3, and the count label rises to 4.
                                         Ui.Click(l.PictureBox2)
                                         count = l.lbl_projekte.Text
                                         l.MenuItem1.PerformClick()
                                     End Sub)
                   ' A newly created row carries sys_updt '3' in the database.
                   Assert.Equal("3", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = 3"))
                   Assert.Equal("4 Projekte", count)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewFromTheMenuCreatesAndOpensTheProject()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   Dim f = Ui.Main()
                   ' A value typed before New must be cleared once the new project is opened.
                   f.Txt_pers_vorname.Text = "alt"
                   Using d As New Dialogs()
                       f.MenuItem3.PerformClick()
                       ' Lets queued window messages run before the check that no dialog was
                       ' shown.
                       Application.DoEvents()
                       Assert.Empty(d.Messages)
                   End Using
                   Assert.Equal(3, f.Projekt)
                   Assert.Equal("3", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = 3"))
                   Assert.Equal("", f.Txt_pers_vorname.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteFromTheListAfterYesFreesTheNumberAndAfterNoKeepsIt()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   Dim afterNo() As String = Nothing, afterYes() As String = Nothing
                   Ui.InList(Ui.Main(), Sub(l)
                                         ' Row 1 is Bernd, project 2. The answers passed to InList
                                         ' ({No, Yes}) are consumed in order: the first delete is
                                         ' refused, the second confirmed.
                                         l.DataGrid1.CurrentRowIndex = 1
                                         Ui.Click(l.PictureBox1)
                                         afterNo = Names(l)
                                         l.DataGrid1.CurrentRowIndex = 1
                                         Ui.Click(l.PictureBox1)
                                         afterYes = Names(l)
                                         ' Creating a project after the delete must reuse the
                                         ' freed number 2.
                                         Ui.Click(l.PictureBox2)
                                         l.MenuItem1.PerformClick()
                                     End Sub, {DialogResult.No, DialogResult.Yes})
                   Assert.Equal({"Anna", "Bernd", "Dora"}, afterNo)
                   Assert.Equal({"Anna", "Dora"}, afterYes)
                   ' The deleted row survives under the negated number -2 with sys_updt '2'. The
                   ' new project 2 is a separate row with sys_updt '3'.
                   Assert.Equal("2", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = -2"))
                   Assert.Equal("3", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = 2"))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteFromTheMenuAfterYesOnlyDeletesTheOpenProject()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   Dim f = Ui.Main()
                   ' Sets the open project directly instead of opening it through the list.
                   f.Projekt = 4
                   Using d As New Dialogs()
                       ' Queues the two confirmation answers, No then Yes, for the two deletes
                       ' below.
                       d.Message(DialogResult.No).Message(DialogResult.Yes)
                       f.MenuItem4.PerformClick()
                       ' The refused delete leaves all three positive project numbers.
                       Assert.Equal(3L, Ui.Exec("SELECT COUNT(*) FROM Personen WHERE Projekt > 0"))
                       f.MenuItem4.PerformClick()
                       ' Both queued answers were used, so each delete asked exactly once.
                       Assert.Equal(0, d.Pending)
                   End Using
                   ' Only project 4 is negated; projects 1 and 2 keep their positive numbers.
                   Assert.Equal("2", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = -4"))
                   Assert.Equal(2L, Ui.Exec("SELECT COUNT(*) FROM Personen WHERE Projekt > 0"))
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenProjectAndScoresIt()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   ' Fills project 2 with a heated area, a construction period, boiler output,
                   ' flue loss, the control code '312' and a condensing value. Opening must turn
                   ' these back into controls and points.
                   Ui.Exec("UPDATE Personen SET Beheizte_flaeche = '110', Baualtersklasse = 'bis 1977', Nennwaermeleistung = '27', Abgasverlust = '6', Regelung_Waermeerzeuger = '312', Brennwertnutzung = '1' WHERE Projekt = 2")
                   Dim f = Ui.Main()
                   Ui.InList(f, Sub(l)
                                 l.DataGrid1.CurrentRowIndex = 1
                                 ' Row 1 is project 2. MenuItem2 opens the selected row.
                                 l.MenuItem2.PerformClick()
                             End Sub)
                   Assert.Equal(2, f.Projekt)
                   Assert.Equal("Bernd", f.Txt_pers_vorname.Text)
                   Assert.Equal("Hamburg", f.Txt_pers_ort.Text)
                   Assert.Equal("bis 1977", f.Cmb_geb_waermesch.Text)
                   ' Code '312' is expected to appear as item 8 ticked, time control on and
                   ' controller-set off.
                   Assert.True(f.List_erzeugung.Items(8).Checked)
                   Assert.True(f.Check_zeitsteuerung.Checked)
                   Assert.False(f.Check_regler_eingestellt.Checked)
                   ' Witterungsgeführt 2, Abgas 7, Brennwert 0, oversized boiler 5.
                   Assert.Equal("14", f.txt_ausw_pkt_waermeerz.Text)
                   Assert.True(f.Txt_pers_vorname.Visible)
                   ' Project 1 has no losses and no boiler output: none of project 2's points stay.
                   Ui.Open(f, 0)
                   Assert.Equal({"", "", ""}, {f.Txt_abgas.Text, f.txt_pkt_abgas.Text, f.txt_pkt_kesseldim.Text})
                   Assert.Equal("15", f.txt_ausw_pkt_waermeerz.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFieldsAndCodesThatOpeningShowsAgain()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   Dim f = Ui.Main()
                   ' Opens project 1, the first list row, before editing its fields.
                   Ui.Open(f, 0)
                   f.Txt_pers_ort.Text = "Köln"
                   f.Txt_geb_flaeche.Text = "110"
                   f.List_erzeugung.Items(7).Checked = True
                   f.Check_zeitsteuerung.Checked = True
                   f.List_verteilung.Items(4).Checked = True
                   f.Cmb_daemmung.SelectedIndex = 1
                   f.List_verteilung.Items(8).Checked = True
                   f.Radio_ungeregelt.Checked = True
                   f.List_Heizkoerper.Items(2).Checked = True
                   ' Clicking rather than setting Checked runs the same handler a user would.
                   Ui.Click(f.Check_verdeckt)
                   Using d As New Dialogs()
                       f.MenuItem14.PerformClick()
                       Assert.Empty(d.Messages)
                   End Using
                   ' Saving a changed project marks its row with sys_updt '1'.
                   Assert.Equal("1", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = 1"))
                   ' Joins seven code columns with '|' so a single comparison checks every code
                   ' written by the save. Rohrsystem 2111 carries the area digit for area 110.
                   Assert.Equal("212|2111|2|3|1|-1|2", Ui.Exec("SELECT Regelung_Waermeerzeuger || '|' || Rohrsystem || '|' || Rohrleitungsdaemmung || '|' || Heizkoerperventile || '|' || Einbausituation || '|' || Fussbodenheizung || '|' || Typ_Leistung FROM Personen WHERE Projekt = 1"))

                   ' Setting the default Form1 instance to Nothing makes Ui.Main build a new
                   ' window. The values checked below therefore come from the database, not from
                   ' the old controls.
                   SmartDeviceProject1.My.MyProject.Forms.Form1 = Nothing
                   f = Ui.Main()
                   Ui.Open(f, 0)
                   Assert.Equal("Köln", f.Txt_pers_ort.Text)
                   Assert.Equal("110", f.Txt_geb_flaeche.Text)
                   Assert.True(f.List_erzeugung.Items(7).Checked)
                   Assert.True(f.Check_zeitsteuerung.Checked)
                   ' Item 2 is ticked although only 4 and 8 were set, because ticking a sub-item
                   ' pulls in its main item.
                   Assert.Equal({2, 4, 8}, f.List_verteilung.CheckedIndices.Cast(Of Integer)().ToArray())
                   Assert.Equal(1, f.Cmb_daemmung.SelectedIndex)
                   Assert.True(f.Radio_ungeregelt.Checked)
                   Assert.True(f.List_Heizkoerper.Items(2).Checked)
                   Assert.True(f.Check_verdeckt.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesAnEmptiedFieldAndMarksOnlyARealChange()
        Ui.Run(Sub()
                   ' One row with existing codes and a telephone number. Nothing else is seeded.
                   Ui.Exec("INSERT INTO Personen (Projekt, sys_updt, Name1, Telefon, Typ_Leistung, Brennwertnutzung, Regelung_Waermeerzeuger, Rohrsystem) VALUES (1, '0', 'Anna', '123', '1', '2', '111', '11')")
                   Dim f = Ui.Main()
                   Ui.Open(f, 0)
                   Using d As New Dialogs()
                       f.MenuItem14.PerformClick()
                       ' Saving an unchanged project leaves sys_updt at '0'.
                       Assert.Equal("0", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = 1"))
                       f.Txt_pers_tel.Text = ""
                       f.Radio_heizk.Checked = True
                       f.MenuItem14.PerformClick()
                       Assert.Empty(d.Messages)
                   End Using
                   ' The emptied telephone is stored as an empty string rather than keeping '123'.
                   ' The change sets sys_updt to '1', and radiators write Heizkoerperventile 0.
                   Assert.Equal("1||0", Ui.Exec("SELECT sys_updt || '|' || Telefon || '|' || Heizkoerperventile FROM Personen WHERE Projekt = 1"))
                   Ui.Open(f, 0)
                   Assert.Equal("", f.Txt_pers_tel.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PipeCodeTakesTheAreaDigitUpTo500AndOpensWithoutOne()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   Dim f = Ui.Main()
                   Ui.Open(f, 0)
                   f.List_verteilung.Items(4).Checked = True
                   Using d As New Dialogs()
                       ' A save that fails on the area leaves the database free for the next one.
                       f.Txt_geb_flaeche.Text = "viel"
                       f.MenuItem14.PerformClick()
                       Assert.Single(d.Messages)
                       ' An area of 500 still gets the area digit, giving 2111.
                       f.Txt_geb_flaeche.Text = "500"
                       f.MenuItem14.PerformClick()
                       Assert.Equal("2111", Ui.Exec("SELECT Rohrsystem FROM Personen WHERE Projekt = 1"))
                       f.Txt_geb_flaeche.Text = ""
                       ' An empty area saves without a further message and drops the digit, giving
                       ' 211.
                       f.MenuItem14.PerformClick()
                       Assert.Single(d.Messages)
                   End Using
                   Assert.Equal("211", Ui.Exec("SELECT Rohrsystem FROM Personen WHERE Projekt = 1"))
                   SmartDeviceProject1.My.MyProject.Forms.Form1 = Nothing
                   f = Ui.Main()
                   Ui.Open(f, 0)
                   ' Reopening a code without the area digit ticks items 2, 4 and 5.
                   Assert.Equal({2, 4, 5}, f.List_verteilung.CheckedIndices.Cast(Of Integer)().ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub OkInTheListSavesTheOpenProjectBeforeOpeningTheChosenOne()
        Ui.Run(Sub()
                   Ui.Exec(Three)
                   Dim f = Ui.Main()
                   ' Project 1 is open with an unsaved change when row 2 is chosen.
                   Ui.Open(f, 0)
                   f.Txt_pers_ort.Text = "Köln"
                   ' Row 2 is project 4 because project 3 does not exist. Confirming in the list
                   ' first writes Köln to project 1.
                   Ui.Open(f, 2)
                   Assert.Equal("Köln", Ui.Exec("SELECT Ort FROM Personen WHERE Projekt = 1"))
                   Assert.Equal(4, f.Projekt)
                   Assert.Equal("Bonn", f.Txt_pers_ort.Text)
               End Sub)
    End Sub
End Class
