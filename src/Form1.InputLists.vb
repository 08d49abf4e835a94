' Lets the user open one section list at a time by clicking its column header. Each toggle first
' collapses whichever other list is open, then switches its own list to the big size and place
' captured at load, shows only that section's input controls and stacks the lists above it 48
' pixels apart. The calculation handlers keep choices within a check list exclusive or linked,
' then call the matching Berechnung_ method followed by Auswertung_Punkte. Changing an item's
' Checked in code raises ItemCheck again inside the running handler. List_verteilung uses its Tag
' to skip those nested calls, while the other lists let them run their calculation too.
Imports System.Data.SQLite

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Komponenten und Methoden"

    ''' <summary>
    ''' Stores the small and big size and place of each section list for the toggles below. Small
    ''' is the list as the designer places it, showing only its header. Big shows the rows beside
    ''' which the section's fields lie; an opened list moves up to the place given here.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        pers_size_small = List_pers.Size
        pers_location_small = List_pers.Location
        ' List_pers keeps its load location when opened, so only its height grows, to 246 pixels.
        pers_size_big = New Size(List_pers.Width, 246)
        pers_location_big = List_pers.Location
        g_size_small = List_Gebaeude.Size
        g_location_small = List_Gebaeude.Location
        g_size_big = New Size(List_Gebaeude.Width, 246)
        ' The opened List_Gebaeude moves to Y 0 so that its 246-pixel height fits; List_pers is
        ' later stacked 48 pixels above that.
        g_location_big = New Point(List_Gebaeude.Left, 0)
        k_size_small = List_Kessel.Size
        k_location_small = List_Kessel.Location
        k_size_big = New Size(List_Kessel.Width, 86)
        k_location_big = New Point(List_Kessel.Left, 48)
        p_size_small = List_Pumpe.Size
        p_location_small = List_Pumpe.Location
        p_size_big = New Size(List_Pumpe.Width, 150)
        p_location_big = New Point(List_Pumpe.Left, 96)
    End Sub

    ''' <summary>
    ''' Toggles List_Pumpe by comparing its current size with the two stored sizes. Small opens it,
    ''' big collapses it, and a size matching neither leaves everything unchanged.
    ''' </summary>
    Private Sub pumpe_oeffnen()
        If List_Pumpe.Size = p_size_small Then
            ' Each open list is closed through its own toggle. That toggle sees the list big and
            ' takes its collapse branch, which calls no other toggle, so this cannot recurse back
            ' into the opening branch here.
            If List_Gebaeude.Size = g_size_big Then
                gebaeude_oeffnen()
            End If
            If List_Kessel.Size = k_size_big Then
                kessel_oeffnen()
            End If
            If List_pers.Size = pers_size_big Then
                persoenlich_oeffnen()
            End If
            List_Pumpe.Size = p_size_big
            List_Pumpe.Location = p_location_big
            ' Only the pump controls are shown; every input of the other sections is hidden, so at
            ' most one section's fields are visible at once.
            Radio_geregelt.Visible = True
            Radio_ungeregelt.Visible = True
            Cmb_Heizk.Visible = True
            Cmb_Systemp.Visible = True
            Txt_Leistung.Visible = True
            Txt_Foerderh.Visible = False
            Check_Trinkw.Visible = False
            Txt_nennleistung.Visible = False
            Txt_geb_bauj.Visible = False
            Txt_geb_flaeche.Visible = False
            Txt_geb_geschosshoehe.Visible = False
            Txt_geb_geschosszahl.Visible = False
            Txt_geb_wohneinh.Visible = False
            Cmb_geb_art.Visible = False
            Cmb_geb_waermesch.Visible = False
            Cmb_pers_anrede.Visible = False
            Txt_pers_vorname.Visible = False
            Txt_pers_nachname.Visible = False
            Txt_pers_zusatz.Visible = False
            Txt_pers_strasse.Visible = False
            Txt_pers_ort.Visible = False
            Txt_pers_tel.Visible = False
            ' Lists above the pump are stacked upward in 48-pixel steps. With the pump opened at Y
            ' 96, List_Kessel lands at 48, List_Gebaeude at 0 and List_pers at -48.
            List_Kessel.Location = New Point(List_Pumpe.Location.X, List_Pumpe.Location.Y - 48)
            List_Gebaeude.Location = New Point(List_Kessel.Location.X, List_Kessel.Location.Y - 48)
            List_pers.Location = New Point(List_Gebaeude.Location.X, List_Gebaeude.Location.Y - 48)
            ' The radio handler is run directly with Nothing for sender and event args, so that
            ' handler must not rely on either argument.
            Radio_geregelt_CheckedChanged(Nothing, Nothing)
        Else
            ' Collapsing hides every section input and returns the pump list to its load place.
            ' The lists above are then restacked 48 pixels apart, starting from that small
            ' location.
            If List_Pumpe.Size = p_size_big Then
                List_Pumpe.Size = p_size_small
                List_Pumpe.Location = p_location_small
                Radio_geregelt.Visible = False
                Radio_ungeregelt.Visible = False
                Cmb_Heizk.Visible = False
                Cmb_Systemp.Visible = False
                Txt_Leistung.Visible = False
                Txt_Foerderh.Visible = False
                Check_Trinkw.Visible = False
                Txt_nennleistung.Visible = False
                Txt_geb_bauj.Visible = False
                Txt_geb_flaeche.Visible = False
                Txt_geb_geschosshoehe.Visible = False
                Txt_geb_geschosszahl.Visible = False
                Txt_geb_wohneinh.Visible = False
                Cmb_geb_art.Visible = False
                Cmb_geb_waermesch.Visible = False
                Cmb_pers_anrede.Visible = False
                Txt_pers_vorname.Visible = False
                Txt_pers_nachname.Visible = False
                Txt_pers_zusatz.Visible = False
                Txt_pers_strasse.Visible = False
                Txt_pers_ort.Visible = False
                Txt_pers_tel.Visible = False
                List_Kessel.Location = New Point(List_Pumpe.Location.X, List_Pumpe.Location.Y - 48)
                List_Gebaeude.Location = New Point(List_Kessel.Location.X, List_Kessel.Location.Y - 48)
                List_pers.Location = New Point(List_Gebaeude.Location.X, List_Gebaeude.Location.Y - 48)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles List_Kessel the same way as the pump toggle. Only List_Gebaeude and List_pers are
    ''' restacked, because List_Pumpe is not placed relative to it.
    ''' </summary>
    Private Sub kessel_oeffnen()
        If List_Kessel.Size = k_size_small Then
            If List_Gebaeude.Size = g_size_big Then
                gebaeude_oeffnen()
            End If
            If List_Pumpe.Size = p_size_big Then
                pumpe_oeffnen()
            End If
            If List_pers.Size = pers_size_big Then
                persoenlich_oeffnen()
            End If
            List_Kessel.Size = k_size_big
            List_Kessel.Location = k_location_big
            Radio_geregelt.Visible = False
            Radio_ungeregelt.Visible = False
            Cmb_Heizk.Visible = False
            Cmb_Systemp.Visible = False
            Txt_Leistung.Visible = False
            Txt_Foerderh.Visible = False
            Check_Trinkw.Visible = True
            Txt_nennleistung.Visible = True
            Txt_geb_bauj.Visible = False
            Txt_geb_flaeche.Visible = False
            Txt_geb_geschosshoehe.Visible = False
            Txt_geb_geschosszahl.Visible = False
            Txt_geb_wohneinh.Visible = False
            Cmb_geb_art.Visible = False
            Cmb_geb_waermesch.Visible = False
            Cmb_pers_anrede.Visible = False
            Txt_pers_vorname.Visible = False
            Txt_pers_nachname.Visible = False
            Txt_pers_zusatz.Visible = False
            Txt_pers_strasse.Visible = False
            Txt_pers_ort.Visible = False
            Txt_pers_tel.Visible = False
            ' With List_Kessel opened at Y 48, List_Gebaeude moves to 0 and List_pers to -48.
            List_Gebaeude.Location = New Point(List_Kessel.Location.X, List_Kessel.Location.Y - 48)
            List_pers.Location = New Point(List_Gebaeude.Location.X, List_Gebaeude.Location.Y - 48)
        Else
            ' Collapse hides every section input, including Check_Trinkw and Txt_nennleistung
            ' shown by the opening branch.
            If List_Kessel.Size = k_size_big Then
                List_Kessel.Size = k_size_small
                List_Kessel.Location = k_location_small
                Radio_geregelt.Visible = False
                Radio_ungeregelt.Visible = False
                Cmb_Heizk.Visible = False
                Cmb_Systemp.Visible = False
                Txt_Leistung.Visible = False
                Txt_Foerderh.Visible = False
                Check_Trinkw.Visible = False
                Txt_nennleistung.Visible = False
                Txt_geb_bauj.Visible = False
                Txt_geb_flaeche.Visible = False
                Txt_geb_geschosshoehe.Visible = False
                Txt_geb_geschosszahl.Visible = False
                Txt_geb_wohneinh.Visible = False
                Cmb_geb_art.Visible = False
                Cmb_geb_waermesch.Visible = False
                Cmb_pers_anrede.Visible = False
                Txt_pers_vorname.Visible = False
                Txt_pers_nachname.Visible = False
                Txt_pers_zusatz.Visible = False
                Txt_pers_strasse.Visible = False
                Txt_pers_ort.Visible = False
                Txt_pers_tel.Visible = False
                List_Gebaeude.Location = New Point(List_Kessel.Location.X, List_Kessel.Location.Y - 48)
                List_pers.Location = New Point(List_Gebaeude.Location.X, List_Gebaeude.Location.Y - 48)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles List_Gebaeude; only List_pers sits above it and is restacked.
    ''' </summary>
    Private Sub gebaeude_oeffnen()
        If List_Gebaeude.Size = g_size_small Then
            If List_Pumpe.Size = p_size_big Then
                pumpe_oeffnen()
            End If
            If List_Kessel.Size = k_size_big Then
                kessel_oeffnen()
            End If
            If List_pers.Size = pers_size_big Then
                persoenlich_oeffnen()
            End If
            List_Gebaeude.Size = g_size_big
            ' The big location has Y 0, so the restack below puts List_pers at -48.
            List_Gebaeude.Location = g_location_big
            Txt_geb_bauj.Visible = True
            Txt_geb_flaeche.Visible = True
            Txt_geb_geschosshoehe.Visible = True
            Txt_geb_geschosszahl.Visible = True
            Txt_geb_wohneinh.Visible = True
            Cmb_geb_art.Visible = True
            Cmb_geb_waermesch.Visible = True
            Radio_geregelt.Visible = False
            Radio_ungeregelt.Visible = False
            Cmb_Heizk.Visible = False
            Cmb_Systemp.Visible = False
            Txt_Leistung.Visible = False
            Txt_Foerderh.Visible = False
            Check_Trinkw.Visible = False
            Txt_nennleistung.Visible = False
            Cmb_pers_anrede.Visible = False
            Txt_pers_vorname.Visible = False
            Txt_pers_nachname.Visible = False
            Txt_pers_zusatz.Visible = False
            Txt_pers_strasse.Visible = False
            Txt_pers_ort.Visible = False
            Txt_pers_tel.Visible = False
            ' List_pers is moved 48 pixels above the opened list's new top.
            List_pers.Location = New Point(List_Gebaeude.Location.X, List_Gebaeude.Location.Y - 48)
        Else
            If List_Gebaeude.Size = g_size_big Then
                List_Gebaeude.Size = g_size_small
                List_Gebaeude.Location = g_location_small
                Radio_geregelt.Visible = False
                Radio_ungeregelt.Visible = False
                Cmb_Heizk.Visible = False
                Cmb_Systemp.Visible = False
                Txt_Leistung.Visible = False
                Txt_Foerderh.Visible = False
                Check_Trinkw.Visible = False
                Txt_nennleistung.Visible = False
                Txt_geb_bauj.Visible = False
                Txt_geb_flaeche.Visible = False
                Txt_geb_geschosshoehe.Visible = False
                Txt_geb_geschosszahl.Visible = False
                Txt_geb_wohneinh.Visible = False
                Cmb_geb_art.Visible = False
                Cmb_geb_waermesch.Visible = False
                Cmb_pers_anrede.Visible = False
                Txt_pers_vorname.Visible = False
                Txt_pers_nachname.Visible = False
                Txt_pers_zusatz.Visible = False
                Txt_pers_strasse.Visible = False
                Txt_pers_ort.Visible = False
                Txt_pers_tel.Visible = False
                ' After collapsing, List_pers follows List_Gebaeude back to 48 pixels above its
                ' load location.
                List_pers.Location = New Point(List_Gebaeude.Location.X, List_Gebaeude.Location.Y - 48)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toggles List_pers; unlike the other toggles, neither branch moves any other list.
    ''' </summary>
    Private Sub persoenlich_oeffnen()
        If List_pers.Size = g_size_small Then
            If List_Pumpe.Size = p_size_big Then
                pumpe_oeffnen()
            End If
            If List_Kessel.Size = k_size_big Then
                kessel_oeffnen()
            End If
            If List_Gebaeude.Size = g_size_big Then
                gebaeude_oeffnen()
            End If
            ' The opened list stays at its load location, since that is the stored big location,
            ' and only grows to the big height.
            List_pers.Size = pers_size_big
            List_pers.Location = pers_location_big
            Radio_geregelt.Visible = False
            Radio_ungeregelt.Visible = False
            Cmb_Heizk.Visible = False
            Cmb_Systemp.Visible = False
            Txt_Leistung.Visible = False
            Txt_Foerderh.Visible = False
            Check_Trinkw.Visible = False
            Txt_nennleistung.Visible = False
            Txt_geb_bauj.Visible = False
            Txt_geb_flaeche.Visible = False
            Txt_geb_geschosshoehe.Visible = False
            Txt_geb_geschosszahl.Visible = False
            Txt_geb_wohneinh.Visible = False
            Cmb_geb_art.Visible = False
            Cmb_geb_waermesch.Visible = False
            ' Only the List_pers inputs are shown here; every pump, boiler and building input is
            ' hidden.
            Cmb_pers_anrede.Visible = True
            Txt_pers_vorname.Visible = True
            Txt_pers_nachname.Visible = True
            Txt_pers_zusatz.Visible = True
            Txt_pers_strasse.Visible = True
            Txt_pers_ort.Visible = True
            Txt_pers_tel.Visible = True
        Else
            If List_pers.Size = pers_size_big Then
                List_pers.Size = pers_size_small
                List_pers.Location = pers_location_small
                Radio_geregelt.Visible = False
                Radio_ungeregelt.Visible = False
                Cmb_Heizk.Visible = False
                Cmb_Systemp.Visible = False
                Txt_Leistung.Visible = False
                Txt_Foerderh.Visible = False
                Check_Trinkw.Visible = False
                Txt_nennleistung.Visible = False
                Txt_geb_bauj.Visible = False
                Txt_geb_flaeche.Visible = False
                Txt_geb_geschosshoehe.Visible = False
                Txt_geb_geschosszahl.Visible = False
                Txt_geb_wohneinh.Visible = False
                Cmb_geb_art.Visible = False
                Cmb_geb_waermesch.Visible = False
                Cmb_pers_anrede.Visible = False
                Txt_pers_vorname.Visible = False
                Txt_pers_nachname.Visible = False
                Txt_pers_zusatz.Visible = False
                Txt_pers_strasse.Visible = False
                Txt_pers_ort.Visible = False
                Txt_pers_tel.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' A click on any column header of a section list runs that list's toggle, so clicking again
    ''' collapses it.
    ''' </summary>
    Private Sub List_Pumpe_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles List_Pumpe.ColumnClick
        pumpe_oeffnen()
    End Sub

    Private Sub List_Kessel_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles List_Kessel.ColumnClick
        kessel_oeffnen()
    End Sub

    Private Sub List_Gebaeude_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles List_Gebaeude.ColumnClick
        gebaeude_oeffnen()
    End Sub

    Private Sub List_pers_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles List_pers.ColumnClick
        persoenlich_oeffnen()
    End Sub

