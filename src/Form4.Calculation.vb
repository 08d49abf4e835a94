' Computes the area of each face from two typed dimensions, and each face's temperature as the
' average of up to three typed readings. It then combines these with the room temperature and the
' leistung value into one figure, shown in lbl_oberfl. Changing a dimension runs oberfl_berechnen,
' and changing a reading runs temperatur_berechnen; both end by calling punkte_berechnen, so the
' label follows every accepted edit. The text boxes themselves hold all intermediate values, and
' the chk_FU, chk_RU, chk_ZR and chk_ZF boxes decide which optional faces are shown and counted.
' The updt_flaeche and updt_temp flags let other members fill the boxes without triggering
' recalculation, and the two menu items close the form with OK after daten_speichern or with
' Cancel.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Area of each face = first dimension × second. A pair with an empty or not yet numeric field
    ''' keeps its previous area.
    ''' </summary>
    Private Sub oberfl_berechnen()
        ' Each product converts both strings to Double through late binding and writes the result
        ' back as text, so 2.5 and 4 give "10". The result boxes (txt_dim21, txt_dim3, …) are not
        ' among those txt_dim_TextChanged handles, so writing them starts no further
        ' recalculation.
        If IsNumeric(txt_dim19.Text) And IsNumeric(txt_dim20.Text) Then
            txt_dim21.Text = txt_dim19.Text * txt_dim20.Text
        End If
        If IsNumeric(txt_dim1.Text) And IsNumeric(txt_dim2.Text) Then
            txt_dim3.Text = txt_dim1.Text * txt_dim2.Text
        End If
        If IsNumeric(txt_dim4.Text) And IsNumeric(txt_dim5.Text) Then
            txt_dim6.Text = txt_dim4.Text * txt_dim5.Text
        End If
        If IsNumeric(txt_dim7.Text) And IsNumeric(txt_dim8.Text) Then
            txt_dim9.Text = txt_dim7.Text * txt_dim8.Text
        End If
        If IsNumeric(txt_dim10.Text) And IsNumeric(txt_dim11.Text) Then
            txt_dim12.Text = txt_dim10.Text * txt_dim11.Text
        End If
        If IsNumeric(txt_dim13.Text) And IsNumeric(txt_dim14.Text) Then
            txt_dim15.Text = txt_dim13.Text * txt_dim14.Text
        End If
        If IsNumeric(txt_dim16.Text) And IsNumeric(txt_dim17.Text) Then
            txt_dim18.Text = txt_dim16.Text * txt_dim17.Text
        End If
        If IsNumeric(txt_dim22.Text) And IsNumeric(txt_dim23.Text) Then
            txt_dim24.Text = txt_dim22.Text * txt_dim23.Text
        End If
        If IsNumeric(txt_dim25.Text) And IsNumeric(txt_dim26.Text) Then
            txt_dim27.Text = txt_dim25.Text * txt_dim26.Text
        End If
        ' Called last so that the result uses the areas just written; it runs even when no pair
        ' was numeric.
        punkte_berechnen()
    End Sub


    ''' <summary>
    ''' Readings map in order onto temp(1…27). txt_temp25–27 feed txt_temp28, txt_temp1–3 feed
    ''' txt_temp4, 5–7 feed 8, 9–11 feed 12, 13–15 feed 16, 17–19 feed 20, 21–23 feed 24, 29–31 feed
    ''' 32 and 33–35 feed 36. temp(0) is never used.
    ''' </summary>
    Private Sub temperatur_berechnen()
        Dim temp(27), ges_temp As Double
        Dim anz_temp, index As Integer
        ' Tests Enabled, not Checked. While the box is disabled no average changes, but
        ' punkte_berechnen still runs at the end.
        If check_temperatur.Enabled = True Then
            ' 9999 marks an empty or not yet numeric field and is skipped when averaging, so a
            ' typed reading of exactly 9999 is also ignored.
            If Not IsNumeric(txt_temp25.Text) Then
                temp(1) = 9999
            Else
                temp(1) = txt_temp25.Text
            End If
            If Not IsNumeric(txt_temp26.Text) Then
                temp(2) = 9999
            Else
                temp(2) = txt_temp26.Text
            End If
            If Not IsNumeric(txt_temp27.Text) Then
                temp(3) = 9999
            Else
                temp(3) = txt_temp27.Text
            End If
            If Not IsNumeric(txt_temp1.Text) Then
                temp(4) = 9999
            Else
                temp(4) = txt_temp1.Text
            End If
            If Not IsNumeric(txt_temp2.Text) Then
                temp(5) = 9999
            Else
                temp(5) = txt_temp2.Text
            End If
            If Not IsNumeric(txt_temp3.Text) Then
                temp(6) = 9999
            Else
                temp(6) = txt_temp3.Text
            End If
            If Not IsNumeric(txt_temp5.Text) Then
                temp(7) = 9999
            Else
                temp(7) = txt_temp5.Text
            End If
            If Not IsNumeric(txt_temp6.Text) Then
                temp(8) = 9999
            Else
                temp(8) = txt_temp6.Text
            End If
            If Not IsNumeric(txt_temp7.Text) Then
                temp(9) = 9999
            Else
                temp(9) = txt_temp7.Text
            End If
            If Not IsNumeric(txt_temp9.Text) Then
                temp(10) = 9999
            Else
                temp(10) = txt_temp9.Text
            End If
            If Not IsNumeric(txt_temp10.Text) Then
                temp(11) = 9999
            Else
                temp(11) = txt_temp10.Text
            End If
            If Not IsNumeric(txt_temp11.Text) Then
                temp(12) = 9999
            Else
                temp(12) = txt_temp11.Text
            End If
            If Not IsNumeric(txt_temp13.Text) Then
                temp(13) = 9999
            Else
                temp(13) = txt_temp13.Text
            End If
            If Not IsNumeric(txt_temp14.Text) Then
                temp(14) = 9999
            Else
                temp(14) = txt_temp14.Text
            End If
            If Not IsNumeric(txt_temp15.Text) Then
                temp(15) = 9999
            Else
                temp(15) = txt_temp15.Text
            End If
            If Not IsNumeric(txt_temp17.Text) Then
                temp(16) = 9999
            Else
                temp(16) = txt_temp17.Text
            End If
            If Not IsNumeric(txt_temp18.Text) Then
                temp(17) = 9999
            Else
                temp(17) = txt_temp18.Text
            End If
            If Not IsNumeric(txt_temp19.Text) Then
                temp(18) = 9999
            Else
                temp(18) = txt_temp19.Text
            End If
            If Not IsNumeric(txt_temp21.Text) Then
                temp(19) = 9999
            Else
                temp(19) = txt_temp21.Text
            End If
            If Not IsNumeric(txt_temp22.Text) Then
                temp(20) = 9999
            Else
                temp(20) = txt_temp22.Text
            End If
            If Not IsNumeric(txt_temp23.Text) Then
                temp(21) = 9999
            Else
                temp(21) = txt_temp23.Text
            End If
            If Not IsNumeric(txt_temp29.Text) Then
                temp(22) = 9999
            Else
                temp(22) = txt_temp29.Text
            End If
            If Not IsNumeric(txt_temp30.Text) Then
                temp(23) = 9999
            Else
                temp(23) = txt_temp30.Text
            End If
            If Not IsNumeric(txt_temp31.Text) Then
                temp(24) = 9999
            Else
                temp(24) = txt_temp31.Text
            End If
            If Not IsNumeric(txt_temp33.Text) Then
                temp(25) = 9999
            Else
                temp(25) = txt_temp33.Text
            End If
            If Not IsNumeric(txt_temp34.Text) Then
                temp(26) = 9999
            Else
                temp(26) = txt_temp34.Text
            End If
            If Not IsNumeric(txt_temp35.Text) Then
                temp(27) = 9999
            Else
                temp(27) = txt_temp35.Text
            End If
            ' Sum and count are reset only at each face boundary, so the readings of a face
            ' accumulate across its three slots before the boundary decides whether an average is
            ' written.
            anz_temp = 0
            ges_temp = 0
            For index = 1 To 27
                If temp(index) <> 9999 Then
                    ges_temp = ges_temp + temp(index)
                    anz_temp = anz_temp + 1
                    ' An average is written only at a face's third reading, dividing by the number
                    ' of its readings that were numeric. anz_temp is at least 1 here because the
                    ' current reading was just counted, so this never divides by zero. For
                    ' example, readings 20, empty and 26 give 46 / 2 = 23.
                    If index = 3 Or index = 6 Or index = 9 Or index = 12 Or index = 15 Or index = 18 Or index = 21 Or index = 24 Or index = 27 Then
                        ges_temp = ges_temp / anz_temp
                        ' Each case writes its face's average and then clears sum and count, so
                        ' the next face starts from zero.
                        Select Case index
                            Case 3
                                txt_temp28.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 6
                                txt_temp4.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 9
                                txt_temp8.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 12
                                txt_temp12.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 15
                                txt_temp16.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 18
                                txt_temp20.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 21
                                txt_temp24.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 24
                                txt_temp32.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                            Case 27
                                txt_temp36.Text = ges_temp
                                ges_temp = 0
                                anz_temp = 0
                        End Select
                    End If
                ElseIf index Mod 3 = 0 Then
                    ' A face whose third reading is empty writes no average, and its readings
                    ' do not count towards the next face.
                    ges_temp = 0
                    anz_temp = 0
                End If
            Next
        End If
        ' Runs whether or not any average was rewritten, so the label also reacts when
        ' check_temperatur is disabled.
        punkte_berechnen()
    End Sub

    ''' <summary>
    ''' Adds up, for each face in use, area × (face temperature − room temperature), then scales the
    ''' total by leistung and shows it rounded to two places. Any gap in the required inputs leaves
    ''' the label unchanged.
    ''' </summary>
    Private Sub punkte_berechnen()
        Dim erg As Double
        Dim index As Integer

        ' Exits before the division by leistung below, and while the room temperature is not a
        ' number. The label keeps its last value on this and on every other early exit.
        If leistung = 0 Or Not IsNumeric(txt_raumtemp.Text) Then
            Exit Sub
        End If
        ' Positions 2, 5, … 26 on TabPage1 and 3, 7, … 35 on TabPage2 are found by their place in
        ' the Controls collection, so reordering the controls in the designer changes which fields
        ' are checked. The five fixed faces must be filled on each page; an optional face (11, 17,
        ' 23 and 26, or 15, 23, 31 and 35) only while its checkbox is ticked, below.
        For index = 2 To 26 Step 3
            If TabPage1.Controls(index).Text = "" And index <> 11 And index <> 17 And index <> 23 And index <> 26 Then
                Exit Sub
            End If
        Next
        For index = 3 To 35 Step 4
            If TabPage2.Controls(index).Text = "" And index <> 15 And index <> 23 And index <> 31 And index <> 35 Then
                Exit Sub
            End If
        Next

        ' The five fixed faces are added without further tests because the loops above already
        ' confirmed that their boxes on both pages hold text. Each text operand is converted to
        ' Double.
        erg = txt_dim3.Text * (txt_temp4.Text - txt_raumtemp.Text)
        erg = erg + (txt_dim6.Text * (txt_temp8.Text - txt_raumtemp.Text))
        erg = erg + (txt_dim9.Text * (txt_temp12.Text - txt_raumtemp.Text))
        ' An optional face counts only while its checkbox is ticked. If it is ticked but its area
        ' or average is empty, the method ends with the label unchanged. An unticked face is
        ' ignored even if its boxes still hold old values.
        If chk_FU.Checked = True Then
            If txt_dim12.Text = "" Or txt_temp16.Text = "" Then Exit Sub
            erg = erg + (txt_dim12.Text * (txt_temp16.Text - txt_raumtemp.Text))
        End If
        erg = erg + (txt_dim15.Text * (txt_temp20.Text - txt_raumtemp.Text))
        If chk_RU.Checked = True Then
            If txt_dim18.Text = "" Or txt_temp24.Text = "" Then Exit Sub
            erg = erg + (txt_dim18.Text * (txt_temp24.Text - txt_raumtemp.Text))
        End If
        erg = erg + (txt_dim21.Text * (txt_temp28.Text - txt_raumtemp.Text))
        If chk_ZF.Checked = True Then
            If txt_dim27.Text = "" Or txt_temp36.Text = "" Then Exit Sub
            erg = erg + (txt_dim27.Text * (txt_temp36.Text - txt_raumtemp.Text))
        End If
        If chk_ZR.Checked = True Then
            If txt_dim24.Text = "" Or txt_temp32.Text = "" Then Exit Sub
            erg = erg + (txt_dim24.Text * (txt_temp32.Text - txt_raumtemp.Text))
        End If

        ' The three scaling steps together amount to erg / leistung. For example, with erg 10 and
        ' leistung 5: 10 × 10 = 100, 100 / 5000 = 0.02, and 0.02 × 100 = 2.
        erg = erg * 10          'in Millimeter
        erg = erg / (leistung * 1000)  'Leistung pro mm^2
        erg = erg * 100
        ' Math.Round with a digit count rounds exact midpoints to the even neighbour by default.
        erg = Math.Round(erg, 2)
        ' A negative result is shown as "..." instead of a number; zero and positive results are
        ' shown as text.
        If Not (erg < 0) Then
            lbl_oberfl.Text = erg.ToString
        Else
            lbl_oberfl.Text = "..."
        End If
    End Sub

    ''' <summary>
    ''' Saves before setting the result. If daten_speichern throws, DialogResult is not set to OK
    ''' and Close is not reached.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        daten_speichern()
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Leaves without saving, so a caller that used ShowDialog receives Cancel.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ticking shows the face's two dimension boxes, its area box and its average box; its three
    ''' reading boxes appear only while check_temperatur is also ticked. Unticking hides all seven
    ''' but keeps their text. oberfl_berechnen then reruns the whole chain, so the result gains or
    ''' loses this face.
    ''' </summary>
    Private Sub chk_FU_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_FU.CheckStateChanged
        If chk_FU.Checked = True Then
            txt_dim10.Visible = True
            txt_dim11.Visible = True
            txt_dim12.Visible = True
            txt_temp16.Visible = True
            If check_temperatur.Checked Then
                txt_temp13.Visible = True
                txt_temp14.Visible = True
                txt_temp15.Visible = True
            Else
                txt_temp13.Visible = False
                txt_temp14.Visible = False
                txt_temp15.Visible = False
            End If
        Else
            txt_dim10.Visible = False
            txt_dim11.Visible = False
            txt_dim12.Visible = False
            txt_temp16.Visible = False
            txt_temp13.Visible = False
            txt_temp14.Visible = False
            txt_temp15.Visible = False
        End If
        oberfl_berechnen()
    End Sub

    ''' <summary>
    ''' Same pattern as chk_FU, for the face built from txt_dim16–18 and txt_temp21–24.
    ''' </summary>
    Private Sub chk_RU_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_RU.CheckStateChanged
        If chk_RU.Checked = True Then
            txt_dim16.Visible = True
            txt_dim17.Visible = True
            txt_dim18.Visible = True
            txt_temp24.Visible = True
            If check_temperatur.Checked Then
                txt_temp21.Visible = True
                txt_temp22.Visible = True
                txt_temp23.Visible = True
            Else
                txt_temp21.Visible = False
                txt_temp22.Visible = False
                txt_temp23.Visible = False
            End If
        Else
            txt_dim16.Visible = False
            txt_dim17.Visible = False
            txt_dim18.Visible = False
            txt_temp24.Visible = False
            txt_temp21.Visible = False
            txt_temp22.Visible = False
            txt_temp23.Visible = False
        End If
        oberfl_berechnen()
    End Sub

    ''' <summary>
    ''' Same pattern as chk_FU, for the face built from txt_dim22–24 and txt_temp29–32.
    ''' </summary>
    Private Sub chk_ZR_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ZR.CheckStateChanged
        If chk_ZR.Checked = True Then
            txt_dim22.Visible = True
            txt_dim23.Visible = True
            txt_dim24.Visible = True
            txt_temp32.Visible = True
            If check_temperatur.Checked Then
                txt_temp29.Visible = True
                txt_temp30.Visible = True
                txt_temp31.Visible = True
            Else
                txt_temp29.Visible = False
                txt_temp30.Visible = False
                txt_temp31.Visible = False
            End If
        Else
            txt_dim22.Visible = False
            txt_dim23.Visible = False
            txt_dim24.Visible = False
            txt_temp32.Visible = False
            txt_temp29.Visible = False
            txt_temp30.Visible = False
            txt_temp31.Visible = False
        End If
        oberfl_berechnen()
    End Sub

    ''' <summary>
    ''' Same pattern as chk_FU, for the face built from txt_dim25–27 and txt_temp33–36.
    ''' </summary>
    Private Sub chk_ZF_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_ZF.CheckStateChanged
        If chk_ZF.Checked = True Then
            txt_dim25.Visible = True
            txt_dim26.Visible = True
            txt_dim27.Visible = True
            txt_temp36.Visible = True
            If check_temperatur.Checked Then
                txt_temp33.Visible = True
                txt_temp34.Visible = True
                txt_temp35.Visible = True
            Else
                txt_temp33.Visible = False
                txt_temp34.Visible = False
                txt_temp35.Visible = False
            End If
        Else
            txt_dim25.Visible = False
            txt_dim26.Visible = False
            txt_dim27.Visible = False
            txt_temp36.Visible = False
            txt_temp33.Visible = False
            txt_temp34.Visible = False
            txt_temp35.Visible = False
        End If
        oberfl_berechnen()
    End Sub

    ''' <summary>
    ''' Switches TabPage2 boxes by their position in its Controls collection, so reordering controls
    ''' in the designer changes which boxes are affected. It chooses between showing and hiding by
    ''' whether txt_temp1 is currently visible, not by the checkbox's new state, and it recalculates
    ''' nothing.
    ''' </summary>
    Private Sub check_temperatur_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_temperatur.CheckStateChanged
        Dim index As Integer

        If txt_temp1.Visible = False Then
            For index = 0 To 35
                ' Positions 3, 7, 11, 19 and 27 are never touched here. Every other position is
                ' shown unless it belongs to the block of an unticked optional face.
                If index <> 3 And index <> 7 And index <> 11 And index <> 19 And index <> 27 Then
                    ' Assigning to index inside the For loop moves the loop forward. At 12 with
                    ' chk_FU unticked it becomes 16, so positions 12–15 are skipped and 16 is
                    ' shown. The tests below run in the same pass, so 28 can become 32 and then
                    ' meet the chk_ZF test, which ends the loop and leaves 32–35 as they were.
                    If index = 12 Then
                        If chk_FU.Checked = False Then
                            index = index + 4
                        End If
                    End If
                    If index = 20 Then
                        If chk_RU.Checked = False Then
                            index = index + 4
                        End If
                    End If
                    If index = 28 Then
                        If chk_ZR.Checked = False Then
                            index = index + 4
                        End If
                    End If
                    If index = 32 Then
                        If chk_ZF.Checked = False Then
                            Exit For
                        End If
                    End If
                    TabPage2.Controls(index).Visible = True
                End If
            Next
        Else
            ' Hides each position from 0 to 35 except 3, 7, 11, 15, 19, 23, 27, 31 and 35, so
            ' those boxes keep their current visibility.
            For index = 0 To 35
                If index <> 3 And index <> 7 And index <> 11 And index <> 15 And index <> 19 And index <> 23 And index <> 27 And index <> 31 And index <> 35 Then
                    If index = 15 Then
                        If chk_FU.Checked = True Then
                            index = index + 4
                        End If
                    End If
                    If index = 23 Then
                        If chk_RU.Checked = True Then
                            index = index + 4
                        End If
                    End If
                    If index = 31 Then
                        If chk_ZR.Checked = True Then
                            index = index + 4
                        End If
                    End If
                    If index = 35 Then
                        If chk_ZF.Checked = True Then
                            Exit For
                        End If
                    End If
                    TabPage2.Controls(index).Visible = False
                End If
            Next
        End If


    End Sub


    ''' <summary>
    ''' Handles only the eighteen input boxes. While updt_flaeche is True, edits do not recalculate.
    ''' Clearing a box also skips recalculation, so the area that depends on it keeps its last value
    ''' until another edit.
    ''' </summary>
    Private Sub txt_dim_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_dim1.TextChanged, txt_dim2.TextChanged, txt_dim4.TextChanged, txt_dim5.TextChanged, txt_dim7.TextChanged, txt_dim8.TextChanged, txt_dim10.TextChanged, txt_dim11.TextChanged, txt_dim13.TextChanged, txt_dim14.TextChanged, txt_dim16.TextChanged, txt_dim17.TextChanged, txt_dim19.TextChanged, txt_dim20.TextChanged, txt_dim22.TextChanged, txt_dim23.TextChanged, txt_dim25.TextChanged, txt_dim26.TextChanged
        If updt_flaeche = False Then
            If CType(sender, TextBox).Text <> "" Then
                oberfl_berechnen()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Handles only the twenty-seven reading boxes. The average boxes that temperatur_berechnen
    ''' writes are not in this list, so writing them does not call back in. While updt_temp is True,
    ''' or when a box is cleared, the averages keep their last values.
    ''' </summary>
    Private Sub txt_temperatur_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_temp22.TextChanged, txt_temp2.TextChanged, txt_temp18.TextChanged, txt_temp17.TextChanged, txt_temp1.TextChanged, txt_temp9.TextChanged, txt_temp6.TextChanged, txt_temp5.TextChanged, txt_temp33.TextChanged, txt_temp31.TextChanged, txt_temp23.TextChanged, txt_temp21.TextChanged, txt_temp19.TextChanged, txt_temp26.TextChanged, txt_temp14.TextChanged, txt_temp13.TextChanged, txt_temp11.TextChanged, txt_temp10.TextChanged, txt_temp7.TextChanged, txt_temp3.TextChanged, txt_temp34.TextChanged, txt_temp30.TextChanged, txt_temp29.TextChanged, txt_temp27.TextChanged, txt_temp25.TextChanged, txt_temp15.TextChanged, txt_temp35.TextChanged
        If updt_temp = False Then
            If CType(sender, TextBox).Text <> "" Then
                temperatur_berechnen()
            End If
        End If
    End Sub


End Class
