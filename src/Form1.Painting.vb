Imports System.Drawing.Printing
Imports System.Data.SQLite

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause binds this method to pic_pkt_waermeerz, not the method name, so renaming
    ''' a control means updating the clause. Text drawn on the event's Graphics is lost on the next
    ''' repaint, so every label is redrawn here on each Paint.
    ''' </summary>
    Private Sub pic_pkt_waermeerz_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_pkt_waermeerz.Paint
        ' The Graphics passed in draws relative to this picture box's own client area, so (10, 2)
        ' is measured from the box's top-left corner. It is valid only while this handler runs, so
        ' it cannot be kept and drawn on later.
        Dim g As Graphics = e.Graphics
        ' The size 8 is in points, the Font constructor's default unit. The column captions and
        ' point-value labels in this file all use this 8 pt regular Tahoma, so changing one
        ' without the others breaks the uniform look.
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        ' The text color is fixed to black here rather than taken from the control's ForeColor, so
        ' changing ForeColor in the designer has no effect on these labels.
        Dim fontbrush As New SolidBrush(Color.Black)
        ' The given point is the top-left corner of the text. Text that runs past the box's right
        ' or bottom edge is cut off, not shrunk, so a longer caption needs a wider box or a
        ' smaller x.
        g.DrawString("Erzeugung", font, fontbrush, 10, 2)
    End Sub

    ''' <summary>
    ''' This caption uses the same font, brush and (10, 2) offset as the caption above, so the two
    ''' start at one indent.
    ''' </summary>
    Private Sub pic_pkt_waermevert_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_pkt_waermevert.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Verteilung", font, fontbrush, 10, 2)
    End Sub

    ''' <summary>
    ''' This caption is drawn exactly like the two above it. A new caption in this row should copy
    ''' the same font and offset.
    ''' </summary>
    Private Sub pic_pkt_waermeueberg_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_pkt_waermeueberg.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Übergabe", font, fontbrush, 10, 2)
    End Sub

    ''' <summary>
    ''' This caption is drawn at the same size and offset as the three captions before it, so all
    ''' four line up at x 10.
    ''' </summary>
    Private Sub pic_pkt_gesamt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_pkt_gesamt.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Gesamtpkt", font, fontbrush, 10, 2)
    End Sub

    ''' <summary>
    ''' The captions from here through pic_geschosszahl sit at x 5, a tighter indent than the x 10
    ''' used elsewhere. Moving one of them means moving all four to keep the group aligned.
    ''' </summary>
    Private Sub pic_baujahr_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_baujahr.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Baujahr", font, fontbrush, 5, 2)
    End Sub

    ''' <summary>
    ''' This caption is in the x 5 group with pic_baujahr.
    ''' </summary>
    Private Sub pic_waermesch_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_waermesch.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Wärmeschutz", font, fontbrush, 5, 2)
    End Sub

    Private Sub pic_geschosshoehe_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_geschosshoehe.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Geschosshöhe", font, fontbrush, 5, 2)
    End Sub

    ''' <summary>
    ''' This is the last caption in the x 5 group. The next handler returns to x 10.
    ''' </summary>
    Private Sub pic_geschosszahl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_geschosszahl.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Geschosszahl", font, fontbrush, 5, 2)
    End Sub

    ''' <summary>
    ''' The captions from here through pic_anlagenart all use x 10 and 8 pt regular.
    ''' </summary>
    Private Sub pic_gebaeudeart_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_gebaeudeart.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Gebäudeart", font, fontbrush, 10, 2)
    End Sub

    Private Sub pic_flaeche_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_flaeche.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Nutzfläche", font, fontbrush, 10, 2)
    End Sub

    Private Sub pic_wohneinheiten_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_wohneinheiten.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Wohneinheiten", font, fontbrush, 10, 2)
    End Sub

    ''' <summary>
    ''' The blank lines around the body change nothing. This caption is drawn like its neighbours,
    ''' and the text is shown as written.
    ''' </summary>
    Private Sub pic_hersttypnr_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_hersttypnr.Paint

        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Herst. Typ Nr", font, fontbrush, 10, 2)

    End Sub

    ''' <summary>
    ''' The short text is drawn as written. At 8 pt from x 10 it has to fit the box width, or its
    ''' end is clipped.
    ''' </summary>
    Private Sub pic_errichtung_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_errichtung.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Errichtg", font, fontbrush, 10, 2)
    End Sub

    Private Sub pic_brennstoff_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_brennstoff.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Brennst", font, fontbrush, 10, 2)
    End Sub

    Private Sub pic_Waermeleistung_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_Waermeleistung.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Leistung", font, fontbrush, 10, 2)
    End Sub

    Private Sub pic_feuerstaettenart_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_feuerstaettenart.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Feuerstättenart", font, fontbrush, 10, 2)
    End Sub

    Private Sub pic_betriebsweise_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_betriebsweise.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Betriebsweise", font, fontbrush, 10, 2)
    End Sub

    ''' <summary>
    ''' This is the last caption in the x 10 group.
    ''' </summary>
    Private Sub pic_anlagenart_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_anlagenart.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Anlagenart", font, fontbrush, 10, 2)
    End Sub

    ''' <summary>
    ''' The handler only forwards to Auswertung_Punkte and ignores sender and e, so any other entry
    ''' point can call that routine directly.
    ''' </summary>
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        ' Scoring is started from this menu command. The drawn subtotals show the text-box values
        ' as they stand at their last repaint.
        Call Auswertung_Punkte()
    End Sub

    Private Sub Panel17_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel17.Paint

    End Sub

    ''' <summary>
    ''' This is the heading for section 1, drawn in 9 pt bold at (10, 4). The headings for sections
    ''' 2 and 3 (PictureBox7 and PictureBox8) use the same font and offset. The section number is
    ''' part of the fixed text, not computed.
    ''' </summary>
    Private Sub PictureBox6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox6.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 9, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("1. Wärmeerzeuger", font, fontbrush, 10, 4)
    End Sub

    Private Sub pic_ausw_pkt_moegl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_moegl.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' DrawString at a point does not wrap, so the second line is drawn separately 24 pixels
        ' lower.
        g.DrawString("Mögliche Pkt.", font, fontbrush, 1, 1)
        ' If the box is shorter than y 25 plus one 8 pt line, this second line is clipped at the
        ' bottom edge.
        g.DrawString("für Verbesserung", font, fontbrush, 1, 25)
    End Sub

    ''' <summary>
    ''' The text starts at y 29 rather than near the top, leaving the upper part of the panel empty.
    ''' The two y offsets move together.
    ''' </summary>
    Private Sub pnl_ermittelt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnl_ermittelt.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' A score of 0 is best and points add up with deficiencies. The two lines are placed 24
        ' pixels apart because DrawString at a point does not wrap.
        g.DrawString("Ermittelte Pkt.", font, fontbrush, 1, 29)
        g.DrawString("(0 Pkt = optimal)", font, fontbrush, 1, 53)
    End Sub

    Private Sub pic_ausw_pkt_abgas_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_abgas.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Range labels ("0 bis ...") give the span of possible points. The x offset is chosen per
        ' string length so the label ends near the box's right edge.
        g.DrawString("0 bis 15", font, fontbrush, 24, 2)
    End Sub

    Private Sub pic_ausw_pkt_oberfl_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_oberfl.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' "0 bis 8" is one character shorter than "0 bis 15", so it starts 4 pixels further right
        ' (28 instead of 24).
        g.DrawString("0 bis 8", font, fontbrush, 28, 2)
    End Sub

    ''' <summary>
    ''' "0 bis 5" has the same length as "0 bis 8", so it uses the same x 28.
    ''' </summary>
    Private Sub pic_ausw_pkt_vent_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_vent.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("0 bis 5", font, fontbrush, 28, 2)
    End Sub

    Private Sub pic_ausw_pkt_brennw_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_brennw.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Slash-separated labels list discrete point values rather than a range. At x 36, the
        ' five-character "0 / 5" lines up on the right with the longer labels at 24.
        g.DrawString("0 / 5", font, fontbrush, 36, 2)
    End Sub

    ''' <summary>
    ''' This draws the same "0 / 5" text and x 36 as pic_ausw_pkt_brennw. If the alignment is
    ''' retuned, both change together.
    ''' </summary>
    Private Sub pic_ausw_pkt_kesseldim_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_kesseldim.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("0 / 5", font, fontbrush, 36, 2)
    End Sub

    Private Sub pic_ausw_pkt_ungeregelt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_ungeregelt.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Two-digit labels start at x 47 and one-digit labels at x 51. The 4-pixel shift keeps the
        ' digits aligned on the right.
        g.DrawString("10", font, fontbrush, 47, 2)
    End Sub

    ''' <summary>
    ''' These are discrete values, written at x 24 like the other nine-character labels.
    ''' </summary>
    Private Sub pic_ausw_pkt_geregelt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_geregelt.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("5 / 7 / 9", font, fontbrush, 24, 2)
    End Sub

    ''' <summary>
    ''' This label offers three discrete values. It is placed at x 24 like "5 / 7 / 9" above.
    ''' </summary>
    Private Sub pic_ausw_pkt_witterungsg_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_witterungsg.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("0 / 2 / 4", font, fontbrush, 24, 2)
    End Sub

    Private Sub pic_ausw_pkt_max_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_max.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Maximum for section 1. With 37 for section 2 and 15 for section 3, this adds up to the
        ' 100 on PictureBox40, so these four labels change together.
        g.DrawString("max 48 Pkt", font, fontbrush, 5, 2)
    End Sub

    ''' <summary>
    ''' This is the subtotal caption for section 1, in 8 pt bold. PictureBox13 and PictureBox28
    ''' repeat it for sections 2 and 3 with the same font and offset.
    ''' </summary>
    Private Sub pic_ausw_zwischens_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_zwischens.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Zwischensumme", font, fontbrush, 5, 2)
    End Sub

    ''' <summary>
    ''' An empty txt_ausw_pkt_waermeerz draws nothing, so this box stays blank until that text box
    ''' holds a value.
    ''' </summary>
    Private Sub pic_ausw_pkt_gesamt_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pic_ausw_pkt_gesamt.Paint
        Dim g As Graphics = e.Graphics
        ' Bold 8 pt, like the max and Zwischensumme captions, sets the subtotal apart from the
        ' regular point labels.
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Shows the section 1 subtotal from txt_ausw_pkt_waermeerz. The text is read at paint
        ' time, so a new value appears only once this box repaints.
        g.DrawString(txt_ausw_pkt_waermeerz.Text, font, fontbrush, 20, 2)
    End Sub

    ''' <summary>
    ''' Drawn as two lines at y 29 and 54 because DrawString at a point does not wrap.
    ''' </summary>
    Private Sub pnl_bewertung_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnl_bewertung.Paint
        Dim g As Graphics = e.Graphics
        ' This two-line caption is bold 8 pt, while pnl_ermittelt uses regular 8 pt. Its 25-pixel
        ' line step also differs from the 24 used there.
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Heizungsanlagen-", font, fontbrush, 5, 29)
        g.DrawString("bewertung", font, fontbrush, 5, 54)
    End Sub

    ''' <summary>
    ''' This is the heading for section 2, with the same 9 pt bold font and (10, 4) offset as
    ''' PictureBox6.
    ''' </summary>
    Private Sub PictureBox7_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox7.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 9, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("2. Wärmeverteilung", font, fontbrush, 10, 4)
    End Sub

    ''' <summary>
    ''' This is the subtotal caption for section 2, drawn like pic_ausw_zwischens.
    ''' </summary>
    Private Sub PictureBox13_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox13.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Zwischensumme", font, fontbrush, 5, 2)
    End Sub

    Private Sub PictureBox10_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox10.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Maximum for section 2. It is one of the three addends behind the 100-point total (48 +
        ' 37 + 15).
        g.DrawString("max 37 Pkt", font, fontbrush, 5, 2)
    End Sub

    ''' <summary>
    ''' An empty txt_ausw_pkt_waermevert leaves this box blank.
    ''' </summary>
    Private Sub PictureBox9_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox9.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Shows the section 2 subtotal from txt_ausw_pkt_waermevert. Like the other subtotal
        ' boxes, it shows a changed value only after it repaints.
        g.DrawString(txt_ausw_pkt_waermevert.Text, font, fontbrush, 20, 2)
    End Sub

    Private Sub PictureBox14_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox14.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' "0 / 3 / 7" starts at x 24, the same as the other nine-character slash labels, so their
        ' right ends line up.
        g.DrawString("0 / 3 / 7", font, fontbrush, 24, 2)
    End Sub

    ''' <summary>
    ''' The handlers from here to PictureBox24 draw single fixed values. Two-digit values start at x
    ''' 47 and one-digit values at x 51, so the last digit stays in one column.
    ''' </summary>
    Private Sub PictureBox17_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox17.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("10", font, fontbrush, 47, 2)
    End Sub

    Private Sub PictureBox18_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox18.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' One-digit value, so x 51 rather than 47.
        g.DrawString("5", font, fontbrush, 51, 2)
    End Sub

    Private Sub PictureBox19_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox19.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("5", font, fontbrush, 51, 2)
    End Sub

    ''' <summary>
    ''' Zero is drawn as text, so a row worth no points still shows a label.
    ''' </summary>
    Private Sub PictureBox20_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox20.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("0", font, fontbrush, 51, 2)
    End Sub

    ''' <summary>
    ''' This two-digit value uses the x 47 offset.
    ''' </summary>
    Private Sub PictureBox22_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox22.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("20", font, fontbrush, 47, 2)
    End Sub

    Private Sub PictureBox23_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox23.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("10", font, fontbrush, 47, 2)
    End Sub

    ''' <summary>
    ''' This one-digit value uses the x 51 offset.
    ''' </summary>
    Private Sub PictureBox24_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox24.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("0", font, fontbrush, 51, 2)
    End Sub

    ''' <summary>
    ''' This is the subtotal caption for section 3, drawn like the ones for sections 1 and 2.
    ''' </summary>
    Private Sub PictureBox28_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox28.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("Zwischensumme", font, fontbrush, 5, 2)
    End Sub

    Private Sub PictureBox26_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox26.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Maximum for section 3, completing 48 + 37 + 15 = 100.
        g.DrawString("max 15 Pkt", font, fontbrush, 5, 2)
    End Sub

    ''' <summary>
    ''' An empty txt_ausw_pkt_waermeueberg leaves this box blank.
    ''' </summary>
    Private Sub PictureBox25_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox25.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Shows the section 3 subtotal from txt_ausw_pkt_waermeueberg, read at paint time.
        g.DrawString(txt_ausw_pkt_waermeueberg.Text, font, fontbrush, 20, 2)
    End Sub

    ''' <summary>
    ''' This is the heading for section 3, with the same 9 pt bold font and (10, 4) offset as the
    ''' other two section headings.
    ''' </summary>
    Private Sub PictureBox8_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox8.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 9, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("3. Wärmeübergabe", font, fontbrush, 10, 4)
    End Sub

    ''' <summary>
    ''' This two-digit value is at x 47. PictureBox36 draws the same value with the same offset.
    ''' </summary>
    Private Sub PictureBox30_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox30.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("15", font, fontbrush, 47, 2)
    End Sub

    Private Sub PictureBox31_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox31.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("10", font, fontbrush, 47, 2)
    End Sub

    Private Sub PictureBox32_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox32.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' "6 / 8" and the other five-character labels start at x 36, which lines their right ends
        ' up with the single and double digits.
        g.DrawString("6 / 8", font, fontbrush, 36, 2)
    End Sub

    ''' <summary>
    ''' This five-character label is at x 36, like "6 / 8".
    ''' </summary>
    Private Sub PictureBox33_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox33.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("2 / 4", font, fontbrush, 36, 2)
    End Sub

    ''' <summary>
    ''' This five-character label is also at x 36.
    ''' </summary>
    Private Sub PictureBox34_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox34.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("0 / 2", font, fontbrush, 36, 2)
    End Sub

    Private Sub PictureBox36_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox36.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("15", font, fontbrush, 47, 2)
    End Sub

    ''' <summary>
    ''' This one-digit value is at x 51.
    ''' </summary>
    Private Sub PictureBox37_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox37.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("3", font, fontbrush, 51, 2)
    End Sub

    ''' <summary>
    ''' This one-digit zero is at x 51.
    ''' </summary>
    Private Sub PictureBox38_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox38.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 8, FontStyle.Regular)
        Dim fontbrush As New SolidBrush(Color.Black)
        g.DrawString("0", font, fontbrush, 51, 2)
    End Sub

    Private Sub PictureBox39_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox39.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 10, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' The total heading uses 10 pt bold, one step above the 9 pt section headings, and is
        ' placed at the same 10, 4 offset.
        g.DrawString("Gesamtpunkte", font, fontbrush, 10, 4)
    End Sub

    Private Sub PictureBox40_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox40.Paint
        Dim g As Graphics = e.Graphics
        ' This is 9 pt bold, the same as the section headings and one step below the 10 pt
        ' Gesamtpunkte heading.
        Dim font As New Font("Tahoma", 9, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' 100 is the sum of the section maxima: 48 + 37 + 15. A change to any section maximum has
        ' to be reflected here.
        g.DrawString("max. 100 Punkte", font, fontbrush, 10, 4)
    End Sub

    ''' <summary>
    ''' An empty txt_ausw_pkt_gesamt draws nothing here.
    ''' </summary>
    Private Sub PictureBox41_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox41.Paint
        Dim g As Graphics = e.Graphics
        Dim font As New Font("Tahoma", 9, FontStyle.Bold)
        Dim fontbrush As New SolidBrush(Color.Black)
        ' Shows the overall total from txt_ausw_pkt_gesamt. It uses the heading font rather than
        ' the 8 pt subtotal font, and it updates on repaint like the subtotals.
        g.DrawString(txt_ausw_pkt_gesamt.Text, font, fontbrush, 10, 4)
    End Sub

    ''' <summary>
    ''' daten_speichern catches its own exceptions and shows them in a message box, so this handler
    ''' needs no Try. It writes the filled form values into the Personen row for Projekt.
    ''' </summary>
    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        Call daten_speichern()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Restores the maximized state by hand. Form1_Paint does the same on every repaint.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' This fires only when the form's own surface is painted. A repaint confined to a child
    ''' picture box or panel does not raise it, so a child's redraw alone does not re-maximize the
    ''' form.
    ''' </summary>
    Private Sub Form1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Runs on every repaint, so a restored or resized form goes back to maximized whenever it
        ' paints. A handler on Resize would not see a lasting non-maximized size.
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

    End Sub
End Class
