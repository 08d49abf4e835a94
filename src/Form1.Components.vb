Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer generierter Code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Cmb_pers_anrede = New System.Windows.Forms.ComboBox
        Me.Txt_pers_vorname = New System.Windows.Forms.TextBox
        Me.Txt_pers_nachname = New System.Windows.Forms.TextBox
        Me.Txt_pers_zusatz = New System.Windows.Forms.TextBox
        Me.Txt_pers_strasse = New System.Windows.Forms.TextBox
        Me.Txt_pers_ort = New System.Windows.Forms.TextBox
        Me.Txt_pers_tel = New System.Windows.Forms.TextBox
        Me.Txt_geb_bauj = New System.Windows.Forms.TextBox
        Me.Cmb_geb_waermesch = New System.Windows.Forms.ComboBox
        Me.Txt_geb_flaeche = New System.Windows.Forms.TextBox
        Me.Txt_geb_geschosshoehe = New System.Windows.Forms.TextBox
        Me.Txt_geb_geschosszahl = New System.Windows.Forms.TextBox
        Me.Txt_geb_wohneinh = New System.Windows.Forms.TextBox
        Me.Cmb_geb_art = New System.Windows.Forms.ComboBox
        Me.Txt_nennleistung = New System.Windows.Forms.TextBox
        Me.Check_Trinkw = New System.Windows.Forms.CheckBox
        Me.Radio_geregelt = New System.Windows.Forms.RadioButton
        Me.Radio_ungeregelt = New System.Windows.Forms.RadioButton
        Me.Cmb_Heizk = New System.Windows.Forms.ComboBox
        Me.Cmb_Systemp = New System.Windows.Forms.ComboBox
        Me.Txt_Leistung = New System.Windows.Forms.TextBox
        Me.Txt_Foerderh = New System.Windows.Forms.TextBox
        Me.List_pers = New System.Windows.Forms.ListView
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.List_Gebaeude = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.List_Kessel = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader
        Me.List_Pumpe = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Txt_abgas = New System.Windows.Forms.TextBox
        Me.Txt_oberfl = New System.Windows.Forms.TextBox
        Me.btn_oberflaeche = New System.Windows.Forms.Button
        Me.Txt_vent = New System.Windows.Forms.TextBox
        Me.btn_ventilation = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Check_zeitsteuerung = New System.Windows.Forms.CheckBox
        Me.Check_regler_eingestellt = New System.Windows.Forms.CheckBox
        Me.txt_pkt_abgas = New System.Windows.Forms.TextBox
        Me.txt_pkt_vent = New System.Windows.Forms.TextBox
        Me.txt_pkt_oberfl = New System.Windows.Forms.TextBox
        Me.txt_pkt_kesseldim = New System.Windows.Forms.TextBox
        Me.txt_pkt_brennwert = New System.Windows.Forms.TextBox
        Me.txt_pkt_witterungsg = New System.Windows.Forms.TextBox
        Me.txt_pkt_raumtherm = New System.Windows.Forms.TextBox
        Me.txt_pkt_ungereg = New System.Windows.Forms.TextBox
        Me.List_erzeugung = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.Cmb_daemmung = New System.Windows.Forms.ComboBox
        Me.check_eigenePkt = New System.Windows.Forms.CheckBox
        Me.Txt_eigenePkt = New System.Windows.Forms.TextBox
        Me.lbl_pumpe1 = New System.Windows.Forms.Label
        Me.lbl_pumpe_dim = New System.Windows.Forms.Label
        Me.lbl_soll_leistung2 = New System.Windows.Forms.Label
        Me.lbl_soll_leistung = New System.Windows.Forms.Label
        Me.lbl_volstrom2 = New System.Windows.Forms.Label
        Me.lbl_volstrom = New System.Windows.Forms.Label
        Me.txt_pkt_pumpe = New System.Windows.Forms.TextBox
        Me.Txt_pkt_daemmung = New System.Windows.Forms.TextBox
        Me.txt_pkt_zweirohrsys = New System.Windows.Forms.TextBox
        Me.txt_pkt_einrohrsys = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.List_verteilung = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.Radio_heizk = New System.Windows.Forms.RadioButton
        Me.Radio_fussbodenh = New System.Windows.Forms.RadioButton
        Me.Check_verdeckt = New System.Windows.Forms.CheckBox
        Me.txt_pkt_handrad = New System.Windows.Forms.TextBox
        Me.txt_pkt_zeitprog = New System.Windows.Forms.TextBox
        Me.txt_pkt_ventilneu = New System.Windows.Forms.TextBox
        Me.txt_pkt_ohneCencer = New System.Windows.Forms.TextBox
        Me.txt_pkt_handventil = New System.Windows.Forms.TextBox
        Me.txt_pkt_fuss_zeitprog = New System.Windows.Forms.TextBox
        Me.txt_pkt_einzelraumreg = New System.Windows.Forms.TextBox
        Me.txt_pkt_ventilalt = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.List_Heizkoerper = New System.Windows.Forms.ListView
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.List_Fussbodenh = New System.Windows.Forms.ListView
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.pic_baujahr = New System.Windows.Forms.PictureBox
        Me.txt_ausw_baujahr = New System.Windows.Forms.TextBox
        Me.pic_waermesch = New System.Windows.Forms.PictureBox
        Me.txt_ausw_waermesch = New System.Windows.Forms.TextBox
        Me.pic_geschosshoehe = New System.Windows.Forms.PictureBox
        Me.txt_ausw_geschosshoehe = New System.Windows.Forms.TextBox
        Me.pic_geschosszahl = New System.Windows.Forms.PictureBox
        Me.txt_ausw_geschosszahl = New System.Windows.Forms.TextBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.pic_gebaeudeart = New System.Windows.Forms.PictureBox
        Me.txt_ausw_gebaeudeart = New System.Windows.Forms.TextBox
        Me.pic_flaeche = New System.Windows.Forms.PictureBox
        Me.txt_ausw_flaeche = New System.Windows.Forms.TextBox
        Me.pic_wohneinheiten = New System.Windows.Forms.PictureBox
        Me.txt_ausw_wohneinh = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.pic_hersttypnr = New System.Windows.Forms.PictureBox
        Me.txt_ausw_hersttypnr = New System.Windows.Forms.TextBox
        Me.pic_errichtung = New System.Windows.Forms.PictureBox
        Me.txt_ausw_errichtung = New System.Windows.Forms.TextBox
        Me.pic_brennstoff = New System.Windows.Forms.PictureBox
        Me.txt_ausw_brennstoff = New System.Windows.Forms.TextBox
        Me.pic_Waermeleistung = New System.Windows.Forms.PictureBox
        Me.txt_ausw_waermeleistung = New System.Windows.Forms.TextBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.pic_feuerstaettenart = New System.Windows.Forms.PictureBox
        Me.txt_ausw_feuerstaettenart = New System.Windows.Forms.TextBox
        Me.pic_betriebsweise = New System.Windows.Forms.PictureBox
        Me.txt_ausw_betriebsweise = New System.Windows.Forms.TextBox
        Me.pic_anlagenart = New System.Windows.Forms.PictureBox
        Me.txt_ausw_anlagenart = New System.Windows.Forms.TextBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.pic_pkt_waermeerz = New System.Windows.Forms.PictureBox
        Me.txt_ausw_pkt_waermeerz = New System.Windows.Forms.TextBox
        Me.pic_pkt_waermevert = New System.Windows.Forms.PictureBox
        Me.txt_ausw_pkt_waermevert = New System.Windows.Forms.TextBox
        Me.pic_pkt_waermeueberg = New System.Windows.Forms.PictureBox
        Me.txt_ausw_pkt_waermeueberg = New System.Windows.Forms.TextBox
        Me.pic_pkt_gesamt = New System.Windows.Forms.PictureBox
        Me.txt_ausw_pkt_gesamt = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Pic_pfeil = New System.Windows.Forms.PictureBox
        Me.Pic_leiste = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.pnl_bewertung = New System.Windows.Forms.Panel
        Me.pnl_ermittelt = New System.Windows.Forms.Panel
        Me.pic_ausw_pkt_moegl = New System.Windows.Forms.PictureBox
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_abgas = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_abgas = New System.Windows.Forms.PictureBox
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_oberfl = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_oberfl = New System.Windows.Forms.PictureBox
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_vent = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_vent = New System.Windows.Forms.PictureBox
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_brennw = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_brennw = New System.Windows.Forms.PictureBox
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_kesseldim = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_kesseldim = New System.Windows.Forms.PictureBox
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_ungeregelt = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_ungeregelt = New System.Windows.Forms.PictureBox
        Me.Panel25 = New System.Windows.Forms.Panel
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_raumtherm = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_geregelt = New System.Windows.Forms.PictureBox
        Me.Panel26 = New System.Windows.Forms.Panel
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_witterungsg = New System.Windows.Forms.TextBox
        Me.pic_ausw_pkt_witterungsg = New System.Windows.Forms.PictureBox
        Me.Panel27 = New System.Windows.Forms.Panel
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.pic_ausw_zwischens = New System.Windows.Forms.PictureBox
        Me.pic_ausw_pkt_gesamt = New System.Windows.Forms.PictureBox
        Me.pic_ausw_pkt_max = New System.Windows.Forms.PictureBox
        Me.Panel28 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_hydraulisch = New System.Windows.Forms.TextBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Panel31 = New System.Windows.Forms.Panel
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.Panel32 = New System.Windows.Forms.Panel
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_ungereg_ueberdim = New System.Windows.Forms.TextBox
        Me.PictureBox17 = New System.Windows.Forms.PictureBox
        Me.Panel33 = New System.Windows.Forms.Panel
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_unger_richtig = New System.Windows.Forms.TextBox
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.Panel34 = New System.Windows.Forms.Panel
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_gereg_zuhoch = New System.Windows.Forms.TextBox
        Me.PictureBox19 = New System.Windows.Forms.PictureBox
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_gereg_korrekt = New System.Windows.Forms.TextBox
        Me.PictureBox20 = New System.Windows.Forms.PictureBox
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.PictureBox21 = New System.Windows.Forms.PictureBox
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_ungedaemmt = New System.Windows.Forms.TextBox
        Me.PictureBox22 = New System.Windows.Forms.PictureBox
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_maessiggedaemmt = New System.Windows.Forms.TextBox
        Me.PictureBox23 = New System.Windows.Forms.PictureBox
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_vollgedaemmt = New System.Windows.Forms.TextBox
        Me.PictureBox24 = New System.Windows.Forms.PictureBox
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_handrad = New System.Windows.Forms.TextBox
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_oCencer = New System.Windows.Forms.TextBox
        Me.PictureBox31 = New System.Windows.Forms.PictureBox
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_ventilalt = New System.Windows.Forms.TextBox
        Me.PictureBox32 = New System.Windows.Forms.PictureBox
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_ventilneu = New System.Windows.Forms.TextBox
        Me.PictureBox33 = New System.Windows.Forms.PictureBox
        Me.Panel47 = New System.Windows.Forms.Panel
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_zeitprog = New System.Windows.Forms.TextBox
        Me.PictureBox34 = New System.Windows.Forms.PictureBox
        Me.Panel48 = New System.Windows.Forms.Panel
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.PictureBox35 = New System.Windows.Forms.PictureBox
        Me.Panel49 = New System.Windows.Forms.Panel
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_handventil = New System.Windows.Forms.TextBox
        Me.PictureBox36 = New System.Windows.Forms.PictureBox
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_einzelraumreg = New System.Windows.Forms.TextBox
        Me.PictureBox37 = New System.Windows.Forms.PictureBox
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.txt_ausw_pkt_einzelr_zeitprog = New System.Windows.Forms.TextBox
        Me.PictureBox38 = New System.Windows.Forms.PictureBox
        Me.Panel52 = New System.Windows.Forms.Panel
        Me.PictureBox27 = New System.Windows.Forms.PictureBox
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.PictureBox25 = New System.Windows.Forms.PictureBox
        Me.PictureBox26 = New System.Windows.Forms.PictureBox
        Me.Panel53 = New System.Windows.Forms.Panel
        Me.PictureBox39 = New System.Windows.Forms.PictureBox
        Me.PictureBox41 = New System.Windows.Forms.PictureBox
        Me.PictureBox40 = New System.Windows.Forms.PictureBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem6)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem16)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem14)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem19)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem4)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem5)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.Text = "Projekt"
        '
        'MenuItem16
        '
        Me.MenuItem16.Text = "Öffnen..."
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "Neu"
        '
        'MenuItem14
        '
        Me.MenuItem14.Text = "Speichern"
        '
        'MenuItem19
        '
        Me.MenuItem19.Text = "-"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Löschen"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "-"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Beenden"
        '
        'MenuItem6
        '
        Me.MenuItem6.MenuItems.Add(Me.MenuItem9)
        Me.MenuItem6.MenuItems.Add(Me.MenuItem7)
        Me.MenuItem6.MenuItems.Add(Me.MenuItem8)
        Me.MenuItem6.MenuItems.Add(Me.MenuItem15)
        Me.MenuItem6.MenuItems.Add(Me.MenuItem13)
        Me.MenuItem6.MenuItems.Add(Me.MenuItem18)
        Me.MenuItem6.MenuItems.Add(Me.MenuItem17)
        Me.MenuItem6.Text = "Berechnen"
        '
        'MenuItem9
        '
        Me.MenuItem9.Text = "Heizlast"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "-"
        '
        'MenuItem8
        '
        Me.MenuItem8.MenuItems.Add(Me.MenuItem10)
        Me.MenuItem8.MenuItems.Add(Me.MenuItem11)
        Me.MenuItem8.MenuItems.Add(Me.MenuItem12)
        Me.MenuItem8.Text = "Bewertung"
        '
        'MenuItem10
        '
        Me.MenuItem10.Text = "Wärmeerzeugung"
        '
        'MenuItem11
        '
        Me.MenuItem11.Text = "Wärmeverteilung"
        '
        'MenuItem12
        '
        Me.MenuItem12.Text = "Wärmeübergabe"
        '
        'MenuItem15
        '
        Me.MenuItem15.Text = "-"
        '
        'MenuItem13
        '
        Me.MenuItem13.Text = "Auswertung"
        '
        'MenuItem18
        '
        Me.MenuItem18.Text = "-"
        '
        'MenuItem17
        '
        Me.MenuItem17.Text = "Alles berechnen"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 294)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Cmb_pers_anrede)
        Me.TabPage1.Controls.Add(Me.Txt_pers_vorname)
        Me.TabPage1.Controls.Add(Me.Txt_pers_nachname)
        Me.TabPage1.Controls.Add(Me.Txt_pers_zusatz)
        Me.TabPage1.Controls.Add(Me.Txt_pers_strasse)
        Me.TabPage1.Controls.Add(Me.Txt_pers_ort)
        Me.TabPage1.Controls.Add(Me.Txt_pers_tel)
        Me.TabPage1.Controls.Add(Me.Txt_geb_bauj)
        Me.TabPage1.Controls.Add(Me.Cmb_geb_waermesch)
        Me.TabPage1.Controls.Add(Me.Txt_geb_flaeche)
        Me.TabPage1.Controls.Add(Me.Txt_geb_geschosshoehe)
        Me.TabPage1.Controls.Add(Me.Txt_geb_geschosszahl)
        Me.TabPage1.Controls.Add(Me.Txt_geb_wohneinh)
        Me.TabPage1.Controls.Add(Me.Cmb_geb_art)
        Me.TabPage1.Controls.Add(Me.Txt_nennleistung)
        Me.TabPage1.Controls.Add(Me.Check_Trinkw)
        Me.TabPage1.Controls.Add(Me.Radio_geregelt)
        Me.TabPage1.Controls.Add(Me.Radio_ungeregelt)
        Me.TabPage1.Controls.Add(Me.Cmb_Heizk)
        Me.TabPage1.Controls.Add(Me.Cmb_Systemp)
        Me.TabPage1.Controls.Add(Me.Txt_Leistung)
        Me.TabPage1.Controls.Add(Me.Txt_Foerderh)
        Me.TabPage1.Controls.Add(Me.List_pers)
        Me.TabPage1.Controls.Add(Me.List_Gebaeude)
        Me.TabPage1.Controls.Add(Me.List_Kessel)
        Me.TabPage1.Controls.Add(Me.List_Pumpe)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(226, 268)
        Me.TabPage1.Text = "Daten"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Txt_abgas)
        Me.TabPage2.Controls.Add(Me.Txt_oberfl)
        Me.TabPage2.Controls.Add(Me.btn_oberflaeche)
        Me.TabPage2.Controls.Add(Me.Txt_vent)
        Me.TabPage2.Controls.Add(Me.btn_ventilation)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Check_zeitsteuerung)
        Me.TabPage2.Controls.Add(Me.Check_regler_eingestellt)
        Me.TabPage2.Controls.Add(Me.txt_pkt_abgas)
        Me.TabPage2.Controls.Add(Me.txt_pkt_vent)
        Me.TabPage2.Controls.Add(Me.txt_pkt_oberfl)
        Me.TabPage2.Controls.Add(Me.txt_pkt_kesseldim)
        Me.TabPage2.Controls.Add(Me.txt_pkt_brennwert)
        Me.TabPage2.Controls.Add(Me.txt_pkt_witterungsg)
        Me.TabPage2.Controls.Add(Me.txt_pkt_raumtherm)
        Me.TabPage2.Controls.Add(Me.txt_pkt_ungereg)
        Me.TabPage2.Controls.Add(Me.List_erzeugung)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(226, 268)
        Me.TabPage2.Text = "Erzeugung"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Cmb_daemmung)
        Me.TabPage3.Controls.Add(Me.check_eigenePkt)
        Me.TabPage3.Controls.Add(Me.Txt_eigenePkt)
        Me.TabPage3.Controls.Add(Me.lbl_pumpe1)
        Me.TabPage3.Controls.Add(Me.lbl_pumpe_dim)
        Me.TabPage3.Controls.Add(Me.lbl_soll_leistung2)
        Me.TabPage3.Controls.Add(Me.lbl_soll_leistung)
        Me.TabPage3.Controls.Add(Me.lbl_volstrom2)
        Me.TabPage3.Controls.Add(Me.lbl_volstrom)
        Me.TabPage3.Controls.Add(Me.txt_pkt_pumpe)
        Me.TabPage3.Controls.Add(Me.Txt_pkt_daemmung)
        Me.TabPage3.Controls.Add(Me.txt_pkt_zweirohrsys)
        Me.TabPage3.Controls.Add(Me.txt_pkt_einrohrsys)
        Me.TabPage3.Controls.Add(Me.Panel1)
        Me.TabPage3.Controls.Add(Me.List_verteilung)
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(226, 268)
        Me.TabPage3.Text = "Verteilung"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Radio_heizk)
        Me.TabPage4.Controls.Add(Me.Radio_fussbodenh)
        Me.TabPage4.Controls.Add(Me.Check_verdeckt)
        Me.TabPage4.Controls.Add(Me.txt_pkt_handrad)
        Me.TabPage4.Controls.Add(Me.txt_pkt_zeitprog)
        Me.TabPage4.Controls.Add(Me.txt_pkt_ventilneu)
        Me.TabPage4.Controls.Add(Me.txt_pkt_ohneCencer)
        Me.TabPage4.Controls.Add(Me.txt_pkt_handventil)
        Me.TabPage4.Controls.Add(Me.txt_pkt_fuss_zeitprog)
        Me.TabPage4.Controls.Add(Me.txt_pkt_einzelraumreg)
        Me.TabPage4.Controls.Add(Me.txt_pkt_ventilalt)
        Me.TabPage4.Controls.Add(Me.Panel2)
        Me.TabPage4.Controls.Add(Me.List_Heizkoerper)
        Me.TabPage4.Controls.Add(Me.List_Fussbodenh)
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Location = New System.Drawing.Point(0, 0)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(226, 268)
        Me.TabPage4.Text = "Übergabe"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox3)
        Me.TabPage5.Controls.Add(Me.Panel9)
        Me.TabPage5.Controls.Add(Me.Panel10)
        Me.TabPage5.Controls.Add(Me.Panel11)
        Me.TabPage5.Controls.Add(Me.Panel12)
        Me.TabPage5.Controls.Add(Me.Panel3)
        Me.TabPage5.Controls.Add(Me.PictureBox4)
        Me.TabPage5.Controls.Add(Me.Panel15)
        Me.TabPage5.Controls.Add(Me.Panel14)
        Me.TabPage5.Controls.Add(Me.Panel13)
        Me.TabPage5.Controls.Add(Me.Panel16)
        Me.TabPage5.Controls.Add(Me.Panel7)
        Me.TabPage5.Controls.Add(Me.PictureBox5)
        Me.TabPage5.Controls.Add(Me.Panel4)
        Me.TabPage5.Controls.Add(Me.Panel8)
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Controls.Add(Me.Panel6)
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Location = New System.Drawing.Point(0, 0)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(226, 268)
        Me.TabPage5.Text = "Ergebnis"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.PictureBox6)
        Me.TabPage6.Controls.Add(Me.Panel17)
        Me.TabPage6.Controls.Add(Me.Panel18)
        Me.TabPage6.Controls.Add(Me.Panel19)
        Me.TabPage6.Controls.Add(Me.Panel20)
        Me.TabPage6.Controls.Add(Me.Panel21)
        Me.TabPage6.Controls.Add(Me.Panel22)
        Me.TabPage6.Controls.Add(Me.Panel23)
        Me.TabPage6.Controls.Add(Me.Panel24)
        Me.TabPage6.Controls.Add(Me.Panel25)
        Me.TabPage6.Controls.Add(Me.Panel26)
        Me.TabPage6.Controls.Add(Me.Panel27)
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Location = New System.Drawing.Point(0, 0)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(226, 268)
        Me.TabPage6.Text = "1."
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel28)
        Me.TabPage7.Controls.Add(Me.Panel29)
        Me.TabPage7.Controls.Add(Me.Panel30)
        Me.TabPage7.Controls.Add(Me.Panel31)
        Me.TabPage7.Controls.Add(Me.Panel32)
        Me.TabPage7.Controls.Add(Me.Panel33)
        Me.TabPage7.Controls.Add(Me.Panel34)
        Me.TabPage7.Controls.Add(Me.Panel35)
        Me.TabPage7.Controls.Add(Me.Panel36)
        Me.TabPage7.Controls.Add(Me.Panel37)
        Me.TabPage7.Controls.Add(Me.Panel38)
        Me.TabPage7.Controls.Add(Me.Panel39)
        Me.TabPage7.Controls.Add(Me.Panel40)
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Location = New System.Drawing.Point(0, 0)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(226, 268)
        Me.TabPage7.Text = "2."
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel41)
        Me.TabPage8.Controls.Add(Me.Panel42)
        Me.TabPage8.Controls.Add(Me.Panel43)
        Me.TabPage8.Controls.Add(Me.Panel44)
        Me.TabPage8.Controls.Add(Me.Panel45)
        Me.TabPage8.Controls.Add(Me.Panel46)
        Me.TabPage8.Controls.Add(Me.Panel47)
        Me.TabPage8.Controls.Add(Me.Panel48)
        Me.TabPage8.Controls.Add(Me.Panel49)
        Me.TabPage8.Controls.Add(Me.Panel50)
        Me.TabPage8.Controls.Add(Me.Panel51)
        Me.TabPage8.Controls.Add(Me.Panel52)
        Me.TabPage8.Controls.Add(Me.Panel53)
        Me.TabPage8.AutoScroll = True
        Me.TabPage8.Location = New System.Drawing.Point(0, 0)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(226, 268)
        Me.TabPage8.Text = "3."
        '
        'Cmb_pers_anrede
        '
        Me.Cmb_pers_anrede.Items.Add("Herr")
        Me.Cmb_pers_anrede.Items.Add("Frau")
        Me.Cmb_pers_anrede.Items.Add("Familie")
        Me.Cmb_pers_anrede.Items.Add("Firma")
        Me.Cmb_pers_anrede.Location = New System.Drawing.Point(100, 21)
        Me.Cmb_pers_anrede.Name = "Cmb_pers_anrede"
        Me.Cmb_pers_anrede.Size = New System.Drawing.Size(122, 21)
        Me.Cmb_pers_anrede.Visible = False
        '
        'Txt_pers_vorname
        '
        Me.Txt_pers_vorname.Location = New System.Drawing.Point(100, 53)
        Me.Txt_pers_vorname.Name = "Txt_pers_vorname"
        Me.Txt_pers_vorname.Size = New System.Drawing.Size(122, 20)
        Me.Txt_pers_vorname.Visible = False
        '
        'Txt_pers_nachname
        '
        Me.Txt_pers_nachname.Location = New System.Drawing.Point(100, 85)
        Me.Txt_pers_nachname.Name = "Txt_pers_nachname"
        Me.Txt_pers_nachname.Size = New System.Drawing.Size(122, 20)
        Me.Txt_pers_nachname.Visible = False
        '
        'Txt_pers_zusatz
        '
        Me.Txt_pers_zusatz.Location = New System.Drawing.Point(100, 117)
        Me.Txt_pers_zusatz.Name = "Txt_pers_zusatz"
        Me.Txt_pers_zusatz.Size = New System.Drawing.Size(122, 20)
        Me.Txt_pers_zusatz.Visible = False
        '
        'Txt_pers_strasse
        '
        Me.Txt_pers_strasse.Location = New System.Drawing.Point(100, 149)
        Me.Txt_pers_strasse.Name = "Txt_pers_strasse"
        Me.Txt_pers_strasse.Size = New System.Drawing.Size(122, 20)
        Me.Txt_pers_strasse.Visible = False
        '
        'Txt_pers_ort
        '
        Me.Txt_pers_ort.Location = New System.Drawing.Point(100, 181)
        Me.Txt_pers_ort.Name = "Txt_pers_ort"
        Me.Txt_pers_ort.Size = New System.Drawing.Size(122, 20)
        Me.Txt_pers_ort.Visible = False
        '
        'Txt_pers_tel
        '
        Me.Txt_pers_tel.Location = New System.Drawing.Point(100, 213)
        Me.Txt_pers_tel.Name = "Txt_pers_tel"
        Me.Txt_pers_tel.Size = New System.Drawing.Size(122, 20)
        Me.Txt_pers_tel.Visible = False
        '
        'Txt_geb_bauj
        '
        Me.Txt_geb_bauj.Location = New System.Drawing.Point(100, 21)
        Me.Txt_geb_bauj.Name = "Txt_geb_bauj"
        Me.Txt_geb_bauj.Size = New System.Drawing.Size(122, 20)
        Me.Txt_geb_bauj.Visible = False
        '
        'Cmb_geb_waermesch
        '
        Me.Cmb_geb_waermesch.Items.Add("bis 1977")
        Me.Cmb_geb_waermesch.Items.Add("1978 bis 1983")
        Me.Cmb_geb_waermesch.Items.Add("1984 bis 1994")
        Me.Cmb_geb_waermesch.Items.Add("1995 bis 2001")
        Me.Cmb_geb_waermesch.Items.Add("ab 2002")
        Me.Cmb_geb_waermesch.Location = New System.Drawing.Point(100, 53)
        Me.Cmb_geb_waermesch.Name = "Cmb_geb_waermesch"
        Me.Cmb_geb_waermesch.Size = New System.Drawing.Size(122, 21)
        Me.Cmb_geb_waermesch.Visible = False
        '
        'Txt_geb_flaeche
        '
        Me.Txt_geb_flaeche.Location = New System.Drawing.Point(100, 85)
        Me.Txt_geb_flaeche.Name = "Txt_geb_flaeche"
        Me.Txt_geb_flaeche.Size = New System.Drawing.Size(122, 20)
        Me.Txt_geb_flaeche.Visible = False
        '
        'Txt_geb_geschosshoehe
        '
        Me.Txt_geb_geschosshoehe.Location = New System.Drawing.Point(100, 117)
        Me.Txt_geb_geschosshoehe.Name = "Txt_geb_geschosshoehe"
        Me.Txt_geb_geschosshoehe.Size = New System.Drawing.Size(122, 20)
        Me.Txt_geb_geschosshoehe.Visible = False
        '
        'Txt_geb_geschosszahl
        '
        Me.Txt_geb_geschosszahl.Location = New System.Drawing.Point(100, 149)
        Me.Txt_geb_geschosszahl.Name = "Txt_geb_geschosszahl"
        Me.Txt_geb_geschosszahl.Size = New System.Drawing.Size(122, 20)
        Me.Txt_geb_geschosszahl.Visible = False
        '
        'Txt_geb_wohneinh
        '
        Me.Txt_geb_wohneinh.Location = New System.Drawing.Point(100, 181)
        Me.Txt_geb_wohneinh.Name = "Txt_geb_wohneinh"
        Me.Txt_geb_wohneinh.Size = New System.Drawing.Size(122, 20)
        Me.Txt_geb_wohneinh.Visible = False
        '
        'Cmb_geb_art
        '
        Me.Cmb_geb_art.Items.Add("Einfamilienhaus")
        Me.Cmb_geb_art.Items.Add("Zweifamilienhaus")
        Me.Cmb_geb_art.Items.Add("Mehrfamilienhaus")
        Me.Cmb_geb_art.Location = New System.Drawing.Point(100, 213)
        Me.Cmb_geb_art.Name = "Cmb_geb_art"
        Me.Cmb_geb_art.Size = New System.Drawing.Size(122, 21)
        Me.Cmb_geb_art.Visible = False
        '
        'Txt_nennleistung
        '
        Me.Txt_nennleistung.Location = New System.Drawing.Point(100, 85)
        Me.Txt_nennleistung.Name = "Txt_nennleistung"
        Me.Txt_nennleistung.Size = New System.Drawing.Size(122, 20)
        Me.Txt_nennleistung.Visible = False
        '
        'Check_Trinkw
        '
        Me.Check_Trinkw.Location = New System.Drawing.Point(100, 116)
        Me.Check_Trinkw.Name = "Check_Trinkw"
        Me.Check_Trinkw.Size = New System.Drawing.Size(122, 16)
        Me.Check_Trinkw.Text = "ja"
        Me.Check_Trinkw.Visible = False
        '
        'Radio_geregelt
        '
        Me.Radio_geregelt.Location = New System.Drawing.Point(100, 116)
        Me.Radio_geregelt.Name = "Radio_geregelt"
        Me.Radio_geregelt.Size = New System.Drawing.Size(122, 16)
        Me.Radio_geregelt.Text = "geregelt"
        Me.Radio_geregelt.Visible = False
        '
        'Radio_ungeregelt
        '
        Me.Radio_ungeregelt.Location = New System.Drawing.Point(100, 132)
        Me.Radio_ungeregelt.Name = "Radio_ungeregelt"
        Me.Radio_ungeregelt.Size = New System.Drawing.Size(122, 16)
        Me.Radio_ungeregelt.Text = "ungeregelt"
        Me.Radio_ungeregelt.Visible = False
        '
        'Cmb_Heizk
        '
        Me.Cmb_Heizk.Items.Add("Radiatoren")
        Me.Cmb_Heizk.Items.Add("Konvektoren")
        Me.Cmb_Heizk.Items.Add("Fußbodenheizung")
        Me.Cmb_Heizk.Items.Add("Wandheizung")
        Me.Cmb_Heizk.Location = New System.Drawing.Point(100, 149)
        Me.Cmb_Heizk.Name = "Cmb_Heizk"
        Me.Cmb_Heizk.Size = New System.Drawing.Size(122, 21)
        Me.Cmb_Heizk.Visible = False
        '
        'Cmb_Systemp
        '
        Me.Cmb_Systemp.Items.Add("Spreizung 20 K")
        Me.Cmb_Systemp.Items.Add("Spreizung 15 K")
        Me.Cmb_Systemp.Items.Add("Spreizung 10 K")
        Me.Cmb_Systemp.Items.Add("Fußbodenheizung")
        Me.Cmb_Systemp.Location = New System.Drawing.Point(100, 181)
        Me.Cmb_Systemp.Name = "Cmb_Systemp"
        Me.Cmb_Systemp.Size = New System.Drawing.Size(122, 21)
        Me.Cmb_Systemp.Visible = False
        '
        'Txt_Leistung
        '
        Me.Txt_Leistung.Location = New System.Drawing.Point(100, 213)
        Me.Txt_Leistung.Name = "Txt_Leistung"
        Me.Txt_Leistung.Size = New System.Drawing.Size(122, 20)
        Me.Txt_Leistung.Visible = False
        '
        'Txt_Foerderh
        '
        Me.Txt_Foerderh.Location = New System.Drawing.Point(100, 213)
        Me.Txt_Foerderh.Name = "Txt_Foerderh"
        Me.Txt_Foerderh.Size = New System.Drawing.Size(122, 20)
        Me.Txt_Foerderh.Visible = False
        '
        'List_pers
        '
        Me.List_pers.Columns.Add(Me.ColumnHeader16)
        Me.List_pers.Items.Add("Anrede")
        Me.List_pers.Items.Add("")
        Me.List_pers.Items.Add("Vorname")
        Me.List_pers.Items.Add("")
        Me.List_pers.Items.Add("Nachname")
        Me.List_pers.Items.Add("")
        Me.List_pers.Items.Add("Zusatz")
        Me.List_pers.Items.Add("")
        Me.List_pers.Items.Add("Straße")
        Me.List_pers.Items.Add("")
        Me.List_pers.Items.Add("Ort")
        Me.List_pers.Items.Add("")
        Me.List_pers.Items.Add("Telefon")
        Me.List_pers.Items.Add("")
        Me.List_pers.Location = New System.Drawing.Point(0, 0)
        Me.List_pers.Name = "List_pers"
        Me.List_pers.Scrollable = False
        Me.List_pers.Size = New System.Drawing.Size(226, 22)
        Me.List_pers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Persönliche Daten"
        Me.ColumnHeader16.Width = 222
        '
        'List_Gebaeude
        '
        Me.List_Gebaeude.Columns.Add(Me.ColumnHeader7)
        Me.List_Gebaeude.Items.Add("Baujahr")
        Me.List_Gebaeude.Items.Add("")
        Me.List_Gebaeude.Items.Add("Wärmeschutz")
        Me.List_Gebaeude.Items.Add("")
        Me.List_Gebaeude.Items.Add("Fläche (m²)")
        Me.List_Gebaeude.Items.Add("")
        Me.List_Gebaeude.Items.Add("Geschosshöhe")
        Me.List_Gebaeude.Items.Add("")
        Me.List_Gebaeude.Items.Add("Geschosszahl")
        Me.List_Gebaeude.Items.Add("")
        Me.List_Gebaeude.Items.Add("Wohneinheiten")
        Me.List_Gebaeude.Items.Add("")
        Me.List_Gebaeude.Items.Add("Gebäudeart")
        Me.List_Gebaeude.Items.Add("")
        Me.List_Gebaeude.Location = New System.Drawing.Point(0, 48)
        Me.List_Gebaeude.Name = "List_Gebaeude"
        Me.List_Gebaeude.Scrollable = False
        Me.List_Gebaeude.Size = New System.Drawing.Size(226, 22)
        Me.List_Gebaeude.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Gebäude"
        Me.ColumnHeader7.Width = 222
        '
        'List_Kessel
        '
        Me.List_Kessel.Columns.Add(Me.ColumnHeader4)
        Me.List_Kessel.Columns.Add(Me.ColumnHeader21)
        Me.List_Kessel.Items.Add("Heizlast (kW)")
        Me.List_Kessel.Items.Add("Nennleist. (kW)")
        Me.List_Kessel.Items.Add("")
        Me.List_Kessel.Items.Add("Trinkwasser")
        Me.List_Kessel.Location = New System.Drawing.Point(0, 96)
        Me.List_Kessel.Name = "List_Kessel"
        Me.List_Kessel.Scrollable = False
        Me.List_Kessel.Size = New System.Drawing.Size(226, 22)
        Me.List_Kessel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Wärmeerzeuger"
        Me.ColumnHeader4.Width = 100
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = ""
        Me.ColumnHeader21.Width = 122
        '
        'List_Pumpe
        '
        Me.List_Pumpe.Columns.Add(Me.ColumnHeader5)
        Me.List_Pumpe.Items.Add("Pumpe")
        Me.List_Pumpe.Items.Add("")
        Me.List_Pumpe.Items.Add("Heizflächen")
        Me.List_Pumpe.Items.Add("")
        Me.List_Pumpe.Items.Add("Systemtemp.")
        Me.List_Pumpe.Items.Add("")
        Me.List_Pumpe.Items.Add("Ist-Wert")
        Me.List_Pumpe.Items.Add("")
        Me.List_Pumpe.Location = New System.Drawing.Point(0, 144)
        Me.List_Pumpe.Name = "List_Pumpe"
        Me.List_Pumpe.Scrollable = False
        Me.List_Pumpe.Size = New System.Drawing.Size(226, 22)
        Me.List_Pumpe.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Heizsystem / Pumpe"
        Me.ColumnHeader5.Width = 222
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(0, 246)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(164, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(166, 244)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(60, 22)
        Me.Button3.Text = "Vollbild"
        '
        'Txt_abgas
        '
        Me.Txt_abgas.Location = New System.Drawing.Point(0, 186)
        Me.Txt_abgas.Name = "Txt_abgas"
        Me.Txt_abgas.Size = New System.Drawing.Size(44, 20)
        '
        'Txt_oberfl
        '
        Me.Txt_oberfl.Location = New System.Drawing.Point(50, 186)
        Me.Txt_oberfl.Name = "Txt_oberfl"
        Me.Txt_oberfl.Size = New System.Drawing.Size(44, 20)
        '
        'btn_oberflaeche
        '
        Me.btn_oberflaeche.Location = New System.Drawing.Point(94, 185)
        Me.btn_oberflaeche.Name = "btn_oberflaeche"
        Me.btn_oberflaeche.Size = New System.Drawing.Size(28, 22)
        Me.btn_oberflaeche.Text = "..."
        '
        'Txt_vent
        '
        Me.Txt_vent.Location = New System.Drawing.Point(128, 186)
        Me.Txt_vent.Name = "Txt_vent"
        Me.Txt_vent.Size = New System.Drawing.Size(44, 20)
        '
        'btn_ventilation
        '
        Me.btn_ventilation.Location = New System.Drawing.Point(172, 185)
        Me.btn_ventilation.Name = "btn_ventilation"
        Me.btn_ventilation.Size = New System.Drawing.Size(28, 22)
        Me.btn_ventilation.Text = "..."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(0, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(226, 16)
        Me.Label10.Text = "Abgas-, Oberflächen-, Ventilationsverl. (%)"
        '
        'Check_zeitsteuerung
        '
        Me.Check_zeitsteuerung.Location = New System.Drawing.Point(0, 210)
        Me.Check_zeitsteuerung.Name = "Check_zeitsteuerung"
        Me.Check_zeitsteuerung.Size = New System.Drawing.Size(110, 20)
        Me.Check_zeitsteuerung.Text = "Zeitsteuerung"
        '
        'Check_regler_eingestellt
        '
        Me.Check_regler_eingestellt.Location = New System.Drawing.Point(112, 210)
        Me.Check_regler_eingestellt.Name = "Check_regler_eingestellt"
        Me.Check_regler_eingestellt.Size = New System.Drawing.Size(114, 20)
        Me.Check_regler_eingestellt.Text = "Regler eingestellt"
        '
        'txt_pkt_abgas
        '
        Me.txt_pkt_abgas.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_abgas.Name = "txt_pkt_abgas"
        Me.txt_pkt_abgas.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_abgas.Visible = False
        '
        'txt_pkt_vent
        '
        Me.txt_pkt_vent.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_vent.Name = "txt_pkt_vent"
        Me.txt_pkt_vent.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_vent.Visible = False
        '
        'txt_pkt_oberfl
        '
        Me.txt_pkt_oberfl.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_oberfl.Name = "txt_pkt_oberfl"
        Me.txt_pkt_oberfl.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_oberfl.Visible = False
        '
        'txt_pkt_kesseldim
        '
        Me.txt_pkt_kesseldim.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_kesseldim.Name = "txt_pkt_kesseldim"
        Me.txt_pkt_kesseldim.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_kesseldim.Visible = False
        '
        'txt_pkt_brennwert
        '
        Me.txt_pkt_brennwert.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_brennwert.Name = "txt_pkt_brennwert"
        Me.txt_pkt_brennwert.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_brennwert.Visible = False
        '
        'txt_pkt_witterungsg
        '
        Me.txt_pkt_witterungsg.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_witterungsg.Name = "txt_pkt_witterungsg"
        Me.txt_pkt_witterungsg.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_witterungsg.Visible = False
        '
        'txt_pkt_raumtherm
        '
        Me.txt_pkt_raumtherm.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_raumtherm.Name = "txt_pkt_raumtherm"
        Me.txt_pkt_raumtherm.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_raumtherm.Visible = False
        '
        'txt_pkt_ungereg
        '
        Me.txt_pkt_ungereg.Location = New System.Drawing.Point(0, 186)
        Me.txt_pkt_ungereg.Name = "txt_pkt_ungereg"
        Me.txt_pkt_ungereg.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_ungereg.Visible = False
        '
        'List_erzeugung
        '
        Me.List_erzeugung.Columns.Add(Me.ColumnHeader1)
        Me.List_erzeugung.Columns.Add(Me.ColumnHeader2)
        Me.List_erzeugung.Columns.Add(Me.ColumnHeader3)
        Me.List_erzeugung.Items.Add("Abgasverlust")
        Me.List_erzeugung.Items.Add("Oberflächenverlust")
        Me.List_erzeugung.Items.Add("Ventilationsverlust")
        Me.List_erzeugung.Items.Add("Brennwertnutzung")
        Me.List_erzeugung.Items.Add("Kessel überdimensioniert")
        Me.List_erzeugung.Items.Add("Regelung:")
        Me.List_erzeugung.Items.Add("ungeregelt")
        Me.List_erzeugung.Items.Add("Raumthermostat")
        Me.List_erzeugung.Items.Add("witterungsgeführt")
        Me.List_erzeugung.CheckBoxes = True
        Me.List_erzeugung.Location = New System.Drawing.Point(0, 0)
        Me.List_erzeugung.Name = "List_erzeugung"
        Me.List_erzeugung.Size = New System.Drawing.Size(226, 168)
        Me.List_erzeugung.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Wärmeerzeugung"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Wert"
        Me.ColumnHeader2.Width = 36
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Pkt"
        Me.ColumnHeader3.Width = 36
        '
        'Cmb_daemmung
        '
        Me.Cmb_daemmung.Items.Add("ungedämmt")
        Me.Cmb_daemmung.Items.Add("mäßig gedämmt")
        Me.Cmb_daemmung.Items.Add("voll gedämmt")
        Me.Cmb_daemmung.Location = New System.Drawing.Point(0, 170)
        Me.Cmb_daemmung.Name = "Cmb_daemmung"
        Me.Cmb_daemmung.Size = New System.Drawing.Size(130, 21)
        '
        'check_eigenePkt
        '
        Me.check_eigenePkt.Location = New System.Drawing.Point(134, 170)
        Me.check_eigenePkt.Name = "check_eigenePkt"
        Me.check_eigenePkt.Size = New System.Drawing.Size(56, 20)
        Me.check_eigenePkt.Text = "eigene"
        '
        'Txt_eigenePkt
        '
        Me.Txt_eigenePkt.Location = New System.Drawing.Point(190, 170)
        Me.Txt_eigenePkt.Name = "Txt_eigenePkt"
        Me.Txt_eigenePkt.Size = New System.Drawing.Size(36, 20)
        Me.Txt_eigenePkt.Visible = False
        '
        'lbl_pumpe1
        '
        Me.lbl_pumpe1.Location = New System.Drawing.Point(0, 196)
        Me.lbl_pumpe1.Name = "lbl_pumpe1"
        Me.lbl_pumpe1.Size = New System.Drawing.Size(110, 16)
        Me.lbl_pumpe1.Text = "      Ist-Höhe"
        '
        'lbl_pumpe_dim
        '
        Me.lbl_pumpe_dim.Location = New System.Drawing.Point(110, 196)
        Me.lbl_pumpe_dim.Name = "lbl_pumpe_dim"
        Me.lbl_pumpe_dim.Size = New System.Drawing.Size(116, 16)
        '
        'lbl_soll_leistung2
        '
        Me.lbl_soll_leistung2.Location = New System.Drawing.Point(0, 214)
        Me.lbl_soll_leistung2.Name = "lbl_soll_leistung2"
        Me.lbl_soll_leistung2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_soll_leistung2.Text = "Soll-Höhe:"
        '
        'lbl_soll_leistung
        '
        Me.lbl_soll_leistung.Location = New System.Drawing.Point(70, 214)
        Me.lbl_soll_leistung.Name = "lbl_soll_leistung"
        Me.lbl_soll_leistung.Size = New System.Drawing.Size(40, 16)
        '
        'lbl_volstrom2
        '
        Me.lbl_volstrom2.Location = New System.Drawing.Point(110, 214)
        Me.lbl_volstrom2.Name = "lbl_volstrom2"
        Me.lbl_volstrom2.Size = New System.Drawing.Size(76, 16)
        Me.lbl_volstrom2.Text = "Volumenstrom:"
        '
        'lbl_volstrom
        '
        Me.lbl_volstrom.Location = New System.Drawing.Point(186, 214)
        Me.lbl_volstrom.Name = "lbl_volstrom"
        Me.lbl_volstrom.Size = New System.Drawing.Size(40, 16)
        '
        'txt_pkt_pumpe
        '
        Me.txt_pkt_pumpe.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_pumpe.Name = "txt_pkt_pumpe"
        Me.txt_pkt_pumpe.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_pumpe.Visible = False
        '
        'Txt_pkt_daemmung
        '
        Me.Txt_pkt_daemmung.Location = New System.Drawing.Point(0, 240)
        Me.Txt_pkt_daemmung.Name = "Txt_pkt_daemmung"
        Me.Txt_pkt_daemmung.Size = New System.Drawing.Size(30, 20)
        Me.Txt_pkt_daemmung.Visible = False
        '
        'txt_pkt_zweirohrsys
        '
        Me.txt_pkt_zweirohrsys.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_zweirohrsys.Name = "txt_pkt_zweirohrsys"
        Me.txt_pkt_zweirohrsys.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_zweirohrsys.Visible = False
        '
        'txt_pkt_einrohrsys
        '
        Me.txt_pkt_einrohrsys.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_einrohrsys.Name = "txt_pkt_einrohrsys"
        Me.txt_pkt_einrohrsys.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_einrohrsys.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Location = New System.Drawing.Point(0, 193)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(226, 1)
        '
        'List_verteilung
        '
        Me.List_verteilung.Columns.Add(Me.ColumnHeader6)
        Me.List_verteilung.Columns.Add(Me.ColumnHeader8)
        Me.List_verteilung.Columns.Add(Me.ColumnHeader9)
        Me.List_verteilung.Items.Add("Einrohrsystem")
        Me.List_verteilung.Items.Add("Einrohr: hydr. abgeglichen")
        Me.List_verteilung.Items.Add("Zweirohrsystem")
        Me.List_verteilung.Items.Add("Zweirohr: Strangregulierung")
        Me.List_verteilung.Items.Add("Zweirohr: hydr. abgeglichen")
        Me.List_verteilung.Items.Add("Pumpe geregelt")
        Me.List_verteilung.Items.Add("Pumpe: Soll-/Ist-Vergleich")
        Me.List_verteilung.Items.Add("Rohrleitungen:")
        Me.List_verteilung.Items.Add("Rohrleitungsdämmung")
        Me.List_verteilung.CheckBoxes = True
        Me.List_verteilung.Location = New System.Drawing.Point(0, 0)
        Me.List_verteilung.Name = "List_verteilung"
        Me.List_verteilung.Size = New System.Drawing.Size(226, 168)
        Me.List_verteilung.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Wärmeverteilung"
        Me.ColumnHeader6.Width = 150
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Wert"
        Me.ColumnHeader8.Width = 36
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Pkt"
        Me.ColumnHeader9.Width = 36
        '
        'Radio_heizk
        '
        Me.Radio_heizk.Location = New System.Drawing.Point(0, 0)
        Me.Radio_heizk.Name = "Radio_heizk"
        Me.Radio_heizk.Size = New System.Drawing.Size(110, 20)
        Me.Radio_heizk.Text = "Heizkörper"
        '
        'Radio_fussbodenh
        '
        Me.Radio_fussbodenh.Location = New System.Drawing.Point(112, 0)
        Me.Radio_fussbodenh.Name = "Radio_fussbodenh"
        Me.Radio_fussbodenh.Size = New System.Drawing.Size(114, 20)
        Me.Radio_fussbodenh.Text = "Fußbodenheizung"
        '
        'Check_verdeckt
        '
        Me.Check_verdeckt.Location = New System.Drawing.Point(0, 128)
        Me.Check_verdeckt.Name = "Check_verdeckt"
        Me.Check_verdeckt.Size = New System.Drawing.Size(226, 20)
        Me.Check_verdeckt.Text = "Heizkörper verdeckt"
        '
        'txt_pkt_handrad
        '
        Me.txt_pkt_handrad.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_handrad.Name = "txt_pkt_handrad"
        Me.txt_pkt_handrad.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_handrad.Visible = False
        '
        'txt_pkt_zeitprog
        '
        Me.txt_pkt_zeitprog.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_zeitprog.Name = "txt_pkt_zeitprog"
        Me.txt_pkt_zeitprog.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_zeitprog.Visible = False
        '
        'txt_pkt_ventilneu
        '
        Me.txt_pkt_ventilneu.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_ventilneu.Name = "txt_pkt_ventilneu"
        Me.txt_pkt_ventilneu.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_ventilneu.Visible = False
        '
        'txt_pkt_ohneCencer
        '
        Me.txt_pkt_ohneCencer.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_ohneCencer.Name = "txt_pkt_ohneCencer"
        Me.txt_pkt_ohneCencer.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_ohneCencer.Visible = False
        '
        'txt_pkt_handventil
        '
        Me.txt_pkt_handventil.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_handventil.Name = "txt_pkt_handventil"
        Me.txt_pkt_handventil.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_handventil.Visible = False
        '
        'txt_pkt_fuss_zeitprog
        '
        Me.txt_pkt_fuss_zeitprog.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_fuss_zeitprog.Name = "txt_pkt_fuss_zeitprog"
        Me.txt_pkt_fuss_zeitprog.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_fuss_zeitprog.Visible = False
        '
        'txt_pkt_einzelraumreg
        '
        Me.txt_pkt_einzelraumreg.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_einzelraumreg.Name = "txt_pkt_einzelraumreg"
        Me.txt_pkt_einzelraumreg.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_einzelraumreg.Visible = False
        '
        'txt_pkt_ventilalt
        '
        Me.txt_pkt_ventilalt.Location = New System.Drawing.Point(0, 240)
        Me.txt_pkt_ventilalt.Name = "txt_pkt_ventilalt"
        Me.txt_pkt_ventilalt.Size = New System.Drawing.Size(30, 20)
        Me.txt_pkt_ventilalt.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Location = New System.Drawing.Point(0, 150)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(226, 1)
        '
        'List_Heizkoerper
        '
        Me.List_Heizkoerper.Columns.Add(Me.ColumnHeader10)
        Me.List_Heizkoerper.Columns.Add(Me.ColumnHeader11)
        Me.List_Heizkoerper.Columns.Add(Me.ColumnHeader12)
        Me.List_Heizkoerper.Items.Add("Handradventile")
        Me.List_Heizkoerper.Items.Add("Thermostatventile ohne Sensor")
        Me.List_Heizkoerper.Items.Add("Thermostatventile alt")
        Me.List_Heizkoerper.Items.Add("Thermostatventile neu")
        Me.List_Heizkoerper.Items.Add("Einzelraumreg. mit Zeitprogramm")
        Me.List_Heizkoerper.CheckBoxes = True
        Me.List_Heizkoerper.Location = New System.Drawing.Point(0, 22)
        Me.List_Heizkoerper.Name = "List_Heizkoerper"
        Me.List_Heizkoerper.Size = New System.Drawing.Size(226, 104)
        Me.List_Heizkoerper.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Heizkörperventile"
        Me.ColumnHeader10.Width = 150
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Wert"
        Me.ColumnHeader11.Width = 36
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Pkt"
        Me.ColumnHeader12.Width = 36
        '
        'List_Fussbodenh
        '
        Me.List_Fussbodenh.Columns.Add(Me.ColumnHeader13)
        Me.List_Fussbodenh.Columns.Add(Me.ColumnHeader14)
        Me.List_Fussbodenh.Columns.Add(Me.ColumnHeader15)
        Me.List_Fussbodenh.Items.Add("Handventile")
        Me.List_Fussbodenh.Items.Add("Einzelraumregelung")
        Me.List_Fussbodenh.Items.Add("Einzelraumreg. mit Zeitprogramm")
        Me.List_Fussbodenh.CheckBoxes = True
        Me.List_Fussbodenh.Location = New System.Drawing.Point(0, 154)
        Me.List_Fussbodenh.Name = "List_Fussbodenh"
        Me.List_Fussbodenh.Size = New System.Drawing.Size(226, 72)
        Me.List_Fussbodenh.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Fußbodenheizung"
        Me.ColumnHeader13.Width = 150
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Wert"
        Me.ColumnHeader14.Width = 36
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Pkt"
        Me.ColumnHeader15.Width = 36
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(210, 20)
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.pic_baujahr)
        Me.Panel9.Controls.Add(Me.pic_waermesch)
        Me.Panel9.Controls.Add(Me.pic_geschosshoehe)
        Me.Panel9.Controls.Add(Me.pic_geschosszahl)
        Me.Panel9.Location = New System.Drawing.Point(0, 20)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(100, 80)
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.txt_ausw_baujahr)
        Me.Panel10.Controls.Add(Me.txt_ausw_waermesch)
        Me.Panel10.Controls.Add(Me.txt_ausw_geschosshoehe)
        Me.Panel10.Controls.Add(Me.txt_ausw_geschosszahl)
        Me.Panel10.Location = New System.Drawing.Point(100, 20)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(110, 80)
        '
        'pic_baujahr
        '
        Me.pic_baujahr.Location = New System.Drawing.Point(0, 0)
        Me.pic_baujahr.Name = "pic_baujahr"
        Me.pic_baujahr.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_baujahr
        '
        Me.txt_ausw_baujahr.Location = New System.Drawing.Point(0, 0)
        Me.txt_ausw_baujahr.Name = "txt_ausw_baujahr"
        Me.txt_ausw_baujahr.ReadOnly = True
        Me.txt_ausw_baujahr.Size = New System.Drawing.Size(110, 20)
        '
        'pic_waermesch
        '
        Me.pic_waermesch.Location = New System.Drawing.Point(0, 20)
        Me.pic_waermesch.Name = "pic_waermesch"
        Me.pic_waermesch.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_waermesch
        '
        Me.txt_ausw_waermesch.Location = New System.Drawing.Point(0, 20)
        Me.txt_ausw_waermesch.Name = "txt_ausw_waermesch"
        Me.txt_ausw_waermesch.ReadOnly = True
        Me.txt_ausw_waermesch.Size = New System.Drawing.Size(110, 20)
        '
        'pic_geschosshoehe
        '
        Me.pic_geschosshoehe.Location = New System.Drawing.Point(0, 40)
        Me.pic_geschosshoehe.Name = "pic_geschosshoehe"
        Me.pic_geschosshoehe.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_geschosshoehe
        '
        Me.txt_ausw_geschosshoehe.Location = New System.Drawing.Point(0, 40)
        Me.txt_ausw_geschosshoehe.Name = "txt_ausw_geschosshoehe"
        Me.txt_ausw_geschosshoehe.ReadOnly = True
        Me.txt_ausw_geschosshoehe.Size = New System.Drawing.Size(110, 20)
        '
        'pic_geschosszahl
        '
        Me.pic_geschosszahl.Location = New System.Drawing.Point(0, 60)
        Me.pic_geschosszahl.Name = "pic_geschosszahl"
        Me.pic_geschosszahl.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_geschosszahl
        '
        Me.txt_ausw_geschosszahl.Location = New System.Drawing.Point(0, 60)
        Me.txt_ausw_geschosszahl.Name = "txt_ausw_geschosszahl"
        Me.txt_ausw_geschosszahl.ReadOnly = True
        Me.txt_ausw_geschosszahl.Size = New System.Drawing.Size(110, 20)
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.pic_gebaeudeart)
        Me.Panel11.Controls.Add(Me.pic_flaeche)
        Me.Panel11.Controls.Add(Me.pic_wohneinheiten)
        Me.Panel11.Location = New System.Drawing.Point(0, 100)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(100, 60)
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.txt_ausw_gebaeudeart)
        Me.Panel12.Controls.Add(Me.txt_ausw_flaeche)
        Me.Panel12.Controls.Add(Me.txt_ausw_wohneinh)
        Me.Panel12.Location = New System.Drawing.Point(100, 100)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(110, 60)
        '
        'pic_gebaeudeart
        '
        Me.pic_gebaeudeart.Location = New System.Drawing.Point(0, 0)
        Me.pic_gebaeudeart.Name = "pic_gebaeudeart"
        Me.pic_gebaeudeart.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_gebaeudeart
        '
        Me.txt_ausw_gebaeudeart.Location = New System.Drawing.Point(0, 0)
        Me.txt_ausw_gebaeudeart.Name = "txt_ausw_gebaeudeart"
        Me.txt_ausw_gebaeudeart.ReadOnly = True
        Me.txt_ausw_gebaeudeart.Size = New System.Drawing.Size(110, 20)
        '
        'pic_flaeche
        '
        Me.pic_flaeche.Location = New System.Drawing.Point(0, 20)
        Me.pic_flaeche.Name = "pic_flaeche"
        Me.pic_flaeche.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_flaeche
        '
        Me.txt_ausw_flaeche.Location = New System.Drawing.Point(0, 20)
        Me.txt_ausw_flaeche.Name = "txt_ausw_flaeche"
        Me.txt_ausw_flaeche.ReadOnly = True
        Me.txt_ausw_flaeche.Size = New System.Drawing.Size(110, 20)
        '
        'pic_wohneinheiten
        '
        Me.pic_wohneinheiten.Location = New System.Drawing.Point(0, 40)
        Me.pic_wohneinheiten.Name = "pic_wohneinheiten"
        Me.pic_wohneinheiten.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_wohneinh
        '
        Me.txt_ausw_wohneinh.Location = New System.Drawing.Point(0, 40)
        Me.txt_ausw_wohneinh.Name = "txt_ausw_wohneinh"
        Me.txt_ausw_wohneinh.ReadOnly = True
        Me.txt_ausw_wohneinh.Size = New System.Drawing.Size(110, 20)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gray
        Me.Panel3.Location = New System.Drawing.Point(0, 160)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(210, 2)
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox4.Location = New System.Drawing.Point(0, 162)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(210, 20)
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.pic_hersttypnr)
        Me.Panel15.Controls.Add(Me.pic_errichtung)
        Me.Panel15.Controls.Add(Me.pic_brennstoff)
        Me.Panel15.Controls.Add(Me.pic_Waermeleistung)
        Me.Panel15.Location = New System.Drawing.Point(0, 182)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(100, 80)
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.txt_ausw_hersttypnr)
        Me.Panel14.Controls.Add(Me.txt_ausw_errichtung)
        Me.Panel14.Controls.Add(Me.txt_ausw_brennstoff)
        Me.Panel14.Controls.Add(Me.txt_ausw_waermeleistung)
        Me.Panel14.Location = New System.Drawing.Point(100, 182)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(110, 80)
        '
        'pic_hersttypnr
        '
        Me.pic_hersttypnr.Location = New System.Drawing.Point(0, 0)
        Me.pic_hersttypnr.Name = "pic_hersttypnr"
        Me.pic_hersttypnr.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_hersttypnr
        '
        Me.txt_ausw_hersttypnr.Location = New System.Drawing.Point(0, 0)
        Me.txt_ausw_hersttypnr.Name = "txt_ausw_hersttypnr"
        Me.txt_ausw_hersttypnr.ReadOnly = True
        Me.txt_ausw_hersttypnr.Size = New System.Drawing.Size(110, 20)
        '
        'pic_errichtung
        '
        Me.pic_errichtung.Location = New System.Drawing.Point(0, 20)
        Me.pic_errichtung.Name = "pic_errichtung"
        Me.pic_errichtung.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_errichtung
        '
        Me.txt_ausw_errichtung.Location = New System.Drawing.Point(0, 20)
        Me.txt_ausw_errichtung.Name = "txt_ausw_errichtung"
        Me.txt_ausw_errichtung.ReadOnly = True
        Me.txt_ausw_errichtung.Size = New System.Drawing.Size(110, 20)
        '
        'pic_brennstoff
        '
        Me.pic_brennstoff.Location = New System.Drawing.Point(0, 40)
        Me.pic_brennstoff.Name = "pic_brennstoff"
        Me.pic_brennstoff.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_brennstoff
        '
        Me.txt_ausw_brennstoff.Location = New System.Drawing.Point(0, 40)
        Me.txt_ausw_brennstoff.Name = "txt_ausw_brennstoff"
        Me.txt_ausw_brennstoff.ReadOnly = True
        Me.txt_ausw_brennstoff.Size = New System.Drawing.Size(110, 20)
        '
        'pic_Waermeleistung
        '
        Me.pic_Waermeleistung.Location = New System.Drawing.Point(0, 60)
        Me.pic_Waermeleistung.Name = "pic_Waermeleistung"
        Me.pic_Waermeleistung.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_waermeleistung
        '
        Me.txt_ausw_waermeleistung.Location = New System.Drawing.Point(0, 60)
        Me.txt_ausw_waermeleistung.Name = "txt_ausw_waermeleistung"
        Me.txt_ausw_waermeleistung.ReadOnly = True
        Me.txt_ausw_waermeleistung.Size = New System.Drawing.Size(110, 20)
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.pic_feuerstaettenart)
        Me.Panel13.Controls.Add(Me.pic_betriebsweise)
        Me.Panel13.Controls.Add(Me.pic_anlagenart)
        Me.Panel13.Location = New System.Drawing.Point(0, 262)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(100, 60)
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.txt_ausw_feuerstaettenart)
        Me.Panel16.Controls.Add(Me.txt_ausw_betriebsweise)
        Me.Panel16.Controls.Add(Me.txt_ausw_anlagenart)
        Me.Panel16.Location = New System.Drawing.Point(100, 262)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(110, 60)
        '
        'pic_feuerstaettenart
        '
        Me.pic_feuerstaettenart.Location = New System.Drawing.Point(0, 0)
        Me.pic_feuerstaettenart.Name = "pic_feuerstaettenart"
        Me.pic_feuerstaettenart.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_feuerstaettenart
        '
        Me.txt_ausw_feuerstaettenart.Location = New System.Drawing.Point(0, 0)
        Me.txt_ausw_feuerstaettenart.Name = "txt_ausw_feuerstaettenart"
        Me.txt_ausw_feuerstaettenart.ReadOnly = True
        Me.txt_ausw_feuerstaettenart.Size = New System.Drawing.Size(110, 20)
        '
        'pic_betriebsweise
        '
        Me.pic_betriebsweise.Location = New System.Drawing.Point(0, 20)
        Me.pic_betriebsweise.Name = "pic_betriebsweise"
        Me.pic_betriebsweise.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_betriebsweise
        '
        Me.txt_ausw_betriebsweise.Location = New System.Drawing.Point(0, 20)
        Me.txt_ausw_betriebsweise.Name = "txt_ausw_betriebsweise"
        Me.txt_ausw_betriebsweise.ReadOnly = True
        Me.txt_ausw_betriebsweise.Size = New System.Drawing.Size(110, 20)
        '
        'pic_anlagenart
        '
        Me.pic_anlagenart.Location = New System.Drawing.Point(0, 40)
        Me.pic_anlagenart.Name = "pic_anlagenart"
        Me.pic_anlagenart.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_anlagenart
        '
        Me.txt_ausw_anlagenart.Location = New System.Drawing.Point(0, 40)
        Me.txt_ausw_anlagenart.Name = "txt_ausw_anlagenart"
        Me.txt_ausw_anlagenart.ReadOnly = True
        Me.txt_ausw_anlagenart.Size = New System.Drawing.Size(110, 20)
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gray
        Me.Panel7.Location = New System.Drawing.Point(0, 322)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(210, 2)
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox5.Location = New System.Drawing.Point(0, 324)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(210, 20)
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.pic_pkt_waermeerz)
        Me.Panel4.Controls.Add(Me.pic_pkt_waermevert)
        Me.Panel4.Controls.Add(Me.pic_pkt_waermeueberg)
        Me.Panel4.Controls.Add(Me.pic_pkt_gesamt)
        Me.Panel4.Location = New System.Drawing.Point(0, 344)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(100, 80)
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.txt_ausw_pkt_waermeerz)
        Me.Panel8.Controls.Add(Me.txt_ausw_pkt_waermevert)
        Me.Panel8.Controls.Add(Me.txt_ausw_pkt_waermeueberg)
        Me.Panel8.Controls.Add(Me.txt_ausw_pkt_gesamt)
        Me.Panel8.Location = New System.Drawing.Point(100, 344)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(110, 80)
        '
        'pic_pkt_waermeerz
        '
        Me.pic_pkt_waermeerz.Location = New System.Drawing.Point(0, 0)
        Me.pic_pkt_waermeerz.Name = "pic_pkt_waermeerz"
        Me.pic_pkt_waermeerz.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_pkt_waermeerz
        '
        Me.txt_ausw_pkt_waermeerz.Location = New System.Drawing.Point(0, 0)
        Me.txt_ausw_pkt_waermeerz.Name = "txt_ausw_pkt_waermeerz"
        Me.txt_ausw_pkt_waermeerz.ReadOnly = True
        Me.txt_ausw_pkt_waermeerz.Size = New System.Drawing.Size(110, 20)
        '
        'pic_pkt_waermevert
        '
        Me.pic_pkt_waermevert.Location = New System.Drawing.Point(0, 20)
        Me.pic_pkt_waermevert.Name = "pic_pkt_waermevert"
        Me.pic_pkt_waermevert.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_pkt_waermevert
        '
        Me.txt_ausw_pkt_waermevert.Location = New System.Drawing.Point(0, 20)
        Me.txt_ausw_pkt_waermevert.Name = "txt_ausw_pkt_waermevert"
        Me.txt_ausw_pkt_waermevert.ReadOnly = True
        Me.txt_ausw_pkt_waermevert.Size = New System.Drawing.Size(110, 20)
        '
        'pic_pkt_waermeueberg
        '
        Me.pic_pkt_waermeueberg.Location = New System.Drawing.Point(0, 40)
        Me.pic_pkt_waermeueberg.Name = "pic_pkt_waermeueberg"
        Me.pic_pkt_waermeueberg.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_pkt_waermeueberg
        '
        Me.txt_ausw_pkt_waermeueberg.Location = New System.Drawing.Point(0, 40)
        Me.txt_ausw_pkt_waermeueberg.Name = "txt_ausw_pkt_waermeueberg"
        Me.txt_ausw_pkt_waermeueberg.ReadOnly = True
        Me.txt_ausw_pkt_waermeueberg.Size = New System.Drawing.Size(110, 20)
        '
        'pic_pkt_gesamt
        '
        Me.pic_pkt_gesamt.Location = New System.Drawing.Point(0, 60)
        Me.pic_pkt_gesamt.Name = "pic_pkt_gesamt"
        Me.pic_pkt_gesamt.Size = New System.Drawing.Size(100, 20)
        '
        'txt_ausw_pkt_gesamt
        '
        Me.txt_ausw_pkt_gesamt.Location = New System.Drawing.Point(0, 60)
        Me.txt_ausw_pkt_gesamt.Name = "txt_ausw_pkt_gesamt"
        Me.txt_ausw_pkt_gesamt.ReadOnly = True
        Me.txt_ausw_pkt_gesamt.Size = New System.Drawing.Size(110, 20)
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Pic_pfeil)
        Me.Panel5.Controls.Add(Me.Pic_leiste)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Location = New System.Drawing.Point(4, 428)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(202, 40)
        '
        'Pic_pfeil
        '
        Me.Pic_pfeil.BackColor = System.Drawing.Color.Red
        Me.Pic_pfeil.Location = New System.Drawing.Point(-4, 12)
        Me.Pic_pfeil.Name = "Pic_pfeil"
        Me.Pic_pfeil.Size = New System.Drawing.Size(8, 10)
        '
        'Pic_leiste
        '
        Me.Pic_leiste.BackColor = System.Drawing.Color.YellowGreen
        Me.Pic_leiste.Location = New System.Drawing.Point(0, 0)
        Me.Pic_leiste.Name = "Pic_leiste"
        Me.Pic_leiste.Size = New System.Drawing.Size(202, 12)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(30, 16)
        Me.Label1.Text = "0"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(164, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 16)
        Me.Label2.Text = "100"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gray
        Me.Panel6.Location = New System.Drawing.Point(0, 470)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(210, 2)
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(210, 22)
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.pnl_bewertung)
        Me.Panel17.Controls.Add(Me.pnl_ermittelt)
        Me.Panel17.Controls.Add(Me.pic_ausw_pkt_moegl)
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(210, 70)
        '
        'pnl_bewertung
        '
        Me.pnl_bewertung.Location = New System.Drawing.Point(0, 0)
        Me.pnl_bewertung.Name = "pnl_bewertung"
        Me.pnl_bewertung.Size = New System.Drawing.Size(90, 70)
        '
        'pnl_ermittelt
        '
        Me.pnl_ermittelt.Location = New System.Drawing.Point(90, 0)
        Me.pnl_ermittelt.Name = "pnl_ermittelt"
        Me.pnl_ermittelt.Size = New System.Drawing.Size(50, 70)
        '
        'pic_ausw_pkt_moegl
        '
        Me.pic_ausw_pkt_moegl.Location = New System.Drawing.Point(140, 28)
        Me.pic_ausw_pkt_moegl.Name = "pic_ausw_pkt_moegl"
        Me.pic_ausw_pkt_moegl.Size = New System.Drawing.Size(70, 42)
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.TextBox1)
        Me.Panel18.Controls.Add(Me.txt_ausw_pkt_abgas)
        Me.Panel18.Controls.Add(Me.pic_ausw_pkt_abgas)
        Me.Panel18.Location = New System.Drawing.Point(0, 70)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(90, 20)
        Me.TextBox1.Text = "Abgasverlust"
        '
        'txt_ausw_pkt_abgas
        '
        Me.txt_ausw_pkt_abgas.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_abgas.Name = "txt_ausw_pkt_abgas"
        Me.txt_ausw_pkt_abgas.ReadOnly = True
        Me.txt_ausw_pkt_abgas.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_abgas
        '
        Me.pic_ausw_pkt_abgas.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_abgas.Name = "pic_ausw_pkt_abgas"
        Me.pic_ausw_pkt_abgas.Size = New System.Drawing.Size(70, 20)
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.TextBox4)
        Me.Panel19.Controls.Add(Me.txt_ausw_pkt_oberfl)
        Me.Panel19.Controls.Add(Me.pic_ausw_pkt_oberfl)
        Me.Panel19.Location = New System.Drawing.Point(0, 90)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(90, 20)
        Me.TextBox4.Text = "Oberflächenverlust"
        '
        'txt_ausw_pkt_oberfl
        '
        Me.txt_ausw_pkt_oberfl.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_oberfl.Name = "txt_ausw_pkt_oberfl"
        Me.txt_ausw_pkt_oberfl.ReadOnly = True
        Me.txt_ausw_pkt_oberfl.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_oberfl
        '
        Me.pic_ausw_pkt_oberfl.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_oberfl.Name = "pic_ausw_pkt_oberfl"
        Me.pic_ausw_pkt_oberfl.Size = New System.Drawing.Size(70, 20)
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.TextBox6)
        Me.Panel20.Controls.Add(Me.txt_ausw_pkt_vent)
        Me.Panel20.Controls.Add(Me.pic_ausw_pkt_vent)
        Me.Panel20.Location = New System.Drawing.Point(0, 110)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(0, 0)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(90, 20)
        Me.TextBox6.Text = "Ventilationsverlust"
        '
        'txt_ausw_pkt_vent
        '
        Me.txt_ausw_pkt_vent.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_vent.Name = "txt_ausw_pkt_vent"
        Me.txt_ausw_pkt_vent.ReadOnly = True
        Me.txt_ausw_pkt_vent.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_vent
        '
        Me.pic_ausw_pkt_vent.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_vent.Name = "pic_ausw_pkt_vent"
        Me.pic_ausw_pkt_vent.Size = New System.Drawing.Size(70, 20)
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.TextBox8)
        Me.Panel21.Controls.Add(Me.txt_ausw_pkt_brennw)
        Me.Panel21.Controls.Add(Me.pic_ausw_pkt_brennw)
        Me.Panel21.Location = New System.Drawing.Point(0, 130)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(0, 0)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(90, 20)
        Me.TextBox8.Text = "Brennwertnutzung"
        '
        'txt_ausw_pkt_brennw
        '
        Me.txt_ausw_pkt_brennw.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_brennw.Name = "txt_ausw_pkt_brennw"
        Me.txt_ausw_pkt_brennw.ReadOnly = True
        Me.txt_ausw_pkt_brennw.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_brennw
        '
        Me.pic_ausw_pkt_brennw.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_brennw.Name = "pic_ausw_pkt_brennw"
        Me.pic_ausw_pkt_brennw.Size = New System.Drawing.Size(70, 20)
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.TextBox10)
        Me.Panel22.Controls.Add(Me.txt_ausw_pkt_kesseldim)
        Me.Panel22.Controls.Add(Me.pic_ausw_pkt_kesseldim)
        Me.Panel22.Location = New System.Drawing.Point(0, 150)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(0, 0)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(90, 20)
        Me.TextBox10.Text = "Kesseldimension."
        '
        'txt_ausw_pkt_kesseldim
        '
        Me.txt_ausw_pkt_kesseldim.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_kesseldim.Name = "txt_ausw_pkt_kesseldim"
        Me.txt_ausw_pkt_kesseldim.ReadOnly = True
        Me.txt_ausw_pkt_kesseldim.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_kesseldim
        '
        Me.pic_ausw_pkt_kesseldim.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_kesseldim.Name = "pic_ausw_pkt_kesseldim"
        Me.pic_ausw_pkt_kesseldim.Size = New System.Drawing.Size(70, 20)
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.TextBox11)
        Me.Panel23.Controls.Add(Me.TextBox12)
        Me.Panel23.Controls.Add(Me.PictureBox12)
        Me.Panel23.Location = New System.Drawing.Point(0, 170)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(0, 0)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(90, 20)
        Me.TextBox11.Text = "Regelung:"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(90, 0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox12
        '
        Me.PictureBox12.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(70, 20)
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.TextBox14)
        Me.Panel24.Controls.Add(Me.txt_ausw_pkt_ungeregelt)
        Me.Panel24.Controls.Add(Me.pic_ausw_pkt_ungeregelt)
        Me.Panel24.Location = New System.Drawing.Point(0, 190)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(0, 0)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(90, 20)
        Me.TextBox14.Text = "ungeregelt"
        '
        'txt_ausw_pkt_ungeregelt
        '
        Me.txt_ausw_pkt_ungeregelt.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_ungeregelt.Name = "txt_ausw_pkt_ungeregelt"
        Me.txt_ausw_pkt_ungeregelt.ReadOnly = True
        Me.txt_ausw_pkt_ungeregelt.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_ungeregelt
        '
        Me.pic_ausw_pkt_ungeregelt.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_ungeregelt.Name = "pic_ausw_pkt_ungeregelt"
        Me.pic_ausw_pkt_ungeregelt.Size = New System.Drawing.Size(70, 20)
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.TextBox16)
        Me.Panel25.Controls.Add(Me.txt_ausw_pkt_raumtherm)
        Me.Panel25.Controls.Add(Me.pic_ausw_pkt_geregelt)
        Me.Panel25.Location = New System.Drawing.Point(0, 210)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(0, 0)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(90, 20)
        Me.TextBox16.Text = "Raumthermostat"
        '
        'txt_ausw_pkt_raumtherm
        '
        Me.txt_ausw_pkt_raumtherm.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_raumtherm.Name = "txt_ausw_pkt_raumtherm"
        Me.txt_ausw_pkt_raumtherm.ReadOnly = True
        Me.txt_ausw_pkt_raumtherm.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_geregelt
        '
        Me.pic_ausw_pkt_geregelt.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_geregelt.Name = "pic_ausw_pkt_geregelt"
        Me.pic_ausw_pkt_geregelt.Size = New System.Drawing.Size(70, 20)
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.TextBox18)
        Me.Panel26.Controls.Add(Me.txt_ausw_pkt_witterungsg)
        Me.Panel26.Controls.Add(Me.pic_ausw_pkt_witterungsg)
        Me.Panel26.Location = New System.Drawing.Point(0, 230)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(0, 0)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(90, 20)
        Me.TextBox18.Text = "witterungsgeführt"
        '
        'txt_ausw_pkt_witterungsg
        '
        Me.txt_ausw_pkt_witterungsg.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_witterungsg.Name = "txt_ausw_pkt_witterungsg"
        Me.txt_ausw_pkt_witterungsg.ReadOnly = True
        Me.txt_ausw_pkt_witterungsg.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_witterungsg
        '
        Me.pic_ausw_pkt_witterungsg.Location = New System.Drawing.Point(140, 0)
        Me.pic_ausw_pkt_witterungsg.Name = "pic_ausw_pkt_witterungsg"
        Me.pic_ausw_pkt_witterungsg.Size = New System.Drawing.Size(70, 20)
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.PictureBox16)
        Me.Panel27.Controls.Add(Me.pic_ausw_zwischens)
        Me.Panel27.Controls.Add(Me.pic_ausw_pkt_gesamt)
        Me.Panel27.Controls.Add(Me.pic_ausw_pkt_max)
        Me.Panel27.Location = New System.Drawing.Point(0, 250)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(210, 21)
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Black
        Me.PictureBox16.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(210, 1)
        '
        'pic_ausw_zwischens
        '
        Me.pic_ausw_zwischens.Location = New System.Drawing.Point(0, 1)
        Me.pic_ausw_zwischens.Name = "pic_ausw_zwischens"
        Me.pic_ausw_zwischens.Size = New System.Drawing.Size(90, 20)
        '
        'pic_ausw_pkt_gesamt
        '
        Me.pic_ausw_pkt_gesamt.Location = New System.Drawing.Point(90, 1)
        Me.pic_ausw_pkt_gesamt.Name = "pic_ausw_pkt_gesamt"
        Me.pic_ausw_pkt_gesamt.Size = New System.Drawing.Size(50, 20)
        '
        'pic_ausw_pkt_max
        '
        Me.pic_ausw_pkt_max.Location = New System.Drawing.Point(140, 1)
        Me.pic_ausw_pkt_max.Name = "pic_ausw_pkt_max"
        Me.pic_ausw_pkt_max.Size = New System.Drawing.Size(70, 20)
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.PictureBox7)
        Me.Panel28.Location = New System.Drawing.Point(0, 0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(210, 22)
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(210, 22)
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Gray
        Me.Panel29.Location = New System.Drawing.Point(0, 22)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(210, 2)
        '
        'Panel30
        '
        Me.Panel30.Controls.Add(Me.TextBox3)
        Me.Panel30.Controls.Add(Me.txt_ausw_pkt_hydraulisch)
        Me.Panel30.Controls.Add(Me.PictureBox14)
        Me.Panel30.Location = New System.Drawing.Point(0, 24)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(0, 0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(90, 20)
        Me.TextBox3.Text = "Hydraulik"
        '
        'txt_ausw_pkt_hydraulisch
        '
        Me.txt_ausw_pkt_hydraulisch.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_hydraulisch.Name = "txt_ausw_pkt_hydraulisch"
        Me.txt_ausw_pkt_hydraulisch.ReadOnly = True
        Me.txt_ausw_pkt_hydraulisch.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox14
        '
        Me.PictureBox14.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(70, 20)
        '
        'Panel31
        '
        Me.Panel31.Controls.Add(Me.TextBox5)
        Me.Panel31.Controls.Add(Me.TextBox7)
        Me.Panel31.Controls.Add(Me.PictureBox15)
        Me.Panel31.Location = New System.Drawing.Point(0, 44)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(0, 0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(90, 20)
        Me.TextBox5.Text = "Pumpe:"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(90, 0)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox15
        '
        Me.PictureBox15.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(70, 20)
        '
        'Panel32
        '
        Me.Panel32.Controls.Add(Me.TextBox13)
        Me.Panel32.Controls.Add(Me.txt_ausw_pkt_ungereg_ueberdim)
        Me.Panel32.Controls.Add(Me.PictureBox17)
        Me.Panel32.Location = New System.Drawing.Point(0, 64)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(0, 0)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(90, 20)
        Me.TextBox13.Text = "ungereg. überdim."
        '
        'txt_ausw_pkt_ungereg_ueberdim
        '
        Me.txt_ausw_pkt_ungereg_ueberdim.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_ungereg_ueberdim.Name = "txt_ausw_pkt_ungereg_ueberdim"
        Me.txt_ausw_pkt_ungereg_ueberdim.ReadOnly = True
        Me.txt_ausw_pkt_ungereg_ueberdim.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox17
        '
        Me.PictureBox17.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(70, 20)
        '
        'Panel33
        '
        Me.Panel33.Controls.Add(Me.TextBox17)
        Me.Panel33.Controls.Add(Me.txt_ausw_pkt_unger_richtig)
        Me.Panel33.Controls.Add(Me.PictureBox18)
        Me.Panel33.Location = New System.Drawing.Point(0, 84)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(0, 0)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(90, 20)
        Me.TextBox17.Text = "ungereg. richtig"
        '
        'txt_ausw_pkt_unger_richtig
        '
        Me.txt_ausw_pkt_unger_richtig.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_unger_richtig.Name = "txt_ausw_pkt_unger_richtig"
        Me.txt_ausw_pkt_unger_richtig.ReadOnly = True
        Me.txt_ausw_pkt_unger_richtig.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(70, 20)
        '
        'Panel34
        '
        Me.Panel34.Controls.Add(Me.TextBox20)
        Me.Panel34.Controls.Add(Me.txt_ausw_pkt_gereg_zuhoch)
        Me.Panel34.Controls.Add(Me.PictureBox19)
        Me.Panel34.Location = New System.Drawing.Point(0, 104)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(0, 0)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(90, 20)
        Me.TextBox20.Text = "geregelt zu hoch"
        '
        'txt_ausw_pkt_gereg_zuhoch
        '
        Me.txt_ausw_pkt_gereg_zuhoch.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_gereg_zuhoch.Name = "txt_ausw_pkt_gereg_zuhoch"
        Me.txt_ausw_pkt_gereg_zuhoch.ReadOnly = True
        Me.txt_ausw_pkt_gereg_zuhoch.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox19
        '
        Me.PictureBox19.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(70, 20)
        '
        'Panel35
        '
        Me.Panel35.Controls.Add(Me.TextBox22)
        Me.Panel35.Controls.Add(Me.txt_ausw_pkt_gereg_korrekt)
        Me.Panel35.Controls.Add(Me.PictureBox20)
        Me.Panel35.Location = New System.Drawing.Point(0, 124)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(0, 0)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(90, 20)
        Me.TextBox22.Text = "geregelt korrekt"
        '
        'txt_ausw_pkt_gereg_korrekt
        '
        Me.txt_ausw_pkt_gereg_korrekt.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_gereg_korrekt.Name = "txt_ausw_pkt_gereg_korrekt"
        Me.txt_ausw_pkt_gereg_korrekt.ReadOnly = True
        Me.txt_ausw_pkt_gereg_korrekt.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox20
        '
        Me.PictureBox20.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(70, 20)
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.TextBox23)
        Me.Panel36.Controls.Add(Me.TextBox24)
        Me.Panel36.Controls.Add(Me.PictureBox21)
        Me.Panel36.Location = New System.Drawing.Point(0, 144)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(0, 0)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(90, 20)
        Me.TextBox23.Text = "Dämmung:"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(90, 0)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox21
        '
        Me.PictureBox21.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(70, 20)
        '
        'Panel37
        '
        Me.Panel37.Controls.Add(Me.TextBox26)
        Me.Panel37.Controls.Add(Me.txt_ausw_pkt_ungedaemmt)
        Me.Panel37.Controls.Add(Me.PictureBox22)
        Me.Panel37.Location = New System.Drawing.Point(0, 164)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(0, 0)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(90, 20)
        Me.TextBox26.Text = "ungedämmt"
        '
        'txt_ausw_pkt_ungedaemmt
        '
        Me.txt_ausw_pkt_ungedaemmt.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_ungedaemmt.Name = "txt_ausw_pkt_ungedaemmt"
        Me.txt_ausw_pkt_ungedaemmt.ReadOnly = True
        Me.txt_ausw_pkt_ungedaemmt.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox22
        '
        Me.PictureBox22.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(70, 20)
        '
        'Panel38
        '
        Me.Panel38.Controls.Add(Me.TextBox28)
        Me.Panel38.Controls.Add(Me.txt_ausw_pkt_maessiggedaemmt)
        Me.Panel38.Controls.Add(Me.PictureBox23)
        Me.Panel38.Location = New System.Drawing.Point(0, 184)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(0, 0)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(90, 20)
        Me.TextBox28.Text = "mäßig gedämmt"
        '
        'txt_ausw_pkt_maessiggedaemmt
        '
        Me.txt_ausw_pkt_maessiggedaemmt.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_maessiggedaemmt.Name = "txt_ausw_pkt_maessiggedaemmt"
        Me.txt_ausw_pkt_maessiggedaemmt.ReadOnly = True
        Me.txt_ausw_pkt_maessiggedaemmt.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox23
        '
        Me.PictureBox23.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(70, 20)
        '
        'Panel39
        '
        Me.Panel39.Controls.Add(Me.TextBox30)
        Me.Panel39.Controls.Add(Me.txt_ausw_pkt_vollgedaemmt)
        Me.Panel39.Controls.Add(Me.PictureBox24)
        Me.Panel39.Location = New System.Drawing.Point(0, 204)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(0, 0)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(90, 20)
        Me.TextBox30.Text = "voll gedämmt"
        '
        'txt_ausw_pkt_vollgedaemmt
        '
        Me.txt_ausw_pkt_vollgedaemmt.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_vollgedaemmt.Name = "txt_ausw_pkt_vollgedaemmt"
        Me.txt_ausw_pkt_vollgedaemmt.ReadOnly = True
        Me.txt_ausw_pkt_vollgedaemmt.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox24
        '
        Me.PictureBox24.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(70, 20)
        '
        'Panel40
        '
        Me.Panel40.Controls.Add(Me.PictureBox11)
        Me.Panel40.Controls.Add(Me.PictureBox13)
        Me.Panel40.Controls.Add(Me.PictureBox9)
        Me.Panel40.Controls.Add(Me.PictureBox10)
        Me.Panel40.Location = New System.Drawing.Point(0, 224)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(210, 21)
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Black
        Me.PictureBox11.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(210, 1)
        '
        'PictureBox13
        '
        Me.PictureBox13.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(90, 20)
        '
        'PictureBox9
        '
        Me.PictureBox9.Location = New System.Drawing.Point(90, 1)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox10
        '
        Me.PictureBox10.Location = New System.Drawing.Point(140, 1)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(70, 20)
        '
        'Panel41
        '
        Me.Panel41.Controls.Add(Me.PictureBox8)
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(210, 22)
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(210, 22)
        '
        'Panel42
        '
        Me.Panel42.Controls.Add(Me.TextBox31)
        Me.Panel42.Controls.Add(Me.TextBox32)
        Me.Panel42.Controls.Add(Me.PictureBox29)
        Me.Panel42.Location = New System.Drawing.Point(0, 22)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(0, 0)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(90, 20)
        Me.TextBox31.Text = "Heizkörper:"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(90, 0)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox29
        '
        Me.PictureBox29.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(70, 20)
        '
        'Panel43
        '
        Me.Panel43.Controls.Add(Me.TextBox34)
        Me.Panel43.Controls.Add(Me.txt_ausw_pkt_handrad)
        Me.Panel43.Controls.Add(Me.PictureBox30)
        Me.Panel43.Location = New System.Drawing.Point(0, 42)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(0, 0)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.ReadOnly = True
        Me.TextBox34.Size = New System.Drawing.Size(90, 20)
        Me.TextBox34.Text = "Handradventile"
        '
        'txt_ausw_pkt_handrad
        '
        Me.txt_ausw_pkt_handrad.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_handrad.Name = "txt_ausw_pkt_handrad"
        Me.txt_ausw_pkt_handrad.ReadOnly = True
        Me.txt_ausw_pkt_handrad.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox30
        '
        Me.PictureBox30.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(70, 20)
        '
        'Panel44
        '
        Me.Panel44.Controls.Add(Me.TextBox36)
        Me.Panel44.Controls.Add(Me.txt_ausw_pkt_oCencer)
        Me.Panel44.Controls.Add(Me.PictureBox31)
        Me.Panel44.Location = New System.Drawing.Point(0, 62)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(0, 0)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(90, 20)
        Me.TextBox36.Text = "TV ohne Sensor"
        '
        'txt_ausw_pkt_oCencer
        '
        Me.txt_ausw_pkt_oCencer.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_oCencer.Name = "txt_ausw_pkt_oCencer"
        Me.txt_ausw_pkt_oCencer.ReadOnly = True
        Me.txt_ausw_pkt_oCencer.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox31
        '
        Me.PictureBox31.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(70, 20)
        '
        'Panel45
        '
        Me.Panel45.Controls.Add(Me.TextBox38)
        Me.Panel45.Controls.Add(Me.txt_ausw_pkt_ventilalt)
        Me.Panel45.Controls.Add(Me.PictureBox32)
        Me.Panel45.Location = New System.Drawing.Point(0, 82)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(0, 0)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.ReadOnly = True
        Me.TextBox38.Size = New System.Drawing.Size(90, 20)
        Me.TextBox38.Text = "TV alt"
        '
        'txt_ausw_pkt_ventilalt
        '
        Me.txt_ausw_pkt_ventilalt.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_ventilalt.Name = "txt_ausw_pkt_ventilalt"
        Me.txt_ausw_pkt_ventilalt.ReadOnly = True
        Me.txt_ausw_pkt_ventilalt.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox32
        '
        Me.PictureBox32.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(70, 20)
        '
        'Panel46
        '
        Me.Panel46.Controls.Add(Me.TextBox40)
        Me.Panel46.Controls.Add(Me.txt_ausw_pkt_ventilneu)
        Me.Panel46.Controls.Add(Me.PictureBox33)
        Me.Panel46.Location = New System.Drawing.Point(0, 102)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(0, 0)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(90, 20)
        Me.TextBox40.Text = "TV neu"
        '
        'txt_ausw_pkt_ventilneu
        '
        Me.txt_ausw_pkt_ventilneu.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_ventilneu.Name = "txt_ausw_pkt_ventilneu"
        Me.txt_ausw_pkt_ventilneu.ReadOnly = True
        Me.txt_ausw_pkt_ventilneu.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox33
        '
        Me.PictureBox33.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(70, 20)
        '
        'Panel47
        '
        Me.Panel47.Controls.Add(Me.TextBox42)
        Me.Panel47.Controls.Add(Me.txt_ausw_pkt_zeitprog)
        Me.Panel47.Controls.Add(Me.PictureBox34)
        Me.Panel47.Location = New System.Drawing.Point(0, 122)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(0, 0)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.ReadOnly = True
        Me.TextBox42.Size = New System.Drawing.Size(90, 20)
        Me.TextBox42.Text = "mit Zeitprogramm"
        '
        'txt_ausw_pkt_zeitprog
        '
        Me.txt_ausw_pkt_zeitprog.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_zeitprog.Name = "txt_ausw_pkt_zeitprog"
        Me.txt_ausw_pkt_zeitprog.ReadOnly = True
        Me.txt_ausw_pkt_zeitprog.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox34
        '
        Me.PictureBox34.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(70, 20)
        '
        'Panel48
        '
        Me.Panel48.Controls.Add(Me.TextBox43)
        Me.Panel48.Controls.Add(Me.TextBox44)
        Me.Panel48.Controls.Add(Me.PictureBox35)
        Me.Panel48.Location = New System.Drawing.Point(0, 142)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(0, 0)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.ReadOnly = True
        Me.TextBox43.Size = New System.Drawing.Size(90, 20)
        Me.TextBox43.Text = "Fußbodenheizung:"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(90, 0)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox35
        '
        Me.PictureBox35.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(70, 20)
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.TextBox46)
        Me.Panel49.Controls.Add(Me.txt_ausw_pkt_handventil)
        Me.Panel49.Controls.Add(Me.PictureBox36)
        Me.Panel49.Location = New System.Drawing.Point(0, 162)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(0, 0)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.ReadOnly = True
        Me.TextBox46.Size = New System.Drawing.Size(90, 20)
        Me.TextBox46.Text = "Handventile"
        '
        'txt_ausw_pkt_handventil
        '
        Me.txt_ausw_pkt_handventil.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_handventil.Name = "txt_ausw_pkt_handventil"
        Me.txt_ausw_pkt_handventil.ReadOnly = True
        Me.txt_ausw_pkt_handventil.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox36
        '
        Me.PictureBox36.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(70, 20)
        '
        'Panel50
        '
        Me.Panel50.Controls.Add(Me.TextBox48)
        Me.Panel50.Controls.Add(Me.txt_ausw_pkt_einzelraumreg)
        Me.Panel50.Controls.Add(Me.PictureBox37)
        Me.Panel50.Location = New System.Drawing.Point(0, 182)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(0, 0)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.ReadOnly = True
        Me.TextBox48.Size = New System.Drawing.Size(90, 20)
        Me.TextBox48.Text = "Einzelraumreg."
        '
        'txt_ausw_pkt_einzelraumreg
        '
        Me.txt_ausw_pkt_einzelraumreg.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_einzelraumreg.Name = "txt_ausw_pkt_einzelraumreg"
        Me.txt_ausw_pkt_einzelraumreg.ReadOnly = True
        Me.txt_ausw_pkt_einzelraumreg.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox37
        '
        Me.PictureBox37.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(70, 20)
        '
        'Panel51
        '
        Me.Panel51.Controls.Add(Me.TextBox50)
        Me.Panel51.Controls.Add(Me.txt_ausw_pkt_einzelr_zeitprog)
        Me.Panel51.Controls.Add(Me.PictureBox38)
        Me.Panel51.Location = New System.Drawing.Point(0, 202)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(210, 20)
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(0, 0)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.Size = New System.Drawing.Size(90, 20)
        Me.TextBox50.Text = "mit Zeitprogramm"
        '
        'txt_ausw_pkt_einzelr_zeitprog
        '
        Me.txt_ausw_pkt_einzelr_zeitprog.Location = New System.Drawing.Point(90, 0)
        Me.txt_ausw_pkt_einzelr_zeitprog.Name = "txt_ausw_pkt_einzelr_zeitprog"
        Me.txt_ausw_pkt_einzelr_zeitprog.ReadOnly = True
        Me.txt_ausw_pkt_einzelr_zeitprog.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox38
        '
        Me.PictureBox38.Location = New System.Drawing.Point(140, 0)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(70, 20)
        '
        'Panel52
        '
        Me.Panel52.Controls.Add(Me.PictureBox27)
        Me.Panel52.Controls.Add(Me.PictureBox28)
        Me.Panel52.Controls.Add(Me.PictureBox25)
        Me.Panel52.Controls.Add(Me.PictureBox26)
        Me.Panel52.Location = New System.Drawing.Point(0, 222)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(210, 21)
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Black
        Me.PictureBox27.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(210, 1)
        '
        'PictureBox28
        '
        Me.PictureBox28.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(90, 20)
        '
        'PictureBox25
        '
        Me.PictureBox25.Location = New System.Drawing.Point(90, 1)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(50, 20)
        '
        'PictureBox26
        '
        Me.PictureBox26.Location = New System.Drawing.Point(140, 1)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(70, 20)
        '
        'Panel53
        '
        Me.Panel53.Controls.Add(Me.PictureBox39)
        Me.Panel53.Controls.Add(Me.PictureBox41)
        Me.Panel53.Controls.Add(Me.PictureBox40)
        Me.Panel53.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel53.Location = New System.Drawing.Point(0, 247)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(210, 48)
        '
        'PictureBox39
        '
        Me.PictureBox39.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(130, 24)
        '
        'PictureBox41
        '
        Me.PictureBox41.Location = New System.Drawing.Point(130, 0)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(80, 24)
        '
        'PictureBox40
        '
        Me.PictureBox40.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(210, 24)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.TabControl1)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "Heizungsbewertung"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel53.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

    ''' <summary>
    ''' Opening a project replaces the Projekt field that daten_laden, the delete handler and the
    ''' new-project handler all read. On Cancel nothing is loaded and the current project stays in
    ''' place.
    ''' </summary>
    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Dim dialog As New Form2
        If dialog.ShowDialog() = DialogResult.OK Then
            ' The project number is taken from the first column of the row selected in Form2. CInt
            ' throws if that cell is not numeric.
            Projekt = CInt(dialog.DataGrid1.Item(dialog.DataGrid1.CurrentRowIndex, 0))
            daten_laden()
            ' The personal-data list is reopened only if it was shown at its small size.
            If Me.List_pers.Size = pers_size_small Then
                persoenlich_oeffnen()
            End If
        Else

        End If
    End Sub

    Private Sub btn_ventilation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ventilation.Click

        ' The ventilation loss comes from the label that Form3 filled in, not from a calculation
        ' in this form.
        Dim dialog As New Form3
        If dialog.ShowDialog() = DialogResult.OK Then
            ' Setting Txt_vent.Text also raises Txt_abgas_TextChanged when the text changes, so
            ' generation and scoring are recalculated twice.
            Me.Txt_vent.Text = dialog.lbl_ventilationsverlust.Text
            ' Heizlast runs before Berechnung_Erzeuger, the same order the tab and surface-loss
            ' handlers use. Auswertung_Punkte comes last in every handler in this file, so the
            ' scores always follow the stage values just computed.
            Heizlast()
            Berechnung_Erzeuger(-1)
            Auswertung_Punkte()
        Else

        End If

    End Sub

    Private Sub MenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem17.Click
        ' Every stage is recalculated before a single scoring pass, so Auswertung_Punkte sees
        ' generation, transfer and distribution together. Each handler in this file passes -1 to
        ' the stage methods.
        Heizlast()
        Berechnung_Erzeuger(-1)
        Berechnung_Uebergabe(-1)
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    ''' <summary>
    ''' One handler serves all three loss fields, because each of them feeds the generation
    ''' calculation.
    ''' </summary>
    Private Sub Txt_abgas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_vent.TextChanged, Txt_abgas.TextChanged, Txt_oberfl.TextChanged
        ' Unlike the dialog buttons, this handler does not rerun Heizlast. Generation is
        ' recalculated against the heat load from the last call that did.
        Berechnung_Erzeuger(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub Txt_eigenePkt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_eigenePkt.TextChanged
        ' A change to the own-points value affects only distribution, so generation and transfer
        ' are left as they were.
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub txt_pumpe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_Leistung.TextChanged, Txt_Foerderh.TextChanged
        ' Pump power and delivery head share this handler because both feed only the distribution
        ' calculation.
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub Check_verdeckt_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_verdeckt.CheckStateChanged
        ' Covering the radiators changes only the transfer stage.
        Berechnung_Uebergabe(-1)
        Auswertung_Punkte()
    End Sub

    Private Sub Cmb_daemmung_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb_daemmung.TextChanged
        ' TextChanged fires both when a list entry is picked and when text is typed into the box,
        ' so either way recalculates distribution.
        Berechnung_Verteilung(-1)
        Auswertung_Punkte()
    End Sub

    ''' <summary>
    ''' Draws a fixed closed outline through seven points with a 3-pixel black pen on whatever
    ''' Graphics the caller's paint event supplies. DrawPolygon joins the last point back to the
    ''' first.
    ''' </summary>
    Public Sub DrawPolygonPoint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Der Pen, der das Polygon zeichnen soll.
        Dim blackPen As New Pen(Color.Black, 3)
        ' Einige Punkte, die das Polygon bilden.
        Dim point1 As New Point(50, 50)
        Dim point2 As New Point(100, 25)
        Dim point3 As New Point(200, 5)
        Dim point4 As New Point(250, 50)
        Dim point5 As New Point(300, 100)
        Dim point6 As New Point(350, 200)
        Dim point7 As New Point(250, 250)
        ' Erzeugt ein Punkt - Array, als Parameter für die
        ' DrawPolygon Methode.
        Dim curvePoints() As Point = _
            New Point() {point1, point2, point3, point4, point5, _
            point6, point7}
        ' Zeichnen des Polygons.
        e.Graphics.DrawPolygon(blackPen, curvePoints)
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim DB As New SQLite.SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        DB.Open()
        Dim sqlString As String
        Dim da As New SQLite.SQLiteDataAdapter
        Dim DataSet1 As New DataSet("data_neu")
        Dim i As Integer = 0
        ' The probe starts at 1, and i = 0 means no free number has been found yet. Example: with
        ' rows 1 and 2 in use and a former 3 stored as -3, the probes for 1 and 2 match, 3 finds
        ' no row, and i becomes 3.
        Dim Projekt_neu As Integer = 1

        Dim cmdGetItems As New SQLite.SQLiteCommand

        cmdGetItems.Connection = DB

        ' Probes upward from 1 until a number has no row in Personen, so the new project takes the
        ' lowest free positive number. Numbers freed by deletion are negated, so they become free
        ' again.
        Do
            cmdGetItems.CommandText = "Select Projekt from Personen where Projekt = @Projekt"
            ' The command object is reused on each pass, so the old @Projekt value must be cleared
            ' before adding the new one.
            cmdGetItems.Parameters.Clear()
            cmdGetItems.Parameters.AddWithValue("@Projekt", Projekt_neu)
            Dim reader = cmdGetItems.ExecuteReader()

            ' i stays 0 until a free number is found, and that is what ends the loop. Projekt_neu
            ' is incremented after the assignment, so i keeps the free value.
            If Not reader.Read() OrElse IsDBNull(reader.Item("Projekt")) Then
                i = Projekt_neu
            End If
            ' The reader must be closed before the next ExecuteReader on the same connection.
            reader.Close()
            Projekt_neu = Projekt_neu + 1
        Loop Until i > 0

        ' The new row holds only the project number and sys_updt = 3. The delete handler writes 2
        ' to the same column.
        sqlString = "Insert into Personen (Projekt, sys_updt) values (@Projekt, 3)"

        da.SelectCommand = New SQLite.SQLiteCommand(sqlString, DB)
        da.SelectCommand.Parameters.AddWithValue("@Projekt", i)
        ' Fill is used only to run the INSERT. The data set stays empty.
        da.Fill(DataSet1, "data_neu")

        DB.Close()
        ' Projekt is set only after the insert and after the connection is closed, so daten_laden
        ' loads the new, empty project.
        Projekt = i
        daten_laden()
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click

        ' The row is not removed. Its number is negated and sys_updt is set to 2, so lookups by a
        ' positive project number no longer match it.
        Dim sqlString As String = "UPDATE Personen SET sys_updt = 2, Projekt = -@Projekt WHERE Projekt = @Projekt"
        ' The connection opens before the confirmation prompt and is closed afterwards on every
        ' path. The catch does not rethrow, so a failed update still reaches DB.Close.
        Dim DB As New SQLite.SQLiteConnection("Data Source=Mobile_HCheck\heizung_db.sqb")
        DB.Open()
        Dim da As New SQLite.SQLiteDataAdapter
        Dim DataSet1 As New DataSet("sql_execute")
        da.SelectCommand = New SQLite.SQLiteCommand(sqlString, DB)
        da.SelectCommand.Parameters.AddWithValue("@Projekt", Projekt)
        Try
            ' Button1 is Yes, so pressing Enter confirms the deletion.
            If MessageBox.Show("Sind sie sicher, dass sie das ausgewählte Projekt löschen wollen?", "Projekt löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                ' The UPDATE runs only after the user confirms with Yes.
                da.Fill(DataSet1, "sql_execute")
            End If
        Catch ex As Exception
            MessageBox.Show("Fehler beim löschen des aktuellen Projektes! " & ex.Message)
        End Try
        DB.Close()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tab indices follow the designer order: 1 is Erzeugung, 2 is Verteilung and 3 is
        ' Übergabe. Selecting the data tab or any result tab triggers no calculation.
        If TabControl1.SelectedIndex = 1 Then
            Heizlast()
            Berechnung_Erzeuger(-1)
            Auswertung_Punkte()
        End If
        If TabControl1.SelectedIndex = 2 Then
            Heizlast()
            Berechnung_Verteilung(-1)
            Auswertung_Punkte()
        End If
        If TabControl1.SelectedIndex = 3 Then
            Heizlast()
            Berechnung_Uebergabe(-1)
            Auswertung_Punkte()
        End If

    End Sub

    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The form sets KeyPreview, so this handler receives arrow and Enter keys before the
        ' focused control does.
        If e.KeyCode = Keys.Up Then

        End If
        If e.KeyCode = Keys.Down Then

        End If
        If e.KeyCode = Keys.Left Then

        End If
        If e.KeyCode = Keys.Right Then

        End If
        If e.KeyCode = Keys.Enter Then

        End If
    End Sub

    Private Sub btn_oberflaeche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_oberflaeche.Click
        Dim dialog As New Form4
        ' The surface loss comes from Form4's label. As with the ventilation button, setting
        ' Txt_oberfl.Text also raises the shared TextChanged handler when the text changes.
        If dialog.ShowDialog() = DialogResult.OK Then
            Me.Txt_oberfl.Text = dialog.lbl_oberfl.Text
            Heizlast()
            Berechnung_Erzeuger(-1)
            Auswertung_Punkte()
        Else

        End If
    End Sub

End Class
