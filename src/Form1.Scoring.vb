' Scores a heating system in three categories, generation, distribution and transfer, from the
' form's list views, combo boxes and text boxes, then totals them on an evaluation page.
' Berechnung_Verteilung and Berechnung_Uebergabe write per-item scores as text into score fields.
' Auswertung_Punkte reads those fields back, sums them per category and overall, copies them into
' evaluation fields and moves an arrow along a bar. The score fields are the only link between the
' steps, so a calculation must run before Auswertung_Punkte, as the menu handlers do. An index
' argument makes one list item's check state count as flipped, and -1 uses the current states;
' while laden is set, nothing is recomputed.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Berechung der Pkt pro Kategorie
    Private Sub Berechnung_Verteilung(ByVal index As Integer)
        ' While laden is set nothing is cleared or recomputed, so every score field keeps its
        ' current text.
        If Not laden Then
            Dim ga As Double
            Dim la As Double, ba As Double, ha As Double
            Dim Ak As Double, Uk As Double
            Dim Vs As Double, FP As Double, P1 As Double

            ' All four distribution scores are emptied first, so any case below that sets nothing
            ' leaves its field empty, and Auswertung_Punkte then adds nothing for it.
            Txt_pkt_einrohrsys.Text = ""
            Txt_pkt_zweirohrsys.Text = ""
            Txt_pkt_pumpe.Text = ""
            Txt_pkt_daemmung.Text = ""

            ' Each condition of this shape reads item i's effective state: its Checked value,
            ' flipped when i equals index. With index -1 no item is flipped. Item 0 selects the
            ' one-pipe score, otherwise item 2 opens the two-pipe score; with both unchecked no
            ' hydraulic score is set.
            If (List_verteilung.Items(0).Checked = True And index <> 0) Or (List_verteilung.Items(0).Checked = False And index = 0) Then
                ' The two tests on item 1 are complementary, so exactly one applies: unchecked
                ' gives 7 one-pipe points, checked gives 3.
                If (List_verteilung.Items(1).Checked = False And index <> 1) Or (List_verteilung.Items(1).Checked = True And index = 1) Then
                    txt_pkt_einrohrsys.Text = 7
                Else
                    'punkte bleiben gleich
                End If
                If (List_verteilung.Items(1).Checked = True And index <> 1) Or (List_verteilung.Items(1).Checked = False And index = 1) Then
                    txt_pkt_einrohrsys.Text = 3
                End If
            Else
                If (List_verteilung.Items(2).Checked = True And index <> 2) Or (List_verteilung.Items(2).Checked = False And index = 2) Then
                    ' In both branches below item 4 alone decides the two-pipe score: checked
                    ' gives 0, unchecked gives 7.
                    If (List_verteilung.Items(3).Checked = False And index <> 3) Or (List_verteilung.Items(3).Checked = True And index = 3) Then
                        If (List_verteilung.Items(4).Checked = True And index <> 4) Or (List_verteilung.Items(4).Checked = False And index = 4) Then
                            txt_pkt_zweirohrsys.Text = 0
                        Else
                            'punkte bleiben gleich
                        End If
                        If (List_verteilung.Items(4).Checked = False And index <> 4) Or (List_verteilung.Items(4).Checked = True And index = 4) Then
                            txt_pkt_zweirohrsys.Text = 7
                        End If
                    Else
                        If (List_verteilung.Items(3).Checked = True And index <> 3) Or (List_verteilung.Items(3).Checked = False And index = 3) Then
                            If (List_verteilung.Items(4).Checked = True And index <> 4) Or (List_verteilung.Items(4).Checked = False And index = 4) Then
                                txt_pkt_zweirohrsys.Text = 0
                            Else
                                'punkte bleiben gleich
                            End If
                            If (List_verteilung.Items(4).Checked = False And index <> 4) Or (List_verteilung.Items(4).Checked = True And index = 4) Then
                                txt_pkt_zweirohrsys.Text = 7
                            End If
                        End If
                    End If
                End If
            End If

            ' Own points take precedence over the combo box; an empty own-points box leaves the
            ' insulation score empty. Combo indexes 0, 1 and 2 give 20, 10 and 0, and no selection
            ' leaves it empty.
            If check_eigenePkt.Checked = True Then
                If Txt_eigenePkt.Text <> "" Then
                    Txt_pkt_daemmung.Text = Txt_eigenePkt.Text
                End If
            Else
                If Cmb_daemmung.SelectedIndex = 0 Then
                    Txt_pkt_daemmung.Text = 20
                End If
                If Cmb_daemmung.SelectedIndex = 1 Then
                    Txt_pkt_daemmung.Text = 10
                End If
                If Cmb_daemmung.SelectedIndex = 2 Then
                    Txt_pkt_daemmung.Text = 0
                End If
            End If
            'Volumenstrom berechnen, falls der Druck vom Kessel in der Liste eingetragen ist
            '----------------------------------------------------------------------------
            If List_Kessel.Items(0).SubItems(0).Text <> "" Then
                ' Ak holds the temperature spread matched by the exact combo text; with no match
                ' it keeps its initial 0.
                If Cmb_Systemp.Text = "Spreizung 20 K" Then
                    Ak = 20
                Else
                End If
                If Cmb_Systemp.Text = "Spreizung 15 K" Then
                    Ak = 15
                Else
                End If
                If Cmb_Systemp.Text = "Spreizung 10 K" Then
                    Ak = 10
                Else
                End If
                If Cmb_Systemp.Text = "Fußbodenheizung" Then
                    Ak = 7
                End If
                ' P1 is the boiler's second subitem divided by 1.163 times the spread, e.g. 11630
                ' with a 10 K spread gives 11630 / 11.63 = 1000. If the text does not convert, the
                ' exception is swallowed and P1 keeps 0.
                Try
                    P1 = List_Kessel.Items(0).SubItems(1).Text / (1.163 * Ak)
                Catch ex As Exception

                End Try
                ' Ak is reused as scratch space below, so it is reset after each use.
                Ak = 0
                lbl_volstrom.Text = Math.Round(P1, 2).ToString
            End If
            '-----------------------------------------------------------------------------
            'Wärmebedarf berechnen von Gebäude, falls Geschosshöhe und Fläche eingetragen sind
            If IsNumeric(Txt_geb_flaeche.Text) And IsNumeric(Txt_geb_geschosshoehe.Text) Then
                ' Both building fields hold numbers that CDbl accepts; otherwise Vs stays 0.
                ha = CDbl(Txt_geb_geschosshoehe.Text)
                ' la and ga are derived from the floor area, and Ak is the area over their
                ' product. With area 100 and height 2.5: la = 11.99, ga = 2.72·ln 100 − 6.62 ≈
                ' 5.906, Ak ≈ 1.412, Uk = 2·(11.99 + 2.953 + 3.530 + 10) ≈ 56.95.
                ba = 10
                la = 11.4 + 0.0059 * CDbl(Txt_geb_flaeche.Text)
                ga = 2.72 * Math.Log(CDbl(Txt_geb_flaeche.Text)) - 6.62
                Ak = CDbl(Txt_geb_flaeche.Text) / (la * ga)
                Uk = 2 * (la + ga / 2 + ha * Ak + ba)
                Ak = 0
                ' Cmb_Heizk adds 3, 5, 28 or 30 to 0.13·Uk; any other index leaves Ak at 0 and
                ' therefore Vs at 0. In the example, index 0 gives 10.40 and Vs = 10.40 / 9.81 ≈
                ' 1.06.
                If Cmb_Heizk.SelectedIndex = 0 Then
                    Ak = Uk * 0.13 + 3
                Else
                End If
                If Cmb_Heizk.SelectedIndex = 1 Then
                    Ak = Uk * 0.13 + 5
                Else
                End If
                If Cmb_Heizk.SelectedIndex = 2 Then
                    Ak = Uk * 0.13 + 28
                Else
                End If
                If Cmb_Heizk.SelectedIndex = 3 Then
                    Ak = Uk * 0.13 + 30
                End If
                Vs = Ak / 9.81
                Ak = 0

            End If
            'Soll-Leistung von Pumpe Berechnen
            Ak = (9810 * Vs * P1) / 3600
            ' Ak on the line before combines Vs and P1; Ak = 1 gives FP = 2.21 + 55·(1 − e^−0.39)
            ' ≈ 19.97. If Vs or P1 is 0, both Ak and FP are 0, and then any positive entered power
            ' exceeds the limit.
            FP = 2.21 * Ak + 55 * (1 - Math.Exp(-0.39 * Ak))
            'Pumpe auswerten
            If Radio_ungeregelt.Checked = True Then
                ' An unregulated pump scores 10 when its entered power is more than 20 % above FP
                ' (above 23.96 for FP 19.97), otherwise 5. A non-numeric entry leaves the pump
                ' score empty and the labels unchanged.
                If IsNumeric(Txt_Leistung.Text) Then
                    If CDbl(Txt_Leistung.Text) > FP * 1.2 Then
                        lbl_pumpe_dim.ForeColor = Color.Red
                        lbl_pumpe_dim.Text = "      überdimensioniert"
                        txt_pkt_pumpe.Text = 10
                    Else
                        lbl_pumpe_dim.ForeColor = Color.Blue
                        lbl_pumpe_dim.Text = "      nicht überdimensioniert"
                        txt_pkt_pumpe.Text = 5
                    End If
                    lbl_pumpe1.Text = "      Ist-Leistung: " & Txt_Leistung.Text
                    lbl_soll_leistung2.Text = "Soll-Leistung:"
                    lbl_soll_leistung.Text = Math.Round(FP, 2).ToString
                End If
            Else
                If Radio_geregelt.Checked = True Then
                    If IsNumeric(Txt_Foerderh.Text) Then
                        ' A regulated pump scores 5 when the entered head is more than 15 % above
                        ' Vs, otherwise 0; with Vs 1.06 the limit is 1.219. If neither radio
                        ' button is checked, the pump score stays empty.
                        If CDbl(Txt_Foerderh.Text) > Vs * 1.15 Then
                            lbl_pumpe_dim.ForeColor = Color.Red
                            lbl_pumpe_dim.Text = "      zu hoch eingest."
                            txt_pkt_pumpe.Text = 5
                        Else
                            lbl_pumpe_dim.ForeColor = Color.Blue
                            lbl_pumpe_dim.Text = "      korrekt eingest."
                            txt_pkt_pumpe.Text = 0
                        End If
                        lbl_pumpe1.Text = "      Ist-Höhe: " & Txt_Foerderh.Text
                        lbl_soll_leistung2.Text = "Soll-Höhe:"
                        lbl_soll_leistung.Text = Math.Round(Vs, 2).ToString
                    End If
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Clears all eight transfer fields, then fills radiator or floor-heating scores using the same
    ''' flipped-item test on index as Berechnung_Verteilung.
    ''' </summary>
    Private Sub Berechnung_Uebergabe(ByVal index As Integer)
        If Not laden Then
            Dim PKt As Integer
            txt_pkt_handrad.Text = ""
            txt_pkt_ohneCencer.Text = ""
            txt_pkt_ventilalt.Text = ""
            txt_pkt_ventilneu.Text = ""
            txt_pkt_zeitprog.Text = ""
            txt_pkt_handventil.Text = ""
            txt_pkt_einzelraumreg.Text = ""
            txt_pkt_fuss_zeitprog.Text = ""
            If Radio_heizk.Checked = True Then
                ' The tests run in list order and each overwrites PKt, so the effectively checked
                ' item with the highest index wins with 15, 10, 6, 2 or 0. If none is checked, PKt
                ' keeps its default 0.
                If (List_Heizkoerper.Items(0).Checked = True And index <> 0) Or (List_Heizkoerper.Items(0).Checked = False And index = 0) Then
                    PKt = 15
                End If
                If (List_Heizkoerper.Items(1).Checked = True And index <> 1) Or (List_Heizkoerper.Items(1).Checked = False And index = 1) Then
                    PKt = 10
                End If
                If (List_Heizkoerper.Items(2).Checked = True And index <> 2) Or (List_Heizkoerper.Items(2).Checked = False And index = 2) Then
                    PKt = 6
                End If
                If (List_Heizkoerper.Items(3).Checked = True And index <> 3) Or (List_Heizkoerper.Items(3).Checked = False And index = 3) Then
                    PKt = 2
                End If
                If (List_Heizkoerper.Items(4).Checked = True And index <> 4) Or (List_Heizkoerper.Items(4).Checked = False And index = 4) Then
                    PKt = 0
                End If
                ' Covered radiators add 2 unless item 0 counts as checked, turning item 1's 10
                ' into 12, item 2's 6 into 8, item 3's 2 into 4 and item 4's 0 into 2.
                If (List_Heizkoerper.Items(0).Checked = True And index <> 0) Or (List_Heizkoerper.Items(0).Checked = False And index = 0) Then
                Else
                    If Check_verdeckt.Checked = True Then
                        PKt = PKt + 2
                    End If
                End If

                ' The final value picks the single field that shows it; 12 and 10 share a field,
                ' as do 8 and 6.
                If PKt = 15 Then
                    txt_pkt_handrad.Text = PKt
                End If
                If PKt = 12 Or PKt = 10 Then
                    txt_pkt_ohneCencer.Text = PKt
                End If
                If PKt = 8 Or PKt = 6 Then
                    txt_pkt_ventilalt.Text = PKt
                End If
                If PKt = 4 Then
                    txt_pkt_ventilneu.Text = PKt
                End If
                If PKt = 0 Then
                    txt_pkt_zeitprog.Text = PKt
                End If
                ' A value of 2 comes either from item 3 without covering or from item 4 with
                ' covering, so the source item decides which field shows it.
                If PKt = 2 And ((List_Heizkoerper.Items(3).Checked = True And index <> 3) Or (List_Heizkoerper.Items(3).Checked = False And index = 3)) Then
                    txt_pkt_ventilneu.Text = PKt
                End If
                If PKt = 2 And ((List_Heizkoerper.Items(4).Checked = True And index <> 4) Or (List_Heizkoerper.Items(4).Checked = False And index = 4)) Then
                    txt_pkt_zeitprog.Text = PKt
                End If
            Else
                If Radio_fussbodenh.Checked = True Then
                    ' Floor-heating items are scored independently, so several fields can be
                    ' filled at once; Auswertung_Punkte later counts only the last non-empty one.
                    If (List_Fussbodenh.Items(0).Checked = True And index <> 0) Or (List_Fussbodenh.Items(0).Checked = False And index = 0) Then
                        txt_pkt_handventil.Text = 15
                    End If
                    If (List_Fussbodenh.Items(1).Checked = True And index <> 1) Or (List_Fussbodenh.Items(1).Checked = False And index = 1) Then
                        txt_pkt_einzelraumreg.Text = 3
                    End If
                    If (List_Fussbodenh.Items(2).Checked = True And index <> 2) Or (List_Fussbodenh.Items(2).Checked = False And index = 2) Then
                        txt_pkt_fuss_zeitprog.Text = 0
                    End If
                End If
            End If
        End If
    End Sub
    'Verteilung der Punkte auf die Listen im Auswertungsmenü nach der Berechnung
    Private Sub Auswertung_Punkte()
        ' PKt is an Integer, and field texts are converted implicitly when assigned or added.
        ' Every non-empty score field must therefore hold numeric text, including own insulation
        ' points copied from Txt_eigenePkt.
        Dim PKt As Integer = 0
        If Not laden Then
            'Punkte berechnung
            'Wärmeerzeugung
            If txt_pkt_ungereg.Text <> "" Then
                ' The three control options overwrite rather than add, so only the last non-empty
                ' one of ungereg, raumtherm and witterungsg counts. The remaining generator scores
                ' are added on top.
                PKt = txt_pkt_ungereg.Text
            Else
            End If
            If txt_pkt_raumtherm.Text <> "" Then
                PKt = txt_pkt_raumtherm.Text
            Else
            End If
            If txt_pkt_witterungsg.Text <> "" Then
                PKt = txt_pkt_witterungsg.Text
            End If

            If txt_pkt_abgas.Text <> "" Then
                PKt = PKt + txt_pkt_abgas.Text
            End If
            If txt_pkt_brennwert.Text <> "" Then
                PKt = PKt + txt_pkt_brennwert.Text
            End If
            If txt_pkt_oberfl.Text <> "" Then
                PKt = PKt + txt_pkt_oberfl.Text
            End If
            If txt_pkt_vent.Text <> "" Then
                PKt = PKt + txt_pkt_vent.Text
            End If
            If txt_pkt_kesseldim.Text <> "" Then
                PKt = PKt + txt_pkt_kesseldim.Text
            End If
            txt_ausw_pkt_waermeerz.Text = PKt
            PKt = 0
            'Wärmeverteilung
            If txt_pkt_einrohrsys.Text <> "" Then
                ' One-pipe and two-pipe scores also overwrite, with two-pipe taking precedence;
                ' pump and insulation scores are added.
                PKt = txt_pkt_einrohrsys.Text
            Else

            End If
            If txt_pkt_zweirohrsys.Text <> "" Then
                PKt = txt_pkt_zweirohrsys.Text
            End If
            If txt_pkt_pumpe.Text <> "" Then
                PKt = PKt + txt_pkt_pumpe.Text
            End If
            If Txt_pkt_daemmung.Text <> "" Then
                PKt = PKt + Txt_pkt_daemmung.Text
            End If
            txt_ausw_pkt_waermevert.Text = PKt
            PKt = 0
            'Wärmeübergabe
            If Radio_heizk.Checked = True Then
                ' Only one transfer field per heating type counts: the last non-empty one in this
                ' order. With neither radio button checked, the transfer score is 0.
                If txt_pkt_handrad.Text <> "" Then
                    PKt = txt_pkt_handrad.Text
                End If
                If txt_pkt_ohneCencer.Text <> "" Then
                    PKt = txt_pkt_ohneCencer.Text
                End If
                If txt_pkt_ventilalt.Text <> "" Then
                    PKt = txt_pkt_ventilalt.Text
                End If
                If txt_pkt_ventilneu.Text <> "" Then
                    PKt = txt_pkt_ventilneu.Text
                End If
                If txt_pkt_zeitprog.Text <> "" Then
                    PKt = txt_pkt_zeitprog.Text
                End If
            Else
                If Radio_fussbodenh.Checked = True Then
                    If txt_pkt_handventil.Text <> "" Then
                        PKt = txt_pkt_handventil.Text
                    End If
                    If txt_pkt_einzelraumreg.Text <> "" Then
                        PKt = txt_pkt_einzelraumreg.Text
                    End If
                    If txt_pkt_fuss_zeitprog.Text <> "" Then
                        PKt = txt_pkt_fuss_zeitprog.Text
                    End If
                Else
                    'kein Ding
                End If
            End If
            txt_ausw_pkt_waermeueberg.Text = PKt
            PKt = 0
            'Gesamt
            If txt_ausw_pkt_waermeerz.Text <> "" Then
                ' The total reads back the three category fields just written, so it is their sum.
                PKt = txt_ausw_pkt_waermeerz.Text
            End If
            If txt_ausw_pkt_waermevert.Text <> "" Then
                PKt = PKt + txt_ausw_pkt_waermevert.Text
            End If
            If txt_ausw_pkt_waermeueberg.Text <> "" Then
                PKt = PKt + txt_ausw_pkt_waermeueberg.Text
            End If
            ' The next line maps the total onto a 0–100 scale across Pic_leiste's width and
            ' centres the arrow on that point: total 50, bar 400 and arrow 20 wide give Left = 200
            ' − 10 = 190.
            txt_ausw_pkt_gesamt.Text = PKt
            'Neue Punkte-Position des Pfeils festlegen-------------------------------
            Pic_pfeil.Left = (txt_ausw_pkt_gesamt.Text * Pic_leiste.Width) / 100 - Math.Round(Pic_pfeil.Width / 2)

            PKt = 0
            'auswertung wärmeerzeugung......................................................................
            txt_ausw_pkt_abgas.Text = txt_pkt_abgas.Text
            ' Generator scores are copied unchanged, empty text included.
            txt_ausw_pkt_oberfl.Text = txt_pkt_oberfl.Text
            txt_ausw_pkt_vent.Text = txt_pkt_vent.Text
            txt_ausw_pkt_brennw.Text = txt_pkt_brennwert.Text
            txt_ausw_pkt_kesseldim.Text = txt_pkt_kesseldim.Text
            txt_ausw_pkt_ungeregelt.Text = txt_pkt_ungereg.Text
            txt_ausw_pkt_raumtherm.Text = txt_pkt_raumtherm.Text
            txt_ausw_pkt_witterungsg.Text = txt_pkt_witterungsg.Text
            PKt = 0

            'auswertung wärmevert.............................................................................
            If txt_pkt_einrohrsys.Text <> "" Then
                txt_ausw_pkt_hydraulisch.Text = txt_pkt_einrohrsys.Text
            Else
            End If
            ' Two-pipe text takes precedence over one-pipe text in the single hydraulic field.
            If txt_pkt_zweirohrsys.Text <> "" Then
                txt_ausw_pkt_hydraulisch.Text = txt_pkt_zweirohrsys.Text
            End If
            If txt_pkt_pumpe.Text <> "" Then
                ' The pump text is converted for each numeric comparison. A score of 10 can only
                ' come from the unregulated mode and a score of 0 only from the regulated one.
                If txt_pkt_pumpe.Text = 10 Then
                    txt_ausw_pkt_ungereg_ueberdim.Text = 10
                Else
                End If
                If txt_pkt_pumpe.Text = 0 Then
                    txt_ausw_pkt_gereg_korrekt.Text = 0
                Else
                End If
                ' A score of 5 comes from both pump modes. List_verteilung item 5 decides whether
                ' the regulated or the unregulated field is filled.
                If txt_pkt_pumpe.Text = 5 Then
                    If List_verteilung.Items(5).Checked = True Then
                        txt_ausw_pkt_gereg_zuhoch.Text = 5
                    Else
                        txt_ausw_pkt_unger_richtig.Text = 5
                    End If
                End If

            End If
            If Txt_pkt_daemmung.Text <> "" Then
                ' Insulation 20 and 0 go to the uninsulated and fully insulated fields; own points
                ' equal to 20 or 0 land there too.
                If Txt_pkt_daemmung.Text = 20 Then
                    txt_ausw_pkt_ungedaemmt.Text = 20
                Else
                End If
                If Txt_pkt_daemmung.Text = 0 Then
                    txt_ausw_pkt_vollgedaemmt.Text = 0
                Else
                End If
                ' The moderate field takes every other insulation score.
                If Txt_pkt_daemmung.Text <> 20 And Txt_pkt_daemmung.Text <> 0 Then
                    txt_ausw_pkt_maessiggedaemmt.Text = Txt_pkt_daemmung.Text
                End If
            End If

            '-----------------------------------------------------------------------------
            'Uebergabe
            txt_ausw_pkt_handrad.Text = txt_pkt_handrad.Text
            ' Transfer scores are copied field by field. Because Berechnung_Uebergabe clears all
            ' eight fields, the fields of the heating type not chosen copy as empty.
            txt_ausw_pkt_oCencer.Text = txt_pkt_ohneCencer.Text
            txt_ausw_pkt_ventilalt.Text = txt_pkt_ventilalt.Text
            txt_ausw_pkt_ventilneu.Text = txt_pkt_ventilneu.Text
            txt_ausw_pkt_zeitprog.Text = txt_pkt_zeitprog.Text
            txt_ausw_pkt_handventil.Text = txt_pkt_handventil.Text
            txt_ausw_pkt_einzelraumreg.Text = txt_pkt_einzelraumreg.Text
            txt_ausw_pkt_einzelr_zeitprog.Text = txt_pkt_fuss_zeitprog.Text
        End If
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        ' Heizlast runs without a following Auswertung_Punkte, so the totals are not refreshed
        ' here.
        Heizlast()
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        ' Passing -1 flips no list item, so the current check states are scored. Auswertung_Punkte
        ' must follow to refresh the category and total fields from the new scores.
        Berechnung_Erzeuger(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ' Same order for distribution: scores first, then the totals that read them.
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Berechnung_Uebergabe(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub PictureBox4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox4.Paint
        ' Each repaint draws the caption in black 9-point Tahoma at (10, 4) on the picture box.
        Dim zeichnen As Graphics = e.Graphics
        Dim schrift As Font = New Font("Tahoma", 9, FontStyle.Regular)
        Dim pinsel As SolidBrush = New SolidBrush(Color.Black)
        zeichnen.DrawString("Wärmeerzeuger", schrift, pinsel, 10, 4)

    End Sub

    Private Sub PictureBox5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox5.Paint
        ' Same drawing as the other caption handlers, with a different text.
        Dim zeichnen As Graphics = e.Graphics
        Dim schrift As Font = New Font("Tahoma", 9, FontStyle.Regular)
        Dim pinsel As SolidBrush = New SolidBrush(Color.Black)
        zeichnen.DrawString("Bewertung Heizungsanlage", schrift, pinsel, 10, 4)


    End Sub

    Private Sub PictureBox3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox3.Paint
        Dim zeichnen As Graphics = e.Graphics
        Dim schrift As Font = New Font("Tahoma", 9, FontStyle.Regular)
        Dim pinsel As SolidBrush = New SolidBrush(Color.Black)
        zeichnen.DrawString("Wohngebäude", schrift, pinsel, 10, 4)
    End Sub
End Class
