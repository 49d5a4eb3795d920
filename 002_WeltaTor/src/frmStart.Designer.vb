<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStart))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.webkit = New System.Windows.Forms.RadioButton()
        Me.gecko = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.dtgFavs = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.iconLink6 = New System.Windows.Forms.PictureBox()
        Me.pbLink6 = New System.Windows.Forms.PictureBox()
        Me.lblLink6 = New System.Windows.Forms.LinkLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.iconLink5 = New System.Windows.Forms.PictureBox()
        Me.pbLink5 = New System.Windows.Forms.PictureBox()
        Me.lblLink5 = New System.Windows.Forms.LinkLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.iconLink4 = New System.Windows.Forms.PictureBox()
        Me.pbLink4 = New System.Windows.Forms.PictureBox()
        Me.lblLink4 = New System.Windows.Forms.LinkLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.iconLink3 = New System.Windows.Forms.PictureBox()
        Me.pbLink3 = New System.Windows.Forms.PictureBox()
        Me.lblLink3 = New System.Windows.Forms.LinkLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.iconLink2 = New System.Windows.Forms.PictureBox()
        Me.pbLink2 = New System.Windows.Forms.PictureBox()
        Me.lblLink2 = New System.Windows.Forms.LinkLabel()
        Me.pnlVisitedPage = New System.Windows.Forms.Panel()
        Me.iconLink1 = New System.Windows.Forms.PictureBox()
        Me.pbLink1 = New System.Windows.Forms.PictureBox()
        Me.lblLink1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.dtgFavs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.iconLink6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLink6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.iconLink5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLink5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.iconLink4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLink4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.iconLink3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLink3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.iconLink2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLink2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlVisitedPage.SuspendLayout()
        CType(Me.iconLink1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLink1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Panel9)
        Me.Panel1.Controls.Add(Me.LinkLabel7)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel5)
        Me.Panel1.Controls.Add(Me.Panel4)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.pnlVisitedPage)
        Me.Panel1.Name = "Panel1"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel9.Controls.Add(Me.Label4)
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.webkit)
        Me.Panel9.Controls.Add(Me.gecko)
        Me.Panel9.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.Panel9, "Panel9")
        Me.Panel9.Name = "Panel9"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Name = "Label5"
        '
        'webkit
        '
        resources.ApplyResources(Me.webkit, "webkit")
        Me.webkit.Name = "webkit"
        Me.webkit.TabStop = True
        Me.webkit.UseVisualStyleBackColor = True
        '
        'gecko
        '
        resources.ApplyResources(Me.gecko, "gecko")
        Me.gecko.Name = "gecko"
        Me.gecko.TabStop = True
        Me.gecko.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'LinkLabel7
        '
        resources.ApplyResources(Me.LinkLabel7, "LinkLabel7")
        Me.LinkLabel7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(119, Byte), Integer), CType(CType(119, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.UseCompatibleTextRendering = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Panel7.Controls.Add(Me.dtgFavs)
        Me.Panel7.Controls.Add(Me.Label2)
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Name = "Panel7"
        '
        'dtgFavs
        '
        Me.dtgFavs.AllowUserToAddRows = False
        Me.dtgFavs.AllowUserToDeleteRows = False
        resources.ApplyResources(Me.dtgFavs, "dtgFavs")
        Me.dtgFavs.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgFavs.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dtgFavs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgFavs.DefaultCellStyle = DataGridViewCellStyle2
        Me.dtgFavs.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dtgFavs.MultiSelect = False
        Me.dtgFavs.Name = "dtgFavs"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtgFavs.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dtgFavs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.iconLink6)
        Me.Panel6.Controls.Add(Me.pbLink6)
        Me.Panel6.Controls.Add(Me.lblLink6)
        resources.ApplyResources(Me.Panel6, "Panel6")
        Me.Panel6.Name = "Panel6"
        '
        'iconLink6
        '
        Me.iconLink6.Image = My.Resources.Resources.text_html1
        resources.ApplyResources(Me.iconLink6, "iconLink6")
        Me.iconLink6.Name = "iconLink6"
        Me.iconLink6.TabStop = False
        '
        'pbLink6
        '
        Me.pbLink6.BackColor = System.Drawing.Color.Silver
        Me.pbLink6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLink6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLink6.Image = My.Resources.Resources.No_thumbnail
        resources.ApplyResources(Me.pbLink6, "pbLink6")
        Me.pbLink6.Name = "pbLink6"
        Me.pbLink6.TabStop = False
        '
        'lblLink6
        '
        resources.ApplyResources(Me.lblLink6, "lblLink6")
        Me.lblLink6.Name = "lblLink6"
        Me.lblLink6.TabStop = True
        Me.lblLink6.Tag = "http://www.wikipedia.org"
        Me.lblLink6.UseCompatibleTextRendering = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.iconLink5)
        Me.Panel5.Controls.Add(Me.pbLink5)
        Me.Panel5.Controls.Add(Me.lblLink5)
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Name = "Panel5"
        '
        'iconLink5
        '
        Me.iconLink5.Image = My.Resources.Resources.text_html1
        resources.ApplyResources(Me.iconLink5, "iconLink5")
        Me.iconLink5.Name = "iconLink5"
        Me.iconLink5.TabStop = False
        '
        'pbLink5
        '
        Me.pbLink5.BackColor = System.Drawing.Color.Silver
        Me.pbLink5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLink5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLink5.Image = My.Resources.Resources.No_thumbnail
        resources.ApplyResources(Me.pbLink5, "pbLink5")
        Me.pbLink5.Name = "pbLink5"
        Me.pbLink5.TabStop = False
        '
        'lblLink5
        '
        resources.ApplyResources(Me.lblLink5, "lblLink5")
        Me.lblLink5.Name = "lblLink5"
        Me.lblLink5.TabStop = True
        Me.lblLink5.Tag = "http://www.blogger.com"
        Me.lblLink5.UseCompatibleTextRendering = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.iconLink4)
        Me.Panel4.Controls.Add(Me.pbLink4)
        Me.Panel4.Controls.Add(Me.lblLink4)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'iconLink4
        '
        Me.iconLink4.Image = My.Resources.Resources.text_html1
        resources.ApplyResources(Me.iconLink4, "iconLink4")
        Me.iconLink4.Name = "iconLink4"
        Me.iconLink4.TabStop = False
        '
        'pbLink4
        '
        Me.pbLink4.BackColor = System.Drawing.Color.Silver
        Me.pbLink4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLink4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLink4.Image = My.Resources.Resources.No_thumbnail
        resources.ApplyResources(Me.pbLink4, "pbLink4")
        Me.pbLink4.Name = "pbLink4"
        Me.pbLink4.TabStop = False
        '
        'lblLink4
        '
        resources.ApplyResources(Me.lblLink4, "lblLink4")
        Me.lblLink4.Name = "lblLink4"
        Me.lblLink4.TabStop = True
        Me.lblLink4.Tag = "http://www.aeiou.pt"
        Me.lblLink4.UseCompatibleTextRendering = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.iconLink3)
        Me.Panel3.Controls.Add(Me.pbLink3)
        Me.Panel3.Controls.Add(Me.lblLink3)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'iconLink3
        '
        Me.iconLink3.Image = My.Resources.Resources.text_html1
        resources.ApplyResources(Me.iconLink3, "iconLink3")
        Me.iconLink3.Name = "iconLink3"
        Me.iconLink3.TabStop = False
        '
        'pbLink3
        '
        Me.pbLink3.BackColor = System.Drawing.Color.Silver
        Me.pbLink3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLink3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLink3.Image = My.Resources.Resources.No_thumbnail
        resources.ApplyResources(Me.pbLink3, "pbLink3")
        Me.pbLink3.Name = "pbLink3"
        Me.pbLink3.TabStop = False
        '
        'lblLink3
        '
        resources.ApplyResources(Me.lblLink3, "lblLink3")
        Me.lblLink3.Name = "lblLink3"
        Me.lblLink3.TabStop = True
        Me.lblLink3.Tag = "http://mail.google.com"
        Me.lblLink3.UseCompatibleTextRendering = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.iconLink2)
        Me.Panel2.Controls.Add(Me.pbLink2)
        Me.Panel2.Controls.Add(Me.lblLink2)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'iconLink2
        '
        Me.iconLink2.Image = My.Resources.Resources.text_html1
        resources.ApplyResources(Me.iconLink2, "iconLink2")
        Me.iconLink2.Name = "iconLink2"
        Me.iconLink2.TabStop = False
        '
        'pbLink2
        '
        Me.pbLink2.BackColor = System.Drawing.Color.Silver
        Me.pbLink2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLink2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLink2.Image = My.Resources.Resources.No_thumbnail
        resources.ApplyResources(Me.pbLink2, "pbLink2")
        Me.pbLink2.Name = "pbLink2"
        Me.pbLink2.TabStop = False
        '
        'lblLink2
        '
        resources.ApplyResources(Me.lblLink2, "lblLink2")
        Me.lblLink2.Name = "lblLink2"
        Me.lblLink2.TabStop = True
        Me.lblLink2.Tag = "http://www.sapo.pt"
        Me.lblLink2.UseCompatibleTextRendering = True
        '
        'pnlVisitedPage
        '
        Me.pnlVisitedPage.Controls.Add(Me.iconLink1)
        Me.pnlVisitedPage.Controls.Add(Me.pbLink1)
        Me.pnlVisitedPage.Controls.Add(Me.lblLink1)
        resources.ApplyResources(Me.pnlVisitedPage, "pnlVisitedPage")
        Me.pnlVisitedPage.Name = "pnlVisitedPage"
        '
        'iconLink1
        '
        Me.iconLink1.Image = My.Resources.Resources.text_html1
        resources.ApplyResources(Me.iconLink1, "iconLink1")
        Me.iconLink1.Name = "iconLink1"
        Me.iconLink1.TabStop = False
        '
        'pbLink1
        '
        Me.pbLink1.BackColor = System.Drawing.Color.Silver
        Me.pbLink1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLink1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbLink1.Image = My.Resources.Resources.No_thumbnail
        resources.ApplyResources(Me.pbLink1, "pbLink1")
        Me.pbLink1.Name = "pbLink1"
        Me.pbLink1.TabStop = False
        '
        'lblLink1
        '
        resources.ApplyResources(Me.lblLink1, "lblLink1")
        Me.lblLink1.Name = "lblLink1"
        Me.lblLink1.TabStop = True
        Me.lblLink1.Tag = "http://www.google.com"
        Me.lblLink1.UseCompatibleTextRendering = True
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.AllSystemSources
        Me.TextBox1.Name = "TextBox1"
        '
        'Panel8
        '
        resources.ApplyResources(Me.Panel8, "Panel8")
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.Button1)
        Me.Panel8.Name = "Panel8"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button2.Image = My.Resources.Resources.internet_web_browser
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(57, Byte), Integer), CType(CType(155, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Image = My.Resources.Resources.system_search1
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmStart
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "frmStart"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.dtgFavs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.iconLink6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLink6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.iconLink5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLink5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.iconLink4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLink4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.iconLink3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLink3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.iconLink2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLink2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlVisitedPage.ResumeLayout(False)
        Me.pnlVisitedPage.PerformLayout()
        CType(Me.iconLink1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLink1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents pbLink1 As PictureBox
    Friend WithEvents iconLink1 As PictureBox
    Friend WithEvents lblLink1 As LinkLabel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents iconLink4 As PictureBox
    Friend WithEvents pbLink4 As PictureBox
    Friend WithEvents lblLink4 As LinkLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents iconLink3 As PictureBox
    Friend WithEvents pbLink3 As PictureBox
    Friend WithEvents lblLink3 As LinkLabel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents iconLink2 As PictureBox
    Friend WithEvents pbLink2 As PictureBox
    Friend WithEvents lblLink2 As LinkLabel
    Friend WithEvents pnlVisitedPage As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents iconLink6 As PictureBox
    Friend WithEvents pbLink6 As PictureBox
    Friend WithEvents lblLink6 As LinkLabel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents iconLink5 As PictureBox
    Friend WithEvents pbLink5 As PictureBox
    Friend WithEvents lblLink5 As LinkLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents LinkLabel7 As LinkLabel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel9 As Panel
    Friend WithEvents gecko As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents webkit As RadioButton
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents dtgFavs As DataGridView
End Class
