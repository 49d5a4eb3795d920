<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScreenshot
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.chkThumbnail = New System.Windows.Forms.CheckBox
        Me.chkOpenFile = New System.Windows.Forms.CheckBox
        Me.chkOpenFolder = New System.Windows.Forms.CheckBox
        Me.btnStart = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPath = New System.Windows.Forms.TextBox
        Me.btnPath = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.chkWholePage = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkShowURL = New System.Windows.Forms.CheckBox
        Me.chkShowGuides = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbZoom = New System.Windows.Forms.ComboBox
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(226, 206)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(162, 22)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "<- More info about this option..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chkThumbnail
        '
        Me.chkThumbnail.Location = New System.Drawing.Point(12, 209)
        Me.chkThumbnail.Name = "chkThumbnail"
        Me.chkThumbnail.Size = New System.Drawing.Size(243, 19)
        Me.chkThumbnail.TabIndex = 19
        Me.chkThumbnail.Text = "Generate a thumbnail of the screenshot"
        Me.chkThumbnail.UseVisualStyleBackColor = True
        '
        'chkOpenFile
        '
        Me.chkOpenFile.Location = New System.Drawing.Point(12, 191)
        Me.chkOpenFile.Name = "chkOpenFile"
        Me.chkOpenFile.Size = New System.Drawing.Size(208, 19)
        Me.chkOpenFile.TabIndex = 18
        Me.chkOpenFile.Text = "Open selected file when finished"
        Me.chkOpenFile.UseVisualStyleBackColor = True
        '
        'chkOpenFolder
        '
        Me.chkOpenFolder.Location = New System.Drawing.Point(12, 173)
        Me.chkOpenFolder.Name = "chkOpenFolder"
        Me.chkOpenFolder.Size = New System.Drawing.Size(208, 19)
        Me.chkOpenFolder.TabIndex = 9
        Me.chkOpenFolder.Text = "Open selected folder when finished"
        Me.chkOpenFolder.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Image = My.Resources.Resources.go_next1
        Me.btnStart.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStart.Location = New System.Drawing.Point(178, 304)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(210, 39)
        Me.btnStart.TabIndex = 0
        Me.btnStart.Text = "Take screenshot"
        Me.btnStart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Image = My.Resources.Resources.process_stop
        Me.btnCancel.Location = New System.Drawing.Point(7, 304)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(165, 39)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Silver
        Me.Label4.Location = New System.Drawing.Point(153, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(235, 19)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "(if you don't know what to select, select JPEG)"
        '
        'ComboBox1
        '
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Items.AddRange(New Object() {"JPEG", "GIF", "PNG", "TIFF", "WMF", "BMP", "EMF", "ICO", "EXIF"})
        Me.ComboBox1.Location = New System.Drawing.Point(153, 128)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(235, 21)
        Me.ComboBox1.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(12, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(179, 18)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Save with the image format:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(12, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 18)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Save on:"
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(78, 98)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(272, 20)
        Me.txtPath.TabIndex = 4
        '
        'btnPath
        '
        Me.btnPath.BackColor = System.Drawing.Color.Transparent
        Me.btnPath.Location = New System.Drawing.Point(356, 96)
        Me.btnPath.Name = "btnPath"
        Me.btnPath.Size = New System.Drawing.Size(32, 23)
        Me.btnPath.TabIndex = 6
        Me.btnPath.Text = "..."
        Me.btnPath.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(70, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(283, 17)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Take a screenshot of the currently visiting page"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 30)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Page Screenshot"
        '
        'chkWholePage
        '
        Me.chkWholePage.Location = New System.Drawing.Point(12, 227)
        Me.chkWholePage.Name = "chkWholePage"
        Me.chkWholePage.Size = New System.Drawing.Size(376, 19)
        Me.chkWholePage.TabIndex = 21
        Me.chkWholePage.Text = "Take a screenshot of the whole page (not only the visible part)"
        Me.chkWholePage.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmbZoom)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.chkShowGuides)
        Me.GroupBox1.Controls.Add(Me.chkShowURL)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 247)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(357, 57)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Whole Page options"
        '
        'chkShowURL
        '
        Me.chkShowURL.AutoSize = True
        Me.chkShowURL.Location = New System.Drawing.Point(6, 14)
        Me.chkShowURL.Name = "chkShowURL"
        Me.chkShowURL.Size = New System.Drawing.Size(142, 17)
        Me.chkShowURL.TabIndex = 0
        Me.chkShowURL.Text = "Show URL on the image"
        Me.chkShowURL.UseVisualStyleBackColor = True
        '
        'chkShowGuides
        '
        Me.chkShowGuides.AutoSize = True
        Me.chkShowGuides.Location = New System.Drawing.Point(6, 34)
        Me.chkShowGuides.Name = "chkShowGuides"
        Me.chkShowGuides.Size = New System.Drawing.Size(151, 17)
        Me.chkShowGuides.TabIndex = 1
        Me.chkShowGuides.Text = "Show guides on the image"
        Me.chkShowGuides.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(154, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(196, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Zoom (-2 = -200%, 1 = 100%, 2 = 200%):"
        '
        'cmbZoom
        '
        Me.cmbZoom.FormattingEnabled = True
        Me.cmbZoom.Items.AddRange(New Object() {"-2", "-1.75", "-1.5", "-1.25", "1", "1.25", "1.5", "1.75", "2"})
        Me.cmbZoom.Location = New System.Drawing.Point(160, 30)
        Me.cmbZoom.Name = "cmbZoom"
        Me.cmbZoom.Size = New System.Drawing.Size(191, 21)
        Me.cmbZoom.TabIndex = 3
        '
        'frmScreenshot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Header_gradient
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(395, 355)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkWholePage)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.chkThumbnail)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.chkOpenFile)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.btnPath)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.chkOpenFolder)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmScreenshot"
        Me.Text = "Page Screenshot"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents chkOpenFolder As System.Windows.Forms.CheckBox
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnPath As System.Windows.Forms.Button
    Friend WithEvents chkOpenFile As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents chkThumbnail As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkWholePage As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkShowURL As System.Windows.Forms.CheckBox
    Friend WithEvents chkShowGuides As System.Windows.Forms.CheckBox
    Friend WithEvents cmbZoom As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
