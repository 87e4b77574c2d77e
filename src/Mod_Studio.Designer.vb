<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mod_Studio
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mod_Studio))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.info_path = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ModStudio = New System.Windows.Forms.TabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.info_modname = New System.Windows.Forms.Label()
        Me.info_price = New System.Windows.Forms.Label()
        Me.info_capacity = New System.Windows.Forms.Label()
        Me.info_fuel = New System.Windows.Forms.Label()
        Me.info_maxspeed = New System.Windows.Forms.Label()
        Me.info_ps = New System.Windows.Forms.Label()
        Me.info_daypay = New System.Windows.Forms.Label()
        Me.info_lifetime = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.easy = New System.Windows.Forms.Label()
        Me.normal = New System.Windows.Forms.Label()
        Me.hard = New System.Windows.Forms.Label()
        Me.info_needpower = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.num_speed = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.num_needpower = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_modname = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.num_hard = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.num_normal = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.num_easy = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.num_lifetime = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.num_paytoday = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.num_ps = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.num_capacity = New System.Windows.Forms.NumericUpDown()
        Me.num_fuel = New System.Windows.Forms.NumericUpDown()
        Me.num_price = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ifsave = New System.Windows.Forms.Label()
        Me.modselect = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.path_save = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pathLabel = New System.Windows.Forms.Label()
        Me.ModControl = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.ModLog = New System.Windows.Forms.TabPage()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.mapfolder22 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.ModStudio.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.num_speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_needpower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_hard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_normal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_easy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_lifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_paytoday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_ps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_capacity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_fuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_price, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.ModControl.SuspendLayout()
        Me.ModLog.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel1.Size = New System.Drawing.Size(790, 43)
        Me.Panel1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(700, 0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(43, 43)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "-"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(746, 0)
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
        Me.Label2.Location = New System.Drawing.Point(192, 5)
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
        Me.Label1.Size = New System.Drawing.Size(185, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "SimuTools - ModStudio17"
        '
        'info_path
        '
        Me.info_path.AutoSize = True
        Me.info_path.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info_path.Location = New System.Drawing.Point(3, 407)
        Me.info_path.Name = "info_path"
        Me.info_path.Size = New System.Drawing.Size(0, 13)
        Me.info_path.TabIndex = 9
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TabControl1)
        Me.Panel2.Controls.Add(Me.info_path)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(0, 43)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.Panel2.Size = New System.Drawing.Size(790, 528)
        Me.Panel2.TabIndex = 15
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ModStudio)
        Me.TabControl1.Controls.Add(Me.ModControl)
        Me.TabControl1.Controls.Add(Me.ModLog)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(790, 528)
        Me.TabControl1.TabIndex = 16
        '
        'ModStudio
        '
        Me.ModStudio.BackColor = System.Drawing.SystemColors.Control
        Me.ModStudio.Controls.Add(Me.Label27)
        Me.ModStudio.Controls.Add(Me.TextBox3)
        Me.ModStudio.Controls.Add(Me.Panel3)
        Me.ModStudio.Controls.Add(Me.Label17)
        Me.ModStudio.Controls.Add(Me.num_needpower)
        Me.ModStudio.Controls.Add(Me.Label16)
        Me.ModStudio.Controls.Add(Me.txt_modname)
        Me.ModStudio.Controls.Add(Me.Label15)
        Me.ModStudio.Controls.Add(Me.Label12)
        Me.ModStudio.Controls.Add(Me.num_hard)
        Me.ModStudio.Controls.Add(Me.Label13)
        Me.ModStudio.Controls.Add(Me.num_normal)
        Me.ModStudio.Controls.Add(Me.Label14)
        Me.ModStudio.Controls.Add(Me.num_easy)
        Me.ModStudio.Controls.Add(Me.Label11)
        Me.ModStudio.Controls.Add(Me.num_lifetime)
        Me.ModStudio.Controls.Add(Me.Label10)
        Me.ModStudio.Controls.Add(Me.num_paytoday)
        Me.ModStudio.Controls.Add(Me.Label9)
        Me.ModStudio.Controls.Add(Me.num_ps)
        Me.ModStudio.Controls.Add(Me.Label7)
        Me.ModStudio.Controls.Add(Me.num_capacity)
        Me.ModStudio.Controls.Add(Me.num_fuel)
        Me.ModStudio.Controls.Add(Me.num_price)
        Me.ModStudio.Controls.Add(Me.Label6)
        Me.ModStudio.Controls.Add(Me.Label4)
        Me.ModStudio.Controls.Add(Me.Panel4)
        Me.ModStudio.Controls.Add(Me.path_save)
        Me.ModStudio.Controls.Add(Me.Label3)
        Me.ModStudio.Controls.Add(Me.pathLabel)
        Me.ModStudio.Location = New System.Drawing.Point(4, 22)
        Me.ModStudio.Name = "ModStudio"
        Me.ModStudio.Padding = New System.Windows.Forms.Padding(3)
        Me.ModStudio.Size = New System.Drawing.Size(782, 502)
        Me.ModStudio.TabIndex = 0
        Me.ModStudio.Text = "ModStudio"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Orange
        Me.Label27.Location = New System.Drawing.Point(23, 443)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 77
        Me.Label27.Text = "(Bitte warten)"
        Me.Label27.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(729, 6)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(45, 40)
        Me.TextBox3.TabIndex = 76
        Me.TextBox3.Visible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Location = New System.Drawing.Point(504, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel3.Size = New System.Drawing.Size(283, 486)
        Me.Panel3.TabIndex = 75
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.num_speed)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(263, 466)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Mod Informationen"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.info_modname)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_price)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_capacity)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_fuel)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_maxspeed)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_ps)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_daypay)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_lifetime)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label5)
        Me.FlowLayoutPanel1.Controls.Add(Me.easy)
        Me.FlowLayoutPanel1.Controls.Add(Me.normal)
        Me.FlowLayoutPanel1.Controls.Add(Me.hard)
        Me.FlowLayoutPanel1.Controls.Add(Me.info_needpower)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 18)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(257, 205)
        Me.FlowLayoutPanel1.TabIndex = 12
        '
        'info_modname
        '
        Me.info_modname.AutoSize = True
        Me.info_modname.Location = New System.Drawing.Point(13, 10)
        Me.info_modname.Name = "info_modname"
        Me.info_modname.Size = New System.Drawing.Size(62, 13)
        Me.info_modname.TabIndex = 4
        Me.info_modname.Text = "Modname:"
        '
        'info_price
        '
        Me.info_price.AutoSize = True
        Me.info_price.Location = New System.Drawing.Point(13, 23)
        Me.info_price.Name = "info_price"
        Me.info_price.Size = New System.Drawing.Size(31, 13)
        Me.info_price.TabIndex = 5
        Me.info_price.Text = "Preis"
        '
        'info_capacity
        '
        Me.info_capacity.AutoSize = True
        Me.info_capacity.Location = New System.Drawing.Point(13, 36)
        Me.info_capacity.Name = "info_capacity"
        Me.info_capacity.Size = New System.Drawing.Size(61, 13)
        Me.info_capacity.TabIndex = 6
        Me.info_capacity.Text = "Füllmenge"
        '
        'info_fuel
        '
        Me.info_fuel.AutoSize = True
        Me.info_fuel.Location = New System.Drawing.Point(13, 49)
        Me.info_fuel.Name = "info_fuel"
        Me.info_fuel.Size = New System.Drawing.Size(55, 13)
        Me.info_fuel.TabIndex = 7
        Me.info_fuel.Text = "Treibstoff"
        '
        'info_maxspeed
        '
        Me.info_maxspeed.AutoSize = True
        Me.info_maxspeed.Location = New System.Drawing.Point(13, 62)
        Me.info_maxspeed.Name = "info_maxspeed"
        Me.info_maxspeed.Size = New System.Drawing.Size(29, 13)
        Me.info_maxspeed.TabIndex = 8
        Me.info_maxspeed.Text = "Kmh"
        '
        'info_ps
        '
        Me.info_ps.AutoSize = True
        Me.info_ps.Location = New System.Drawing.Point(13, 75)
        Me.info_ps.Name = "info_ps"
        Me.info_ps.Size = New System.Drawing.Size(18, 13)
        Me.info_ps.TabIndex = 9
        Me.info_ps.Text = "Ps"
        '
        'info_daypay
        '
        Me.info_daypay.AutoSize = True
        Me.info_daypay.Location = New System.Drawing.Point(13, 88)
        Me.info_daypay.Name = "info_daypay"
        Me.info_daypay.Size = New System.Drawing.Size(45, 13)
        Me.info_daypay.TabIndex = 10
        Me.info_daypay.Text = "pro tag"
        '
        'info_lifetime
        '
        Me.info_lifetime.AutoSize = True
        Me.info_lifetime.Location = New System.Drawing.Point(13, 101)
        Me.info_lifetime.Name = "info_lifetime"
        Me.info_lifetime.Size = New System.Drawing.Size(64, 13)
        Me.info_lifetime.TabIndex = 11
        Me.info_lifetime.Text = "Lebenszeit:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Betrag pro Stunde"
        '
        'easy
        '
        Me.easy.AutoSize = True
        Me.easy.Location = New System.Drawing.Point(13, 127)
        Me.easy.Name = "easy"
        Me.easy.Size = New System.Drawing.Size(40, 13)
        Me.easy.TabIndex = 13
        Me.easy.Text = "Leicht:"
        '
        'normal
        '
        Me.normal.AutoSize = True
        Me.normal.Location = New System.Drawing.Point(13, 140)
        Me.normal.Name = "normal"
        Me.normal.Size = New System.Drawing.Size(47, 13)
        Me.normal.TabIndex = 14
        Me.normal.Text = "Normal:"
        '
        'hard
        '
        Me.hard.AutoSize = True
        Me.hard.Location = New System.Drawing.Point(13, 153)
        Me.hard.Name = "hard"
        Me.hard.Size = New System.Drawing.Size(47, 13)
        Me.hard.TabIndex = 15
        Me.hard.Text = "Schwer:"
        '
        'info_needpower
        '
        Me.info_needpower.AutoSize = True
        Me.info_needpower.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.info_needpower.Location = New System.Drawing.Point(13, 166)
        Me.info_needpower.Name = "info_needpower"
        Me.info_needpower.Size = New System.Drawing.Size(108, 13)
        Me.info_needpower.TabIndex = 43
        Me.info_needpower.Text = "Benötigte Zugkraft:"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(47, 388)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(129, 22)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "ModClean"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'num_speed
        '
        Me.num_speed.Location = New System.Drawing.Point(60, 342)
        Me.num_speed.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_speed.Name = "num_speed"
        Me.num_speed.Size = New System.Drawing.Size(116, 22)
        Me.num_speed.TabIndex = 24
        Me.num_speed.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(59, 326)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(117, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Max Geschwindigkeit"
        Me.Label8.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(193, 258)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 13)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = "Benötigte Zugkraft"
        '
        'num_needpower
        '
        Me.num_needpower.Location = New System.Drawing.Point(192, 274)
        Me.num_needpower.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_needpower.Name = "num_needpower"
        Me.num_needpower.Size = New System.Drawing.Size(129, 22)
        Me.num_needpower.TabIndex = 73
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(193, 212)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(59, 13)
        Me.Label16.TabIndex = 72
        Me.Label16.Text = "Modname"
        '
        'txt_modname
        '
        Me.txt_modname.Location = New System.Drawing.Point(193, 228)
        Me.txt_modname.Name = "txt_modname"
        Me.txt_modname.Size = New System.Drawing.Size(128, 22)
        Me.txt_modname.TabIndex = 71
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(193, 83)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 13)
        Me.Label15.TabIndex = 70
        Me.Label15.Text = "Leicht"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(193, 170)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(44, 13)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "Schwer"
        '
        'num_hard
        '
        Me.num_hard.Location = New System.Drawing.Point(193, 185)
        Me.num_hard.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_hard.Name = "num_hard"
        Me.num_hard.Size = New System.Drawing.Size(128, 22)
        Me.num_hard.TabIndex = 68
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(193, 123)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 67
        Me.Label13.Text = "Normal"
        '
        'num_normal
        '
        Me.num_normal.Location = New System.Drawing.Point(192, 140)
        Me.num_normal.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_normal.Name = "num_normal"
        Me.num_normal.Size = New System.Drawing.Size(129, 22)
        Me.num_normal.TabIndex = 66
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(193, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(105, 13)
        Me.Label14.TabIndex = 65
        Me.Label14.Text = "Betrag pro Stunde:"
        '
        'num_easy
        '
        Me.num_easy.Location = New System.Drawing.Point(193, 98)
        Me.num_easy.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_easy.Name = "num_easy"
        Me.num_easy.Size = New System.Drawing.Size(128, 22)
        Me.num_easy.TabIndex = 64
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(21, 258)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 13)
        Me.Label11.TabIndex = 63
        Me.Label11.Text = "Lebenszeit"
        '
        'num_lifetime
        '
        Me.num_lifetime.Location = New System.Drawing.Point(22, 274)
        Me.num_lifetime.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_lifetime.Name = "num_lifetime"
        Me.num_lifetime.Size = New System.Drawing.Size(114, 22)
        Me.num_lifetime.TabIndex = 62
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(21, 213)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 13)
        Me.Label10.TabIndex = 61
        Me.Label10.Text = "Kosten pro Tag"
        '
        'num_paytoday
        '
        Me.num_paytoday.Location = New System.Drawing.Point(22, 229)
        Me.num_paytoday.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_paytoday.Name = "num_paytoday"
        Me.num_paytoday.Size = New System.Drawing.Size(114, 22)
        Me.num_paytoday.TabIndex = 60
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(21, 310)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 13)
        Me.Label9.TabIndex = 59
        Me.Label9.Text = "Ps-Anzahl"
        Me.Label9.Visible = False
        '
        'num_ps
        '
        Me.num_ps.Location = New System.Drawing.Point(22, 326)
        Me.num_ps.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_ps.Name = "num_ps"
        Me.num_ps.Size = New System.Drawing.Size(114, 22)
        Me.num_ps.TabIndex = 58
        Me.num_ps.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 57
        Me.Label7.Text = "Füllmenge"
        '
        'num_capacity
        '
        Me.num_capacity.Location = New System.Drawing.Point(22, 140)
        Me.num_capacity.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_capacity.Name = "num_capacity"
        Me.num_capacity.Size = New System.Drawing.Size(116, 22)
        Me.num_capacity.TabIndex = 56
        '
        'num_fuel
        '
        Me.num_fuel.Location = New System.Drawing.Point(22, 183)
        Me.num_fuel.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_fuel.Name = "num_fuel"
        Me.num_fuel.Size = New System.Drawing.Size(116, 22)
        Me.num_fuel.TabIndex = 55
        '
        'num_price
        '
        Me.num_price.Location = New System.Drawing.Point(24, 99)
        Me.num_price.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.num_price.Name = "num_price"
        Me.num_price.Size = New System.Drawing.Size(114, 22)
        Me.num_price.TabIndex = 54
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(21, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 53
        Me.Label6.Text = "Preis"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(17, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 21)
        Me.Label4.TabIndex = 52
        Me.Label4.Text = "Mod ändern"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.ifsave)
        Me.Panel4.Controls.Add(Me.modselect)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Location = New System.Drawing.Point(3, 447)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel4.Size = New System.Drawing.Size(494, 52)
        Me.Panel4.TabIndex = 51
        '
        'ifsave
        '
        Me.ifsave.AutoSize = True
        Me.ifsave.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ifsave.Location = New System.Drawing.Point(21, 26)
        Me.ifsave.Name = "ifsave"
        Me.ifsave.Size = New System.Drawing.Size(68, 13)
        Me.ifsave.TabIndex = 13
        Me.ifsave.Text = "Gespeichert"
        '
        'modselect
        '
        Me.modselect.AutoSize = True
        Me.modselect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.modselect.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modselect.Location = New System.Drawing.Point(10, 10)
        Me.modselect.Name = "modselect"
        Me.modselect.Size = New System.Drawing.Size(94, 13)
        Me.modselect.TabIndex = 12
        Me.modselect.Text = "Mod ausgewählt"
        '
        'Button3
        '
        Me.Button3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button3.BackColor = System.Drawing.Color.DarkOrange
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(136, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(175, 32)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Mod Hinzufügen"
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
        Me.Button5.Location = New System.Drawing.Point(311, 10)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(173, 32)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Speichern"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'path_save
        '
        Me.path_save.AutoSize = True
        Me.path_save.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.path_save.Location = New System.Drawing.Point(165, 6)
        Me.path_save.Name = "path_save"
        Me.path_save.Size = New System.Drawing.Size(0, 13)
        Me.path_save.TabIndex = 50
        Me.path_save.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 167)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "Treibstoff"
        '
        'pathLabel
        '
        Me.pathLabel.AutoSize = True
        Me.pathLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pathLabel.Location = New System.Drawing.Point(165, 19)
        Me.pathLabel.Name = "pathLabel"
        Me.pathLabel.Size = New System.Drawing.Size(0, 13)
        Me.pathLabel.TabIndex = 48
        Me.pathLabel.Visible = False
        '
        'ModControl
        '
        Me.ModControl.BackColor = System.Drawing.SystemColors.Control
        Me.ModControl.Controls.Add(Me.Label19)
        Me.ModControl.Controls.Add(Me.Label18)
        Me.ModControl.Controls.Add(Me.Button7)
        Me.ModControl.Controls.Add(Me.TextBox1)
        Me.ModControl.Controls.Add(Me.Button9)
        Me.ModControl.Controls.Add(Me.Button8)
        Me.ModControl.Controls.Add(Me.Button6)
        Me.ModControl.Controls.Add(Me.CheckedListBox1)
        Me.ModControl.Location = New System.Drawing.Point(4, 22)
        Me.ModControl.Name = "ModControl"
        Me.ModControl.Size = New System.Drawing.Size(782, 502)
        Me.ModControl.TabIndex = 1
        Me.ModControl.Text = "ModControl"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 357)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(146, 26)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Ohne Hacken = Deaktiviert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mit Hacken = Aktiviert"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 439)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 13)
        Me.Label18.TabIndex = 11
        '
        'Button7
        '
        Me.Button7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(663, 470)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(118, 32)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "Pfad Ändern"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 476)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(649, 22)
        Me.TextBox1.TabIndex = 9
        '
        'Button9
        '
        Me.Button9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(120, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(597, 353)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(185, 32)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "Ausgewählte Aktivieren"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button8.BackColor = System.Drawing.Color.DarkOrange
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(413, 353)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(185, 32)
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Nicht Ausgewählte Deaktivieren"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button6.BackColor = System.Drawing.Color.Orange
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(229, 353)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(185, 32)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Mods Auslesen"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckedListBox1.CheckOnClick = True
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(3, 3)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(776, 344)
        Me.CheckedListBox1.Sorted = True
        Me.CheckedListBox1.TabIndex = 0
        '
        'ModLog
        '
        Me.ModLog.BackColor = System.Drawing.SystemColors.Control
        Me.ModLog.Controls.Add(Me.ComboBox1)
        Me.ModLog.Controls.Add(Me.Label26)
        Me.ModLog.Controls.Add(Me.Label25)
        Me.ModLog.Controls.Add(Me.Label24)
        Me.ModLog.Controls.Add(Me.Label23)
        Me.ModLog.Controls.Add(Me.Label22)
        Me.ModLog.Controls.Add(Me.Label21)
        Me.ModLog.Controls.Add(Me.ListView1)
        Me.ModLog.Controls.Add(Me.Button10)
        Me.ModLog.Controls.Add(Me.TextBox2)
        Me.ModLog.Controls.Add(Me.Label20)
        Me.ModLog.Controls.Add(Me.Button11)
        Me.ModLog.Location = New System.Drawing.Point(4, 22)
        Me.ModLog.Name = "ModLog"
        Me.ModLog.Size = New System.Drawing.Size(782, 502)
        Me.ModLog.TabIndex = 2
        Me.ModLog.Text = "ModLog"
        '
        'ComboBox1
        '
        Me.ComboBox1.DisplayMember = "1"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"GameLog", "ModStudioLog"})
        Me.ComboBox1.Location = New System.Drawing.Point(594, 414)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 21)
        Me.ComboBox1.Sorted = True
        Me.ComboBox1.TabIndex = 20
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(24, 375)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(43, 13)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "= Error"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(24, 388)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "= Warnung"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(24, 401)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "= Alles OK"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.DarkRed
        Me.Label23.Location = New System.Drawing.Point(3, 375)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "    "
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.DarkOrange
        Me.Label22.Location = New System.Drawing.Point(3, 388)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(19, 13)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "    "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.DarkGreen
        Me.Label21.Location = New System.Drawing.Point(3, 401)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(19, 13)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "    "
        '
        'ListView1
        '
        Me.ListView1.BackColor = System.Drawing.SystemColors.Control
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.ListView1.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.ListView1.Location = New System.Drawing.Point(2, 0)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(780, 369)
        Me.ListView1.TabIndex = 13
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Log"
        Me.ColumnHeader1.Width = 3000
        '
        'Button10
        '
        Me.Button10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer))
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(659, 470)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(118, 32)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "Pfad Ändern"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(4, 476)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(649, 22)
        Me.TextBox2.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 425)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 13)
        Me.Label20.TabIndex = 8
        '
        'Button11
        '
        Me.Button11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Button11.BackColor = System.Drawing.Color.Orange
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(594, 375)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(185, 32)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "Log Auslesen"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 250
        '
        'Timer2
        '
        Me.Timer2.Interval = 20000
        '
        'Mod_Studio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(790, 571)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Mod_Studio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ModStudio17"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ModStudio.ResumeLayout(False)
        Me.ModStudio.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.num_speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_needpower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_hard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_normal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_easy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_lifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_paytoday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_ps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_capacity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_fuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_price, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ModControl.ResumeLayout(False)
        Me.ModControl.PerformLayout()
        Me.ModLog.ResumeLayout(False)
        Me.ModLog.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents info_path As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents ModStudio As TabPage
    Friend WithEvents Panel4 As Panel
    Friend WithEvents ifsave As Label
    Friend WithEvents modselect As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Panel3 As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents info_modname As Label
    Friend WithEvents info_price As Label
    Friend WithEvents info_capacity As Label
    Friend WithEvents info_fuel As Label
    Friend WithEvents info_maxspeed As Label
    Friend WithEvents info_ps As Label
    Friend WithEvents info_daypay As Label
    Friend WithEvents info_lifetime As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents easy As Label
    Friend WithEvents normal As Label
    Friend WithEvents hard As Label
    Friend WithEvents info_needpower As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents num_speed As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents ModControl As TabPage
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents ModLog As TabPage
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents FolderBrowserDialog2 As FolderBrowserDialog
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents Label20 As Label
    Friend WithEvents Button10 As Button
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents mapfolder22 As FolderBrowserDialog
    Friend WithEvents Timer1 As Timer
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents num_needpower As NumericUpDown
    Friend WithEvents Label16 As Label
    Friend WithEvents txt_modname As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents num_hard As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents num_normal As NumericUpDown
    Friend WithEvents Label14 As Label
    Friend WithEvents num_easy As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents num_lifetime As NumericUpDown
    Friend WithEvents Label10 As Label
    Friend WithEvents num_paytoday As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents num_ps As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents num_capacity As NumericUpDown
    Friend WithEvents num_fuel As NumericUpDown
    Friend WithEvents num_price As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents path_save As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents pathLabel As Label
    Friend WithEvents Timer2 As Timer
End Class
