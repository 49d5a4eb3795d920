<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTwitterDashboard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTwitterDashboard))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtTwitterPIN = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblTwitterFollowing = New System.Windows.Forms.Label()
        Me.lblTwitterFollowers = New System.Windows.Forms.Label()
        Me.lblTwitterListed = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtTwitterUpdate = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblTwitterUsername = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Following = New System.Windows.Forms.TabPage()
        Me.lstFollowing = New testexListBox.exListBox()
        Me.Followers = New System.Windows.Forms.TabPage()
        Me.lstFollowers = New testexListBox.exListBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblTwitterRequestsLeft = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lstTweets = New testexListBox.exListBox()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Following.SuspendLayout()
        Me.Followers.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(53, 0)
        Me.Panel1.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(13, 9)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(809, 30)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Warning: this tool is still in an early BETA stage and doesn't provide much funcio" & _
            "nality"
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.txtTwitterPIN)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(-173, -77)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(398, 155)
        Me.Panel3.TabIndex = 1
        Me.Panel3.Visible = False
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(276, 121)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 31)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "To cancel, simply close this tab."
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(81, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(236, 27)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "You only need to do this the first time you are using WeltaTor to access you" & _
            "r twitter."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(128, 118)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(142, 34)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtTwitterPIN
        '
        Me.txtTwitterPIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTwitterPIN.Location = New System.Drawing.Point(128, 83)
        Me.txtTwitterPIN.Name = "txtTwitterPIN"
        Me.txtTwitterPIN.Size = New System.Drawing.Size(142, 29)
        Me.txtTwitterPIN.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(81, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(236, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Please enter the «PIN» number twitter gave you."
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(131, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 30)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Enter the PIN"
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel2.Controls.Add(Me.GroupBox6)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(-157, -183)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(367, 366)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label53)
        Me.GroupBox6.Controls.Add(Me.PictureBox5)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 154)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(359, 209)
        Me.GroupBox6.TabIndex = 17
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Important notice"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(45, 20)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(308, 186)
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(87, 83)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(193, 65)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Sign in"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.Gray
        Me.LinkLabel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Gray
        Me.LinkLabel1.Location = New System.Drawing.Point(107, 55)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(156, 13)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here if you don't have one"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Gray
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label7.AutoSize = True
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(99, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(172, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Please login to your twitter account"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(120, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 30)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Please login"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.lblTwitterFollowing)
        Me.Panel4.Controls.Add(Me.lblTwitterFollowers)
        Me.Panel4.Controls.Add(Me.lblTwitterListed)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.txtTwitterUpdate)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.lblTwitterUsername)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1030, 47)
        Me.Panel4.TabIndex = 1
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(945, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(47, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "favorites"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(875, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "followers"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(805, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "following"
        '
        'lblTwitterFollowing
        '
        Me.lblTwitterFollowing.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTwitterFollowing.AutoSize = True
        Me.lblTwitterFollowing.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTwitterFollowing.Location = New System.Drawing.Point(804, 9)
        Me.lblTwitterFollowing.Name = "lblTwitterFollowing"
        Me.lblTwitterFollowing.Size = New System.Drawing.Size(27, 20)
        Me.lblTwitterFollowing.TabIndex = 5
        Me.lblTwitterFollowing.Text = "95"
        '
        'lblTwitterFollowers
        '
        Me.lblTwitterFollowers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTwitterFollowers.AutoSize = True
        Me.lblTwitterFollowers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTwitterFollowers.Location = New System.Drawing.Point(874, 9)
        Me.lblTwitterFollowers.Name = "lblTwitterFollowers"
        Me.lblTwitterFollowers.Size = New System.Drawing.Size(27, 20)
        Me.lblTwitterFollowers.TabIndex = 3
        Me.lblTwitterFollowers.Text = "81"
        '
        'lblTwitterListed
        '
        Me.lblTwitterListed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTwitterListed.AutoSize = True
        Me.lblTwitterListed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTwitterListed.Location = New System.Drawing.Point(944, 9)
        Me.lblTwitterListed.Name = "lblTwitterListed"
        Me.lblTwitterListed.Size = New System.Drawing.Size(27, 20)
        Me.lblTwitterListed.TabIndex = 2
        Me.lblTwitterListed.Text = "26"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Image = My.Resources.Resources.view_refresh2
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button3.Location = New System.Drawing.Point(404, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(38, 34)
        Me.Button3.TabIndex = 4
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtTwitterUpdate
        '
        Me.txtTwitterUpdate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTwitterUpdate.Location = New System.Drawing.Point(131, 13)
        Me.txtTwitterUpdate.MaxLength = 140
        Me.txtTwitterUpdate.Multiline = True
        Me.txtTwitterUpdate.Name = "txtTwitterUpdate"
        Me.txtTwitterUpdate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTwitterUpdate.Size = New System.Drawing.Size(274, 34)
        Me.txtTwitterUpdate.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(128, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "What are you doing?"
        '
        'lblTwitterUsername
        '
        Me.lblTwitterUsername.AutoSize = True
        Me.lblTwitterUsername.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTwitterUsername.Location = New System.Drawing.Point(6, 21)
        Me.lblTwitterUsername.Name = "lblTwitterUsername"
        Me.lblTwitterUsername.Size = New System.Drawing.Size(116, 20)
        Me.lblTwitterUsername.TabIndex = 1
        Me.lblTwitterUsername.Text = "7_username44"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(3, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Hi,"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.Following)
        Me.TabControl1.Controls.Add(Me.Followers)
        Me.TabControl1.Location = New System.Drawing.Point(0, 47)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(254, 369)
        Me.TabControl1.TabIndex = 2
        '
        'Following
        '
        Me.Following.Controls.Add(Me.lstFollowing)
        Me.Following.Location = New System.Drawing.Point(4, 22)
        Me.Following.Name = "Following"
        Me.Following.Padding = New System.Windows.Forms.Padding(3)
        Me.Following.Size = New System.Drawing.Size(246, 343)
        Me.Following.TabIndex = 0
        Me.Following.Text = "Who you're following"
        Me.Following.UseVisualStyleBackColor = True
        '
        'lstFollowing
        '
        Me.lstFollowing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFollowing.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFollowing.FormattingEnabled = True
        Me.lstFollowing.ItemHeight = 70
        Me.lstFollowing.Location = New System.Drawing.Point(3, 3)
        Me.lstFollowing.Name = "lstFollowing"
        Me.lstFollowing.Size = New System.Drawing.Size(240, 284)
        Me.lstFollowing.TabIndex = 7
        '
        'Followers
        '
        Me.Followers.Controls.Add(Me.lstFollowers)
        Me.Followers.Location = New System.Drawing.Point(4, 22)
        Me.Followers.Name = "Followers"
        Me.Followers.Padding = New System.Windows.Forms.Padding(3)
        Me.Followers.Size = New System.Drawing.Size(246, 343)
        Me.Followers.TabIndex = 1
        Me.Followers.Text = "Who's following you"
        Me.Followers.UseVisualStyleBackColor = True
        '
        'lstFollowers
        '
        Me.lstFollowers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstFollowers.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstFollowers.FormattingEnabled = True
        Me.lstFollowers.ItemHeight = 70
        Me.lstFollowers.Location = New System.Drawing.Point(3, 3)
        Me.lstFollowers.Name = "lstFollowers"
        Me.lstFollowers.Size = New System.Drawing.Size(240, 284)
        Me.lstFollowers.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel5.Controls.Add(Me.lblTwitterRequestsLeft)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Location = New System.Drawing.Point(0, 415)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(252, 175)
        Me.Panel5.TabIndex = 3
        '
        'lblTwitterRequestsLeft
        '
        Me.lblTwitterRequestsLeft.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblTwitterRequestsLeft.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblTwitterRequestsLeft.Location = New System.Drawing.Point(27, 159)
        Me.lblTwitterRequestsLeft.Name = "lblTwitterRequestsLeft"
        Me.lblTwitterRequestsLeft.Size = New System.Drawing.Size(197, 15)
        Me.lblTwitterRequestsLeft.TabIndex = 16
        Me.lblTwitterRequestsLeft.Text = "About X requests"
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(27, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(197, 15)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "This hour requests left:"
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(3, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(247, 121)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(2, 3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(176, 20)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Twitter client limit status"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(256, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 20)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Tweets"
        '
        'lstTweets
        '
        Me.lstTweets.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lstTweets.FormattingEnabled = True
        Me.lstTweets.ItemHeight = 66
        Me.lstTweets.Location = New System.Drawing.Point(260, 69)
        Me.lstTweets.Name = "lstTweets"
        Me.lstTweets.Size = New System.Drawing.Size(758, 334)
        Me.lstTweets.TabIndex = 6
        '
        'frmTwitterDashboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1030, 588)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.lstTweets)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTwitterDashboard"
        Me.Text = "Twitter Dashboard"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.Following.ResumeLayout(False)
        Me.Followers.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents txtTwitterPIN As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTwitterUsername As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtTwitterUpdate As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblTwitterListed As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblTwitterFollowing As System.Windows.Forms.Label
    Friend WithEvents lblTwitterFollowers As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Following As System.Windows.Forms.TabPage
    Friend WithEvents Followers As System.Windows.Forms.TabPage
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblTwitterRequestsLeft As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lstTweets As testexListBox.exListBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lstFollowing As testexListBox.exListBox
    Friend WithEvents lstFollowers As testexListBox.exListBox
End Class
