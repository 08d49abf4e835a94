Imports SmartDeviceProject1

''' <summary>
''' Scoring on the main window, driven as a user drives it: ticking list items, typing, choosing and
''' changing tabs. Each job's test comes first, then the rules it rests on.
''' </summary>
Public Class ScoringTests
    ''' <summary>The main window with a building of the given area from the given period.</summary>
    Private Shared Function Building(ByVal area As String, ByVal period As Integer) As Form1
        ' Main window with the area typed and the construction period chosen by combo index.
        ' Nothing is calculated until a menu item or tab change asks for it.
        Dim f = Ui.Main()
        f.Txt_geb_flaeche.Text = area
        f.Cmb_geb_waermesch.SelectedIndex = period
        Return f
    End Function

    ''' <summary>
    ''' Reads the heating load from the second column of the first boiler list row.
    ''' </summary>
    Private Shared Function Load(ByVal f As Form1) As String
        Return f.List_Kessel.Items(0).SubItems(1).Text
    End Function

    Private Shared Function Checked(ByVal list As ListView) As Integer()
        Return list.CheckedIndices.Cast(Of Integer)().ToArray()
    End Function

    <Fact>
    Public Sub HeatingLoadComesFromTheMenuAndTheTabChange()
        Ui.Run(Sub()
                   Dim f = Building("110", 0)
                   f.MenuItem9.PerformClick()
                   ' Area 110 falls in the band up to 125, whose value for period 0 is 20.27,
                   ' scaled by area: 20.27 × 110 / 125 = 17.8376. Both sides use ToString, so the
                   ' comparison uses the same culture formatting.
                   Assert.Equal((20.27 * 110 / 125).ToString(), Load(f))
                   f.Txt_geb_flaeche.Text = "90"
                   ' Switching to tab 3 recalculates without the menu. Area 90 falls in the band
                   ' up to 100: 16.3 × 90 / 100 = 14.67.
                   f.TabControl1.SelectedIndex = 3
                   Assert.Equal((16.3 * 90 / 100).ToString(), Load(f))
               End Sub)
    End Sub

    <Fact>
    Public Sub HeatingLoadTakesTheAreaBandAndThePeriodRow()
        Ui.Run(Sub()
                   Dim f = Building("100", 4)
                   f.MenuItem9.PerformClick()
                   ' Exactly at the band limit the table value is used unscaled: period 4, area
                   ' 100 gives 4.5.
                   Assert.Equal("4.5", Load(f))
                   f.Txt_geb_flaeche.Text = "101"
                   f.MenuItem9.PerformClick()
                   ' Area 101 moves into the next band: 5.59 × 101 / 125.
                   Assert.Equal((5.59 * 101 / 125).ToString(), Load(f))
                   ' Recalculating replaces the row's value instead of adding another sub-item.
                   Assert.Equal(2, f.List_Kessel.Items(0).SubItems.Count)
                   ' Above 3000 the last band is scaled: 105 × 4000 / 3000.
                   f.Txt_geb_flaeche.Text = "4000"
                   f.MenuItem9.PerformClick()
                   Assert.Equal("140", Load(f))
               End Sub)
    End Sub

    <Fact>
    Public Sub GenerationScoresWhatIsTickedAndTyped()
        Ui.Run(Sub()
                   Dim f = Building("110", 0)
                   ' The nominal output of 20 stays below 1.5 times the load, so no
                   ' oversized-boiler points arise here.
                   f.Txt_nennleistung.Text = "20"
                   f.TabControl1.SelectedIndex = 1
                   f.List_erzeugung.Items(7).Checked = True
                   ' Item 7 without the check boxes scores 9.
                   Assert.Equal("9", f.txt_pkt_raumtherm.Text)
                   f.Check_zeitsteuerung.Checked = True
                   f.Check_regler_eingestellt.Checked = True
                   ' Ticking item 8 unticks item 7. Item 3 can be ticked alongside it.
                   f.List_erzeugung.Items(8).Checked = True
                   f.List_erzeugung.Items(3).Checked = True
                   f.Txt_abgas.Text = "6"
                   Assert.Equal({3, 8}, Checked(f.List_erzeugung))
                   Assert.Equal("0", f.txt_pkt_witterungsg.Text)
                   ' The sum is 0 for weather control with both boxes, 7 for a flue loss of 6, and
                   ' 0 with item 3 ticked.
                   Assert.Equal("7", f.txt_ausw_pkt_waermeerz.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ControlTypesExcludeEachOtherAndScoreWithTheCheckBoxes()
        Ui.Run(Sub()
                   Dim f = Building("110", 0)
                   f.List_erzeugung.Items(7).Checked = True
                   f.Check_zeitsteuerung.Checked = True
                   f.MenuItem10.PerformClick()
                   ' Item 7 with time control alone scores 7 instead of 9.
                   Assert.Equal("7", f.txt_pkt_raumtherm.Text)
                   f.List_erzeugung.Items(8).Checked = True
                   Assert.Equal({8}, Checked(f.List_erzeugung))
                   ' Switching to item 8 clears the room-thermostat points and scores 2, with only
                   ' time control ticked.
                   Assert.Equal("", f.txt_pkt_raumtherm.Text)
                   Assert.Equal("2", f.txt_pkt_witterungsg.Text)
                   f.List_erzeugung.Items(6).Checked = True
                   Assert.Equal({6}, Checked(f.List_erzeugung))
                   Assert.Equal("10", f.txt_pkt_ungereg.Text)
                   ' Choosing item 6 (uncontrolled) unticks and disables time control.
                   Assert.False(f.Check_zeitsteuerung.Checked)
                   Assert.False(f.Check_zeitsteuerung.Enabled)
                   f.List_erzeugung.Items(3).Checked = True
                   Assert.Equal("0", f.txt_pkt_brennwert.Text)
                   f.List_erzeugung.Items(3).Checked = False
                   ' Item 3 scores 0; unticking it brings the condensing points back to 5.
                   Assert.Equal("5", f.txt_pkt_brennwert.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LossFieldsScoreByTheirBands()
        Ui.Run(Sub()
                   Dim f = Building("110", 0)
                   f.Txt_vent.Text = "2.5"
                   f.Txt_oberfl.Text = "3.0"
                   f.Txt_abgas.Text = "6.0"
                   ' Values in the middle bands: ventilation 2.5 scores 2, surface 3.0 scores 5,
                   ' flue 6.0 scores 7.
                   Assert.Equal({"2", "5", "7"}, {f.txt_pkt_vent.Text, f.txt_pkt_oberfl.Text, f.txt_pkt_abgas.Text})
                   f.Txt_vent.Text = "1.35"
                   f.Txt_oberfl.Text = "3.82"
                   f.Txt_abgas.Text = "11.64"
                   ' Ventilation 1.35 scores 0, surface 3.82 scores 8, flue 11.64 scores 15.
                   Assert.Equal({"0", "8", "15"}, {f.txt_pkt_vent.Text, f.txt_pkt_oberfl.Text, f.txt_pkt_abgas.Text})
                   f.Txt_abgas.Text = "1.2"
                   f.Txt_oberfl.Text = ""
                   ' A low flue loss of 1.2 scores 0, while an emptied field clears its points to
                   ' "". Ventilation keeps the 0 from 1.35.
                   Assert.Equal({"0", "", "0"}, {f.txt_pkt_vent.Text, f.txt_pkt_oberfl.Text, f.txt_pkt_abgas.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub BoilerOverOneAndAHalfTimesTheLoadIsMarkedUnlessSmallWithDrinkingWater()
        Ui.Run(Sub()
                   ' The load is 17.8376, so the limit is 26.7564.
                   Dim f = Building("110", 0)
                   f.MenuItem9.PerformClick()
                   Dim score = Function(output As String, water As Boolean) As String
                                   f.Txt_nennleistung.Text = output
                                   f.Check_Trinkw.Checked = water
                                   f.MenuItem10.PerformClick()
                                   ' On every call, item 4 must be ticked exactly when the boiler
                                   ' is marked with 5 points.
                                   Assert.Equal(f.txt_pkt_kesseldim.Text = "5", f.List_erzeugung.Items(4).Checked)
                                   Return f.txt_pkt_kesseldim.Text
                               End Function
                   ' 27 exceeds the limit of 26.7564, while 26 does not.
                   Assert.Equal("5", score("27", False))
                   Assert.Equal("0", score("26", False))
                   ' With drinking water a higher limit applies: 27 stays unmarked, but 31 is
                   ' marked.
                   Assert.Equal("0", score("27", True))
                   Assert.Equal("5", score("31", True))
               End Sub)
    End Sub

    <Fact>
    Public Sub TextThatIsNoNumberYetScoresNothingAndStopsNoCalculation()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   ' A nominal output before any heating load is known.
                   f.Txt_nennleistung.Text = "20"
                   f.MenuItem10.PerformClick()
                   ' Without a heating load the boiler gets no points, and nothing fails.
                   Assert.Equal("", f.txt_pkt_kesseldim.Text)
                   f.Txt_geb_flaeche.Text = "1a"
                   f.Txt_geb_geschosshoehe.Text = "2.5"
                   f.Radio_ungeregelt.Checked = True
                   ' "-" and "." are partial numbers, the kind a user types on the way to a value.
                   ' Each field that holds one scores nothing.
                   f.Txt_Leistung.Text = "-"
                   f.Radio_geregelt.Checked = True
                   f.Txt_Foerderh.Text = "."
                   f.Txt_abgas.Text = "-"
                   f.MenuItem17.PerformClick()
                   ' The calculation menu still runs: pump and flue points stay empty and the
                   ' volume flow is 0.
                   Assert.Equal({"", "", "0"}, {f.txt_pkt_pumpe.Text, f.txt_pkt_abgas.Text, f.lbl_volstrom.Text})
               End Sub)
    End Sub

    ''' <summary>Area 150, storey height 2.5, radiators, spread 20 K: Soll-Höhe 1.1 m, volume flow 1.04, Soll-Leistung 45.72.</summary>
    Private Shared Function Pump() As Form1
        Dim f = Building("150", 0)
        f.Txt_geb_geschosshoehe.Text = "2.5"
        ' Index 0 selects radiators and a system temperature with a spread of 20 K. MenuItem9 then
        ' computes the load that the pump values rest on.
        f.Cmb_Heizk.SelectedIndex = 0
        f.Cmb_Systemp.SelectedIndex = 0
        f.MenuItem9.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub DistributionScoresPipesInsulationAndPump()
        Ui.Run(Sub()
                   Dim f = Pump()
                   f.TabControl1.SelectedIndex = 2
                   f.List_verteilung.Items(2).Checked = True
                   ' Two-pipe item 2 scores 7; adding its sub-item 4 lowers that to 0.
                   Assert.Equal("7", f.txt_pkt_zweirohrsys.Text)
                   f.List_verteilung.Items(4).Checked = True
                   Assert.Equal("0", f.txt_pkt_zweirohrsys.Text)
                   f.List_verteilung.Items(1).Checked = True
                   ' Ticking one-pipe item 1 clears the two-pipe group, leaving items 0 and 1.
                   Assert.Equal({0, 1}, Checked(f.List_verteilung))
                   Assert.Equal("3", f.txt_pkt_einrohrsys.Text)
                   f.Cmb_daemmung.SelectedIndex = 0
                   Assert.Equal("20", f.Txt_pkt_daemmung.Text)
                   f.Radio_geregelt.Checked = True
                   f.Txt_Foerderh.Text = "1.2"
                   ' A regulated pump with a head of 1.2 against a target of 1.1 m counts as
                   ' correctly set and scores 0.
                   Assert.Equal({"0", "      korrekt eingest.", "1.1", "1.04"}, {f.txt_pkt_pumpe.Text, f.lbl_pumpe_dim.Text, f.lbl_soll_leistung.Text, f.lbl_volstrom.Text})
                   ' Distribution total: 3 for one-pipe, 20 for insulation choice 0, and 0 for the
                   ' pump.
                   Assert.Equal("23", f.txt_ausw_pkt_waermevert.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PipeGroupsExcludeEachOtherAndSubItemsPullInTheirMainItem()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.List_verteilung.Items(3).Checked = True
                   ' Sub-item 3 pulls in its main item 2.
                   Assert.Equal({2, 3}, Checked(f.List_verteilung))
                   Assert.Equal("7", f.txt_pkt_zweirohrsys.Text)
                   f.List_verteilung.Items(0).Checked = True
                   ' One-pipe item 0 unticks the whole two-pipe group.
                   Assert.Equal({0}, Checked(f.List_verteilung))
                   Assert.Equal("7", f.txt_pkt_einrohrsys.Text)
                   Assert.Equal("", f.txt_pkt_zweirohrsys.Text)
                   f.List_verteilung.Items(4).Checked = True
                   ' Sub-item 4 brings back main item 2 and drops item 0 of the other group.
                   Assert.Equal({2, 4}, Checked(f.List_verteilung))
                   f.List_verteilung.Items(2).Checked = False
                   ' Unticking the main item leaves its sub-item ticked.
                   Assert.Equal({4}, Checked(f.List_verteilung))
               End Sub)
    End Sub

    <Fact>
    Public Sub InsulationScoresByTheChoiceOrTheOwnPoints()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.Cmb_daemmung.SelectedIndex = 1
                   Assert.Equal("10", f.Txt_pkt_daemmung.Text)
                   f.Cmb_daemmung.SelectedIndex = 2
                   Assert.Equal("0", f.Txt_pkt_daemmung.Text)
                   ' Own points disable the combo and replace its score, so the distribution total
                   ' becomes 12.
                   Ui.Click(f.check_eigenePkt)
                   Assert.False(f.Cmb_daemmung.Enabled)
                   f.Txt_eigenePkt.Text = "12"
                   Assert.Equal("12", f.Txt_pkt_daemmung.Text)
                   Assert.Equal("12", f.txt_ausw_pkt_waermevert.Text)
                   Ui.Click(f.check_eigenePkt)
                   Assert.True(f.Cmb_daemmung.Enabled)
                   ' Turning own points off re-enables the combo and restores its score, 0 for
                   ' choice 2.
                   Assert.Equal("0", f.Txt_pkt_daemmung.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PumpIsJudgedByHeadWhenRegulatedAndByPowerWhenNot()
        Ui.Run(Sub()
                   Dim f = Pump()
                   f.Radio_geregelt.Checked = True
                   ' Choosing a regulated pump ticks list item 5; the link works both ways, as the
                   ' end of the test shows.
                   Assert.True(f.List_verteilung.Items(5).Checked)
                   f.Txt_Foerderh.Text = "2"
                   ' A head of 2 against the target of 1.1 m is too high and scores 5.
                   Assert.Equal({"5", "      zu hoch eingest."}, {f.txt_pkt_pumpe.Text, f.lbl_pumpe_dim.Text})
                   f.Radio_ungeregelt.Checked = True
                   Assert.False(f.List_verteilung.Items(5).Checked)
                   f.Txt_Leistung.Text = "50"
                   ' Uncontrolled pumps are judged by power: 50 against a target of 45.72 is not
                   ' oversized but still scores 5.
                   Assert.Equal({"5", "      nicht überdimensioniert", "45.72"}, {f.txt_pkt_pumpe.Text, f.lbl_pumpe_dim.Text, f.lbl_soll_leistung.Text})
                   f.Txt_Leistung.Text = "60"
                   ' At 60 the pump counts as oversized and scores 10.
                   Assert.Equal({"10", "      überdimensioniert"}, {f.txt_pkt_pumpe.Text, f.lbl_pumpe_dim.Text})
                   f.List_verteilung.Items(5).Checked = True
                   Assert.True(f.Radio_geregelt.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub TransferScoresOneValveTypeOfOneHeatingKind()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   f.TabControl1.SelectedIndex = 3
                   f.List_Heizkoerper.Items(1).Checked = True
                   Assert.True(f.Radio_heizk.Checked)
                   ' Ticking a radiator valve selects radiators; item 1 alone gives a transfer
                   ' total of 10.
                   Assert.Equal("10", f.txt_ausw_pkt_waermeueberg.Text)
                   f.List_Heizkoerper.Items(3).Checked = True
                   ' Only one valve type can be ticked: item 3 replaces item 1.
                   Assert.Equal({3}, Checked(f.List_Heizkoerper))
                   Ui.Click(f.Check_verdeckt)
                   ' Covering the radiators changes item 3 to 4 points.
                   Assert.Equal("4", f.txt_pkt_ventilneu.Text)
                   f.List_Fussbodenh.Items(1).Checked = True
                   Assert.True(f.Radio_fussbodenh.Checked)
                   ' Ticking an underfloor item switches the heating kind and clears every
                   ' radiator tick.
                   Assert.Empty(Checked(f.List_Heizkoerper))
                   Assert.Equal("3", f.txt_ausw_pkt_waermeueberg.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CoveredRadiatorsAddTwoExceptToHandwheelValves()
        Ui.Run(Sub()
                   Dim f = Ui.Main()
                   Ui.Click(f.Check_verdeckt)
                   f.List_Heizkoerper.Items(0).Checked = True
                   ' Handwheel valves get no covered surcharge and score 15.
                   Assert.Equal("15", f.txt_pkt_handrad.Text)
                   f.List_Heizkoerper.Items(2).Checked = True
                   ' Item 2 scores 8 when covered, against 6 uncovered as the evaluation test
                   ' shows.
                   Assert.Equal("8", f.txt_pkt_ventilalt.Text)
                   f.List_Heizkoerper.Items(4).Checked = True
                   Assert.Equal("2", f.txt_pkt_zeitprog.Text)
                   f.Radio_fussbodenh.Checked = True
                   ' Switching to underfloor heating clears the radiator ticks and leaves a
                   ' transfer total of 0.
                   Assert.Empty(Checked(f.List_Heizkoerper))
                   Assert.Equal("0", f.txt_ausw_pkt_waermeueberg.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub EvaluationShowsSubtotalsTotalArrowAndDetails()
        Ui.Run(Sub()
                   Dim f = Building("110", 0)
                   f.Txt_nennleistung.Text = "27"
                   f.TabControl1.SelectedIndex = 1
                   f.Txt_abgas.Text = "6"
                   f.List_erzeugung.Items(6).Checked = True
                   f.List_verteilung.Items(2).Checked = True
                   f.Cmb_daemmung.SelectedIndex = 1
                   f.List_Heizkoerper.Items(2).Checked = True
                   ' MenuItem17 calculates and MenuItem13 shows the evaluation. Both run before
                   ' the evaluation fields are read.
                   f.MenuItem17.PerformClick()
                   f.MenuItem13.PerformClick()
                   ' Generation 10 + 7 + 5 + 5, distribution 7 + 10, transfer 6.
                   Assert.Equal({"27", "17", "6", "50"}, {f.txt_ausw_pkt_waermeerz.Text, f.txt_ausw_pkt_waermevert.Text, f.txt_ausw_pkt_waermeueberg.Text, f.txt_ausw_pkt_gesamt.Text})
                   ' The arrow is centred on the total's share of the bar: 50 % of its width,
                   ' minus half the arrow's width, rounded.
                   Assert.Equal(CInt(50 * f.Pic_leiste.Width / 100 - Math.Round(f.Pic_pfeil.Width / 2)), f.Pic_pfeil.Left)
                   ' The details repeat the generation parts: flue 7, condensing 5, oversized
                   ' boiler 5 (27 exceeds 26.7564) and uncontrolled 10.
                   Assert.Equal({"7", "5", "5", "10"}, {f.txt_ausw_pkt_abgas.Text, f.txt_ausw_pkt_brennw.Text, f.txt_ausw_pkt_kesseldim.Text, f.txt_ausw_pkt_ungeregelt.Text})
                   Assert.Equal({"7", "10"}, {f.txt_ausw_pkt_hydraulisch.Text, f.txt_ausw_pkt_maessiggedaemmt.Text})
                   Assert.Equal("6", f.txt_ausw_pkt_ventilalt.Text)
               End Sub)
    End Sub
End Class
