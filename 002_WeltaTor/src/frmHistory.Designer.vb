<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistory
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHistory))
        Me.pictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pictureBox2 = New System.Windows.Forms.PictureBox
        Me.dtgHistory = New System.Windows.Forms.DataGridView
        Me.dtgHmenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VisitThisPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewPagesThumbnailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.pbThumbnail = New System.Windows.Forms.PictureBox
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtgHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dtgHmenuStrip.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.pbThumbnail, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pictureBox1
        '
        Me.pictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pictureBox1.Image = My.Resources.Resources.Header2
        Me.pictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(966, 150)
        Me.pictureBox1.TabIndex = 1
        Me.pictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(205, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(389, 34)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Here you can check what pages you visited and navigate to them." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can also check when y" & _
            "ou visited some entry."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(147, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 30)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Browsing History"
        '
        'pictureBox2
        '
        Me.pictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.pictureBox2.Image = My.Resources.Resources.logo128x128
        Me.pictureBox2.Location = New System.Drawing.Point(12, 12)
        Me.pictureBox2.Name = "pictureBox2"
        Me.pictureBox2.Size = New System.Drawing.Size(128, 128)
        Me.pictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pictureBox2.TabIndex = 4
        Me.pictureBox2.TabStop = False
        '
        'dtgHistory
        '
        Me.dtgHistory.AllowUserToAddRows = False
        Me.dtgHistory.AllowUserToDeleteRows = False
        Me.dtgHistory.BackgroundColor = System.Drawing.Color.White
        Me.dtgHistory.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dtgHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dtgHistory.ContextMenuStrip = Me.dtgHmenuStrip
        Me.dtgHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtgHistory.Location = New System.Drawing.Point(0, 0)
        Me.dtgHistory.MultiSelect = False
        Me.dtgHistory.Name = "dtgHistory"
        Me.dtgHistory.ReadOnly = True
        Me.dtgHistory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtgHistory.Size = New System.Drawing.Size(623, 295)
        Me.dtgHistory.TabIndex = 7
        '
        'dtgHmenuStrip
        '
        Me.dtgHmenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisitThisPageToolStripMenuItem, Me.ViewPagesThumbnailToolStripMenuItem})
        Me.dtgHmenuStrip.Name = "dtgHmenuStrip"
        Me.dtgHmenuStrip.Size = New System.Drawing.Size(195, 48)
        '
        'VisitThisPageToolStripMenuItem
        '
        Me.VisitThisPageToolStripMenuItem.Image = My.Resources.Resources.go_next1
        Me.VisitThisPageToolStripMenuItem.Name = "VisitThisPageToolStripMenuItem"
        Me.VisitThisPageToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.VisitThisPageToolStripMenuItem.Text = "Visit this page"
        '
        'ViewPagesThumbnailToolStripMenuItem
        '
        Me.ViewPagesThumbnailToolStripMenuItem.Image = My.Resources.Resources.image_x_generic
        Me.ViewPagesThumbnailToolStripMenuItem.Name = "ViewPagesThumbnailToolStripMenuItem"
        Me.ViewPagesThumbnailToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ViewPagesThumbnailToolStripMenuItem.Text = "View page's thumbnail"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(143, 115)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(173, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.view_refresh1
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(66, 22)
        Me.ToolStripButton1.Text = "Refresh"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = My.Resources.Resources.edit_delete
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButton2.Text = "Clear History"
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(0, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(966, 17)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Number of history entries: Error retrieving the number"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 150)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dtgHistory)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.pbThumbnail)
        Me.SplitContainer1.Size = New System.Drawing.Size(966, 295)
        Me.SplitContainer1.SplitterDistance = 623
        Me.SplitContainer1.TabIndex = 10
        '
        'pbThumbnail
        '
        Me.pbThumbnail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbThumbnail.Location = New System.Drawing.Point(0, 0)
        Me.pbThumbnail.Name = "pbThumbnail"
        Me.pbThumbnail.Size = New System.Drawing.Size(339, 295)
        Me.pbThumbnail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbThumbnail.TabIndex = 0
        Me.pbThumbnail.TabStop = False
        '
        'frmHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(966, 445)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.pictureBox2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmHistory"
        Me.Text = "Browsing History"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtgHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dtgHmenuStrip.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.pbThumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents pictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents pictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents dtgHistory As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents dtgHmenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VisitThisPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewPagesThumbnailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents pbThumbnail As System.Windows.Forms.PictureBox
End Class
