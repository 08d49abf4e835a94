' Saves the form's values for the current project into its row of the SQLite table Personen. The
' single method first reads the stored row on one connection and collects column-name/value pairs
' from the controls into a fixed array. It compares each value with the stored one to decide
' whether the change flag and timestamp are set. Then it closes the read and turns the array into
' one parameterized UPDATE, which runs on a second connection. The form's Projekt value selects
' the row in both the read and the update.
Imports System.Data.SQLite

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Control values become strings or small numeric codes. Pairs are added in a fixed order, and
    ''' eintrag records whether anything differs from the stored row. Everything is written in one
    ''' UPDATE, so the row either gets every collected value or none of them.
    ''' </summary>
    Public Sub daten_speichern()
        ' Declared outside the Try, so that the Finally closes them after an exception too.
        Dim mySQLConn_in As SQLiteConnection
        Dim mydata_io As SQLiteDataReader
        ' This is the write connection, separate from the read connection opened below. It is
        ' created before the Try so that the Finally can always close it.
        Dim myDB = New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        Try
            ' There are 51 slots, each holding a column name in column 0 and a value in column 1.
            ' Counting every block below gives at most 31 pairs, so the array never overflows.
            ' Unused slots stay Nothing, and VB string comparison treats Nothing as equal to "",
            ' so the later scans skip them.
            Dim array_speicher(50, 1) As String
            Dim sql, sql2 As String
            ' This becomes True as soon as any collected value differs from the stored column. It
            ' decides later whether sys_updt and sys_date are written.
            Dim eintrag As Boolean = False
            ' This is the next free slot. Each block writes there and then increments it, so after
            ' a block speicher_index - 1 points at the pair just added.
            Dim speicher_index As Integer = 0
            sql = "UPDATE 'Personen' SET "

            Dim myCmd_in As SQLiteCommand = New SQLiteCommand

            mySQLConn_in = New SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
            mySQLConn_in.Open()

            myCmd_in.Connection = mySQLConn_in

            ' Reads the row as stored now, so each form value can be compared against it.
            myCmd_in.CommandText = "SELECT * from Personen where Projekt = " + Projekt.ToString

            mydata_io = myCmd_in.ExecuteReader
            ' A row for Projekt must exist. Without one, the first column access below throws, the
            ' Catch shows the message, and nothing is written.
            mydata_io.Read()

            'Personen-Anrede
            If Cmb_pers_anrede.Text <> "" Or mydata_io("Anrede") <> "" Then
                ' A pair is added when either the form or the stored row has a value. Clearing a
                ' field therefore writes "" over the old value, while a field empty on both sides
                ' stays out of the UPDATE. The same rule repeats for every text and combo field
                ' below.
                array_speicher(speicher_index, 0) = "Anrede"
                array_speicher(speicher_index, 1) = Cmb_pers_anrede.Text
                speicher_index = speicher_index + 1
            Else
            End If

            ' The change test is independent of the inclusion test: any mismatch sets eintrag,
            ' even one that only clears a stored value.
            If Not (mydata_io("Anrede") = Cmb_pers_anrede.Text) Then
                eintrag = True
            Else
            End If

            'Personen-Vorname
            If Txt_pers_vorname.Text <> "" Or mydata_io("Name1") <> "" Then
                array_speicher(speicher_index, 0) = "Name1"
                array_speicher(speicher_index, 1) = Txt_pers_vorname.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Name1") = Txt_pers_vorname.Text) Then
                eintrag = True
            Else
            End If

            'Personen-Nachname
            If Txt_pers_nachname.Text <> "" Or mydata_io("Name2") <> "" Then
                array_speicher(speicher_index, 0) = "Name2"
                array_speicher(speicher_index, 1) = Txt_pers_nachname.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Name2") = Txt_pers_nachname.Text) Then
                eintrag = True
            Else
            End If

            'Personen-Zusatz
            If Txt_pers_zusatz.Text <> "" Or mydata_io("Zusatz") <> "" Then
                array_speicher(speicher_index, 0) = "Zusatz"
                array_speicher(speicher_index, 1) = Txt_pers_zusatz.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Zusatz") = Txt_pers_zusatz.Text) Then
                eintrag = True
            Else
            End If

            'Personen-Strasse
            If Txt_pers_strasse.Text <> "" Or mydata_io("Strasse") <> "" Then
                array_speicher(speicher_index, 0) = "Strasse"
                array_speicher(speicher_index, 1) = Txt_pers_strasse.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Strasse") = Txt_pers_strasse.Text) Then
                eintrag = True
            Else
            End If

            'Personen-Ort
            If Txt_pers_ort.Text <> "" Or mydata_io("Ort") <> "" Then
                array_speicher(speicher_index, 0) = "Ort"
                array_speicher(speicher_index, 1) = Txt_pers_ort.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Ort") = Txt_pers_ort.Text) Then
                eintrag = True
            Else
            End If

            'Personen-Telefon
            If Txt_pers_tel.Text <> "" Or mydata_io("Telefon") <> "" Then
                array_speicher(speicher_index, 0) = "Telefon"
                array_speicher(speicher_index, 1) = Txt_pers_tel.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Telefon") = Txt_pers_tel.Text) Then
                eintrag = True
            Else
            End If

            'Gebaeude-Geschosshoehe
            If Txt_geb_geschosshoehe.Text <> "" Or mydata_io("Geschosshoehe") <> "" Then
                array_speicher(speicher_index, 0) = "Geschosshoehe"
                array_speicher(speicher_index, 1) = Txt_geb_geschosshoehe.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Geschosshoehe") = Txt_geb_geschosshoehe.Text) Then
                eintrag = True
            Else
            End If

            'Gebaeude-beheizte Flaeche
            If Txt_geb_flaeche.Text <> "" Or mydata_io("Beheizte_flaeche") <> "" Then
                array_speicher(speicher_index, 0) = "Beheizte_flaeche"
                array_speicher(speicher_index, 1) = Txt_geb_flaeche.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Beheizte_flaeche") = Txt_geb_flaeche.Text) Then
                eintrag = True
            Else
            End If

            'Gebaeude-Wohneinheiten
            If Txt_geb_wohneinh.Text <> "" Or mydata_io("Wohneinheiten") <> "" Then
                array_speicher(speicher_index, 0) = "Wohneinheiten"
                array_speicher(speicher_index, 1) = Txt_geb_wohneinh.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Wohneinheiten") = Txt_geb_wohneinh.Text) Then
                eintrag = True
            Else
            End If

            'Gebaeude-Geschosszahl
            If Txt_geb_geschosszahl.Text <> "" Or mydata_io("Geschosszahl") <> "" Then
                array_speicher(speicher_index, 0) = "Geschosszahl"
                array_speicher(speicher_index, 1) = Txt_geb_geschosszahl.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Geschosszahl") = Txt_geb_geschosszahl.Text) Then
                eintrag = True
            Else
            End If

            'Gebaeude-Baualtersklasse
            If Cmb_geb_waermesch.Text <> "" Or mydata_io("Baualtersklasse") <> "" Then
                array_speicher(speicher_index, 0) = "Baualtersklasse"
                array_speicher(speicher_index, 1) = Cmb_geb_waermesch.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Baualtersklasse") = Cmb_geb_waermesch.Text) Then
                eintrag = True
            Else
            End If

            'Gebaeude-Gebaeudeart
            If Cmb_geb_art.Text <> "" Or mydata_io("Gebaeudeart") <> "" Then
                array_speicher(speicher_index, 0) = "Gebaeudeart"
                array_speicher(speicher_index, 1) = Cmb_geb_art.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Gebaeudeart") = Cmb_geb_art.Text) Then
                eintrag = True
            Else
            End If

            'Heizsystem-Typ_Pumpenleistung
            If Radio_geregelt.Checked Or Radio_ungeregelt.Checked Then
                ' "1" means geregelt and "2" means ungeregelt. The name is set after the value,
                ' but both land in the same slot before the index moves on.
                If Radio_geregelt.Checked Then
                    array_speicher(speicher_index, 1) = "1"
                Else

                End If

                If Radio_ungeregelt.Checked Then
                    array_speicher(speicher_index, 1) = "2"
                End If

                array_speicher(speicher_index, 0) = "Typ_Leistung"

                speicher_index = speicher_index + 1
            Else
            End If

            ' Compares with the last pair added, which is the Typ_Leistung pair; with neither radio
            ' button checked nothing is written, so nothing has changed.
            If (Radio_geregelt.Checked Or Radio_ungeregelt.Checked) AndAlso Not (mydata_io("Typ_Leistung") = array_speicher(speicher_index - 1, 1)) Then
                eintrag = True
            Else
            End If

            'Heizsystem-Foerderhoehe eingestellt
            If Txt_Foerderh.Text <> "" Or mydata_io("Foerderhoehe_eingest") <> "" Then
                array_speicher(speicher_index, 0) = "Foerderhoehe_eingest"
                array_speicher(speicher_index, 1) = Txt_Foerderh.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Foerderhoehe_eingest") = Txt_Foerderh.Text) Then
                eintrag = True
            Else
            End If

            'Heizsystem-Pumpenleistung eingestellt
            If Txt_Leistung.Text <> "" Or mydata_io("Pumpenleistung") <> "" Then
                array_speicher(speicher_index, 0) = "Pumpenleistung"
                array_speicher(speicher_index, 1) = Txt_Leistung.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Pumpenleistung") = Txt_Leistung.Text) Then
                eintrag = True
            Else
            End If

            'Heizsystem-Heizflaechenart
            If Cmb_Heizk.Text <> "" Or mydata_io("Heizflaechenart") <> "" Then
                array_speicher(speicher_index, 0) = "Heizflaechenart"
                array_speicher(speicher_index, 1) = Cmb_Heizk.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Heizflaechenart") = Cmb_Heizk.Text) Then
                eintrag = True
            Else
            End If

            'Heizsystem-Systemtemperatur
            If Cmb_Systemp.Text <> "" Or mydata_io("Systemtemp") <> "" Then
                array_speicher(speicher_index, 0) = "Systemtemp"
                array_speicher(speicher_index, 1) = Cmb_Systemp.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Systemtemp") = Cmb_Systemp.Text) Then
                eintrag = True
            Else
            End If

            'Leistungsverluste-Nennwaermeleistung
            If Txt_nennleistung.Text <> "" Or mydata_io("Nennwaermeleistung") <> "" Then
                array_speicher(speicher_index, 0) = "Nennwaermeleistung"
                array_speicher(speicher_index, 1) = Txt_nennleistung.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Nennwaermeleistung") = Txt_nennleistung.Text) Then
                eintrag = True
            Else
            End If

            'Leistungsverluste-Abgasverlust
            If Txt_abgas.Text <> "" Or mydata_io("Abgasverlust") <> "" Then
                array_speicher(speicher_index, 0) = "Abgasverlust"
                array_speicher(speicher_index, 1) = Txt_abgas.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Abgasverlust") = Txt_abgas.Text) Then
                eintrag = True
            Else
            End If

            'Leistungsverluste-Oberflaechenverlust
            If Txt_oberfl.Text <> "" Or mydata_io("Oberflaechenverlust") <> "" Then
                array_speicher(speicher_index, 0) = "Oberflaechenverlust"
                array_speicher(speicher_index, 1) = Txt_oberfl.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Oberflaechenverlust") = Txt_oberfl.Text) Then
                eintrag = True
            Else
            End If

            'Leistungsverluste-Ventilationsverlust
            If Txt_vent.Text <> "" Or mydata_io("Ventilationsverlust") <> "" Then
                array_speicher(speicher_index, 0) = "Ventilationsverlust"
                array_speicher(speicher_index, 1) = Txt_vent.Text
                speicher_index = speicher_index + 1
            Else
            End If

            If Not (mydata_io("Ventilationsverlust") = Txt_vent.Text) Then
                eintrag = True
            Else
            End If

            'Brennwertnutzung
            If List_erzeugung.Items(3).Checked = True Then
                ' This pair is added on every save: "1" when item 3 is checked, otherwise "2".
                ' Because of this, and the Rohrleitungsdaemmung pair below, the SET list can never
                ' be empty.
                array_speicher(speicher_index, 1) = "1"
            ElseIf List_erzeugung.Items(3).Checked = False Then
                array_speicher(speicher_index, 1) = "2"
            Else

            End If

            array_speicher(speicher_index, 0) = "Brennwertnutzung"

            ' The comparison runs before the increment, so it reads the current slot rather than
            ' speicher_index - 1.
            If Not (mydata_io("Brennwertnutzung") = array_speicher(speicher_index, 1)) Then
                eintrag = True
            Else
            End If

            speicher_index = speicher_index + 1

            ' The controller pair is added only if item 6, 7 or 8 is checked. When several are
            ' checked, the first in that order decides.
            If List_erzeugung.Items(6).Checked Or List_erzeugung.Items(7).Checked Or List_erzeugung.Items(8).Checked Then
                'Regelung_Waermeerzeuger
                Dim array_baustein As String = ""

                If List_erzeugung.Items(6).Checked Then
                    ' Item 6 gives the fixed code "111". Items 7 and 8 give "2" or "3", then a
                    ' time-control digit, then a controller digit, each "1" when checked and "2"
                    ' when not. Example: item 8 with time control off and the controller set gives
                    ' "321".
                    array_speicher(speicher_index, 1) = "111"
                ElseIf List_erzeugung.Items(7).Checked Then
                    array_baustein = "2"
                    If Check_zeitsteuerung.Checked Then
                        array_baustein = array_baustein + "1"
                    Else
                        array_baustein = array_baustein + "2"
                    End If

                    If Check_regler_eingestellt.Checked Then
                        array_baustein = array_baustein + "1"
                    Else
                        array_baustein = array_baustein + "2"
                    End If

                    array_speicher(speicher_index, 1) = array_baustein
                ElseIf List_erzeugung.Items(8).Checked Then
                    array_baustein = "3"
                    If Check_zeitsteuerung.Checked Then
                        array_baustein = array_baustein + "1"
                    Else
                        array_baustein = array_baustein + "2"
                    End If

                    If Check_regler_eingestellt.Checked Then
                        array_baustein = array_baustein + "1"
                    Else
                        array_baustein = array_baustein + "2"
                    End If

                    array_speicher(speicher_index, 1) = array_baustein
                Else
                    'sollte nicht möglich sein!
                End If

                array_speicher(speicher_index, 0) = "Regelung_Waermeerzeuger"
                speicher_index = speicher_index + 1

                ' This sits inside the block, so the comparison runs only when a controller pair
                ' was actually added.
                If Not (mydata_io("Regelung_Waermeerzeuger") = array_speicher(speicher_index - 1, 1)) Then
                    eintrag = True
                Else
                End If
            Else
            End If

            'Rohrsystem
            Dim array_baustein_rohr As String = ""

            ' Code for the pipe system. Item 0 gives "1", then "2" if item 1 is checked, else "1".
            ' Item 2 with item 3 gives "22", then "10" or "20" by item 4. Item 2 without item 3
            ' gives "21", then an area digit, then "1" or "2" by item 4. The area digit is "2"
            ' above 500 and "1" up to 500, as in the heating load bands. Zero, a negative area or
            ' an empty field adds no digit. Example: item 2, item 3 off, area 120, item 4 on gives
            ' "2111"; the same with area 500 gives "2111" too.
            If List_verteilung.Items(0).Checked Or List_verteilung.Items(2).Checked Then
                If List_verteilung.Items(0).Checked Then
                    array_baustein_rohr = "1"
                    If List_verteilung.Items(1).Checked Then
                        array_baustein_rohr = array_baustein_rohr + "2"
                    Else
                        array_baustein_rohr = array_baustein_rohr + "1"
                    End If
                ElseIf List_verteilung.Items(2).Checked Then
                    array_baustein_rohr = "2"

                    If List_verteilung.Items(3).Checked Then
                        array_baustein_rohr = array_baustein_rohr + "2"
                        If List_verteilung.Items(4).Checked Then
                            array_baustein_rohr = array_baustein_rohr + "10"
                        Else
                            array_baustein_rohr = array_baustein_rohr + "20"
                        End If
                    Else
                        array_baustein_rohr = array_baustein_rohr + "1"
                        If Not (Txt_geb_flaeche.Text = "") Then
                            ' Non-numeric area text makes CInt throw. The Catch then reports it
                            ' and the row is not updated.
                            If CInt(Txt_geb_flaeche.Text) > 0 Then
                                If CInt(Txt_geb_flaeche.Text) > 500 Then
                                    array_baustein_rohr = array_baustein_rohr + "2"
                                ElseIf CInt(Txt_geb_flaeche.Text) <= 500 Then
                                    array_baustein_rohr = array_baustein_rohr + "1"
                                End If
                            End If
                        End If

                        If List_verteilung.Items(4).Checked Then
                            array_baustein_rohr = array_baustein_rohr + "1"
                        Else
                            array_baustein_rohr = array_baustein_rohr + "2"
                        End If
                    End If
                Else
                End If
                ' The pair is written whichever of the two branches built the code. It is reached
                ' only when item 0 or item 2 is checked.
                array_speicher(speicher_index, 0) = "Rohrsystem"
                array_speicher(speicher_index, 1) = array_baustein_rohr
                speicher_index = speicher_index + 1
            End If

            ' Compares with the last pair added, which is the Rohrsystem pair; with neither item 0
            ' nor item 2 checked nothing is written, so nothing has changed.
            If (List_verteilung.Items(0).Checked Or List_verteilung.Items(2).Checked) AndAlso Not (mydata_io("Rohrsystem") = array_speicher(speicher_index - 1, 1)) Then
                eintrag = True
            Else
            End If

            'Rohrleitungsdaemmung
            If check_eigenePkt.Checked Then
                ' When the own-points box is checked, "-1" is stored instead of a combo choice.
                array_speicher(speicher_index, 0) = "Rohrleitungsdaemmung"
                array_speicher(speicher_index, 1) = "-1"
                speicher_index = speicher_index + 1
            Else
                array_speicher(speicher_index, 0) = "Rohrleitungsdaemmung"
                ' The combo index is shifted by one: the third entry (index 2) stores "3", and no
                ' selection (index -1) stores "0".
                array_speicher(speicher_index, 1) = CStr(Cmb_daemmung.SelectedIndex + 1)
                speicher_index = speicher_index + 1
            End If

            If Not (mydata_io("Rohrleitungsdaemmung") = array_speicher(speicher_index - 1, 1)) Then
                eintrag = True
            Else
            End If

            'Heizkoerperventile
            If Radio_heizk.Checked Then
                ' In the radiator branch, floor heating gets "-1" and the valve code follows.
                ' Einbausituation is "1" when Check_verdeckt is checked and "2" otherwise.
                array_speicher(speicher_index, 0) = "Fussbodenheizung"
                array_speicher(speicher_index, 1) = "-1"
                speicher_index = speicher_index + 1

                ' When no valve item is checked, "0" is written, the code for no choice.
                If List_Heizkoerper.Items(0).Checked Then
                    array_speicher(speicher_index, 1) = "1"
                ElseIf List_Heizkoerper.Items(1).Checked Then
                    array_speicher(speicher_index, 1) = "2"
                ElseIf List_Heizkoerper.Items(2).Checked Then
                    array_speicher(speicher_index, 1) = "3"
                ElseIf List_Heizkoerper.Items(3).Checked Then
                    array_speicher(speicher_index, 1) = "4"
                ElseIf List_Heizkoerper.Items(4).Checked Then
                    array_speicher(speicher_index, 1) = "5"
                Else
                    array_speicher(speicher_index, 1) = "0"
                End If

                array_speicher(speicher_index, 0) = "Heizkoerperventile"
                speicher_index = speicher_index + 1

                If Check_verdeckt.Checked Then
                    array_speicher(speicher_index, 1) = "1"
                Else
                    array_speicher(speicher_index, 1) = "2"
                End If

                array_speicher(speicher_index, 0) = "Einbausituation"

                speicher_index = speicher_index + 1
            ElseIf Radio_fussbodenh.Checked Then
                ' In the floor-heating branch, the first checked of items 0 to 2 gives "1" to "3",
                ' or "0" if none is checked. The radiator valve and installation pairs get "-1".
                If List_Fussbodenh.Items(0).Checked Then
                    array_speicher(speicher_index, 1) = "1"
                ElseIf List_Fussbodenh.Items(1).Checked Then
                    array_speicher(speicher_index, 1) = "2"
                ElseIf List_Fussbodenh.Items(2).Checked Then
                    array_speicher(speicher_index, 1) = "3"
                Else
                    array_speicher(speicher_index, 1) = "0"
                End If

                array_speicher(speicher_index, 0) = "Fussbodenheizung"
                speicher_index = speicher_index + 1
                array_speicher(speicher_index, 0) = "Heizkoerperventile"
                array_speicher(speicher_index, 1) = "-1"
                speicher_index = speicher_index + 1
                array_speicher(speicher_index, 0) = "Einbausituation"
                array_speicher(speicher_index, 1) = "-1"
                speicher_index = speicher_index + 1
            Else
            End If

            ' Both branches add exactly three pairs in the order Fussbodenheizung,
            ' Heizkoerperventile, Einbausituation, so offsets -3, -2 and -1 address them. The
            ' radio guard stops these checks from reading unrelated earlier pairs when neither
            ' option is chosen.
            If (Radio_heizk.Checked Or Radio_fussbodenh.Checked) AndAlso Not (mydata_io("Fussbodenheizung") = array_speicher(speicher_index - 3, 1)) Then
                eintrag = True
            Else
            End If

            If (Radio_heizk.Checked Or Radio_fussbodenh.Checked) AndAlso Not (mydata_io("Heizkoerperventile") = array_speicher(speicher_index - 2, 1)) Then
                eintrag = True
            Else
            End If

            If (Radio_heizk.Checked Or Radio_fussbodenh.Checked) AndAlso Not (mydata_io("Einbausituation") = array_speicher(speicher_index - 1, 1)) Then
                eintrag = True
            Else
            End If

            'Datum und Ergebnis
            If eintrag And Not (mydata_io("sys_updt") = "3") Then
                ' A stored sys_updt of "3" is left alone even if values changed. Otherwise any
                ' change sets "1" and stamps the time, and an unchanged form leaves both columns
                ' as stored.
                array_speicher(speicher_index, 0) = "sys_updt"
                array_speicher(speicher_index, 1) = "1"
                speicher_index = speicher_index + 1
                array_speicher(speicher_index, 0) = "sys_date"
                ' The value is DateString (MM-dd-yyyy) followed directly by TimeString (HH:mm:ss),
                ' with no separator. The scans below visit every slot, so this pair is written
                ' without advancing speicher_index.
                array_speicher(speicher_index, 1) = DateString + TimeString
            Else
            End If

            ' The reader and its connection are closed before the write. An SQLite read still in
            ' progress holds a lock that would keep the UPDATE on myDB from committing.
            mydata_io.Close()
            mySQLConn_in.Close()

            'auswerten des Arrays in SQL-Syntax für Datenbankübergabe!
            sql2 = ""
            ' False until the first pair is emitted, so a comma goes before every pair except the
            ' first.
            Dim durchlauf As Boolean = False


            Dim index_neu As Integer = 0
            ' Scans all slots 0 to 50. Each placeholder is named after its slot number, which the
            ' parameter loop below reproduces exactly.
            Do
                If Not (array_speicher(index_neu, 0) = "") Then


                    If durchlauf Then
                        sql = sql + ","
                    Else

                    End If

                    ' Example: with Anrede in slot 0 and Name1 in slot 1, this builds "UPDATE
                    ' 'Personen' SET  'Anrede' = @p0, 'Name1' = @p1". Only the column names enter
                    ' the text; the values travel as parameters.
                    sql = sql + " '" + array_speicher(index_neu, 0) + "' = @p" + index_neu.ToString

                    durchlauf = True
                Else
                End If


                index_neu = index_neu + 1
            Loop Until index_neu > 50

            ' The WHERE clause targets the same Projekt row that was read above.
            sql = sql + " WHERE Projekt = " + Projekt.ToString

            Dim myCommand As SQLiteCommand
            Dim da As SQLiteDataAdapter
            Dim ds As DataSet

            myDB.Open()
            da = New SQLiteDataAdapter()
            ds = New DataSet("data_neu")
            myCommand = New SQLiteCommand(sql, myDB)
            ' This uses the same empty-name test as the text loop, so each placeholder gets
            ' exactly one parameter. A Nothing value is passed as "".
            For index_neu = 0 To 50
                If Not (array_speicher(index_neu, 0) = "") Then
                    myCommand.Parameters.AddWithValue("@p" + index_neu.ToString, If(array_speicher(index_neu, 1), ""))
                End If
            Next
            ' Fill executes the command through the adapter. The UPDATE returns no rows, so ds
            ' stays empty, and the row change is the only effect.
            da.SelectCommand = myCommand
            da.Fill(ds, "data_neu")
            myDB.Close()
        Catch ex As Exception
            ' Any exception from the read, a CInt conversion or the UPDATE ends here. Since all
            ' columns go in one statement, a failure before it runs leaves the row unchanged.
            MessageBox.Show("SQL Fehler beim Schreiben in die Datenbank! " + ex.Message)
        Finally
            ' These closes run on both paths. After a normal save they repeat the closes already
            ' done above.
            If mydata_io IsNot Nothing Then mydata_io.Close()
            If mySQLConn_in IsNot Nothing Then mySQLConn_in.Close()
            myDB.Close()
        End Try
    End Sub
End Class
