<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'Éditeur de Code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.malatDEG = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.malatMIN = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.malongDEG = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.malongMIN = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LEPAYS = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.sonlatDEG = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.sonlatMIN = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.sonlongDEG = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.sonlongMIN = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboMois = New System.Windows.Forms.ComboBox
        Me.ComboJour = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboFREQ = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ResAziLP = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.ResDistLP = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.ResAziSP = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.ResDistSP = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.ResPays = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.ResSonlat = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.ResSonlong = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.ResMylat = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.ResMylong = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.NotificationLat = New Microsoft.WindowsCE.Forms.Notification
        Me.NotificationLong = New Microsoft.WindowsCE.Forms.Notification
        Me.NotificationMin = New Microsoft.WindowsCE.Forms.Notification
        Me.Clavier = New Microsoft.WindowsCE.Forms.InputPanel
        Me.SFI = New System.Windows.Forms.ComboBox
        Me.mylatNS = New System.Windows.Forms.ComboBox
        Me.mylongEO = New System.Windows.Forms.ComboBox
        Me.sonlatNS = New System.Windows.Forms.ComboBox
        Me.sonlongEO = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.ConfigBox = New System.Windows.Forms.ListBox
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(143, 215)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 22)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Calculer!"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(237, 14)
        Me.Label1.Text = "Entrez vos coordonnées:forme DD MM/DDD MM "
        '
        'malatDEG
        '
        Me.malatDEG.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.malatDEG.Location = New System.Drawing.Point(22, 19)
        Me.malatDEG.MaxLength = 3
        Me.malatDEG.Name = "malatDEG"
        Me.malatDEG.Size = New System.Drawing.Size(24, 19)
        Me.malatDEG.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(0, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 17)
        Me.Label3.Text = "La:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(46, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 13)
        Me.Label4.Text = "°"
        '
        'malatMIN
        '
        Me.malatMIN.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.malatMIN.Location = New System.Drawing.Point(55, 19)
        Me.malatMIN.MaxLength = 2
        Me.malatMIN.Name = "malatMIN"
        Me.malatMIN.Size = New System.Drawing.Size(22, 19)
        Me.malatMIN.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(76, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(5, 13)
        Me.Label5.Text = "'"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(114, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 17)
        Me.Label6.Text = "Lo:"
        '
        'malongDEG
        '
        Me.malongDEG.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.malongDEG.Location = New System.Drawing.Point(137, 20)
        Me.malongDEG.MaxLength = 4
        Me.malongDEG.Name = "malongDEG"
        Me.malongDEG.Size = New System.Drawing.Size(29, 19)
        Me.malongDEG.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(167, 19)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 13)
        Me.Label7.Text = "°"
        '
        'malongMIN
        '
        Me.malongMIN.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.malongMIN.Location = New System.Drawing.Point(178, 20)
        Me.malongMIN.MaxLength = 2
        Me.malongMIN.Name = "malongMIN"
        Me.malongMIN.Size = New System.Drawing.Size(22, 19)
        Me.malongMIN.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(203, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(5, 13)
        Me.Label8.Text = "'"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(7, 41)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 17)
        Me.Label9.Text = "_____________________________________"
        '
        'LEPAYS
        '
        Me.LEPAYS.Items.Add("AUCUNE je rentre les coordonnées!")
        Me.LEPAYS.Items.Add("Alaska KL7")
        Me.LEPAYS.Items.Add("Greenland OX")
        Me.LEPAYS.Items.Add("New-York K2")
        Me.LEPAYS.Items.Add("Los Angeles K6")
        Me.LEPAYS.Items.Add("Mexico XE")
        Me.LEPAYS.Items.Add("Brasil PY")
        Me.LEPAYS.Items.Add("Chile CE")
        Me.LEPAYS.Items.Add("Finland OH")
        Me.LEPAYS.Items.Add("France F")
        Me.LEPAYS.Items.Add("Madeira CT3")
        Me.LEPAYS.Items.Add("Senegal 6W")
        Me.LEPAYS.Items.Add("South Africa ZS")
        Me.LEPAYS.Items.Add("Malagasy 5R")
        Me.LEPAYS.Items.Add("Djibouti J2")
        Me.LEPAYS.Items.Add("Moscow RA")
        Me.LEPAYS.Items.Add("As Russia UA9")
        Me.LEPAYS.Items.Add("Chagos VQ9")
        Me.LEPAYS.Items.Add("India VU")
        Me.LEPAYS.Items.Add("Korea HL")
        Me.LEPAYS.Items.Add("Papua New guinea P2")
        Me.LEPAYS.Items.Add("New Zealand ZL")
        Me.LEPAYS.Items.Add("Tahiti FO")
        Me.LEPAYS.Items.Add("Hawai KH6")
        Me.LEPAYS.Location = New System.Drawing.Point(10, 71)
        Me.LEPAYS.Name = "LEPAYS"
        Me.LEPAYS.Size = New System.Drawing.Size(220, 22)
        Me.LEPAYS.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(25, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(195, 12)
        Me.Label10.Text = "Choisissez la région distante:"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(110, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 17)
        Me.Label11.Text = "OU"
        '
        'sonlatDEG
        '
        Me.sonlatDEG.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sonlatDEG.Location = New System.Drawing.Point(25, 130)
        Me.sonlatDEG.MaxLength = 3
        Me.sonlatDEG.Name = "sonlatDEG"
        Me.sonlatDEG.Size = New System.Drawing.Size(24, 19)
        Me.sonlatDEG.TabIndex = 25
        Me.sonlatDEG.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(3, 136)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 17)
        Me.Label14.Text = "La:"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(49, 130)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 13)
        Me.Label15.Text = "°"
        '
        'sonlatMIN
        '
        Me.sonlatMIN.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sonlatMIN.Location = New System.Drawing.Point(58, 130)
        Me.sonlatMIN.MaxLength = 2
        Me.sonlatMIN.Name = "sonlatMIN"
        Me.sonlatMIN.Size = New System.Drawing.Size(22, 19)
        Me.sonlatMIN.TabIndex = 30
        Me.sonlatMIN.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(79, 130)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(5, 13)
        Me.Label16.Text = "'"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(117, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 17)
        Me.Label17.Text = "Lo:"
        '
        'sonlongDEG
        '
        Me.sonlongDEG.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sonlongDEG.Location = New System.Drawing.Point(140, 130)
        Me.sonlongDEG.MaxLength = 4
        Me.sonlongDEG.Name = "sonlongDEG"
        Me.sonlongDEG.Size = New System.Drawing.Size(29, 19)
        Me.sonlongDEG.TabIndex = 35
        Me.sonlongDEG.Visible = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(170, 130)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.Text = "°"
        '
        'sonlongMIN
        '
        Me.sonlongMIN.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sonlongMIN.Location = New System.Drawing.Point(181, 130)
        Me.sonlongMIN.MaxLength = 2
        Me.sonlongMIN.Name = "sonlongMIN"
        Me.sonlongMIN.Size = New System.Drawing.Size(22, 19)
        Me.sonlongMIN.TabIndex = 38
        Me.sonlongMIN.Visible = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(206, 130)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(5, 13)
        Me.Label19.Text = "'"
        '
        'ComboMois
        '
        Me.ComboMois.Items.Add("1")
        Me.ComboMois.Items.Add("2")
        Me.ComboMois.Items.Add("3")
        Me.ComboMois.Items.Add("4")
        Me.ComboMois.Items.Add("5")
        Me.ComboMois.Items.Add("6")
        Me.ComboMois.Items.Add("7")
        Me.ComboMois.Items.Add("8")
        Me.ComboMois.Items.Add("9")
        Me.ComboMois.Items.Add("10")
        Me.ComboMois.Items.Add("11")
        Me.ComboMois.Items.Add("12")
        Me.ComboMois.Location = New System.Drawing.Point(178, 186)
        Me.ComboMois.Name = "ComboMois"
        Me.ComboMois.Size = New System.Drawing.Size(35, 22)
        Me.ComboMois.TabIndex = 41
        '
        'ComboJour
        '
        Me.ComboJour.Items.Add("1")
        Me.ComboJour.Items.Add("2")
        Me.ComboJour.Items.Add("3")
        Me.ComboJour.Items.Add("4")
        Me.ComboJour.Items.Add("5")
        Me.ComboJour.Items.Add("6")
        Me.ComboJour.Items.Add("7")
        Me.ComboJour.Items.Add("8")
        Me.ComboJour.Items.Add("9")
        Me.ComboJour.Items.Add("10")
        Me.ComboJour.Items.Add("11")
        Me.ComboJour.Items.Add("12")
        Me.ComboJour.Items.Add("13")
        Me.ComboJour.Items.Add("14")
        Me.ComboJour.Items.Add("15")
        Me.ComboJour.Items.Add("16")
        Me.ComboJour.Items.Add("17")
        Me.ComboJour.Items.Add("18")
        Me.ComboJour.Items.Add("19")
        Me.ComboJour.Items.Add("20")
        Me.ComboJour.Items.Add("21")
        Me.ComboJour.Items.Add("22")
        Me.ComboJour.Items.Add("23")
        Me.ComboJour.Items.Add("24")
        Me.ComboJour.Items.Add("25")
        Me.ComboJour.Items.Add("26")
        Me.ComboJour.Items.Add("27")
        Me.ComboJour.Items.Add("28")
        Me.ComboJour.Items.Add("29")
        Me.ComboJour.Items.Add("30")
        Me.ComboJour.Items.Add("31")
        Me.ComboJour.Location = New System.Drawing.Point(60, 186)
        Me.ComboJour.Name = "ComboJour"
        Me.ComboJour.Size = New System.Drawing.Size(35, 22)
        Me.ComboJour.TabIndex = 42
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(129, 191)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 17)
        Me.Label20.Text = "Mois :"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(14, 191)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 17)
        Me.Label21.Text = "Jour :"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(14, 160)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(150, 17)
        Me.Label22.Text = "SFI (Solar Flux Index) :"
        '
        'ComboFREQ
        '
        Me.ComboFREQ.Items.Add("1,8")
        Me.ComboFREQ.Items.Add("3,5")
        Me.ComboFREQ.Items.Add("7,1")
        Me.ComboFREQ.Items.Add("10")
        Me.ComboFREQ.Items.Add("14,2")
        Me.ComboFREQ.Items.Add("18")
        Me.ComboFREQ.Items.Add("21,2")
        Me.ComboFREQ.Items.Add("24,9")
        Me.ComboFREQ.Items.Add("28,4")
        Me.ComboFREQ.Location = New System.Drawing.Point(62, 214)
        Me.ComboFREQ.Name = "ComboFREQ"
        Me.ComboFREQ.Size = New System.Drawing.Size(47, 22)
        Me.ComboFREQ.TabIndex = 50
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(16, 220)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 17)
        Me.Label23.Text = "Freq :"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Desktop
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.ResAziLP)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.ResDistLP)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.ResAziSP)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.ResDistSP)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.ResPays)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.ResSonlat)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.ResSonlong)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.ResMylat)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.ResMylong)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 268)
        Me.Panel1.Visible = False
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.Red
        Me.Label37.Location = New System.Drawing.Point(0, 75)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(240, 12)
        Me.Label37.Text = "HEURE         MUF            HEURE         MUF"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.SystemColors.Info
        Me.Label36.Location = New System.Drawing.Point(206, 89)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(31, 158)
        Me.Label36.Text = "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.SystemColors.Info
        Me.Label35.Location = New System.Drawing.Point(81, 89)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(31, 158)
        Me.Label35.Text = "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MHz"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(94, 250)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(55, 15)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Fermer"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Desktop
        Me.ListBox2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.Info
        Me.ListBox2.Location = New System.Drawing.Point(165, 89)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(35, 158)
        Me.ListBox2.TabIndex = 22
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.SystemColors.Window
        Me.Label34.Location = New System.Drawing.Point(123, 89)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 158)
        Me.Label34.Text = "12" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "14" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "15" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "16" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "18" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "21" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "22" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "23"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Desktop
        Me.ListBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.Info
        Me.ListBox1.Location = New System.Drawing.Point(42, 89)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(35, 158)
        Me.ListBox1.TabIndex = 19
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.SystemColors.Window
        Me.Label33.Location = New System.Drawing.Point(3, 89)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 158)
        Me.Label33.Text = "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "11"
        '
        'ResAziLP
        '
        Me.ResAziLP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResAziLP.ForeColor = System.Drawing.Color.Silver
        Me.ResAziLP.Location = New System.Drawing.Point(178, 56)
        Me.ResAziLP.Name = "ResAziLP"
        Me.ResAziLP.Size = New System.Drawing.Size(55, 14)
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label32.Location = New System.Drawing.Point(147, 56)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(25, 14)
        Me.Label32.Text = "Azi:"
        '
        'ResDistLP
        '
        Me.ResDistLP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResDistLP.ForeColor = System.Drawing.Color.Silver
        Me.ResDistLP.Location = New System.Drawing.Point(79, 56)
        Me.ResDistLP.Name = "ResDistLP"
        Me.ResDistLP.Size = New System.Drawing.Size(67, 14)
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label31.Location = New System.Drawing.Point(3, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(73, 14)
        Me.Label31.Text = "Distance LP:"
        '
        'ResAziSP
        '
        Me.ResAziSP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResAziSP.ForeColor = System.Drawing.Color.Gold
        Me.ResAziSP.Location = New System.Drawing.Point(177, 42)
        Me.ResAziSP.Name = "ResAziSP"
        Me.ResAziSP.Size = New System.Drawing.Size(55, 14)
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label30.Location = New System.Drawing.Point(147, 42)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(25, 14)
        Me.Label30.Text = "Azi:"
        '
        'ResDistSP
        '
        Me.ResDistSP.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResDistSP.ForeColor = System.Drawing.Color.Gold
        Me.ResDistSP.Location = New System.Drawing.Point(79, 42)
        Me.ResDistSP.Name = "ResDistSP"
        Me.ResDistSP.Size = New System.Drawing.Size(67, 14)
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.Label29.Location = New System.Drawing.Point(3, 42)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(73, 14)
        Me.Label29.Text = "Distance SP:"
        '
        'ResPays
        '
        Me.ResPays.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.ResPays.ForeColor = System.Drawing.Color.Cyan
        Me.ResPays.Location = New System.Drawing.Point(56, 28)
        Me.ResPays.Name = "ResPays"
        Me.ResPays.Size = New System.Drawing.Size(181, 14)
        Me.ResPays.Text = "Coordonnées entrées !"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label28.ForeColor = System.Drawing.SystemColors.Window
        Me.Label28.Location = New System.Drawing.Point(3, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(51, 14)
        Me.Label28.Text = "REGION :"
        '
        'ResSonlat
        '
        Me.ResSonlat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResSonlat.ForeColor = System.Drawing.Color.Red
        Me.ResSonlat.Location = New System.Drawing.Point(178, 14)
        Me.ResSonlat.Name = "ResSonlat"
        Me.ResSonlat.Size = New System.Drawing.Size(41, 14)
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label27.ForeColor = System.Drawing.SystemColors.Window
        Me.Label27.Location = New System.Drawing.Point(152, 14)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 14)
        Me.Label27.Text = "Lat"
        '
        'ResSonlong
        '
        Me.ResSonlong.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResSonlong.ForeColor = System.Drawing.Color.Red
        Me.ResSonlong.Location = New System.Drawing.Point(98, 14)
        Me.ResSonlong.Name = "ResSonlong"
        Me.ResSonlong.Size = New System.Drawing.Size(47, 14)
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label26.ForeColor = System.Drawing.SystemColors.Window
        Me.Label26.Location = New System.Drawing.Point(3, 14)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(91, 14)
        Me.Label26.Text = "Sa station :  Long"
        '
        'ResMylat
        '
        Me.ResMylat.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResMylat.ForeColor = System.Drawing.Color.Yellow
        Me.ResMylat.Location = New System.Drawing.Point(178, 0)
        Me.ResMylat.Name = "ResMylat"
        Me.ResMylat.Size = New System.Drawing.Size(41, 14)
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label25.ForeColor = System.Drawing.SystemColors.Window
        Me.Label25.Location = New System.Drawing.Point(152, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 14)
        Me.Label25.Text = "Lat"
        '
        'ResMylong
        '
        Me.ResMylong.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.ResMylong.ForeColor = System.Drawing.Color.Yellow
        Me.ResMylong.Location = New System.Drawing.Point(98, 0)
        Me.ResMylong.Name = "ResMylong"
        Me.ResMylong.Size = New System.Drawing.Size(47, 14)
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label24.ForeColor = System.Drawing.SystemColors.Window
        Me.Label24.Location = New System.Drawing.Point(3, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(89, 14)
        Me.Label24.Text = "Ma station : Long"
        '
        'NotificationLat
        '
        Me.NotificationLat.Caption = "Attention!"
        Me.NotificationLat.InitialDuration = 3
        Me.NotificationLat.Text = "Les valeurs doivent êtres comprises entre -89 et 89"
        '
        'NotificationLong
        '
        Me.NotificationLong.Caption = "Attention!"
        Me.NotificationLong.InitialDuration = 3
        Me.NotificationLong.Text = "Les valeurs doivent êtres comprises entre -179 et 179"
        '
        'NotificationMin
        '
        Me.NotificationMin.InitialDuration = 3
        Me.NotificationMin.Text = "Les valeurs doivent êtres comprises entre 0 et 59"
        '
        'SFI
        '
        Me.SFI.Items.Add("65")
        Me.SFI.Items.Add("66")
        Me.SFI.Items.Add("67")
        Me.SFI.Items.Add("68")
        Me.SFI.Items.Add("69")
        Me.SFI.Items.Add("70")
        Me.SFI.Items.Add("71")
        Me.SFI.Items.Add("72")
        Me.SFI.Items.Add("73")
        Me.SFI.Items.Add("74")
        Me.SFI.Items.Add("75")
        Me.SFI.Items.Add("76")
        Me.SFI.Items.Add("77")
        Me.SFI.Items.Add("78")
        Me.SFI.Items.Add("79")
        Me.SFI.Items.Add("80")
        Me.SFI.Items.Add("81")
        Me.SFI.Items.Add("82")
        Me.SFI.Items.Add("83")
        Me.SFI.Items.Add("84")
        Me.SFI.Items.Add("85")
        Me.SFI.Items.Add("86")
        Me.SFI.Items.Add("87")
        Me.SFI.Items.Add("88")
        Me.SFI.Items.Add("89")
        Me.SFI.Items.Add("90")
        Me.SFI.Items.Add("91")
        Me.SFI.Items.Add("92")
        Me.SFI.Items.Add("93")
        Me.SFI.Items.Add("94")
        Me.SFI.Items.Add("95")
        Me.SFI.Items.Add("96")
        Me.SFI.Items.Add("97")
        Me.SFI.Items.Add("98")
        Me.SFI.Items.Add("99")
        Me.SFI.Items.Add("100")
        Me.SFI.Items.Add("101")
        Me.SFI.Items.Add("102")
        Me.SFI.Items.Add("103")
        Me.SFI.Items.Add("104")
        Me.SFI.Items.Add("105")
        Me.SFI.Items.Add("106")
        Me.SFI.Items.Add("107")
        Me.SFI.Items.Add("108")
        Me.SFI.Items.Add("109")
        Me.SFI.Items.Add("110")
        Me.SFI.Items.Add("111")
        Me.SFI.Items.Add("112")
        Me.SFI.Items.Add("113")
        Me.SFI.Items.Add("114")
        Me.SFI.Items.Add("115")
        Me.SFI.Items.Add("116")
        Me.SFI.Items.Add("117")
        Me.SFI.Items.Add("118")
        Me.SFI.Items.Add("119")
        Me.SFI.Items.Add("120")
        Me.SFI.Items.Add("121")
        Me.SFI.Items.Add("122")
        Me.SFI.Items.Add("123")
        Me.SFI.Items.Add("124")
        Me.SFI.Items.Add("125")
        Me.SFI.Items.Add("126")
        Me.SFI.Items.Add("127")
        Me.SFI.Items.Add("128")
        Me.SFI.Items.Add("129")
        Me.SFI.Items.Add("130")
        Me.SFI.Items.Add("131")
        Me.SFI.Items.Add("132")
        Me.SFI.Items.Add("133")
        Me.SFI.Items.Add("134")
        Me.SFI.Items.Add("135")
        Me.SFI.Items.Add("136")
        Me.SFI.Items.Add("137")
        Me.SFI.Items.Add("138")
        Me.SFI.Items.Add("139")
        Me.SFI.Items.Add("140")
        Me.SFI.Items.Add("141")
        Me.SFI.Items.Add("142")
        Me.SFI.Items.Add("143")
        Me.SFI.Items.Add("144")
        Me.SFI.Items.Add("145")
        Me.SFI.Items.Add("146")
        Me.SFI.Items.Add("147")
        Me.SFI.Items.Add("148")
        Me.SFI.Items.Add("149")
        Me.SFI.Items.Add("150")
        Me.SFI.Items.Add("151")
        Me.SFI.Items.Add("152")
        Me.SFI.Items.Add("153")
        Me.SFI.Items.Add("154")
        Me.SFI.Items.Add("155")
        Me.SFI.Items.Add("156")
        Me.SFI.Items.Add("157")
        Me.SFI.Items.Add("158")
        Me.SFI.Items.Add("159")
        Me.SFI.Items.Add("160")
        Me.SFI.Items.Add("161")
        Me.SFI.Items.Add("162")
        Me.SFI.Items.Add("163")
        Me.SFI.Items.Add("164")
        Me.SFI.Items.Add("165")
        Me.SFI.Items.Add("166")
        Me.SFI.Items.Add("167")
        Me.SFI.Items.Add("168")
        Me.SFI.Items.Add("169")
        Me.SFI.Items.Add("170")
        Me.SFI.Items.Add("171")
        Me.SFI.Items.Add("172")
        Me.SFI.Items.Add("173")
        Me.SFI.Items.Add("174")
        Me.SFI.Items.Add("175")
        Me.SFI.Items.Add("176")
        Me.SFI.Items.Add("177")
        Me.SFI.Items.Add("178")
        Me.SFI.Items.Add("179")
        Me.SFI.Items.Add("180")
        Me.SFI.Items.Add("181")
        Me.SFI.Items.Add("182")
        Me.SFI.Items.Add("183")
        Me.SFI.Items.Add("184")
        Me.SFI.Items.Add("185")
        Me.SFI.Items.Add("186")
        Me.SFI.Items.Add("187")
        Me.SFI.Items.Add("188")
        Me.SFI.Items.Add("189")
        Me.SFI.Items.Add("190")
        Me.SFI.Items.Add("191")
        Me.SFI.Items.Add("192")
        Me.SFI.Items.Add("193")
        Me.SFI.Items.Add("194")
        Me.SFI.Items.Add("195")
        Me.SFI.Items.Add("196")
        Me.SFI.Items.Add("197")
        Me.SFI.Items.Add("198")
        Me.SFI.Items.Add("199")
        Me.SFI.Items.Add("200")
        Me.SFI.Items.Add("201")
        Me.SFI.Items.Add("202")
        Me.SFI.Items.Add("203")
        Me.SFI.Items.Add("204")
        Me.SFI.Items.Add("205")
        Me.SFI.Items.Add("206")
        Me.SFI.Items.Add("207")
        Me.SFI.Items.Add("208")
        Me.SFI.Items.Add("209")
        Me.SFI.Items.Add("210")
        Me.SFI.Items.Add("211")
        Me.SFI.Items.Add("212")
        Me.SFI.Items.Add("213")
        Me.SFI.Items.Add("214")
        Me.SFI.Items.Add("215")
        Me.SFI.Items.Add("216")
        Me.SFI.Items.Add("217")
        Me.SFI.Items.Add("218")
        Me.SFI.Items.Add("219")
        Me.SFI.Items.Add("220")
        Me.SFI.Items.Add("221")
        Me.SFI.Items.Add("222")
        Me.SFI.Items.Add("223")
        Me.SFI.Items.Add("224")
        Me.SFI.Items.Add("225")
        Me.SFI.Items.Add("226")
        Me.SFI.Items.Add("227")
        Me.SFI.Items.Add("228")
        Me.SFI.Items.Add("229")
        Me.SFI.Items.Add("230")
        Me.SFI.Items.Add("231")
        Me.SFI.Items.Add("232")
        Me.SFI.Items.Add("233")
        Me.SFI.Items.Add("234")
        Me.SFI.Items.Add("235")
        Me.SFI.Items.Add("236")
        Me.SFI.Items.Add("237")
        Me.SFI.Items.Add("238")
        Me.SFI.Items.Add("239")
        Me.SFI.Items.Add("240")
        Me.SFI.Items.Add("241")
        Me.SFI.Items.Add("242")
        Me.SFI.Items.Add("243")
        Me.SFI.Items.Add("244")
        Me.SFI.Items.Add("245")
        Me.SFI.Location = New System.Drawing.Point(170, 155)
        Me.SFI.Name = "SFI"
        Me.SFI.Size = New System.Drawing.Size(45, 22)
        Me.SFI.TabIndex = 74
        '
        'mylatNS
        '
        Me.mylatNS.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mylatNS.Items.Add("N")
        Me.mylatNS.Items.Add("S")
        Me.mylatNS.Location = New System.Drawing.Point(82, 19)
        Me.mylatNS.Name = "mylatNS"
        Me.mylatNS.Size = New System.Drawing.Size(29, 20)
        Me.mylatNS.TabIndex = 75
        '
        'mylongEO
        '
        Me.mylongEO.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.mylongEO.Items.Add("E")
        Me.mylongEO.Items.Add("O")
        Me.mylongEO.Location = New System.Drawing.Point(208, 20)
        Me.mylongEO.Name = "mylongEO"
        Me.mylongEO.Size = New System.Drawing.Size(29, 20)
        Me.mylongEO.TabIndex = 76
        '
        'sonlatNS
        '
        Me.sonlatNS.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sonlatNS.Items.Add("N")
        Me.sonlatNS.Items.Add("S")
        Me.sonlatNS.Location = New System.Drawing.Point(85, 130)
        Me.sonlatNS.Name = "sonlatNS"
        Me.sonlatNS.Size = New System.Drawing.Size(29, 20)
        Me.sonlatNS.TabIndex = 77
        '
        'sonlongEO
        '
        Me.sonlongEO.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.sonlongEO.Items.Add("E")
        Me.sonlongEO.Items.Add("O")
        Me.sonlongEO.Location = New System.Drawing.Point(211, 130)
        Me.sonlongEO.Name = "sonlongEO"
        Me.sonlongEO.Size = New System.Drawing.Size(29, 20)
        Me.sonlongEO.TabIndex = 78
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(0, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 14)
        Me.Label2.Text = "Entrez vos coordonnées:forme DD MM/DDD MM "
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "Config"
        Me.SaveFileDialog1.Filter = "txt|"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.MainMenu1.MenuItems.Add(Me.MenuItem4)
        '
        'MenuItem1
        '
        Me.MenuItem1.MenuItems.Add(Me.MenuItem2)
        Me.MenuItem1.MenuItems.Add(Me.MenuItem3)
        Me.MenuItem1.Text = "Language"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Français"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "English"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "Quitter"
        '
        'ConfigBox
        '
        Me.ConfigBox.Location = New System.Drawing.Point(123, 97)
        Me.ConfigBox.Name = "ConfigBox"
        Me.ConfigBox.Size = New System.Drawing.Size(100, 30)
        Me.ConfigBox.TabIndex = 81
        Me.ConfigBox.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.ComboFREQ)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.ComboJour)
        Me.Controls.Add(Me.ComboMois)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.sonlongMIN)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.sonlongDEG)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.sonlatMIN)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.sonlatDEG)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LEPAYS)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.malongMIN)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.malongDEG)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.malatMIN)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.malatDEG)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SFI)
        Me.Controls.Add(Me.mylongEO)
        Me.Controls.Add(Me.sonlatNS)
        Me.Controls.Add(Me.sonlongEO)
        Me.Controls.Add(Me.mylatNS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ConfigBox)
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.KeyPreview = True
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "PPCMUF v1.0 DRALELIX"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents malatDEG As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents malatMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents malongDEG As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents malongMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LEPAYS As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sonlatDEG As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents sonlatMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents sonlongDEG As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents sonlongMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboMois As System.Windows.Forms.ComboBox
    Friend WithEvents ComboJour As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ComboFREQ As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NotificationLat As Microsoft.WindowsCE.Forms.Notification
    Friend WithEvents NotificationLong As Microsoft.WindowsCE.Forms.Notification
    Friend WithEvents NotificationMin As Microsoft.WindowsCE.Forms.Notification
    Friend WithEvents ResMylong As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ResMylat As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ResSonlat As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ResSonlong As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents ResPays As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ResDistSP As System.Windows.Forms.Label
    Friend WithEvents ResDistLP As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents ResAziSP As System.Windows.Forms.Label
    Friend WithEvents ResAziLP As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Clavier As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents SFI As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents mylatNS As System.Windows.Forms.ComboBox
    Friend WithEvents mylongEO As System.Windows.Forms.ComboBox
    Friend WithEvents sonlatNS As System.Windows.Forms.ComboBox
    Friend WithEvents sonlongEO As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents ConfigBox As System.Windows.Forms.ListBox

End Class
