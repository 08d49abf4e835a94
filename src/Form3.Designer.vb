<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_ventilation = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_ventilationsverlust = New System.Windows.Forms.Label()
        Me.lbl_ventilationsverlust1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lbl_falsch = New System.Windows.Forms.Label()
        Me.lbl_leistung = New System.Windows.Forms.Label()
        Me.txt_aussentemp = New System.Windows.Forms.TextBox()
        Me.txt_raumtemp = New System.Windows.Forms.TextBox()
        Me.txt_durchmesser = New System.Windows.Forms.TextBox()
        Me.txt_resttemp = New System.Windows.Forms.TextBox()
        Me.txt_geschw = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Abbrechen"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "OK"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lbl_ventilation)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 49)
        '
        'lbl_ventilation
        '
        Me.lbl_ventilation.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_ventilation.Location = New System.Drawing.Point(44, 21)
        Me.lbl_ventilation.Name = "lbl_ventilation"
        Me.lbl_ventilation.Size = New System.Drawing.Size(149, 17)
        Me.lbl_ventilation.Text = "Ventilationsverlust"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lbl_ventilationsverlust)
        Me.Panel2.Controls.Add(Me.lbl_ventilationsverlust1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 264)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 30)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(205, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 17)
        Me.Label7.Text = "%"
        '
        'lbl_ventilationsverlust
        '
        Me.lbl_ventilationsverlust.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_ventilationsverlust.Location = New System.Drawing.Point(153, 7)
        Me.lbl_ventilationsverlust.Name = "lbl_ventilationsverlust"
        Me.lbl_ventilationsverlust.Size = New System.Drawing.Size(46, 17)
        Me.lbl_ventilationsverlust.Text = " ..."
        '
        'lbl_ventilationsverlust1
        '
        Me.lbl_ventilationsverlust1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_ventilationsverlust1.Location = New System.Drawing.Point(18, 7)
        Me.lbl_ventilationsverlust1.Name = "lbl_ventilationsverlust1"
        Me.lbl_ventilationsverlust1.Size = New System.Drawing.Size(140, 17)
        Me.lbl_ventilationsverlust1.Text = "Ventilationsverlust:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lbl_falsch)
        Me.Panel3.Controls.Add(Me.lbl_leistung)
        Me.Panel3.Controls.Add(Me.txt_aussentemp)
        Me.Panel3.Controls.Add(Me.txt_raumtemp)
        Me.Panel3.Controls.Add(Me.txt_durchmesser)
        Me.Panel3.Controls.Add(Me.txt_resttemp)
        Me.Panel3.Controls.Add(Me.txt_geschw)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 49)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(240, 215)
        '
        'lbl_falsch
        '
        Me.lbl_falsch.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_falsch.ForeColor = System.Drawing.Color.Red
        Me.lbl_falsch.Location = New System.Drawing.Point(10, 195)
        Me.lbl_falsch.Name = "lbl_falsch"
        Me.lbl_falsch.Size = New System.Drawing.Size(222, 17)
        Me.lbl_falsch.Text = "Bitte überprüfen sie ihre Eingaben!"
        Me.lbl_falsch.Visible = False
        '
        'lbl_leistung
        '
        Me.lbl_leistung.BackColor = System.Drawing.SystemColors.Info
        Me.lbl_leistung.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_leistung.Location = New System.Drawing.Point(190, 71)
        Me.lbl_leistung.Name = "lbl_leistung"
        Me.lbl_leistung.Size = New System.Drawing.Size(47, 19)
        Me.lbl_leistung.Text = "..."
        '
        'txt_aussentemp
        '
        Me.txt_aussentemp.Location = New System.Drawing.Point(190, 148)
        Me.txt_aussentemp.Name = "txt_aussentemp"
        Me.txt_aussentemp.Size = New System.Drawing.Size(50, 21)
        Me.txt_aussentemp.TabIndex = 16
        '
        'txt_raumtemp
        '
        Me.txt_raumtemp.BackColor = System.Drawing.SystemColors.Info
        Me.txt_raumtemp.Location = New System.Drawing.Point(190, 126)
        Me.txt_raumtemp.Name = "txt_raumtemp"
        Me.txt_raumtemp.Size = New System.Drawing.Size(50, 21)
        Me.txt_raumtemp.TabIndex = 15
        '
        'txt_durchmesser
        '
        Me.txt_durchmesser.Location = New System.Drawing.Point(190, 104)
        Me.txt_durchmesser.Name = "txt_durchmesser"
        Me.txt_durchmesser.Size = New System.Drawing.Size(50, 21)
        Me.txt_durchmesser.TabIndex = 14
        '
        'txt_resttemp
        '
        Me.txt_resttemp.Location = New System.Drawing.Point(190, 47)
        Me.txt_resttemp.Name = "txt_resttemp"
        Me.txt_resttemp.Size = New System.Drawing.Size(50, 21)
        Me.txt_resttemp.TabIndex = 12
        '
        'txt_geschw
        '
        Me.txt_geschw.BackColor = System.Drawing.SystemColors.Info
        Me.txt_geschw.Location = New System.Drawing.Point(190, 25)
        Me.txt_geschw.Name = "txt_geschw"
        Me.txt_geschw.Size = New System.Drawing.Size(50, 21)
        Me.txt_geschw.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(0, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(158, 16)
        Me.Label6.Text = "    Außentemperatur (°C):"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Info
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(0, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 19)
        Me.Label5.Text = "    Raumtemperatur (°C):"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(0, 109)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 16)
        Me.Label4.Text = "    Durchm. d. Abgasleitung (m):"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Info
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(0, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(192, 19)
        Me.Label3.Text = "    Kesselleistung (kW):"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(0, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 16)
        Me.Label2.Text = "    Resttemp. nach 30 s. (°C):"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Info
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(0, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(192, 19)
        Me.Label1.Text = "    Geschw. nach 30 s. (m/s):"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.TopMost = True
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_ventilation As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_ventilationsverlust1 As System.Windows.Forms.Label
    Friend WithEvents lbl_leistung As System.Windows.Forms.Label
    Friend WithEvents txt_aussentemp As System.Windows.Forms.TextBox
    Friend WithEvents txt_raumtemp As System.Windows.Forms.TextBox
    Friend WithEvents txt_durchmesser As System.Windows.Forms.TextBox
    Friend WithEvents txt_resttemp As System.Windows.Forms.TextBox
    Friend WithEvents txt_geschw As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_falsch As System.Windows.Forms.Label
    Friend WithEvents lbl_ventilationsverlust As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
