' Holds the control fields and layout state of a Windows Forms window derived from Form. Most
' controls are Friend and WithEvents, so code anywhere in the assembly can reach them and methods
' can bind to their events with Handles clauses. The menu, the ListView reference and the
' MouseEventHandler are Private without WithEvents, so any wiring for them goes through
' AddHandler. A tab control with six pages hosts list views, combo boxes, check boxes, radio
' buttons, text boxes, labels, panels and picture boxes. Four groups of paired Size and Point
' fields each keep a small and a big layout. Three plain fields follow: a String, a public Integer
' and a Boolean.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The menu is Private and not WithEvents, so no Handles clause can bind to it directly. Its
    ''' items are declared separately as WithEvents fields, which lets each item's Click event get
    ''' its own handler. MainMenu belongs to the older Windows Forms menu API, not to MenuStrip.
    ''' </summary>
    Private mainMenu1 As System.Windows.Forms.MainMenu
    ''' <summary>
    ''' Assigning a different control to a WithEvents field moves every Handles-bound handler from
    ''' the old control to the new one. Setting the field to Nothing detaches those handlers without
    ''' any error, so clicks and changes on that control would then go unhandled.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each multi-column list is followed by its ColumnHeader fields. Columns only show when the
    ''' ListView's View is Details. In that view an item's own text fills the first column and each
    ''' SubItem fills the next, so items must carry as many SubItems as the extra columns they
    ''' should fill.
    ''' </summary>
    Friend WithEvents List_erzeugung As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Check_regler_eingestellt As System.Windows.Forms.CheckBox
    Friend WithEvents Check_zeitsteuerung As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A TextBox's Text is always a String. Any arithmetic on these entries therefore needs a parse
    ''' step that copes with blank or non-numeric input, or a conversion such as CInt will throw.
    ''' </summary>
    Friend WithEvents txt_pkt_abgas As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_vent As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_oberfl As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_kesseldim As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_brennwert As System.Windows.Forms.TextBox
    Friend WithEvents btn_ventilation As System.Windows.Forms.Button
    Friend WithEvents btn_oberflaeche As System.Windows.Forms.Button
    Friend WithEvents txt_pkt_witterungsg As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_raumtherm As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_ungereg As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This list and the two after it have one header each, so only an item's own text is shown in
    ''' Details view and any SubItems stay hidden.
    ''' </summary>
    Friend WithEvents List_Gebaeude As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents List_Kessel As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents List_Pumpe As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Cmb_Systemp As System.Windows.Forms.ComboBox
    Friend WithEvents Cmb_Heizk As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Radio buttons with AutoCheck clear one another only when they share a parent container. That
    ''' holds for this pair and for the pair declared further down. Moving one button of a pair into
    ''' a different panel would let both be checked at once.
    ''' </summary>
    Friend WithEvents Radio_ungeregelt As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_geregelt As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_Foerderh As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Leistung As System.Windows.Forms.TextBox
    Friend WithEvents Check_Trinkw As System.Windows.Forms.CheckBox
    Friend WithEvents List_verteilung As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Cmb_daemmung As System.Windows.Forms.ComboBox
    Friend WithEvents check_eigenePkt As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_pumpe_dim As System.Windows.Forms.Label
    Friend WithEvents lbl_pumpe1 As System.Windows.Forms.Label
    Friend WithEvents List_Heizkoerper As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents List_Fussbodenh As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Radio_fussbodenh As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_heizk As System.Windows.Forms.RadioButton
    Friend WithEvents Txt_pkt_daemmung As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_zweirohrsys As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_einrohrsys As System.Windows.Forms.TextBox
    Friend WithEvents txt_pkt_ventilalt As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_waermesch As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_baujahr As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A control's Location is measured from its parent panel, not from the form. Moving or
    ''' resizing a panel therefore shifts everything inside it, and controls taken out of a panel
    ''' need new coordinates.
    ''' </summary>
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txt_ausw_pkt_gesamt As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_pkt_waermeueberg As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_pkt_waermevert As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_pkt_waermeerz As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents pic_geschosshoehe As System.Windows.Forms.PictureBox
    Friend WithEvents pic_geschosszahl As System.Windows.Forms.PictureBox
    Friend WithEvents pic_waermesch As System.Windows.Forms.PictureBox
    Friend WithEvents pic_baujahr As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents txt_ausw_wohneinh As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_flaeche As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_gebaeudeart As System.Windows.Forms.TextBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents pic_flaeche As System.Windows.Forms.PictureBox
    Friend WithEvents pic_wohneinheiten As System.Windows.Forms.PictureBox
    Friend WithEvents pic_gebaeudeart As System.Windows.Forms.PictureBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents txt_ausw_waermeleistung As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_brennstoff As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_errichtung As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_hersttypnr As System.Windows.Forms.TextBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents pic_Waermeleistung As System.Windows.Forms.PictureBox
    Friend WithEvents pic_brennstoff As System.Windows.Forms.PictureBox
    Friend WithEvents pic_errichtung As System.Windows.Forms.PictureBox
    Friend WithEvents pic_hersttypnr As System.Windows.Forms.PictureBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents txt_ausw_anlagenart As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_betriebsweise As System.Windows.Forms.TextBox
    Friend WithEvents txt_ausw_feuerstaettenart As System.Windows.Forms.TextBox
    Friend WithEvents pic_anlagenart As System.Windows.Forms.PictureBox
    Friend WithEvents pic_betriebsweise As System.Windows.Forms.PictureBox
    Friend WithEvents pic_feuerstaettenart As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents pic_ausw_pkt_witterungsg As System.Windows.Forms.PictureBox
    Friend WithEvents txt_ausw_pkt_witterungsg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents pic_ausw_pkt_geregelt As System.Windows.Forms.PictureBox
    Friend WithEvents txt_ausw_pkt_raumtherm As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents pic_ausw_pkt_ungeregelt As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_ausw_pkt_ventilalt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_ausw_pkt_oCencer As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_ausw_pkt_handrad As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A Button raises Click both on mouse clicks and when it has focus and Space or Enter is
    ''' pressed, so a Handles-bound handler here runs for keyboard activation too.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_soll_leistung2 As System.Windows.Forms.Label
    Friend WithEvents lbl_volstrom2 As System.Windows.Forms.Label
    Friend WithEvents lbl_volstrom As System.Windows.Forms.Label
    Friend WithEvents lbl_soll_leistung As System.Windows.Forms.Label
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents Pic_pfeil As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem

    ''' <summary>
    ''' A plain ListView reference without WithEvents, so no Handles clause can bind to it. It is
    ''' kept together with the MouseEventHandler below, which is attached with AddHandler. Holding
    ''' both in fields keeps the same list and the same delegate at hand when RemoveHandler must
    ''' later detach it. Otherwise the handler would stay attached and keep firing.
    ''' </summary>
    Private instance As System.Windows.Forms.ListView
    Private handler As MouseEventHandler

    ''' <summary>
    ''' Each prefix group stores one small and one big Size and Point. Size and Point are
    ''' structures, so until they are assigned they read as zero width and height at the origin.
    ''' Assigning one to a control's Size or Location copies the values, so later changes to the
    ''' field do not move the control.
    ''' </summary>
    Private p_size_small, p_size_big As Size
    Private p_location_small, p_location_big As Point

    Private k_size_small, k_size_big As Size
    Private k_location_small, k_location_big As Point

    Private g_size_small, g_size_big As Size
    Private g_location_small, g_location_big As Point

    Private pers_size_small, pers_size_big As Size
    Private pers_location_small, pers_location_big As Point

    ''' <summary>
    ''' Starts as Nothing, because no value is given in the declaration. Calling a String method on
    ''' it before it is assigned throws a NullReferenceException.
    ''' </summary>
    Private datenbankfile As String
    ''' <summary>
    ''' Public, so other forms and modules can read and set it directly. It is 0 until some code
    ''' assigns it.
    ''' </summary>
    Public Projekt As Integer
    ''' <summary>
    ''' Starts as False, because the declaration sets no value.
    ''' </summary>
    Private laden As Boolean

End Class
