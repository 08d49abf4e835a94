' Handles the form's heating inputs. Two event handlers keep dependent controls in step with a
' checkbox and a radio button. Heizlast estimates the building's heating load from its floor area
' and construction period, and Berechnung_Erzeuger turns generator settings and measured losses
' into point values in the score text boxes. Heizlast stores its load as text in SubItems(1) of
' the first List_Kessel row, and Berechnung_Erzeuger reads it back from there for the
' boiler-sizing check, so the load must be computed before that check can score. Both calculations
' do nothing while the shared laden flag is set, which leaves earlier results in place.
Imports System.Data.SQLite

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Swaps the insulation choice for a custom points field. Checking disables Cmb_daemmung and
    ''' shows Txt_eigenePkt, and unchecking undoes both. The checked branch acts only while the
    ''' combo is still enabled, so a repeated checked notification changes nothing. Points are
    ''' recalculated after either change.
    ''' </summary>
    Private Sub check_eigenePkt_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles check_eigenePkt.CheckStateChanged
        If check_eigenePkt.Checked Then
            If Cmb_daemmung.Enabled = True Then
                Cmb_daemmung.Enabled = False
                Txt_eigenePkt.Visible = True
            End If
        ElseIf check_eigenePkt.Checked = False Then
            Cmb_daemmung.Enabled = True
            Txt_eigenePkt.Visible = False
        End If
        ' Passes -1, which is not a valid item index. Recalculation runs only after the controls
        ' have been switched, so it sees the new state.
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    ''' <summary>
    ''' Keeps the pump inputs and item 5 of List_verteilung in step with the regulated-pump radio
    ''' button. Txt_Foerderh and Txt_Leistung are never both shown by this handler.
    ''' </summary>
    Private Sub Radio_geregelt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Radio_geregelt.CheckedChanged
        If Radio_geregelt.Checked = True Then

            ' The head field appears only while List_Pumpe has its big size. At any other size,
            ' both text boxes stay hidden.
            If List_Pumpe.Size = p_size_big Then
                Txt_Foerderh.Visible = True
            End If
            Txt_Leistung.Visible = False
            ' Item 5 mirrors the radio button: it is checked while the radio is on and unchecked
            ' otherwise. The guard writes Checked only when the value would actually change.
            If List_verteilung.Items(5).Checked = False Then
                List_verteilung.Items(5).Checked = True
            End If
        ElseIf Radio_geregelt.Checked = False Then
            Txt_Foerderh.Visible = False

            ' In the unregulated case the power field takes the head field's place, again only at
            ' the big list size.
            If List_Pumpe.Size = p_size_big Then
                Txt_Leistung.Visible = True
            End If
            If List_verteilung.Items(5).Checked = True Then
                List_verteilung.Items(5).Checked = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up a load value for the floor-area band and construction period in heiz_const, scales
    ''' it to the exact area, and stores it in SubItems(1) of List_Kessel row 0. Berechnung_Erzeuger
    ''' reads that value back from there.
    ''' </summary>
    Private Sub Heizlast()
        Dim geb_flaeche As Double
        'berechnung der zugehörigen Spalte 
        Dim spalte As Double
        Dim wert As Double
        ' The IsNumeric check guards the implicit String-to-Double conversion on the next line.
        ' For non-numeric text, the method leaves the stored load unchanged.
        If IsNumeric(Txt_geb_flaeche.Text) Then
            geb_flaeche = Txt_geb_flaeche.Text
            'berechnung nur ausführen wenn nicht gerade geladen wird
            If Not laden Then
                ' Bands run upward, and the first upper limit the area fits under wins. That limit
                ' becomes spalte, and its position 0 to 9 becomes the column of heiz_const. An
                ' area of 180 falls in the 200 band, column 3.
                If geb_flaeche <= 100 Then
                    spalte = 100
                    ' The row comes from the construction-period text, 0 for the oldest through 4
                    ' for the newest. If the text matches none of the five entries, wert stays 0
                    ' and the stored load is 0.
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 0)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 0)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 0)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 0)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 0)
                    End If
                ElseIf geb_flaeche <= 125 Then
                    spalte = 125
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 1)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 1)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 1)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 1)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 1)
                    End If
                ElseIf geb_flaeche <= 150 Then
                    spalte = 150
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 2)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 2)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 2)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 2)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 2)
                    End If
                ElseIf geb_flaeche <= 200 Then
                    spalte = 200
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 3)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 3)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 3)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 3)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 3)
                    End If
                ElseIf geb_flaeche <= 300 Then
                    spalte = 300
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 4)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 4)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 4)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 4)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 4)
                    End If
                ElseIf geb_flaeche <= 500 Then
                    spalte = 500
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 5)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 5)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 5)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 5)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 5)
                    End If
                ElseIf geb_flaeche <= 1000 Then
                    spalte = 1000
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 6)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 6)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 6)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 6)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 6)
                    End If
                ElseIf geb_flaeche <= 1500 Then
                    spalte = 1500
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 7)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 7)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 7)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 7)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 7)
                    End If
                ElseIf geb_flaeche <= 2000 Then
                    spalte = 2000
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 8)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 8)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 8)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 8)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 8)
                    End If
                Else
                    ' Areas above 3000 take the last band and are scaled from it.
                    spalte = 3000
                    ' Every area above 2000 reaches this branch and uses column 9 with 3000 as the
                    ' reference area.
                    If Cmb_geb_waermesch.Text = "bis 1977" Then
                        wert = heiz_const(0, 9)
                    End If
                    If Cmb_geb_waermesch.Text = "1978 bis 1983" Then
                        wert = heiz_const(1, 9)
                    End If
                    If Cmb_geb_waermesch.Text = "1984 bis 1994" Then
                        wert = heiz_const(2, 9)
                    End If
                    If Cmb_geb_waermesch.Text = "1995 bis 2001" Then
                        wert = heiz_const(3, 9)
                    End If
                    If Cmb_geb_waermesch.Text = "ab 2002" Then
                        wert = heiz_const(4, 9)
                    End If
                End If
                ' The table value is proportional to the band's upper limit, so it is scaled
                ' linearly to the actual area. With a table entry of 20 in the 200 band, an area
                ' of 180 gives 20 × 180 / 200 = 18. An area of 2500 gives 2500/3000 of the
                ' column-9 value. An area of 0 or below stays in the first band and yields 0 or a
                ' negative load.
                wert = wert * geb_flaeche / spalte
                ' Removing the old value first keeps the newly added load at SubItems(1), which is
                ' where the sizing check reads it.
                If List_Kessel.Items(0).SubItems.Count > 1 Then
                    List_Kessel.Items(0).SubItems.RemoveAt(1)
                End If
                List_Kessel.Items(0).SubItems.Add(wert.ToString)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scores the heat generator. The index argument names a List_erzeugung item whose check state
    ''' is about to flip, so that item is read as the opposite of its current Checked value. Any
    ''' other index leaves every item read as it stands.
    ''' </summary>
    Private Sub Berechnung_Erzeuger(ByVal index As Integer)
        If Not laden Then
            txt_pkt_ungereg.Text = ""
            txt_pkt_raumtherm.Text = ""
            txt_pkt_witterungsg.Text = ""
            ' The loss and boiler scores are cleared too, so an emptied field or another project
            ' keeps no points from before.
            txt_pkt_vent.Text = ""
            txt_pkt_oberfl.Text = ""
            txt_pkt_abgas.Text = ""
            txt_pkt_kesseldim.Text = ""
            Dim wert As Double
            ' Each test is an exclusive-or of the current check state and whether this item is the
            ' one being toggled, which gives the item's upcoming state. Items 6, 7 and 8 are tried
            ' in that order, and only the first active one scores. If none is active, all three
            ' control fields stay empty.
            If (List_erzeugung.Items(6).Checked = True And Not index = 6) Or (List_erzeugung.Items(6).Checked = False And index = 6) Then
                txt_pkt_ungereg.Text = "10"
            ElseIf (List_erzeugung.Items(7).Checked = True And Not index = 7) Or (List_erzeugung.Items(7).Checked = False And index = 7) Then
                ' Room-thermostat control starts at 5 points. A missing time control and an unset
                ' controller each add 2, so the score ranges from 5 to 9.
                wert = 5
                If Check_zeitsteuerung.Checked = False Then
                    wert = wert + 2
                End If
                If Check_regler_eingestellt.Checked = False Then
                    wert = wert + 2
                End If
                txt_pkt_raumtherm.Text = wert.ToString
                wert = 0
            ElseIf (List_erzeugung.Items(8).Checked = True And Not index = 8) Or (List_erzeugung.Items(8).Checked = False And index = 8) Then
                ' Weather-compensated control starts at 0 and uses the same two additions, so the
                ' score ranges from 0 to 4.
                wert = 0
                If Check_zeitsteuerung.Checked = False Then
                    wert = wert + 2
                End If
                If Check_regler_eingestellt.Checked = False Then
                    wert = wert + 2
                End If
                txt_pkt_witterungsg.Text = wert.ToString
                wert = 0
            End If
            ' Item 3, when active, scores 0. Otherwise the field gets 5, so this field is always
            ' filled, even though the earlier clearing does not touch it.
            If (List_erzeugung.Items(3).Checked = True And Not index = 3) Or (List_erzeugung.Items(3).Checked = False And index = 3) Then
                txt_pkt_brennwert.Text = 0
            Else
                txt_pkt_brennwert.Text = 5
            End If
            If IsNumeric(Txt_vent.Text) Then
                ' The text is converted implicitly to Double. Empty or non-numeric text scores
                ' nothing.
                wert = Txt_vent.Text
                ' Bands are 0.7 wide starting at 1.36 and give 0 to 5 points. For example, 3.0 is
                ' at least 2.76 but below 3.46, so it scores 3.
                If wert >= 4.16 Then
                    txt_pkt_vent.Text = 5
                ElseIf wert >= 3.46 Then
                    txt_pkt_vent.Text = 4
                ElseIf wert >= 2.76 Then
                    txt_pkt_vent.Text = 3
                ElseIf wert >= 2.06 Then
                    txt_pkt_vent.Text = 2
                ElseIf wert >= 1.36 Then
                    txt_pkt_vent.Text = 1
                ElseIf wert < 1.36 Then
                    txt_pkt_vent.Text = 0
                End If
            End If
            If IsNumeric(Txt_oberfl.Text) Then
                wert = Txt_oberfl.Text
                ' Bands are roughly 0.375 wide starting at 1.19 and give 0 to 8 points. For
                ' example, 2.5 is at least 2.32 but below 2.69, so it scores 4.
                If wert >= 3.82 Then
                    txt_pkt_oberfl.Text = 8
                ElseIf wert >= 3.44 Then
                    txt_pkt_oberfl.Text = 7
                ElseIf wert >= 3.07 Then
                    txt_pkt_oberfl.Text = 6
                ElseIf wert >= 2.69 Then
                    txt_pkt_oberfl.Text = 5
                ElseIf wert >= 2.32 Then
                    txt_pkt_oberfl.Text = 4
                ElseIf wert >= 1.94 Then
                    txt_pkt_oberfl.Text = 3
                ElseIf wert >= 1.57 Then
                    txt_pkt_oberfl.Text = 2
                ElseIf wert >= 1.19 Then
                    txt_pkt_oberfl.Text = 1
                ElseIf wert < 1.19 Then
                    txt_pkt_oberfl.Text = 0
                End If
            End If
            If IsNumeric(Txt_abgas.Text) Then
                wert = Txt_abgas.Text
                ' The bands are about 0.73 wide starting at 1.37, giving 1 to 15 points, and 0
                ' below. For example, 6.0 falls in the 5.77 band and scores 7.
                If wert >= 11.64 Then
                    txt_pkt_abgas.Text = 15
                ElseIf wert >= 10.9 Then
                    txt_pkt_abgas.Text = 14
                ElseIf wert >= 10.17 Then
                    txt_pkt_abgas.Text = 13
                ElseIf wert >= 9.44 Then
                    txt_pkt_abgas.Text = 12
                ElseIf wert >= 8.71 Then
                    txt_pkt_abgas.Text = 11
                ElseIf wert >= 7.97 Then
                    txt_pkt_abgas.Text = 10
                ElseIf wert >= 7.24 Then
                    txt_pkt_abgas.Text = 9
                ElseIf wert >= 6.51 Then
                    txt_pkt_abgas.Text = 8
                ElseIf wert >= 5.77 Then
                    txt_pkt_abgas.Text = 7
                ElseIf wert >= 5.04 Then
                    txt_pkt_abgas.Text = 6
                ElseIf wert >= 4.31 Then
                    txt_pkt_abgas.Text = 5
                ElseIf wert >= 3.57 Then
                    txt_pkt_abgas.Text = 4
                ElseIf wert >= 2.84 Then
                    txt_pkt_abgas.Text = 3
                ElseIf wert >= 2.1 Then
                    txt_pkt_abgas.Text = 2
                ElseIf wert >= 1.37 Then
                    txt_pkt_abgas.Text = 1
                ElseIf wert < 1.37 Then
                    txt_pkt_abgas.Text = 0
                End If
            End If
            ' The heating load must have been worked out, so that SubItems(1) exists.
            If List_Kessel.Items(0).SubItems.Count > 1 And IsNumeric(Txt_nennleistung.Text) Then
                ' The oversize test applies when hot-water preparation is off, or when it is on
                ' and the nominal power is above 30. The text is compared numerically through
                ' implicit conversion.
                If (Check_Trinkw.Checked = True And Txt_nennleistung.Text > 30) Or (Check_Trinkw.Checked = False) Then
                    ' A boiler counts as oversized above 1.5 times the heating load. With a load
                    ' of 20 the limit is 30, so a nominal power of 35 checks item 4, colours it
                    ' red and scores 5. A power of exactly 30 passes and scores 0.
                    If Txt_nennleistung.Text > (List_Kessel.Items(0).SubItems(1).Text * 1.5) Then
                        List_erzeugung.Items(4).Checked = True
                        List_erzeugung.Items(4).ForeColor = Color.Red
                        txt_pkt_kesseldim.Text = 5
                    Else
                        List_erzeugung.Items(4).Checked = False
                        txt_pkt_kesseldim.Text = 0
                        List_erzeugung.Items(4).ForeColor = Color.GreenYellow
                    End If
                Else
                    ' A hot-water boiler with at most 30 nominal power is never scored as
                    ' oversized. Item 4 is cleared and scores 0 whatever the heating load is.
                    If Check_Trinkw.Checked = True Then
                        List_erzeugung.Items(4).Checked = False
                        txt_pkt_kesseldim.Text = 0
                        List_erzeugung.Items(4).ForeColor = Color.GreenYellow
                    End If
                End If
            End If
        End If
    End Sub

End Class
