' Loads one project's saved record from the local SQLite database into the form's controls and
' then recalculates the results. daten_laden reads the first Personen row whose Projekt matches
' the form's Projekt value. It copies each column into a text box, combo box, radio button or list
' item, and decodes digit-packed columns into list check states. It then mirrors building and
' generator values into the txt_ausw_ summary boxes. The laden flag is True while the controls are
' filled, and the calculation routines run only after it is cleared, even when the read failed.
Imports System.Data.SQLite


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub daten_laden()
        ' laden stays True from here until just before the recalculation calls at the end, so it
        ' covers every control change made while filling.
        laden = True
        Dim hersteller As String
        Dim Typ As String
        Dim Hersttyp_nr As String
        Dim zahl As String
        Dim Zahl_s As Integer
        Dim sql As SQLiteCommand
        Dim sqlcon As SQLiteConnection
        Dim dr As SQLiteDataReader
        Dim i As Integer
        Try
            ' The data source is a relative path, so it is resolved against the process's current
            ' working directory.
            sqlcon = New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
            sqlcon.Open()
            sql = New SQLiteCommand
            sql.Connection = sqlcon
            ' Only the first matching row is used; any further rows with the same Projekt are
            ' ignored.
            sql.CommandText = "SELECT * from Personen where Projekt = @Projekt"
            sql.Parameters.AddWithValue("@Projekt", Projekt)
            dr = sql.ExecuteReader()

            ' The return value of Read is not checked, so every column access below assumes a row
            ' was found.
            dr.Read()
            ' Each text column follows the same pattern: DBNull clears the control, and any other
            ' value is written into it.
            If IsDBNull(dr("Anrede")) Then
                Cmb_pers_anrede.Text = ""
            Else
                Cmb_pers_anrede.Text = dr("Anrede")
            End If
            If IsDBNull(dr("Name1")) Then
                Txt_pers_vorname.Text = ""
            Else
                Txt_pers_vorname.Text = dr("Name1")
            End If
            If IsDBNull(dr("Name2")) Then
                Txt_pers_nachname.Text = ""
            Else
                Txt_pers_nachname.Text = dr("Name2")
            End If
            If IsDBNull(dr("Zusatz")) Then
                Txt_pers_zusatz.Text = ""
            Else
                Txt_pers_zusatz.Text = dr("Zusatz")
            End If
            If IsDBNull(dr("Strasse")) Then
                Txt_pers_strasse.Text = ""
            Else
                Txt_pers_strasse.Text = dr("Strasse")
            End If
            If IsDBNull(dr("Ort")) Then
                Txt_pers_ort.Text = ""
            Else
                Txt_pers_ort.Text = dr("Ort")
            End If
            If IsDBNull(dr("Telefon")) Then
                Txt_pers_tel.Text = ""
            Else
                Txt_pers_tel.Text = dr("Telefon").ToString
            End If

            If IsDBNull(dr("Geschosshoehe")) Then
                Txt_geb_geschosshoehe.Text = ""
            Else
                Txt_geb_geschosshoehe.Text = dr("Geschosshoehe")
            End If
            If IsDBNull(dr("Beheizte_flaeche")) Then
                Txt_geb_flaeche.Text = ""
            Else
                Txt_geb_flaeche.Text = dr("Beheizte_flaeche")
            End If
            If IsDBNull(dr("Wohneinheiten")) Then
                Txt_geb_wohneinh.Text = ""
            Else
                Txt_geb_wohneinh.Text = dr("Wohneinheiten")
            End If
            If IsDBNull(dr("Geschosszahl")) Then
                Txt_geb_geschosszahl.Text = ""
            Else
                Txt_geb_geschosszahl.Text = dr("Geschosszahl")
            End If
            If IsDBNull(dr("Baualtersklasse")) Then
                Cmb_geb_waermesch.Text = ""
            Else
                Cmb_geb_waermesch.Text = dr("Baualtersklasse")
            End If
            If IsDBNull(dr("Baujahr")) Then
                Txt_geb_bauj.Text = ""
            Else
                Txt_geb_bauj.Text = dr("Baujahr")
            End If
            If IsDBNull(dr("Gebaeudeart")) Then
                Cmb_geb_art.Text = ""
            Else
                Cmb_geb_art.Text = dr("Gebaeudeart")
            End If
            ' Values 0 and 1 both select Radio_geregelt and 2 selects Radio_ungeregelt; NULL or
            ' any other value leaves both radio buttons as they were.
            If Not IsDBNull(dr("Typ_Leistung")) Then
                If dr("Typ_Leistung") = 0 Then
                    Radio_geregelt.Checked = True
                ElseIf dr("Typ_Leistung") = 1 Then
                    Radio_geregelt.Checked = True
                ElseIf dr("Typ_Leistung") = 2 Then
                    Radio_ungeregelt.Checked = True
                End If
            End If
            If IsDBNull(dr("Foerderhoehe_eingest")) Then
                Txt_Foerderh.Text = ""
            Else
                Txt_Foerderh.Text = dr("Foerderhoehe_eingest").ToString
            End If
            If IsDBNull(dr("Pumpenleistung")) Then
                Txt_Leistung.Text = ""
            Else
                Txt_Leistung.Text = dr("Pumpenleistung").ToString
            End If
            ' For the two combo boxes below, a NULL column selects the first entry instead of
            ' clearing the text.
            If IsDBNull(dr("Heizflaechenart")) Then
                Cmb_Heizk.SelectedIndex = 0
            Else
                Cmb_Heizk.Text = dr("Heizflaechenart")
            End If
            If IsDBNull(dr("Systemtemp")) Then
                Cmb_Systemp.SelectedIndex = 0
            Else
                Cmb_Systemp.Text = dr("Systemtemp")
            End If
            If IsDBNull(dr("Nennwaermeleistung")) Then
                Txt_nennleistung.Text = ""
            Else
                Txt_nennleistung.Text = dr("Nennwaermeleistung")
            End If
            If IsDBNull(dr("Abgasverlust")) Then
                Txt_abgas.Text = ""
            Else
                Txt_abgas.Text = dr("Abgasverlust")
            End If
            If IsDBNull(dr("Oberflaechenverlust")) Then
                Txt_oberfl.Text = ""
            Else
                Txt_oberfl.Text = dr("Oberflaechenverlust")
            End If
            If IsDBNull(dr("Ventilationsverlust")) Then
                Txt_vent.Text = ""
            Else
                Txt_vent.Text = dr("Ventilationsverlust")
            End If
            ' Only a stored 1 checks item 3; NULL, 0 and every other value uncheck it.
            If IsDBNull(dr("Brennwertnutzung")) Then
                List_erzeugung.Items(3).Checked = False
            ElseIf dr("Brennwertnutzung") = 1 Then
                List_erzeugung.Items(3).Checked = True
            Else
                List_erzeugung.Items(3).Checked = False
            End If
            ' The column packs digits: the first selects an erzeugung item, the second the
            ' time-control box and the third the controller-set box. NULL, zero and negatives fall
            ' back to "1".
            If IsDBNull(dr("Regelung_Waermeerzeuger")) Then
                zahl = "1"
            ElseIf dr("Regelung_Waermeerzeuger") > 0 Then
                zahl = dr("Regelung_Waermeerzeuger")
            Else
                zahl = "1"
            End If
            Zahl_s = CInt(Mid(zahl, 1, 1))
            ' Item index is first digit plus 5, so a stored 312 checks item 8.
            List_erzeugung.Items(Zahl_s + 5).Checked = True
            ' Compares the string numerically with 1, so only the plain default skips the option
            ' digits. Any other value needs at least three digits, because CInt of the empty Mid
            ' result throws and ends the load in the Catch. Example: 312 checks the time control
            ' and leaves the controller box unchecked.
            If zahl <> 1 Then
                Zahl_s = CInt(Mid(zahl, 2, 1))
                If Zahl_s = 1 Then Check_zeitsteuerung.Checked = True Else Check_zeitsteuerung.Checked = False
                Zahl_s = CInt(Mid(zahl, 3, 1))
                If Zahl_s = 1 Then Check_regler_eingestellt.Checked = True Else Check_regler_eingestellt.Checked = False
            End If
            ' Rohrsystem is digit-packed as well; NULL, zero and negatives fall back to "11". The
            ' branches below only check items and never uncheck any.
            If IsDBNull(dr("Rohrsystem")) Then
                zahl = "11"
            ElseIf dr("Rohrsystem") > 0 Then
                zahl = dr("Rohrsystem")
            Else
                zahl = "11"
            End If
            ' A first digit of 1 checks item 0, and a second digit of 2 also checks item 1. The
            ' default "11" checks item 0 alone; "12" checks items 0 and 1.
            Zahl_s = CInt(Mid(zahl, 1, 1))
            If Zahl_s = 1 Then
                If List_verteilung.Items(0).Checked = True Then
                Else
                    ' Tag is set to 1 before an item's check state is changed here and in every
                    ' branch below.
                    List_verteilung.Tag = 1
                    List_verteilung.Items(0).Checked = True
                End If

                Zahl_s = CInt(Mid(zahl, 2, 1))
                If Zahl_s = 2 Then
                    List_verteilung.Tag = 1
                    If List_verteilung.Items(1).Checked = True Then

                    Else
                        List_verteilung.Items(1).Checked = True
                    End If
                End If

            Else
                ' The first digit 2 with second digit 1 checks item 2, plus item 4 when the last
                ' digit is 1; the area digit before it may be missing. Example: "2111" and "211"
                ' check items 2 and 4.
                Zahl_s = CInt(Mid(zahl, 1, 1))
                ' First digits other than 1 or 2 change no item.
                If Zahl_s = 2 Then
                    Zahl_s = CInt(Mid(zahl, 2, 1))
                    If Zahl_s = 1 Then
                        If List_verteilung.Items(2).Checked = True Then
                        Else
                            List_verteilung.Tag = 1
                            List_verteilung.Items(2).Checked = True
                        End If

                        ' Reads the last digit rather than a fixed position, so both the three-
                        ' and four-digit forms reach the same flag.
                        Zahl_s = CInt(Mid(zahl, Len(zahl), 1))
                        If Zahl_s = 1 Then
                            List_verteilung.Tag = 1
                            If List_verteilung.Items(4).Checked = True Then

                            Else
                                List_verteilung.Items(4).Checked = True
                            End If
                        End If
                    ElseIf Zahl_s = 2 Then
                        If List_verteilung.Items(2).Checked = True Then
                        Else
                            List_verteilung.Tag = 1
                            List_verteilung.Items(2).Checked = True
                        End If
                        If List_verteilung.Items(3).Checked = False Then
                            List_verteilung.Tag = 1
                            List_verteilung.Items(3).Checked = True
                        End If

                        Zahl_s = CInt(Mid(zahl, 3, 1))
                        If Zahl_s = 1 Then
                            List_verteilung.Tag = 1
                            If List_verteilung.Items(4).Checked = True Then

                            Else
                                List_verteilung.Items(4).Checked = True
                            End If
                        End If
                    End If
                End If
            End If
            ' NULL selects combo index 2, and 0 changes nothing. Any other value checks item 8,
            ' then -1 loads custom points from Pkt_daemmung. A positive value n selects combo
            ' index n - 1, so 3 selects index 2.
            If IsDBNull(dr("Rohrleitungsdaemmung")) Then
                Cmb_daemmung.SelectedIndex = 2
            Else
                If dr("Rohrleitungsdaemmung") <> 0 Then
                    If List_verteilung.Items(8).Checked = True Then
                    Else
                        List_verteilung.Tag = 1
                        List_verteilung.Items(8).Checked = True
                    End If
                    If dr("Rohrleitungsdaemmung") = -1 Then
                        check_eigenePkt.Checked = True
                        Txt_eigenePkt.Text = dr("Pkt_daemmung").ToString
                    Else
                        check_eigenePkt.Checked = False
                        Cmb_daemmung.SelectedIndex = dr("Rohrleitungsdaemmung") - 1
                    End If
                End If
            End If
            ' If any of the three heating-surface columns is NULL, all related controls are
            ' cleared: radiator items 0 to 4, underfloor items 0 to 2, both radio buttons and the
            ' concealed flag.
            If IsDBNull(dr("Heizkoerperventile")) Or IsDBNull(dr("Einbausituation")) Or IsDBNull(dr("Fussbodenheizung")) Then
                Radio_heizk.Checked = False
                Radio_fussbodenh.Checked = False
                Check_verdeckt.Checked = False
                For i = 0 To 4
                    List_Heizkoerper.Items(i).Checked = False
                    If i < 3 Then List_Fussbodenh.Items(i).Checked = False
                Next
            Else
                ' A positive radiator valve code takes precedence, and underfloor heating is
                ' applied only when it is not positive. Either way the item index is the code
                ' minus 1, so 2 checks item 1. Nothing is unchecked on this path.
                If dr("Heizkoerperventile") > 0 Then
                    List_Heizkoerper.Items(CInt(dr("Heizkoerperventile")) - 1).Checked = True
                    If dr("Einbausituation") = 1 Then
                        Check_verdeckt.Checked = True
                    Else
                        Check_verdeckt.Checked = False
                    End If
                ElseIf dr("Fussbodenheizung") > 0 Then
                    List_Fussbodenh.Items(CInt(dr("Fussbodenheizung")) - 1).Checked = True
                End If
            End If
            ' These copies read the controls filled above, so they must stay after those
            ' assignments.
            txt_ausw_geschosshoehe.Text = Txt_geb_geschosshoehe.Text
            txt_ausw_flaeche.Text = Txt_geb_flaeche.Text
            txt_ausw_wohneinh.Text = Txt_geb_wohneinh.Text
            txt_ausw_geschosszahl.Text = Txt_geb_geschosszahl.Text
            txt_ausw_waermesch.Text = Cmb_geb_waermesch.Text
            txt_ausw_baujahr.Text = Txt_geb_bauj.Text
            txt_ausw_gebaeudeart.Text = Cmb_geb_art.Text
            txt_ausw_waermeleistung.Text = Txt_nennleistung.Text

            If IsDBNull(dr("Errichtungsjahr")) Then
                txt_ausw_errichtung.Text = ""
            Else
                txt_ausw_errichtung.Text = dr("Errichtungsjahr")
            End If
            If IsDBNull(dr("Brennstoff")) Then
                txt_ausw_brennstoff.Text = ""
            Else
                txt_ausw_brennstoff.Text = dr("Brennstoff")
            End If
            If IsDBNull(dr("Feuerstaettenart")) Then
                txt_ausw_feuerstaettenart.Text = ""
            Else
                txt_ausw_feuerstaettenart.Text = dr("Feuerstaettenart")
            End If
            If IsDBNull(dr("Anlagenart")) Then
                txt_ausw_anlagenart.Text = ""
            Else
                txt_ausw_anlagenart.Text = dr("Anlagenart")
            End If
            If Not IsDBNull(dr("Hersteller")) Then
                hersteller = dr("Hersteller")
            Else
                hersteller = ""
            End If
            If Not IsDBNull(dr("Typ")) Then
                Typ = dr("Typ")
            Else
                Typ = ""
            End If
            If Not IsDBNull(dr("HerstellerNr")) Then
                Hersttyp_nr = dr("HerstellerNr")
            Else
                Hersttyp_nr = ""
            End If
            ' Missing parts become empty strings, so a row with all three NULL shows ", , ".
            txt_ausw_hersttypnr.Text = hersteller & ", " & Typ & ", " & Hersttyp_nr
            If IsDBNull(dr("Betriebsweise")) Then
                txt_ausw_betriebsweise.Text = ""
            Else
                ' "1" and "2" map to fixed labels; any other value leaves the previous text in
                ' place.
                If dr("Betriebsweise") = "1" Then
                    txt_ausw_betriebsweise.Text = "Raumluftabhängig"
                Else

                End If
                If dr("Betriebsweise") = "2" Then
                    txt_ausw_betriebsweise.Text = "Raumluftunabhängig"
                End If
            End If
            dr.Close()
            sqlcon.Close()
        Catch ex As Exception
            ' On any exception the remaining fields keep their previous contents; the Finally
            ' closes the reader and connection.
            MessageBox.Show("SQL Fehler beim Auslesen der Datenbank! " & ex.Message)
        Finally
            If dr IsNot Nothing Then dr.Close()
            If sqlcon IsNot Nothing Then sqlcon.Close()
        End Try
        ' This code is outside the Try, so the flag is reset and the calculations run after both a
        ' successful and a failed load. They run in this order, each with -1, and finish with the
        ' point evaluation.
        laden = False
        Heizlast()
        Berechnung_Erzeuger(-1)
        Berechnung_Uebergabe(-1)
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

End Class
