Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Overview = New System.Windows.Forms.TabPage()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Search = New System.Windows.Forms.TabPage()
        Me.rbCuil = New System.Windows.Forms.RadioButton()
        Me.rbAsk = New System.Windows.Forms.RadioButton()
        Me.rbBing = New System.Windows.Forms.RadioButton()
        Me.rbYahoo = New System.Windows.Forms.RadioButton()
        Me.rbGoogle = New System.Windows.Forms.RadioButton()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.WebServicesIntegration = New System.Windows.Forms.TabPage()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.UserInterface = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.chkUseAero = New System.Windows.Forms.CheckBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Browsing = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Downloads = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lstFiletypes = New System.Windows.Forms.ListBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.allowDownloads = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.HomePage = New System.Windows.Forms.TabPage()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.rbDoNotSaveTabs = New System.Windows.Forms.RadioButton()
        Me.rbOpenOnlyTabs = New System.Windows.Forms.RadioButton()
        Me.rbOpenTabsAndHomes = New System.Windows.Forms.RadioButton()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.lstHomePages = New System.Windows.Forms.ListBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.chkUseInternalHomePage = New System.Windows.Forms.CheckBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Advanced = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.cmbLanguage = New System.Windows.Forms.ComboBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.Overview.SuspendLayout()
        Me.Search.SuspendLayout()
        Me.WebServicesIntegration.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.UserInterface.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Browsing.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Downloads.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HomePage.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Advanced.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.SuspendLayout()
        '
        'pictureBox1
        '
        Me.pictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pictureBox1.Image = My.Resources.Resources.Header2
        Me.pictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(1008, 150)
        Me.pictureBox1.TabIndex = 0
        Me.pictureBox1.TabStop = False
        '
        'pictureBox2
        '
        Me.pictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.pictureBox2.Image = My.Resources.Resources.logo128x128
        Me.pictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.pictureBox2.Name = "pictureBox2"
        Me.pictureBox2.Size = New System.Drawing.Size(128, 128)
        Me.pictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBox2.TabIndex = 1
        Me.pictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(147, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 30)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "WeltaTor Setup Center"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(205, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(341, 34)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Here you can configure WeltaTor's options, from" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "your personal prefer" & _
            "ences to advanced behavior options"
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.Overview)
        Me.TabControl1.Controls.Add(Me.Search)
        Me.TabControl1.Controls.Add(Me.WebServicesIntegration)
        Me.TabControl1.Controls.Add(Me.UserInterface)
        Me.TabControl1.Controls.Add(Me.Browsing)
        Me.TabControl1.Controls.Add(Me.Downloads)
        Me.TabControl1.Controls.Add(Me.HomePage)
        Me.TabControl1.Controls.Add(Me.Advanced)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl1.Location = New System.Drawing.Point(0, 150)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1008, 514)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 4
        '
        'Overview
        '
        Me.Overview.BackColor = System.Drawing.Color.White
        Me.Overview.Controls.Add(Me.Label56)
        Me.Overview.Controls.Add(Me.Label57)
        Me.Overview.Controls.Add(Me.Label43)
        Me.Overview.Controls.Add(Me.Label44)
        Me.Overview.Controls.Add(Me.Label39)
        Me.Overview.Controls.Add(Me.Label40)
        Me.Overview.Controls.Add(Me.Label21)
        Me.Overview.Controls.Add(Me.Label22)
        Me.Overview.Controls.Add(Me.Label17)
        Me.Overview.Controls.Add(Me.Label18)
        Me.Overview.Controls.Add(Me.Label10)
        Me.Overview.Controls.Add(Me.Label11)
        Me.Overview.Controls.Add(Me.Label4)
        Me.Overview.Controls.Add(Me.Label3)
        Me.Overview.Location = New System.Drawing.Point(4, 5)
        Me.Overview.Name = "Overview"
        Me.Overview.Padding = New System.Windows.Forms.Padding(3)
        Me.Overview.Size = New System.Drawing.Size(1000, 505)
        Me.Overview.TabIndex = 0
        Me.Overview.Text = "Overview"
        Me.Overview.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Gray
        Me.Label56.Location = New System.Drawing.Point(25, 308)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(611, 13)
        Me.Label56.TabIndex = 19
        Me.Label56.Text = "Here you can set what pages will be automatically open at startup, set if you wan" & _
            "t to use the internal home page, etc."
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(8, 287)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(90, 21)
        Me.Label57.TabIndex = 18
        Me.Label57.Text = "Home Page"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gray
        Me.Label43.Location = New System.Drawing.Point(25, 259)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(861, 13)
        Me.Label43.TabIndex = 17
        Me.Label43.Text = "By default, WeltaTor uses it's powerful internal download manager. Here, you" & _
            " can set WeltaTor to block downloads, disable download manager use, etc."
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(8, 238)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(88, 21)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "Downloads"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Gray
        Me.Label39.Location = New System.Drawing.Point(25, 210)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(372, 13)
        Me.Label39.TabIndex = 15
        Me.Label39.Text = "Settings related to browsing experience, like default rendering engine."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(8, 189)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 21)
        Me.Label40.TabIndex = 14
        Me.Label40.Text = "Browsing"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(25, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(600, 26)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "WeltaTor tries to provide an customizable user interface. Here you can set i" & _
            "t's appearance and how it will act." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For example, you can set as you'll see " & _
            "thumbnails of opened tabs."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 127)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 21)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "User Interface"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(25, 357)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(288, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Here you can set advanced options for WeltaTor"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(8, 336)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 21)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Advanced"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(25, 86)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(504, 26)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "WeltaTor integrates and offers shortcuts to many popular web-based servic" & _
            "es, like Twitter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Here you can set the settings for these int" & _
            "egrations."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(181, 21)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Web services integration"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(25, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(661, 26)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Like other browsers, WeltaTor lets you set a list of search providers. By d" & _
            "efault, WeltaTor comes with Google set as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "default search provider, but" & _
            " you may want to set other search providers."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 21)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Search"
        '
        'Search
        '
        Me.Search.BackColor = System.Drawing.Color.White
        Me.Search.Controls.Add(Me.rbCuil)
        Me.Search.Controls.Add(Me.rbAsk)
        Me.Search.Controls.Add(Me.rbBing)
        Me.Search.Controls.Add(Me.rbYahoo)
        Me.Search.Controls.Add(Me.rbGoogle)
        Me.Search.Controls.Add(Me.Label77)
        Me.Search.Controls.Add(Me.Label76)
        Me.Search.Controls.Add(Me.Label9)
        Me.Search.Controls.Add(Me.TextBox2)
        Me.Search.Controls.Add(Me.Label8)
        Me.Search.Controls.Add(Me.Label7)
        Me.Search.Controls.Add(Me.TextBox1)
        Me.Search.Controls.Add(Me.Label6)
        Me.Search.Controls.Add(Me.Label5)
        Me.Search.Location = New System.Drawing.Point(4, 5)
        Me.Search.Name = "Search"
        Me.Search.Padding = New System.Windows.Forms.Padding(3)
        Me.Search.Size = New System.Drawing.Size(1000, 505)
        Me.Search.TabIndex = 1
        Me.Search.Text = "Search"
        Me.Search.UseVisualStyleBackColor = True
        '
        'rbCuil
        '
        Me.rbCuil.AutoSize = True
        Me.rbCuil.BackColor = System.Drawing.Color.Transparent
        Me.rbCuil.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbCuil.Location = New System.Drawing.Point(267, 210)
        Me.rbCuil.Name = "rbCuil"
        Me.rbCuil.Size = New System.Drawing.Size(42, 17)
        Me.rbCuil.TabIndex = 53
        Me.rbCuil.TabStop = True
        Me.rbCuil.Text = "Cuil"
        Me.rbCuil.UseVisualStyleBackColor = False
        '
        'rbAsk
        '
        Me.rbAsk.AutoSize = True
        Me.rbAsk.BackColor = System.Drawing.Color.Transparent
        Me.rbAsk.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbAsk.Location = New System.Drawing.Point(195, 210)
        Me.rbAsk.Name = "rbAsk"
        Me.rbAsk.Size = New System.Drawing.Size(66, 17)
        Me.rbAsk.TabIndex = 52
        Me.rbAsk.TabStop = True
        Me.rbAsk.Text = "Ask.com"
        Me.rbAsk.UseVisualStyleBackColor = False
        '
        'rbBing
        '
        Me.rbBing.AutoSize = True
        Me.rbBing.BackColor = System.Drawing.Color.Transparent
        Me.rbBing.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbBing.Location = New System.Drawing.Point(143, 210)
        Me.rbBing.Name = "rbBing"
        Me.rbBing.Size = New System.Drawing.Size(46, 17)
        Me.rbBing.TabIndex = 51
        Me.rbBing.TabStop = True
        Me.rbBing.Text = "Bing"
        Me.rbBing.UseVisualStyleBackColor = False
        '
        'rbYahoo
        '
        Me.rbYahoo.AutoSize = True
        Me.rbYahoo.BackColor = System.Drawing.Color.Transparent
        Me.rbYahoo.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbYahoo.Location = New System.Drawing.Point(78, 210)
        Me.rbYahoo.Name = "rbYahoo"
        Me.rbYahoo.Size = New System.Drawing.Size(59, 17)
        Me.rbYahoo.TabIndex = 50
        Me.rbYahoo.TabStop = True
        Me.rbYahoo.Text = "Yahoo!"
        Me.rbYahoo.UseVisualStyleBackColor = False
        '
        'rbGoogle
        '
        Me.rbGoogle.AutoSize = True
        Me.rbGoogle.BackColor = System.Drawing.Color.Transparent
        Me.rbGoogle.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.rbGoogle.Location = New System.Drawing.Point(13, 210)
        Me.rbGoogle.Name = "rbGoogle"
        Me.rbGoogle.Size = New System.Drawing.Size(59, 17)
        Me.rbGoogle.TabIndex = 49
        Me.rbGoogle.TabStop = True
        Me.rbGoogle.Text = "Google"
        Me.rbGoogle.UseVisualStyleBackColor = False
        '
        'Label77
        '
        Me.Label77.ForeColor = System.Drawing.Color.Gray
        Me.Label77.Location = New System.Drawing.Point(10, 177)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(982, 30)
        Me.Label77.TabIndex = 8
        Me.Label77.Text = resources.GetString("Label77.Text")
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(10, 164)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(45, 13)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "Presets:"
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(544, 84)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(309, 65)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(544, 57)
        Me.TextBox2.MaxLength = 20
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(139, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(541, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(142, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Search string term separator:"
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(13, 84)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(438, 65)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = resources.GetString("Label7.Text")
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(13, 57)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(438, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Search string format:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 21)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Search Settings"
        '
        'WebServicesIntegration
        '
        Me.WebServicesIntegration.BackColor = System.Drawing.Color.White
        Me.WebServicesIntegration.Controls.Add(Me.Label12)
        Me.WebServicesIntegration.Controls.Add(Me.GroupBox1)
        Me.WebServicesIntegration.Location = New System.Drawing.Point(4, 5)
        Me.WebServicesIntegration.Name = "WebServicesIntegration"
        Me.WebServicesIntegration.Size = New System.Drawing.Size(1000, 505)
        Me.WebServicesIntegration.TabIndex = 2
        Me.WebServicesIntegration.Text = "Web Services Integration"
        Me.WebServicesIntegration.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(9, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(243, 21)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Web Services Integration Settings"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label71)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.Label70)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(709, 140)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Twitter"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(592, 118)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(101, 13)
        Me.Label71.TabIndex = 10
        Me.Label71.Text = "Maximum: 50 chars."
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(279, 115)
        Me.TextBox7.MaxLength = 50
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(307, 20)
        Me.TextBox7.TabIndex = 9
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(276, 86)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(241, 26)
        Me.Label70.TabIndex = 8
        Me.Label70.Text = "Insert the text that will be added AFTER the URL:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e.g.: "" via #g" & _
            "oonabrowser"""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(592, 66)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Maximum: 50 chars."
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(279, 63)
        Me.TextBox5.MaxLength = 50
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(307, 20)
        Me.TextBox5.TabIndex = 6
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(276, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(249, 39)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Webpage sharing string" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Insert the text that will be added BEF" & _
            "ORE the URL:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e.g.: ""Currently visiting: """
        '
        'TextBox4
        '
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(35, 101)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(45)
        Me.TextBox4.Size = New System.Drawing.Size(184, 20)
        Me.TextBox4.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Enabled = False
        Me.Label14.Location = New System.Drawing.Point(32, 84)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Password"
        '
        'TextBox3
        '
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(35, 61)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(184, 20)
        Me.TextBox3.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Enabled = False
        Me.Label13.Location = New System.Drawing.Point(32, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Username"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(7, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(213, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Remember a username and a password"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'UserInterface
        '
        Me.UserInterface.BackColor = System.Drawing.Color.White
        Me.UserInterface.Controls.Add(Me.GroupBox14)
        Me.UserInterface.Controls.Add(Me.GroupBox13)
        Me.UserInterface.Controls.Add(Me.Label46)
        Me.UserInterface.Controls.Add(Me.GroupBox4)
        Me.UserInterface.Controls.Add(Me.GroupBox2)
        Me.UserInterface.Location = New System.Drawing.Point(4, 5)
        Me.UserInterface.Name = "UserInterface"
        Me.UserInterface.Size = New System.Drawing.Size(1000, 505)
        Me.UserInterface.TabIndex = 4
        Me.UserInterface.Text = "User Interface"
        Me.UserInterface.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label75)
        Me.GroupBox13.Controls.Add(Me.chkUseAero)
        Me.GroupBox13.Controls.Add(Me.Label74)
        Me.GroupBox13.Location = New System.Drawing.Point(450, 31)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(542, 190)
        Me.GroupBox13.TabIndex = 3
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Windows Aero"
        '
        'Label75
        '
        Me.Label75.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Gray
        Me.Label75.Location = New System.Drawing.Point(6, 165)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(530, 15)
        Me.Label75.TabIndex = 15
        Me.Label75.Text = "This change will only take effect next time you start WeltaTor."
        '
        'chkUseAero
        '
        Me.chkUseAero.AutoSize = True
        Me.chkUseAero.Location = New System.Drawing.Point(6, 145)
        Me.chkUseAero.Name = "chkUseAero"
        Me.chkUseAero.Size = New System.Drawing.Size(259, 17)
        Me.chkUseAero.TabIndex = 14
        Me.chkUseAero.Text = "Allow the use of Aero in WeltaTor's window"
        Me.chkUseAero.UseVisualStyleBackColor = True
        '
        'Label74
        '
        Me.Label74.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Gray
        Me.Label74.Location = New System.Drawing.Point(6, 16)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(530, 126)
        Me.Label74.TabIndex = 13
        Me.Label74.Text = resources.GetString("Label74.Text")
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(9, 7)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(166, 21)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "User interface Settings"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.PictureBox3)
        Me.GroupBox4.Location = New System.Drawing.Point(450, 228)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(542, 177)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "How to put everything else the way I like?"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(7, 72)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(529, 71)
        Me.Label30.TabIndex = 3
        Me.Label30.Text = resources.GetString("Label30.Text")
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(7, 59)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(127, 13)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Toolbar button order:"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(45, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(456, 26)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "The user interface settings displayed here are only a small part of all the thing" & _
            "s you can change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Other things you can change:"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.stock_dialog_info
        Me.PictureBox3.Location = New System.Drawing.Point(6, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.TextBox6)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(431, 190)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Page Thumbnails on tabs"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(329, 100)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 13)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "ms"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(223, 97)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 13
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(55, 120)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(370, 52)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = resources.GetString("Label25.Text")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(55, 100)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(162, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Time until the thumbnail appears:"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Gray
        Me.Label23.Location = New System.Drawing.Point(26, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(404, 52)
        Me.Label23.TabIndex = 10
        Me.Label23.Text = resources.GetString("Label23.Text")
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(7, 20)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(210, 17)
        Me.CheckBox3.TabIndex = 0
        Me.CheckBox3.Text = "Show page thumbnails on opened tabs"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Browsing
        '
        Me.Browsing.BackColor = System.Drawing.Color.White
        Me.Browsing.Controls.Add(Me.GroupBox12)
        Me.Browsing.Controls.Add(Me.Label47)
        Me.Browsing.Controls.Add(Me.GroupBox5)
        Me.Browsing.Location = New System.Drawing.Point(4, 5)
        Me.Browsing.Name = "Browsing"
        Me.Browsing.Size = New System.Drawing.Size(1000, 505)
        Me.Browsing.TabIndex = 5
        Me.Browsing.Text = "Browsing"
        Me.Browsing.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label73)
        Me.GroupBox12.Controls.Add(Me.Button8)
        Me.GroupBox12.Controls.Add(Me.Label72)
        Me.GroupBox12.Controls.Add(Me.Button7)
        Me.GroupBox12.Location = New System.Drawing.Point(13, 252)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(630, 109)
        Me.GroupBox12.TabIndex = 2
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "History and cache"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.ForeColor = System.Drawing.Color.Gray
        Me.Label73.Location = New System.Drawing.Point(161, 54)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(448, 52)
        Me.Label73.TabIndex = 3
        Me.Label73.Text = resources.GetString("Label73.Text")
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(9, 49)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(146, 23)
        Me.Button8.TabIndex = 2
        Me.Button8.Text = "Delete history thumbnails"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.ForeColor = System.Drawing.Color.Gray
        Me.Label72.Location = New System.Drawing.Point(90, 25)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(131, 13)
        Me.Label72.TabIndex = 1
        Me.Label72.Text = "The data is unrecoverable"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(9, 20)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "Clear history"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(9, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(135, 21)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "Browsing Settings"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton2)
        Me.GroupBox5.Controls.Add(Me.RadioButton1)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 31)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(630, 215)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Default rendering engine"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(38, 191)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton2.TabIndex = 14
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Webkit"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(38, 168)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(133, 17)
        Me.RadioButton1.TabIndex = 13
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Gecko (recommended)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 152)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(379, 13)
        Me.Label42.TabIndex = 12
        Me.Label42.Text = "Select a rendering engine that will be the default rendering engine for each tab:" & _
            ""
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Gray
        Me.Label41.Location = New System.Drawing.Point(6, 16)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(606, 136)
        Me.Label41.TabIndex = 11
        Me.Label41.Text = resources.GetString("Label41.Text")
        '
        'Downloads
        '
        Me.Downloads.BackColor = System.Drawing.Color.White
        Me.Downloads.Controls.Add(Me.GroupBox8)
        Me.Downloads.Controls.Add(Me.GroupBox7)
        Me.Downloads.Controls.Add(Me.GroupBox6)
        Me.Downloads.Controls.Add(Me.Label45)
        Me.Downloads.Location = New System.Drawing.Point(4, 5)
        Me.Downloads.Name = "Downloads"
        Me.Downloads.Padding = New System.Windows.Forms.Padding(3)
        Me.Downloads.Size = New System.Drawing.Size(1000, 505)
        Me.Downloads.TabIndex = 6
        Me.Downloads.Text = "Downloads"
        Me.Downloads.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Button4)
        Me.GroupBox8.Controls.Add(Me.Button1)
        Me.GroupBox8.Controls.Add(Me.lstFiletypes)
        Me.GroupBox8.Controls.Add(Me.Label55)
        Me.GroupBox8.Controls.Add(Me.Label54)
        Me.GroupBox8.Controls.Add(Me.Label52)
        Me.GroupBox8.Location = New System.Drawing.Point(13, 262)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(979, 216)
        Me.GroupBox8.TabIndex = 4
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Filtetypes to download"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(243, 183)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(123, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Remove selected"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(162, 183)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lstFiletypes
        '
        Me.lstFiletypes.FormattingEnabled = True
        Me.lstFiletypes.Location = New System.Drawing.Point(10, 56)
        Me.lstFiletypes.Name = "lstFiletypes"
        Me.lstFiletypes.ScrollAlwaysVisible = True
        Me.lstFiletypes.Size = New System.Drawing.Size(356, 121)
        Me.lstFiletypes.Sorted = True
        Me.lstFiletypes.TabIndex = 3
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(7, 39)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(193, 13)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Filetypes that represent a file download:"
        '
        'Label54
        '
        Me.Label54.ForeColor = System.Drawing.Color.Gray
        Me.Label54.Location = New System.Drawing.Point(372, 16)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(601, 156)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = resources.GetString("Label54.Text")
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.Color.Red
        Me.Label52.Location = New System.Drawing.Point(7, 16)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(328, 13)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "IMPORTANT NOTE: Usually, there is no need of editing this setting."
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label51)
        Me.GroupBox7.Controls.Add(Me.allowDownloads)
        Me.GroupBox7.Location = New System.Drawing.Point(13, 129)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(616, 127)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Download blocking"
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.Color.Gray
        Me.Label51.Location = New System.Drawing.Point(7, 44)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(603, 78)
        Me.Label51.TabIndex = 1
        Me.Label51.Text = resources.GetString("Label51.Text")
        '
        'allowDownloads
        '
        Me.allowDownloads.AutoSize = True
        Me.allowDownloads.Location = New System.Drawing.Point(7, 20)
        Me.allowDownloads.Name = "allowDownloads"
        Me.allowDownloads.Size = New System.Drawing.Size(247, 17)
        Me.allowDownloads.TabIndex = 0
        Me.allowDownloads.Text = "Allow downloads using the Download Manager"
        Me.allowDownloads.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.PictureBox5)
        Me.GroupBox6.Location = New System.Drawing.Point(13, 31)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(616, 91)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Important notice"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(45, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(565, 65)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = resources.GetString("Label53.Text")
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.dialog_warning
        Me.PictureBox5.Location = New System.Drawing.Point(6, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(9, 7)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(148, 21)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Downloads Settings"
        '
        'HomePage
        '
        Me.HomePage.BackColor = System.Drawing.Color.White
        Me.HomePage.Controls.Add(Me.GroupBox11)
        Me.HomePage.Controls.Add(Me.GroupBox10)
        Me.HomePage.Controls.Add(Me.GroupBox9)
        Me.HomePage.Controls.Add(Me.Label58)
        Me.HomePage.Location = New System.Drawing.Point(4, 5)
        Me.HomePage.Name = "HomePage"
        Me.HomePage.Size = New System.Drawing.Size(1000, 505)
        Me.HomePage.TabIndex = 7
        Me.HomePage.Text = "Home Page"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.rbDoNotSaveTabs)
        Me.GroupBox11.Controls.Add(Me.rbOpenOnlyTabs)
        Me.GroupBox11.Controls.Add(Me.rbOpenTabsAndHomes)
        Me.GroupBox11.Controls.Add(Me.Label69)
        Me.GroupBox11.Location = New System.Drawing.Point(515, 31)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(477, 383)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Save tabs and homepages"
        '
        'rbDoNotSaveTabs
        '
        Me.rbDoNotSaveTabs.AutoSize = True
        Me.rbDoNotSaveTabs.Location = New System.Drawing.Point(9, 97)
        Me.rbDoNotSaveTabs.Name = "rbDoNotSaveTabs"
        Me.rbDoNotSaveTabs.Size = New System.Drawing.Size(288, 17)
        Me.rbDoNotSaveTabs.TabIndex = 5
        Me.rbDoNotSaveTabs.TabStop = True
        Me.rbDoNotSaveTabs.Text = "Do not prompt to save tabs (disable tab saving function)"
        Me.rbDoNotSaveTabs.UseVisualStyleBackColor = True
        '
        'rbOpenOnlyTabs
        '
        Me.rbOpenOnlyTabs.AutoSize = True
        Me.rbOpenOnlyTabs.Location = New System.Drawing.Point(9, 74)
        Me.rbOpenOnlyTabs.Name = "rbOpenOnlyTabs"
        Me.rbOpenOnlyTabs.Size = New System.Drawing.Size(128, 17)
        Me.rbOpenOnlyTabs.TabIndex = 4
        Me.rbOpenOnlyTabs.TabStop = True
        Me.rbOpenOnlyTabs.Text = "Open only saved tabs"
        Me.rbOpenOnlyTabs.UseVisualStyleBackColor = True
        '
        'rbOpenTabsAndHomes
        '
        Me.rbOpenTabsAndHomes.AutoSize = True
        Me.rbOpenTabsAndHomes.Location = New System.Drawing.Point(9, 51)
        Me.rbOpenTabsAndHomes.Name = "rbOpenTabsAndHomes"
        Me.rbOpenTabsAndHomes.Size = New System.Drawing.Size(221, 17)
        Me.rbOpenTabsAndHomes.TabIndex = 3
        Me.rbOpenTabsAndHomes.TabStop = True
        Me.rbOpenTabsAndHomes.Text = "Open saved tabs along with homepage(s)"
        Me.rbOpenTabsAndHomes.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(6, 19)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(426, 29)
        Me.Label69.TabIndex = 1
        Me.Label69.Text = "What should happen when there are saved tabs and homepages?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Or Pelvotra" & _
            " Browser shouldn't even ask for saving tabs?"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label63)
        Me.GroupBox10.Controls.Add(Me.Button6)
        Me.GroupBox10.Controls.Add(Me.Button5)
        Me.GroupBox10.Controls.Add(Me.lstHomePages)
        Me.GroupBox10.Controls.Add(Me.Label62)
        Me.GroupBox10.Controls.Add(Me.Label61)
        Me.GroupBox10.Controls.Add(Me.Label60)
        Me.GroupBox10.Location = New System.Drawing.Point(13, 137)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(496, 277)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "User-defined home pages"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(9, 219)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(256, 56)
        Me.Label63.TabIndex = 17
        Me.Label63.Text = "The URLs will open in different tabs. You can set as many URLs as you want but rem" & _
            "ember that if you set many URLs, WeltaTor may become slower at startup, spec" & _
            "ially in slower connections."
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(271, 218)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(105, 23)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "Add New"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(382, 218)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(108, 23)
        Me.Button5.TabIndex = 15
        Me.Button5.Text = "Remove selected"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'lstHomePages
        '
        Me.lstHomePages.FormattingEnabled = True
        Me.lstHomePages.Location = New System.Drawing.Point(9, 104)
        Me.lstHomePages.Name = "lstHomePages"
        Me.lstHomePages.Size = New System.Drawing.Size(481, 108)
        Me.lstHomePages.TabIndex = 14
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Gray
        Me.Label62.Location = New System.Drawing.Point(6, 87)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(306, 13)
        Me.Label62.TabIndex = 13
        Me.Label62.Text = "Leave the list blank to not open any additional pages at startup."
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Gray
        Me.Label61.Location = New System.Drawing.Point(6, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(468, 58)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = resources.GetString("Label61.Text")
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(6, 74)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(359, 13)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Edit the list below to define what URLs WeltaTor will open at startup:"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.chkUseInternalHomePage)
        Me.GroupBox9.Location = New System.Drawing.Point(13, 31)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(496, 100)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Use internal home page"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Gray
        Me.Label59.Location = New System.Drawing.Point(22, 39)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(468, 58)
        Me.Label59.TabIndex = 11
        Me.Label59.Text = resources.GetString("Label59.Text")
        '
        'chkUseInternalHomePage
        '
        Me.chkUseInternalHomePage.AutoSize = True
        Me.chkUseInternalHomePage.Location = New System.Drawing.Point(25, 19)
        Me.chkUseInternalHomePage.Name = "chkUseInternalHomePage"
        Me.chkUseInternalHomePage.Size = New System.Drawing.Size(219, 17)
        Me.chkUseInternalHomePage.TabIndex = 0
        Me.chkUseInternalHomePage.Text = "Use WeltaTor's default home page"
        Me.chkUseInternalHomePage.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(9, 7)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(90, 21)
        Me.Label58.TabIndex = 2
        Me.Label58.Text = "Home Page"
        '
        'Advanced
        '
        Me.Advanced.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Advanced.Controls.Add(Me.GroupBox3)
        Me.Advanced.Controls.Add(Me.Button2)
        Me.Advanced.Controls.Add(Me.CheckBox2)
        Me.Advanced.Controls.Add(Me.Label20)
        Me.Advanced.Controls.Add(Me.Label19)
        Me.Advanced.Location = New System.Drawing.Point(4, 5)
        Me.Advanced.Name = "Advanced"
        Me.Advanced.Size = New System.Drawing.Size(1000, 505)
        Me.Advanced.TabIndex = 3
        Me.Advanced.Text = "Advanced"
        Me.Advanced.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 86)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(200, 193)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Other"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(6, 68)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(188, 120)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = resources.GetString("Label26.Text")
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(188, 42)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Set all settings as default" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Reset all settings)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(259, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(225, 23)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Save Advanced Settings"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(13, 63)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(471, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "I understand that changing this settings can lead to malfunctions and I promise I" & _
            " will be careful!"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(10, 33)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(682, 26)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = resources.GetString("Label20.Text")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(9, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(138, 21)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Advanced Settings"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(143, 115)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(88, 25)
        Me.ToolStrip1.TabIndex = 5
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.format_justify_left
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(76, 22)
        Me.ToolStripButton1.Text = "Overview"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(8, 189)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(78, 21)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "Advanced"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(25, 148)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(600, 26)
        Me.Label32.TabIndex = 13
        Me.Label32.Text = "WeltaTor tries to provide an customizable user interface. Here you can set i" & _
            "t's appearance and how it will act." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "For example, you can set as you'll see " & _
            "thumbnails of opened tabs."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(8, 127)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(106, 21)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "User Interface"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Gray
        Me.Label34.Location = New System.Drawing.Point(25, 210)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(288, 13)
        Me.Label34.TabIndex = 11
        Me.Label34.Text = "Here you can set advanced options for WeltaTor"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(25, 86)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(504, 26)
        Me.Label35.TabIndex = 9
        Me.Label35.Text = "WeltaTor integrates and offers shortcuts to many popular web-based servic" & _
            "es, like Twitter." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Here you can set the settings for these int" & _
            "egrations."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(8, 65)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(181, 21)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "Web services integration"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(25, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(661, 26)
        Me.Label37.TabIndex = 7
        Me.Label37.Text = "Like other browsers, WeltaTor lets you set a list of search providers. By d" & _
            "efault, WeltaTor comes with Google set as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "default search provider, but" & _
            " you may want to set other search providers."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(8, 3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 21)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Search"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(7, 72)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(595, 39)
        Me.Label48.TabIndex = 3
        Me.Label48.Text = resources.GetString("Label48.Text")
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(7, 59)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(127, 13)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "Toolbar button order:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(45, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(456, 26)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "The user interface settings displayed here are only a small part of all the thing" & _
            "s you can change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Other things you can change:"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.stock_dialog_info
        Me.PictureBox4.Location = New System.Drawing.Point(6, 20)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(7, 72)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(595, 39)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = resources.GetString("Label64.Text")
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 59)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(127, 13)
        Me.Label65.TabIndex = 2
        Me.Label65.Text = "Toolbar button order:"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(45, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(456, 26)
        Me.Label66.TabIndex = 1
        Me.Label66.Text = "The user interface settings displayed here are only a small part of all the thing" & _
            "s you can change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Other things you can change:"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.stock_dialog_info
        Me.PictureBox6.Location = New System.Drawing.Point(6, 20)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label78)
        Me.GroupBox14.Controls.Add(Me.Label68)
        Me.GroupBox14.Controls.Add(Me.cmbLanguage)
        Me.GroupBox14.Controls.Add(Me.Label67)
        Me.GroupBox14.Location = New System.Drawing.Point(13, 228)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(431, 177)
        Me.GroupBox14.TabIndex = 4
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Language"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Gray
        Me.Label67.Location = New System.Drawing.Point(6, 16)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(419, 94)
        Me.Label67.TabIndex = 16
        Me.Label67.Text = resources.GetString("Label67.Text")
        '
        'cmbLanguage
        '
        Me.cmbLanguage.FormattingEnabled = True
        Me.cmbLanguage.Items.AddRange(New Object() {"(default)", "en-US - English (United States)", "pt-PT - Português (Portugal)"})
        Me.cmbLanguage.Location = New System.Drawing.Point(174, 113)
        Me.cmbLanguage.Name = "cmbLanguage"
        Me.cmbLanguage.Size = New System.Drawing.Size(185, 21)
        Me.cmbLanguage.TabIndex = 17
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(6, 116)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(124, 13)
        Me.Label68.TabIndex = 15
        Me.Label68.Text = "User Interface language:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 135)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(384, 39)
        Me.Label78.TabIndex = 18
        Me.Label78.Text = "WeltaTor needs to be restarted for the changes to take effect." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "More" & _
            " translations will be added soon!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Some translations are i" & _
            "ncomplete, and there are parts which will show in English."
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 664)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pictureBox2)
        Me.Controls.Add(Me.pictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSettings"
        Me.Text = "Settings"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.Overview.ResumeLayout(False)
        Me.Overview.PerformLayout()
        Me.Search.ResumeLayout(False)
        Me.Search.PerformLayout()
        Me.WebServicesIntegration.ResumeLayout(False)
        Me.WebServicesIntegration.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.UserInterface.ResumeLayout(False)
        Me.UserInterface.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Browsing.ResumeLayout(False)
        Me.Browsing.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Downloads.ResumeLayout(False)
        Me.Downloads.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HomePage.ResumeLayout(False)
        Me.HomePage.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Advanced.ResumeLayout(False)
        Me.Advanced.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