#End Region

    ''' <summary>
    ''' Application.Exit closes every open form of the application, not just this one.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click

        Application.Exit()

    End Sub

#Region "Berechnung"

#Region "heizaufgabe und übergabe"

    ''' <summary>
    ''' When Radio_heizk becomes checked, the three List_Fussbodenh items are cleared; otherwise the
    ''' five List_Heizkoerper items are cleared. Each cleared item raises that list's ItemCheck
    ''' handler, which runs its own calculation before the one below.
    ''' </summary>
    Private Sub Radio_heizk_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_heizk.CheckedChanged

        If Radio_heizk.Checked = True Then

            ' Assumes List_Fussbodenh has at least three items and List_Heizkoerper at least five;
            ' fewer would make the index throw.
            For x As Integer = 0 To 2
                List_Fussbodenh.Items(x).Checked = False

            Next

        Else

            For x As Integer = 0 To 4
                List_Heizkoerper.Items(x).Checked = False

            Next

        End If

        ' -1 is passed instead of an item index, then the score is refreshed from the new result.
        Berechnung_Uebergabe(-1)
        Auswertung_Punkte()

    End Sub

    Private Sub Radio_fussbodenh_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_fussbodenh.CheckedChanged

        ' Mirrors the Radio_heizk handler, with the two lists swapped.
        If Radio_fussbodenh.Checked = True Then

            For x As Integer = 0 To 4
                List_Heizkoerper.Items(x).Checked = False
            Next

        Else

            For x As Integer = 0 To 2
                List_Fussbodenh.Items(x).Checked = False

            Next

        End If

        Berechnung_Uebergabe(-1)
        Auswertung_Punkte()

    End Sub

    ''' <summary>
    ''' Keeps at most one List_Heizkoerper item checked and selects Radio_heizk whenever an item is
    ''' being checked.
    ''' </summary>
    Private Sub List_Heizkoerper_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles List_Heizkoerper.ItemCheck

        ' ItemCheck is raised before the check state changes, so Checked still holds the old
        ' state. False here means the item is about to become checked.
        If List_Heizkoerper.Items(e.Index).Checked = False Then
            Radio_heizk.Checked = True
        End If


        ' Clearing another item raises this handler again, nested. That inner call finds no other
        ' checked item, because the clicked item's change is still pending, and runs
        ' Berechnung_Uebergabe for the cleared index first.
        For i As Integer = 0 To 4

            If i <> e.Index Then
                If List_Heizkoerper.Items(i).Checked = True Then
                    List_Heizkoerper.Items(i).Checked = False

                End If
            End If

        Next

        ' The calculation receives the clicked index whether that item is being checked or
        ' unchecked.
        Berechnung_Uebergabe(e.Index)
        Auswertung_Punkte()

    End Sub

    ''' <summary>
    ''' Same one-of-three rule for List_Fussbodenh, selecting Radio_fussbodenh when an item is being
    ''' checked.
    ''' </summary>
    Private Sub List_Fussbodenh_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles List_Fussbodenh.ItemCheck

        If List_Fussbodenh.Items(e.Index).Checked = False Then
            Radio_fussbodenh.Checked = True
        End If

        For i As Integer = 0 To 2

            If i <> e.Index Then
                If List_Fussbodenh.Items(i).Checked = True Then
                    List_Fussbodenh.Items(i).Checked = False
                End If
            End If

        Next

        Berechnung_Uebergabe(e.Index)
        Auswertung_Punkte()
    End Sub

#End Region

#Region "erzeugung"

    ''' <summary>
    ''' Items 6, 7 and 8 exclude each other, item 3 only recalculates, and clicks on any other index
    ''' run neither calculation nor scoring.
    ''' </summary>
    Private Sub List_erzeugung_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles List_erzeugung.ItemCheck

        ' The branch runs on both checking and unchecking item 6, so either way both check boxes
        ' end up disabled and cleared.
        If e.Index = 6 Then
            If List_erzeugung.Items(7).Checked = True Then
                List_erzeugung.Items(7).Checked = False
            End If
            If List_erzeugung.Items(8).Checked = True Then
                List_erzeugung.Items(8).Checked = False
            End If

            ' These lines run after the nested ItemCheck calls raised by clearing items 7 and 8.
            ' Their final Enabled = False therefore wins over the True those calls set.
            Check_zeitsteuerung.Enabled = False
            Check_regler_eingestellt.Enabled = False
            Check_zeitsteuerung.Checked = False
            Check_regler_eingestellt.Checked = False
            Berechnung_Erzeuger(e.Index)
            Auswertung_Punkte()

        ElseIf e.Index = 7 Then
            ' Clearing item 6 here runs the index 6 branch nested, which disables and clears both
            ' check boxes. The lines below re-enable them but leave them unchecked.
            If List_erzeugung.Items(6).Checked = True Then
                List_erzeugung.Items(6).Checked = False
            End If
            If List_erzeugung.Items(8).Checked = True Then
                List_erzeugung.Items(8).Checked = False
            End If
            Check_zeitsteuerung.Enabled = True
            Check_regler_eingestellt.Enabled = True
            Berechnung_Erzeuger(e.Index)
            Auswertung_Punkte()
        ElseIf e.Index = 8 Then
            If List_erzeugung.Items(6).Checked = True Then
                List_erzeugung.Items(6).Checked = False
            End If
            If List_erzeugung.Items(7).Checked = True Then
                List_erzeugung.Items(7).Checked = False
            End If
            Check_zeitsteuerung.Enabled = True
            Check_regler_eingestellt.Enabled = True
            Berechnung_Erzeuger(e.Index)
            Auswertung_Punkte()
        ElseIf e.Index = 3 Then
            Berechnung_Erzeuger(e.Index)
            Auswertung_Punkte()
        End If

    End Sub

#End Region

#Region "verteilung"

    ''' <summary>
    ''' Keeps items 0 and 1 and items 2 to 4 as exclusive groups, with 1 requiring 0 and 3 or 4
    ''' requiring 2. Item 5 drives the pump label and radios.
    ''' </summary>
    Private Sub List_verteilung_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles List_verteilung.ItemCheck

        ' Tag works as a re-entry flag. It is set to 1 just before each code-made check change, so
        ' the ItemCheck raised by that change takes the Else branch, resets Tag to 0 and skips the
        ' calculation.
        If List_verteilung.Tag = 0 Then
            Select Case e.Index
                Case 0

                    ' Checked still holds the old state, so True here means item 0 is being
                    ' unchecked; dependent item 1 is then cleared too. Items 2 to 4 are cleared
                    ' whichever way item 0 changes.
                    If List_verteilung.Items(0).Checked = True Then
                        If List_verteilung.Items(1).Checked = True Then
                            List_verteilung.Tag = 1
                            List_verteilung.Items(1).Checked = False
                        End If
                    End If
                    If List_verteilung.Items(2).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(2).Checked = False
                    End If
                    If List_verteilung.Items(3).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(3).Checked = False
                    End If
                    If List_verteilung.Items(4).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(4).Checked = False
                    End If

                    Exit Select
                ' A click on item 1 makes sure item 0 is checked and clears the items 2 to 4
                ' group.
                Case 1
                    If List_verteilung.Items(0).Checked = False Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(0).Checked = True
                    End If
                    If List_verteilung.Items(2).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(2).Checked = False
                    End If
                    If List_verteilung.Items(3).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(3).Checked = False
                    End If
                    If List_verteilung.Items(4).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(4).Checked = False
                    End If
                    Exit Select
                Case 2
                    ' When item 2 is being unchecked, its dependent item 3 is cleared; item 4 is
                    ' not touched here. Items 0 and 1 are cleared on either change.
                    If List_verteilung.Items(2).Checked = True Then
                        If List_verteilung.Items(3).Checked = True Then
                            List_verteilung.Tag = 1
                            List_verteilung.Items(3).Checked = False
                        End If
                    End If
                    If List_verteilung.Items(0).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(0).Checked = False
                    End If
                    If List_verteilung.Items(1).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(1).Checked = False
                    End If
                    Exit Select
                Case 3
                    ' Item 3 needs item 2, so item 2 is checked if it is not already, and the
                    ' items 0 and 1 group is cleared.
                    If List_verteilung.Items(2).Checked = False Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(2).Checked = True
                    End If
                    If List_verteilung.Items(0).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(0).Checked = False
                    End If
                    If List_verteilung.Items(1).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(1).Checked = False
                    End If
                    Exit Select
                Case 4
                    ' Same rule as item 3: item 4 forces item 2 on and clears items 0 and 1.
                    If List_verteilung.Items(2).Checked = False Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(2).Checked = True
                    End If
                    If List_verteilung.Items(0).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(0).Checked = False
                    End If
                    If List_verteilung.Items(1).Checked = True Then
                        List_verteilung.Tag = 1
                        List_verteilung.Items(1).Checked = False
                    End If

                    Exit Select
                Case 5
                    ' Old state True means item 5 is being unchecked. The label then reads
                    ' Ist-Leistung and Radio_ungeregelt is selected; being checked gives Ist-Höhe
                    ' and Radio_geregelt. No other item changes, so Tag stays untouched.
                    If List_verteilung.Items(5).Checked = True Then
                        lbl_pumpe1.Text = "      Ist-Leistung"
                        If Radio_geregelt.Checked = True Then
                            Radio_geregelt.Checked = False
                        End If

                        If Radio_ungeregelt.Checked = False Then
                            Radio_ungeregelt.Checked = True
                        End If
                    ElseIf List_verteilung.Items(5).Checked = False Then
                        lbl_pumpe1.Text = "      Ist-Höhe"

                        If Radio_geregelt.Checked = False Then
                            Radio_geregelt.Checked = True
                        End If
                        If Radio_ungeregelt.Checked = True Then
                            Radio_ungeregelt.Checked = False
                        End If
                    End If
                    Exit Select
                Case Else
                    Exit Select

            End Select

            ' Only the user's own click reaches the calculation; nested calls from the changes
            ' above are filtered out by Tag.
            Berechnung_Verteilung(e.Index)
            Auswertung_Punkte()
        Else
            ' Resets the flag after a code-made change, so the next user click is handled normally
            ' again.
            List_verteilung.Tag = 0

        End If
    End Sub

#End Region

#End Region


End Class
