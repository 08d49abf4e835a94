Imports SmartDeviceProject1

''' <summary>
''' The loss dialogs, opened from the heat generation tab on an open project: Form3 works out the
''' ventilation loss and Form4 the surface loss, and on OK the main window takes the result.
''' </summary>
Public Class LossTests
    ''' <summary>Project 1 (nominal output 20 kW, room 18 °C, area 110 from before 1977), opened on the generation tab.</summary>
    Private Shared Function Project() As Form1
        ' Every field the dialogs prefill comes from this row: speed 1.5, room 18 and outside 15
        ' are what the ventilation test reads back, and Temp_Raum 18 is what Form4's loader puts
        ' in txt_raumtemp. sys_updt starts as '0' so a test can see whether OK wrote the row.
        Ui.Exec("INSERT INTO Personen (Projekt, sys_updt, Nennwaermeleistung, Temp_Raum, Vent_geschw, Temp_Aussen, Beheizte_flaeche, Baualtersklasse) VALUES (1, '0', '20', '18', '1.5', '15', '110', 'bis 1977')")
        Dim f = Ui.Main()
        ' Row 0 of Form2's list is the only project, since Ui.Run gives each test a fresh
        ' database; Open fails the test if any message box shows.
        Ui.Open(f, 0)
        ' The loss buttons are clicked only after switching to tab index 1, the generation tab.
        f.TabControl1.SelectedIndex = 1
        Return f
    End Function

    ''' <summary>
    ''' Values go in a fixed order: speed, residual temperature, diameter, room temperature, outside
    ''' temperature; fewer than five values throws IndexOutOfRangeException.
    ''' </summary>
    Private Shared Sub Vent(ByVal v As Form3, ByVal ParamArray values() As String)
        v.txt_geschw.Text = values(0)
        v.txt_resttemp.Text = values(1)
        v.txt_durchmesser.Text = values(2)
        v.txt_raumtemp.Text = values(3)
        v.txt_aussentemp.Text = values(4)
    End Sub

    <Fact>
    Public Sub VentilationLossIsWorkedOutSavedAndScored()
        Ui.Run(Sub()
                   Dim f = Project()
                   Dim shown() As String = Nothing, result As String = "", warned As Boolean = True
                   Using d As New Dialogs()
                       ' The step runs once Form3 is visible and records the prefilled fields
                       ' before overwriting them, so shown reflects the database row.
                       d.Answer(Of Form3)(Sub(v)
                                              shown = {v.txt_geschw.Text, v.lbl_leistung.Text, v.txt_aussentemp.Text}
                                              ' The outside temperature is first set to "-" and
                                              ' then to 15, so the result read afterwards must
                                              ' come from valid input, with the out-of-range label
                                              ' hidden.
                                              Vent(v, "2", "100", "0.15", "20", "-")
                                              v.txt_aussentemp.Text = "15"
                                              result = v.lbl_ventilationsverlust.Text
                                              warned = v.lbl_falsch.Visible
                                              v.MenuItem2.PerformClick()
                                          End Sub)
                       ' The asserts after the Using read values captured inside the step, so they
                       ' rely on the dialog having been answered and closed before PerformClick
                       ' returns.
                       f.btn_ventilation.PerformClick()
                       Assert.Empty(d.Messages)
                   End Using
                   Assert.Equal({"1.5", "20", "15"}, shown)
                   Assert.Equal("17.04", result)
                   Assert.False(warned)
                   Assert.Equal("17.04", f.Txt_vent.Text)
                   Assert.Equal("5", f.txt_pkt_vent.Text)
                   ' One concatenated string checks all stored columns at once: sys_updt has
                   ' become 1, and the five values typed in the dialog replaced the row's earlier
                   ' ones.
                   Assert.Equal("1|2|100|0.15|20|15", Ui.Exec("SELECT sys_updt || '|' || Vent_geschw || '|' || Vent_Resttemp || '|' || Vent_durchmesser || '|' || Temp_Raum || '|' || Temp_Aussen FROM Personen WHERE Projekt = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub VentilationOutOfRangeWarnsAndCancelChangesNothing()
        Ui.Run(Sub()
                   Dim f = Project()
                   Dim high As String = "", highWarned As Boolean, low As String = "", lowWarned As Boolean
                   Using d As New Dialogs()
                       d.Answer(Of Form3)(Sub(v)
                                              ' A diameter of 0.5 instead of 0.15 is expected to
                                              ' push the loss above 70 and show the warning label.
                                              Vent(v, "2", "100", "0.5", "20", "15")
                                              high = v.lbl_ventilationsverlust.Text
                                              highWarned = v.lbl_falsch.Visible
                                              ' With the residual temperature at 10, below the
                                              ' room's 20, the loss is expected to read 0 and
                                              ' still warn.
                                              v.txt_resttemp.Text = "10"
                                              low = v.lbl_ventilationsverlust.Text
                                              lowWarned = v.lbl_falsch.Visible
                                              ' MenuItem1 cancels, so the main window's field
                                              ' stays empty and Vent_geschw keeps the 1.5 from the
                                              ' inserted row.
                                              v.MenuItem1.PerformClick()
                                          End Sub)
                       f.btn_ventilation.PerformClick()
                   End Using
                   Assert.True(Double.Parse(high) > 70)
                   Assert.True(highWarned)
                   Assert.Equal("0", low)
                   Assert.True(lowWarned)
                   Assert.Equal("", f.Txt_vent.Text)
                   Assert.Equal("1.5", Ui.Exec("SELECT Vent_geschw FROM Personen WHERE Projekt = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub VentilationOkWithNothingEnteredWritesNothing()
        Ui.Run(Sub()
                   ' The row carries nothing but the project key and the flag, so the dialog opens
                   ' with empty fields.
                   Ui.Exec("INSERT INTO Personen (Projekt, sys_updt) VALUES (1, '0')")
                   Dim f = Ui.Main()
                   Ui.Open(f, 0)
                   f.TabControl1.SelectedIndex = 1
                   Using d As New Dialogs()
                       d.Answer(Of Form3)(Sub(v) v.MenuItem2.PerformClick())
                       f.btn_ventilation.PerformClick()
                       ' Pending 0 shows the Form3 step was consumed, so the OK click really
                       ' happened.
                       Assert.Equal(0, d.Pending)
                       Assert.Empty(d.Messages)
                   End Using
                   ' sys_updt stays '0', so OK with nothing entered leaves the row unchanged.
                   Assert.Equal("0", Ui.Exec("SELECT sys_updt FROM Personen WHERE Projekt = 1"))
               End Sub)
    End Sub

    ''' <summary>Faces in the order of their dimension fields, with the readings behind each.</summary>
    Private Shared ReadOnly Readings()() As Integer = {
        New Integer() {1, 2, 3}, New Integer() {5, 6, 7}, New Integer() {9, 10, 11}, New Integer() {13, 14, 15}, New Integer() {17, 18, 19},
        New Integer() {21, 22, 23}, New Integer() {25, 26, 27}, New Integer() {29, 30, 31}, New Integer() {33, 34, 35}}

    ''' <summary>
    ''' Controls.Find searches nested containers because the boxes sit on tab pages; indexing with
    ''' (0) throws if no control carries the name.
    ''' </summary>
    Private Shared Function Box(ByVal o As Form4, ByVal name As String) As TextBox
        Return DirectCast(o.Controls.Find(name, True)(0), TextBox)
    End Function

    <Fact>
    Public Sub SurfaceLossIsWorkedOutFromTheFacesAndHandedBack()
        Ui.Run(Sub()
                   Dim f = Project()
                   Dim room As String = "", area As String = "", mean As String = "", all As String = "", some As String = ""
                   Using d As New Dialogs()
                       d.Answer(Of Form4)(Sub(o)
                                              room = o.txt_raumtemp.Text
                                              ' Ui.Click is used instead of setting Checked, since
                                              ' under Mono only a click raises CheckStateChanged.
                                              For Each c As CheckBox In {o.chk_FU, o.chk_RU, o.chk_ZR, o.chk_ZF}
                                                  Ui.Click(c)
                                              Next
                                              ' Face n uses txt_dim(3n+1) and txt_dim(3n+2), with
                                              ' its summary in txt_dim(3n+3). Setting Text in code
                                              ' raises no KeyPress or GotFocus, so updt_flaeche
                                              ' stays False and Form4 copies nothing back.
                                              For face As Integer = 0 To 8
                                                  Box(o, "txt_dim" & (3 * face + 1)).Text = "1"
                                                  Box(o, "txt_dim" & (3 * face + 2)).Text = "2"
                                              Next
                                              ' Face 7 filled txt_dim22 with 1 and txt_dim23 with
                                              ' 2, and its summary box txt_dim24 is expected to
                                              ' read 2.
                                              area = o.txt_dim24.Text
                                              o.TabControl1.SelectedIndex = 1
                                              ' Ticking check_temperatur is what makes the reading
                                              ' fields visible, as the last test checks.
                                              Ui.Click(o.check_temperatur)
                                              ' Only the first and third reading of each face are
                                              ' filled; for face 7 these are txt_temp29 = 40 and
                                              ' txt_temp31 = 50, and txt_temp32 is expected to
                                              ' show their mean 45 while txt_temp30 stays empty.
                                              For Each r() As Integer In Readings
                                                  Box(o, "txt_temp" & r(0)).Text = "40"
                                                  Box(o, "txt_temp" & r(2)).Text = "50"
                                              Next
                                              mean = o.txt_temp32.Text
                                              ' Nine faces of 2 m² at 45 °C in an 18 °C room, 20 kW.
                                              all = o.lbl_oberfl.Text
                                              ' Unticking two of the four boxes lowers the
                                              ' expected result from 24.3 to 18.9, and 18.9 is
                                              ' what the main window takes on OK.
                                              Ui.Click(o.chk_ZF)
                                              Ui.Click(o.chk_ZR)
                                              some = o.lbl_oberfl.Text
                                              o.MenuItem2.PerformClick()
                                          End Sub)
                       f.btn_oberflaeche.PerformClick()
                       Assert.Empty(d.Messages)
                   End Using
                   Assert.Equal({"18", "2", "45", "24.3", "18.9"}, {room, area, mean, all, some})
                   Assert.Equal("18.9", f.Txt_oberfl.Text)
                   Assert.Equal("8", f.txt_pkt_oberfl.Text)
                   ' Temp_Raum was loaded as 18 and left as it was, so saving writes the same 18
                   ' back.
                   Assert.Equal("18", Ui.Exec("SELECT Temp_Raum FROM Personen WHERE Projekt = 1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SurfaceLossNeedsOnlyTheTickedFacesAndAveragesEachFaceAlone()
        Ui.Run(Sub()
                   Dim f = Project()
                   Dim mean As String = "", result As String = "", typed As String = "", later As String = ""
                   Using d As New Dialogs()
                       d.Answer(Of Form4)(Sub(o)
                                              ' Faces 0, 2, 4 and 6 get a width and a height; face
                                              ' 1 gets only an area, so five faces count in all.
                                              For Each face As Integer In {0, 2, 4, 6}
                                                  Box(o, "txt_dim" & (3 * face + 1)).Text = "1"
                                                  Box(o, "txt_dim" & (3 * face + 2)).Text = "2"
                                              Next
                                              ' An area typed into its face's box counts as 1 × area.
                                              Ui.Raise(o.txt_dim6, "OnKeyPress", New KeyPressEventArgs("2"c))
                                              o.txt_dim6.Text = "2"
                                              typed = o.txt_dim4.Text & "×" & o.txt_dim5.Text
                                              o.TabControl1.SelectedIndex = 1
                                              Ui.Click(o.check_temperatur)
                                              ' Face 0 gets 40 and 60, while face 1 gets 40, then
                                              ' "-" and then 50 in its third reading. txt_temp8 is
                                              ' expected to show 45, the mean of face 1's own
                                              ' readings, untouched by face 0's 60 and by the
                                              ' passing "-".
                                              o.txt_temp1.Text = "40"
                                              o.txt_temp2.Text = "60"
                                              o.txt_temp5.Text = "40"
                                              o.txt_temp7.Text = "-"
                                              o.txt_temp7.Text = "50"
                                              mean = o.txt_temp8.Text
                                              ' Clearing txt_temp2 leaves face 0 with 40 and 50
                                              ' like the other faces, so all five share the mean
                                              ' of 45.
                                              o.txt_temp2.Text = ""
                                              For Each r() As Integer In {Readings(0), Readings(2), Readings(4), Readings(6)}
                                                  Box(o, "txt_temp" & r(0)).Text = "40"
                                                  Box(o, "txt_temp" & r(2)).Text = "50"
                                              Next
                                              ' Five faces of 2 m² at 45 °C in an 18 °C room, 20 kW.
                                              result = o.lbl_oberfl.Text
                                              ' An empty room temperature skips the recalculation
                                              ' in txt_mitteltemp_TextChanged, and the result is
                                              ' still expected to read 13.5 after txt_temp9
                                              ' changes.
                                              o.txt_raumtemp.Text = ""
                                              o.txt_temp9.Text = "41"
                                              later = o.lbl_oberfl.Text
                                              o.MenuItem1.PerformClick()
                                          End Sub)
                       f.btn_oberflaeche.PerformClick()
                       Assert.Empty(d.Messages)
                   End Using
                   Assert.Equal({"1×2", "45", "13.5", "13.5"}, {typed, mean, result, later})
               End Sub)
    End Sub

    <Fact>
    Public Sub SurfaceReadingFieldsFollowTheCheckBoxAndCancelChangesNothing()
        Ui.Run(Sub()
                   Dim f = Project()
                   ' hidden and optionalShown start True so that a step that never runs fails
                   ' their asserts.
                   Dim shown As Boolean, hidden As Boolean = True, optionalShown As Boolean = True
                   Using d As New Dialogs()
                       d.Answer(Of Form4)(Sub(o)
                                              o.TabControl1.SelectedIndex = 1
                                              ' The box is clicked twice: the first click shows
                                              ' txt_temp1 but keeps txt_temp13 hidden, and the
                                              ' second hides txt_temp1 again.
                                              Ui.Click(o.check_temperatur)
                                              shown = o.txt_temp1.Visible
                                              optionalShown = o.txt_temp13.Visible
                                              Ui.Click(o.check_temperatur)
                                              hidden = o.txt_temp1.Visible
                                              ' A room temperature of 22 is typed and then
                                              ' cancelled, and Temp_Raum is expected to keep its
                                              ' 18.
                                              o.txt_raumtemp.Text = "22"
                                              o.MenuItem1.PerformClick()
                                          End Sub)
                       f.btn_oberflaeche.PerformClick()
                   End Using
                   Assert.True(shown)
                   Assert.False(optionalShown)
                   Assert.False(hidden)
                   Assert.Equal("", f.Txt_oberfl.Text)
                   Assert.Equal("18", Ui.Exec("SELECT Temp_Raum FROM Personen WHERE Projekt = 1"))
               End Sub)
    End Sub
End Class
