<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SaveGame
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ifsave = New System.Windows.Forms.Label()
        Me.modselect = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.info_savegamename = New System.Windows.Forms.Label()
        Me.info_player = New System.Windows.Forms.Label()
        Me.info_save = New System.Windows.Forms.Label()
        Me.info_map = New System.Windows.Forms.Label()
        Me.info_traffic = New System.Windows.Forms.Label()
        Me.info_diffculty = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.num_money = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.num_shuld = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.num_soya = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.num_maize = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.num_sun = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.num_rape = New System.Windows.Forms.NumericUpDown()
        Me.num_barley = New System.Windows.Forms.NumericUpDown()
        Me.num_weizen_silo = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.num_cow_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.num_rinder_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.num_liquidmist_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.num_mist_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.num_milk_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.num_hay_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.num_powerfood_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.num_silage_cow = New System.Windows.Forms.NumericUpDown()
        Me.num_water_cow = New System.Windows.Forms.NumericUpDown()
        Me.num_cow_straw = New System.Windows.Forms.NumericUpDown()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.num_gras_cow = New System.Windows.Forms.NumericUpDown()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.num_sheep_water = New System.Windows.Forms.NumericUpDown()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.num_sheep_sheep1 = New System.Windows.Forms.NumericUpDown()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.num_sheep_hay = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.num_sheep_gras = New System.Windows.Forms.NumericUpDown()
        Me.num_sheep_sheep0 = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.num_pig_straw = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.num_pig_sugarbeet = New System.Windows.Forms.NumericUpDown()
        Me.num_pig_potato = New System.Windows.Forms.NumericUpDown()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.num_pig_maize = New System.Windows.Forms.NumericUpDown()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.num_pig_soya = New System.Windows.Forms.NumericUpDown()
        Me.num_pig_sun = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.num_pig_rape = New System.Windows.Forms.NumericUpDown()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.num_pig_barley = New System.Windows.Forms.NumericUpDown()
        Me.num_pig_wheat = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.eggs = New System.Windows.Forms.NumericUpDown()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.num_chicken_chicken0 = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.num_chicken_chicken1 = New System.Windows.Forms.NumericUpDown()
        Me.Test = New System.Windows.Forms.Label()
        Me.num_pig_pig0 = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.num_pig_pig1 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.num_pig_water = New System.Windows.Forms.NumericUpDown()
        Me.num_pig_manure = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.num_pig_liquid = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.num_money, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_shuld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_soya, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.num_maize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_rape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_barley, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_weizen_silo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.num_cow_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_rinder_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_liquidmist_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_mist_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_milk_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_hay_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_powerfood_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_silage_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_water_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_cow_straw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_gras_cow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.num_sheep_water, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sheep_sheep1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sheep_hay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sheep_gras, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sheep_sheep0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.num_pig_straw, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_sugarbeet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_potato, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_maize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_soya, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_sun, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_rape, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_barley, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_wheat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.eggs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_chicken_chicken0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_chicken_chicken1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_pig0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_pig1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_water, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_manure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_pig_liquid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel1.Size = New System.Drawing.Size(877, 43)
        Me.Panel1.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(786, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(43, 43)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "-"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(829, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(43, 43)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "X"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Impact", 8.75!)
        Me.Label2.ForeColor = System.Drawing.Color.LightSkyBlue
        Me.Label2.Location = New System.Drawing.Point(234, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "BETA"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Impact", 12.75!)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DrariLix - SavegameStudio17"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(0, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(10)
        Me.Label4.Size = New System.Drawing.Size(155, 41)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Savegame ändern"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ifsave)
        Me.Panel4.Controls.Add(Me.modselect)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 549)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel4.Size = New System.Drawing.Size(877, 59)
        Me.Panel4.TabIndex = 19
        '
        'ifsave
        '
        Me.ifsave.AutoSize = True
        Me.ifsave.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifsave.Location = New System.Drawing.Point(9, 36)
        Me.ifsave.Name = "ifsave"
        Me.ifsave.Size = New System.Drawing.Size(68, 13)
        Me.ifsave.TabIndex = 13
        Me.ifsave.Text = "Gespeichert"
        '
        'modselect
        '
        Me.modselect.AutoSize = True
        Me.modselect.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modselect.Location = New System.Drawing.Point(9, 10)
        Me.modselect.Name = "modselect"
        Me.modselect.Size = New System.Drawing.Size(121, 13)
        Me.modselect.TabIndex = 12
        Me.modselect.Text = "Savegame ausgewählt"
        '
        'Button3
        '
        Me.Button3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button3.BackColor = System.Drawing.Color.DarkOrange
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(491, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(188, 39)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Savegame Hinzufügen"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(679, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(188, 39)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Speichern"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.info_savegamename)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_player)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_save)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_map)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_traffic)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_diffculty)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label19)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(580, 43)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(297, 506)
        Me.FlowLayoutPanel1.TabIndex = 40
        '
        'info_savegamename
        '
        Me.info_savegamename.AutoSize = True
        Me.info_savegamename.Location = New System.Drawing.Point(13, 10)
        Me.info_savegamename.Name = "info_savegamename"
        Me.info_savegamename.Size = New System.Drawing.Size(93, 13)
        Me.info_savegamename.TabIndex = 4
        Me.info_savegamename.Text = "Savegame Name:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'info_player
        '
        Me.info_player.AutoSize = True
        Me.info_player.Location = New System.Drawing.Point(13, 23)
        Me.info_player.Name = "info_player"
        Me.info_player.Size = New System.Drawing.Size(77, 13)
        Me.info_player.TabIndex = 5
        Me.info_player.Text = "Spieler Name:"
        '
        'info_save
        '
        Me.info_save.AutoSize = True
        Me.info_save.Location = New System.Drawing.Point(13, 36)
        Me.info_save.Name = "info_save"
        Me.info_save.Size = New System.Drawing.Size(109, 13)
        Me.info_save.TabIndex = 6
        Me.info_save.Text = "Zuletzt Gespeichert:"
        '
        'info_map
        '
        Me.info_map.AutoSize = True
        Me.info_map.Location = New System.Drawing.Point(13, 49)
        Me.info_map.Name = "info_map"
        Me.info_map.Size = New System.Drawing.Size(33, 13)
        Me.info_map.TabIndex = 7
        Me.info_map.Text = "Map:"
        '
        'info_traffic
        '
        Me.info_traffic.AutoSize = True
        Me.info_traffic.Location = New System.Drawing.Point(13, 62)
        Me.info_traffic.Name = "info_traffic"
        Me.info_traffic.Size = New System.Drawing.Size(49, 13)
        Me.info_traffic.TabIndex = 8
        Me.info_traffic.Text = "Verkehr:"
        '
        'info_diffculty
        '
        Me.info_diffculty.AutoSize = True
        Me.info_diffculty.Location = New System.Drawing.Point(13, 75)
        Me.info_diffculty.Name = "info_diffculty"
        Me.info_diffculty.Size = New System.Drawing.Size(35, 13)
        Me.info_diffculty.TabIndex = 9
        Me.info_diffculty.Text = "Level:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(13, 88)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(145, 13)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "min: 0 max: 2147483647"
        Me.Label19.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(15, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 13)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "Geld"
        '
        'num_money
        '
        Me.num_money.Location = New System.Drawing.Point(15, 35)
        Me.num_money.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_money.Name = "num_money"
        Me.num_money.Size = New System.Drawing.Size(128, 22)
        Me.num_money.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Schulden"
        '
        'num_shuld
        '
        Me.num_shuld.Location = New System.Drawing.Point(15, 74)
        Me.num_shuld.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_shuld.Name = "num_shuld"
        Me.num_shuld.Size = New System.Drawing.Size(128, 22)
        Me.num_shuld.TabIndex = 43
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(149, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Soyabohnen"
        '
        'num_soya
        '
        Me.num_soya.Location = New System.Drawing.Point(149, 74)
        Me.num_soya.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_soya.Name = "num_soya"
        Me.num_soya.Size = New System.Drawing.Size(128, 22)
        Me.num_soya.TabIndex = 45
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.num_shuld)
        Me.GroupBox1.Controls.Add(Me.num_money)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(151, 100)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Geld Informationen"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.num_maize)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.num_sun)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.num_rape)
        Me.GroupBox2.Controls.Add(Me.num_barley)
        Me.GroupBox2.Controls.Add(Me.num_weizen_silo)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.num_soya)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.GroupBox2.Location = New System.Drawing.Point(153, 87)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(421, 100)
        Me.GroupBox2.TabIndex = 48
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Silo Informationen"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(283, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 13)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Mais"
        '
        'num_maize
        '
        Me.num_maize.Location = New System.Drawing.Point(283, 74)
        Me.num_maize.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_maize.Name = "num_maize"
        Me.num_maize.Size = New System.Drawing.Size(128, 22)
        Me.num_maize.TabIndex = 51
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(283, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 50
        Me.Label9.Text = "Sonnenblumen"
        '
        'num_sun
        '
        Me.num_sun.Location = New System.Drawing.Point(283, 35)
        Me.num_sun.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_sun.Name = "num_sun"
        Me.num_sun.Size = New System.Drawing.Size(128, 22)
        Me.num_sun.TabIndex = 49
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(149, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "Raps"
        '
        'num_rape
        '
        Me.num_rape.Location = New System.Drawing.Point(149, 35)
        Me.num_rape.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_rape.Name = "num_rape"
        Me.num_rape.Size = New System.Drawing.Size(128, 22)
        Me.num_rape.TabIndex = 47
        '
        'num_barley
        '
        Me.num_barley.Location = New System.Drawing.Point(15, 74)
        Me.num_barley.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_barley.Name = "num_barley"
        Me.num_barley.Size = New System.Drawing.Size(128, 22)
        Me.num_barley.TabIndex = 43
        '
        'num_weizen_silo
        '
        Me.num_weizen_silo.Location = New System.Drawing.Point(15, 35)
        Me.num_weizen_silo.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_weizen_silo.Name = "num_weizen_silo"
        Me.num_weizen_silo.Size = New System.Drawing.Size(128, 22)
        Me.num_weizen_silo.TabIndex = 41
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Weizen"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Gerste"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(4, 189)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(570, 213)
        Me.TabControl1.TabIndex = 51
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.num_cow_cow)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.num_rinder_cow)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.num_liquidmist_cow)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.num_mist_cow)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.num_milk_cow)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.num_hay_cow)
        Me.TabPage1.Controls.Add(Me.Label32)
        Me.TabPage1.Controls.Add(Me.num_powerfood_cow)
        Me.TabPage1.Controls.Add(Me.Label33)
        Me.TabPage1.Controls.Add(Me.num_silage_cow)
        Me.TabPage1.Controls.Add(Me.num_water_cow)
        Me.TabPage1.Controls.Add(Me.num_cow_straw)
        Me.TabPage1.Controls.Add(Me.Label34)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.num_gras_cow)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(562, 187)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Kühe"
        '
        'num_cow_cow
        '
        Me.num_cow_cow.Location = New System.Drawing.Point(426, 130)
        Me.num_cow_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_cow_cow.Name = "num_cow_cow"
        Me.num_cow_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_cow_cow.TabIndex = 137
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(426, 116)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(33, 13)
        Me.Label25.TabIndex = 138
        Me.Label25.Text = "Kühe"
        '
        'num_rinder_cow
        '
        Me.num_rinder_cow.Location = New System.Drawing.Point(292, 130)
        Me.num_rinder_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_rinder_cow.Name = "num_rinder_cow"
        Me.num_rinder_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_rinder_cow.TabIndex = 135
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(292, 115)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 136
        Me.Label26.Text = "Rinder"
        '
        'num_liquidmist_cow
        '
        Me.num_liquidmist_cow.Location = New System.Drawing.Point(158, 130)
        Me.num_liquidmist_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_liquidmist_cow.Name = "num_liquidmist_cow"
        Me.num_liquidmist_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_liquidmist_cow.TabIndex = 133
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(158, 115)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 13)
        Me.Label27.TabIndex = 134
        Me.Label27.Text = "Gülle"
        '
        'num_mist_cow
        '
        Me.num_mist_cow.Location = New System.Drawing.Point(9, 130)
        Me.num_mist_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_mist_cow.Name = "num_mist_cow"
        Me.num_mist_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_mist_cow.TabIndex = 131
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(9, 115)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(29, 13)
        Me.Label28.TabIndex = 132
        Me.Label28.Text = "Mist"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(292, 76)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 128
        Me.Label30.Text = "Milch"
        '
        'num_milk_cow
        '
        Me.num_milk_cow.Location = New System.Drawing.Point(292, 91)
        Me.num_milk_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_milk_cow.Name = "num_milk_cow"
        Me.num_milk_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_milk_cow.TabIndex = 127
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(426, 74)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 13)
        Me.Label31.TabIndex = 126
        Me.Label31.Text = "Heu"
        '
        'num_hay_cow
        '
        Me.num_hay_cow.Location = New System.Drawing.Point(426, 89)
        Me.num_hay_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_hay_cow.Name = "num_hay_cow"
        Me.num_hay_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_hay_cow.TabIndex = 125
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(292, 35)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(66, 13)
        Me.Label32.TabIndex = 124
        Me.Label32.Text = "Mischfutter"
        '
        'num_powerfood_cow
        '
        Me.num_powerfood_cow.Location = New System.Drawing.Point(292, 50)
        Me.num_powerfood_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_powerfood_cow.Name = "num_powerfood_cow"
        Me.num_powerfood_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_powerfood_cow.TabIndex = 123
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(158, 35)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 13)
        Me.Label33.TabIndex = 122
        Me.Label33.Text = "Silage"
        '
        'num_silage_cow
        '
        Me.num_silage_cow.Location = New System.Drawing.Point(158, 50)
        Me.num_silage_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_silage_cow.Name = "num_silage_cow"
        Me.num_silage_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_silage_cow.TabIndex = 121
        '
        'num_water_cow
        '
        Me.num_water_cow.Location = New System.Drawing.Point(9, 91)
        Me.num_water_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_water_cow.Name = "num_water_cow"
        Me.num_water_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_water_cow.TabIndex = 117
        '
        'num_cow_straw
        '
        Me.num_cow_straw.Location = New System.Drawing.Point(9, 52)
        Me.num_cow_straw.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_cow_straw.Name = "num_cow_straw"
        Me.num_cow_straw.Size = New System.Drawing.Size(128, 22)
        Me.num_cow_straw.TabIndex = 115
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(158, 74)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(35, 13)
        Me.Label34.TabIndex = 120
        Me.Label34.Text = "Grass"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(9, 37)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 13)
        Me.Label35.TabIndex = 116
        Me.Label35.Text = "Stroh"
        '
        'num_gras_cow
        '
        Me.num_gras_cow.Location = New System.Drawing.Point(158, 89)
        Me.num_gras_cow.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_gras_cow.Name = "num_gras_cow"
        Me.num_gras_cow.Size = New System.Drawing.Size(128, 22)
        Me.num_gras_cow.TabIndex = 119
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(9, 76)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(44, 13)
        Me.Label36.TabIndex = 118
        Me.Label36.Text = "Wasser"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.num_sheep_water)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.num_sheep_sheep1)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.num_sheep_hay)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.num_sheep_gras)
        Me.TabPage2.Controls.Add(Me.num_sheep_sheep0)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(562, 187)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Schafe"
        '
        'num_sheep_water
        '
        Me.num_sheep_water.Location = New System.Drawing.Point(6, 89)
        Me.num_sheep_water.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_sheep_water.Name = "num_sheep_water"
        Me.num_sheep_water.Size = New System.Drawing.Size(128, 22)
        Me.num_sheep_water.TabIndex = 69
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(6, 74)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(44, 13)
        Me.Label41.TabIndex = 70
        Me.Label41.Text = "Wasser"
        '
        'num_sheep_sheep1
        '
        Me.num_sheep_sheep1.Location = New System.Drawing.Point(160, 51)
        Me.num_sheep_sheep1.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_sheep_sheep1.Name = "num_sheep_sheep1"
        Me.num_sheep_sheep1.Size = New System.Drawing.Size(128, 22)
        Me.num_sheep_sheep1.TabIndex = 67
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(160, 36)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(97, 13)
        Me.Label40.TabIndex = 68
        Me.Label40.Text = "Männliches Schaf"
        '
        'num_sheep_hay
        '
        Me.num_sheep_hay.Location = New System.Drawing.Point(6, 129)
        Me.num_sheep_hay.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_sheep_hay.Name = "num_sheep_hay"
        Me.num_sheep_hay.Size = New System.Drawing.Size(128, 22)
        Me.num_sheep_hay.TabIndex = 65
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(6, 114)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(28, 13)
        Me.Label37.TabIndex = 66
        Me.Label37.Text = "Heu"
        '
        'num_sheep_gras
        '
        Me.num_sheep_gras.Location = New System.Drawing.Point(160, 89)
        Me.num_sheep_gras.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_sheep_gras.Name = "num_sheep_gras"
        Me.num_sheep_gras.Size = New System.Drawing.Size(128, 22)
        Me.num_sheep_gras.TabIndex = 63
        '
        'num_sheep_sheep0
        '
        Me.num_sheep_sheep0.Location = New System.Drawing.Point(6, 51)
        Me.num_sheep_sheep0.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_sheep_sheep0.Name = "num_sheep_sheep0"
        Me.num_sheep_sheep0.Size = New System.Drawing.Size(128, 22)
        Me.num_sheep_sheep0.TabIndex = 61
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(6, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 13)
        Me.Label38.TabIndex = 62
        Me.Label38.Text = "Schafe"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(160, 74)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(35, 13)
        Me.Label39.TabIndex = 64
        Me.Label39.Text = "Grass"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.num_pig_liquid)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.num_pig_manure)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.num_pig_pig0)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.num_pig_pig1)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.num_pig_water)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.num_pig_straw)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.num_pig_sugarbeet)
        Me.TabPage3.Controls.Add(Me.num_pig_potato)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.num_pig_maize)
        Me.TabPage3.Controls.Add(Me.Label45)
        Me.TabPage3.Controls.Add(Me.num_pig_soya)
        Me.TabPage3.Controls.Add(Me.num_pig_sun)
        Me.TabPage3.Controls.Add(Me.Label46)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.num_pig_rape)
        Me.TabPage3.Controls.Add(Me.Label42)
        Me.TabPage3.Controls.Add(Me.num_pig_barley)
        Me.TabPage3.Controls.Add(Me.num_pig_wheat)
        Me.TabPage3.Controls.Add(Me.Label43)
        Me.TabPage3.Controls.Add(Me.Label44)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(562, 187)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Schweine"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(428, 100)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(44, 13)
        Me.Label51.TabIndex = 80
        Me.Label51.Text = "Wasser"
        '
        'num_pig_straw
        '
        Me.num_pig_straw.Location = New System.Drawing.Point(294, 115)
        Me.num_pig_straw.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_straw.Name = "num_pig_straw"
        Me.num_pig_straw.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_straw.TabIndex = 77
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(294, 100)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(35, 13)
        Me.Label48.TabIndex = 78
        Me.Label48.Text = "Stroh"
        '
        'num_pig_sugarbeet
        '
        Me.num_pig_sugarbeet.Location = New System.Drawing.Point(294, 76)
        Me.num_pig_sugarbeet.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_sugarbeet.Name = "num_pig_sugarbeet"
        Me.num_pig_sugarbeet.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_sugarbeet.TabIndex = 75
        '
        'num_pig_potato
        '
        Me.num_pig_potato.Location = New System.Drawing.Point(294, 37)
        Me.num_pig_potato.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_potato.Name = "num_pig_potato"
        Me.num_pig_potato.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_potato.TabIndex = 73
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(294, 22)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(58, 13)
        Me.Label49.TabIndex = 74
        Me.Label49.Text = "Kartoffeln"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(294, 61)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(72, 13)
        Me.Label50.TabIndex = 76
        Me.Label50.Text = "Zuckerrüben"
        '
        'num_pig_maize
        '
        Me.num_pig_maize.Location = New System.Drawing.Point(145, 115)
        Me.num_pig_maize.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_maize.Name = "num_pig_maize"
        Me.num_pig_maize.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_maize.TabIndex = 71
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(145, 100)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(31, 13)
        Me.Label45.TabIndex = 72
        Me.Label45.Text = "Mais"
        '
        'num_pig_soya
        '
        Me.num_pig_soya.Location = New System.Drawing.Point(145, 76)
        Me.num_pig_soya.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_soya.Name = "num_pig_soya"
        Me.num_pig_soya.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_soya.TabIndex = 69
        '
        'num_pig_sun
        '
        Me.num_pig_sun.Location = New System.Drawing.Point(145, 37)
        Me.num_pig_sun.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_sun.Name = "num_pig_sun"
        Me.num_pig_sun.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_sun.TabIndex = 67
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(145, 22)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(86, 13)
        Me.Label46.TabIndex = 68
        Me.Label46.Text = "Sonnenblumen"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(145, 61)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(72, 13)
        Me.Label47.TabIndex = 70
        Me.Label47.Text = "Soyabohnen"
        '
        'num_pig_rape
        '
        Me.num_pig_rape.Location = New System.Drawing.Point(11, 115)
        Me.num_pig_rape.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_rape.Name = "num_pig_rape"
        Me.num_pig_rape.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_rape.TabIndex = 65
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(11, 100)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(32, 13)
        Me.Label42.TabIndex = 66
        Me.Label42.Text = "Raps"
        '
        'num_pig_barley
        '
        Me.num_pig_barley.Location = New System.Drawing.Point(11, 76)
        Me.num_pig_barley.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_barley.Name = "num_pig_barley"
        Me.num_pig_barley.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_barley.TabIndex = 63
        '
        'num_pig_wheat
        '
        Me.num_pig_wheat.Location = New System.Drawing.Point(11, 37)
        Me.num_pig_wheat.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_wheat.Name = "num_pig_wheat"
        Me.num_pig_wheat.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_wheat.TabIndex = 61
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(11, 22)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(45, 13)
        Me.Label43.TabIndex = 62
        Me.Label43.Text = "Weizen"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(11, 61)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(40, 13)
        Me.Label44.TabIndex = 64
        Me.Label44.Text = "Gerste"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.Label54)
        Me.TabPage4.Controls.Add(Me.eggs)
        Me.TabPage4.Controls.Add(Me.Label52)
        Me.TabPage4.Controls.Add(Me.num_chicken_chicken0)
        Me.TabPage4.Controls.Add(Me.Label53)
        Me.TabPage4.Controls.Add(Me.num_chicken_chicken1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(562, 187)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Hühner"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(11, 119)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(26, 13)
        Me.Label54.TabIndex = 54
        Me.Label54.Text = "Eier"
        '
        'eggs
        '
        Me.eggs.Location = New System.Drawing.Point(11, 135)
        Me.eggs.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.eggs.Name = "eggs"
        Me.eggs.Size = New System.Drawing.Size(128, 22)
        Me.eggs.TabIndex = 53
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(11, 38)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(100, 13)
        Me.Label52.TabIndex = 52
        Me.Label52.Text = "Hühner (Weiblich)"
        '
        'num_chicken_chicken0
        '
        Me.num_chicken_chicken0.Location = New System.Drawing.Point(11, 53)
        Me.num_chicken_chicken0.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_chicken_chicken0.Name = "num_chicken_chicken0"
        Me.num_chicken_chicken0.Size = New System.Drawing.Size(128, 22)
        Me.num_chicken_chicken0.TabIndex = 51
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(11, 77)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(103, 13)
        Me.Label53.TabIndex = 50
        Me.Label53.Text = "Hühner (Männlich)"
        '
        'num_chicken_chicken1
        '
        Me.num_chicken_chicken1.Location = New System.Drawing.Point(11, 92)
        Me.num_chicken_chicken1.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_chicken_chicken1.Name = "num_chicken_chicken1"
        Me.num_chicken_chicken1.Size = New System.Drawing.Size(128, 22)
        Me.num_chicken_chicken1.TabIndex = 49
        '
        'Test
        '
        Me.Test.AutoSize = True
        Me.Test.Location = New System.Drawing.Point(16, 480)
        Me.Test.Name = "Test"
        Me.Test.Size = New System.Drawing.Size(28, 13)
        Me.Test.TabIndex = 52
        Me.Test.Text = "Test"
        Me.Test.Visible = False
        '
        'num_pig_pig0
        '
        Me.num_pig_pig0.Location = New System.Drawing.Point(428, 76)
        Me.num_pig_pig0.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_pig0.Name = "num_pig_pig0"
        Me.num_pig_pig0.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_pig0.TabIndex = 141
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(428, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 13)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "Weibliche Schweine"
        '
        'num_pig_pig1
        '
        Me.num_pig_pig1.Location = New System.Drawing.Point(428, 37)
        Me.num_pig_pig1.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_pig1.Name = "num_pig_pig1"
        Me.num_pig_pig1.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_pig1.TabIndex = 139
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(428, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 13)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "Männliche Schweine"
        '
        'num_pig_water
        '
        Me.num_pig_water.Location = New System.Drawing.Point(428, 115)
        Me.num_pig_water.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_water.Name = "num_pig_water"
        Me.num_pig_water.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_water.TabIndex = 79
        '
        'num_pig_manure
        '
        Me.num_pig_manure.Location = New System.Drawing.Point(11, 159)
        Me.num_pig_manure.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_manure.Name = "num_pig_manure"
        Me.num_pig_manure.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_manure.TabIndex = 143
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 144)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 13)
        Me.Label13.TabIndex = 144
        Me.Label13.Text = "Mist"
        '
        'num_pig_liquid
        '
        Me.num_pig_liquid.Location = New System.Drawing.Point(145, 159)
        Me.num_pig_liquid.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_pig_liquid.Name = "num_pig_liquid"
        Me.num_pig_liquid.Size = New System.Drawing.Size(128, 22)
        Me.num_pig_liquid.TabIndex = 145
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(145, 144)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 13)
        Me.Label14.TabIndex = 146
        Me.Label14.Text = "Gülle"
        '
        'SaveGame
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(877, 608)
        Me.Controls.Add(Me.Test)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SaveGame"
        Me.Text = "SavegameStudio"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.num_money, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_shuld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_soya, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.num_maize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_sun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_rape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_barley, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_weizen_silo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.num_cow_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_rinder_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_liquidmist_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_mist_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_milk_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_hay_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_powerfood_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_silage_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_water_cow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_cow_straw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_gras_cow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.num_sheep_water, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_sheep_sheep1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_sheep_hay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_sheep_gras, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_sheep_sheep0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.num_pig_straw, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_sugarbeet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_potato, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_maize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_soya, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_sun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_rape, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_barley, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_wheat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.eggs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_chicken_chicken0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_chicken_chicken1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_pig0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_pig1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_water, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_manure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_pig_liquid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ifsave As System.Windows.Forms.Label
    Friend WithEvents modselect As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents info_savegamename As System.Windows.Forms.Label
    Friend WithEvents info_player As System.Windows.Forms.Label
    Friend WithEvents info_save As System.Windows.Forms.Label
    Friend WithEvents info_map As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents info_traffic As System.Windows.Forms.Label
    Friend WithEvents info_diffculty As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents num_money As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents num_shuld As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents num_soya As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents num_maize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents num_sun As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents num_rape As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_barley As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_weizen_silo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents num_cow_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents num_rinder_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents num_liquidmist_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents num_mist_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents num_milk_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents num_hay_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents num_powerfood_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents num_silage_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_water_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_cow_straw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents num_gras_cow As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents num_sheep_water As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents num_sheep_sheep1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents num_sheep_hay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents num_sheep_gras As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_sheep_sheep0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents num_pig_straw As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents num_pig_sugarbeet As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_pig_potato As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents num_pig_maize As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents num_pig_soya As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_pig_sun As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents num_pig_rape As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents num_pig_barley As System.Windows.Forms.NumericUpDown
    Friend WithEvents num_pig_wheat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents eggs As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents num_chicken_chicken0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents num_chicken_chicken1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Test As System.Windows.Forms.Label
    Friend WithEvents num_pig_pig0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents num_pig_pig1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents num_pig_liquid As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents num_pig_manure As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents num_pig_water As System.Windows.Forms.NumericUpDown
End Class
