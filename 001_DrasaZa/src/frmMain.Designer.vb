<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabsteps = New System.Windows.Forms.TabControl()
        Me.Welcome = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckForUpdates = New System.Windows.Forms.TabPage()
        Me.lblStatus = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UpToDate = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DownloadParams = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DownloadUpdate = New System.Windows.Forms.TabPage()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.pbDownload = New System.Windows.Forms.ProgressBar()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.AskToUpdate = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblImportance = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblFileSize = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtChangelog = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblUserVersion = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblNewVersion = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.DownloadComplete = New System.Windows.Forms.TabPage()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tabsteps.SuspendLayout()
        Me.Welcome.SuspendLayout()
        Me.CheckForUpdates.SuspendLayout()
        Me.UpToDate.SuspendLayout()
        Me.DownloadParams.SuspendLayout()
        Me.DownloadUpdate.SuspendLayout()
        Me.AskToUpdate.SuspendLayout()
        Me.DownloadComplete.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(31, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(454, 34)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "This application will check if you have the latest version of Pelvotra Browser insta" & _
    "lled, and will help you updating if your version isn't the latest."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(233, 30)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "DrasaZa"
        '
        'tabsteps
        '
        Me.tabsteps.Controls.Add(Me.Welcome)
        Me.tabsteps.Controls.Add(Me.CheckForUpdates)
        Me.tabsteps.Controls.Add(Me.UpToDate)
        Me.tabsteps.Controls.Add(Me.DownloadParams)
        Me.tabsteps.Controls.Add(Me.DownloadUpdate)
        Me.tabsteps.Controls.Add(Me.AskToUpdate)
        Me.tabsteps.Controls.Add(Me.DownloadComplete)
        Me.tabsteps.ItemSize = New System.Drawing.Size(0, 1)
        Me.tabsteps.Location = New System.Drawing.Point(17, 103)
        Me.tabsteps.Margin = New System.Windows.Forms.Padding(0)
        Me.tabsteps.Name = "tabsteps"
        Me.tabsteps.SelectedIndex = 0
        Me.tabsteps.Size = New System.Drawing.Size(468, 264)
        Me.tabsteps.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabsteps.TabIndex = 6
        '
        'Welcome
        '
        Me.Welcome.Controls.Add(Me.Button5)
        Me.Welcome.Controls.Add(Me.Button6)
        Me.Welcome.Controls.Add(Me.Label15)
        Me.Welcome.Controls.Add(Me.Label8)
        Me.Welcome.Location = New System.Drawing.Point(4, 5)
        Me.Welcome.Name = "Welcome"
        Me.Welcome.Padding = New System.Windows.Forms.Padding(3)
        Me.Welcome.Size = New System.Drawing.Size(460, 255)
        Me.Welcome.TabIndex = 0
        Me.Welcome.Text = "Welcome"
        Me.Welcome.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.process_stop
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(6, 219)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(95, 30)
        Me.Button5.TabIndex = 22
        Me.Button5.Text = "Cancel"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.go_next2
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(359, 219)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 30)
        Me.Button6.TabIndex = 21
        Me.Button6.Text = "Next"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(13, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(441, 147)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(6, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 21)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Welcome!"
        '
        'CheckForUpdates
        '
        Me.CheckForUpdates.Controls.Add(Me.lblStatus)
        Me.CheckForUpdates.Controls.Add(Me.ProgressBar1)
        Me.CheckForUpdates.Controls.Add(Me.Button1)
        Me.CheckForUpdates.Controls.Add(Me.Label3)
        Me.CheckForUpdates.Controls.Add(Me.Label4)
        Me.CheckForUpdates.Location = New System.Drawing.Point(4, 5)
        Me.CheckForUpdates.Name = "CheckForUpdates"
        Me.CheckForUpdates.Padding = New System.Windows.Forms.Padding(3)
        Me.CheckForUpdates.Size = New System.Drawing.Size(460, 255)
        Me.CheckForUpdates.TabIndex = 1
        Me.CheckForUpdates.Text = "CheckForUpdates"
        Me.CheckForUpdates.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(6, 79)
        Me.lblStatus.Multiline = True
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.ReadOnly = True
        Me.lblStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblStatus.Size = New System.Drawing.Size(448, 134)
        Me.lblStatus.TabIndex = 28
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(143, 50)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(174, 23)
        Me.ProgressBar1.TabIndex = 27
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.process_stop
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(6, 219)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(95, 30)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Cancel"
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(13, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(441, 21)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Checking if a new Pelvotra Browser version is available..."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(6, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 21)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Checking for updates"
        '
        'UpToDate
        '
        Me.UpToDate.Controls.Add(Me.Button2)
        Me.UpToDate.Controls.Add(Me.Label6)
        Me.UpToDate.Controls.Add(Me.Label5)
        Me.UpToDate.Location = New System.Drawing.Point(4, 5)
        Me.UpToDate.Name = "UpToDate"
        Me.UpToDate.Padding = New System.Windows.Forms.Padding(3)
        Me.UpToDate.Size = New System.Drawing.Size(460, 255)
        Me.UpToDate.TabIndex = 2
        Me.UpToDate.Text = "UpToDate"
        Me.UpToDate.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.edit_redo
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(359, 219)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(95, 30)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "Finish"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(13, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(441, 147)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(6, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 21)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "Up to date!"
        '
        'DownloadParams
        '
        Me.DownloadParams.Controls.Add(Me.Button8)
        Me.DownloadParams.Controls.Add(Me.Button9)
        Me.DownloadParams.Controls.Add(Me.Button7)
        Me.DownloadParams.Controls.Add(Me.txtPath)
        Me.DownloadParams.Controls.Add(Me.Label20)
        Me.DownloadParams.Controls.Add(Me.Label19)
        Me.DownloadParams.Location = New System.Drawing.Point(4, 5)
        Me.DownloadParams.Name = "DownloadParams"
        Me.DownloadParams.Size = New System.Drawing.Size(460, 255)
        Me.DownloadParams.TabIndex = 5
        Me.DownloadParams.Text = "DownloadParams"
        Me.DownloadParams.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.process_stop
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.Location = New System.Drawing.Point(6, 219)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(95, 30)
        Me.Button8.TabIndex = 40
        Me.Button8.Text = "Cancel"
        Me.Button8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.go_jump
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(356, 219)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(95, 30)
        Me.Button9.TabIndex = 39
        Me.Button9.Text = "Download"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(363, 69)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(91, 23)
        Me.Button7.TabIndex = 29
        Me.Button7.Text = "Choose folder"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(16, 71)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.ReadOnly = True
        Me.txtPath.Size = New System.Drawing.Size(341, 20)
        Me.txtPath.TabIndex = 28
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(13, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(441, 43)
        Me.Label20.TabIndex = 27
        Me.Label20.Text = "Please select where do you want to download the installer of the new version of G" & _
    "oona Browser to." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A folder with a not much complex path, no special char" & _
    "acters is better."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(6, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(178, 21)
        Me.Label19.TabIndex = 26
        Me.Label19.Text = "Download configuration"
        '
        'DownloadUpdate
        '
        Me.DownloadUpdate.Controls.Add(Me.lblProgress)
        Me.DownloadUpdate.Controls.Add(Me.pbDownload)
        Me.DownloadUpdate.Controls.Add(Me.Label18)
        Me.DownloadUpdate.Controls.Add(Me.Label17)
        Me.DownloadUpdate.Location = New System.Drawing.Point(4, 5)
        Me.DownloadUpdate.Name = "DownloadUpdate"
        Me.DownloadUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.DownloadUpdate.Size = New System.Drawing.Size(460, 255)
        Me.DownloadUpdate.TabIndex = 4
        Me.DownloadUpdate.Text = "DownloadUpdate"
        Me.DownloadUpdate.UseVisualStyleBackColor = True
        '
        'lblProgress
        '
        Me.lblProgress.BackColor = System.Drawing.Color.Transparent
        Me.lblProgress.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblProgress.Location = New System.Drawing.Point(3, 115)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(451, 28)
        Me.lblProgress.TabIndex = 28
        Me.lblProgress.Text = "Please wait..."
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbDownload
        '
        Me.pbDownload.Location = New System.Drawing.Point(6, 89)
        Me.pbDownload.Name = "pbDownload"
        Me.pbDownload.Size = New System.Drawing.Size(448, 23)
        Me.pbDownload.TabIndex = 27
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(13, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(441, 28)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "The installer of the new version of Pelvotra Browser is being downloaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please wait a mo" & _
    "ment while the download finishes..."
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(6, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(164, 21)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "Downloading update..."
        '
        'AskToUpdate
        '
        Me.AskToUpdate.Controls.Add(Me.Button3)
        Me.AskToUpdate.Controls.Add(Me.Button4)
        Me.AskToUpdate.Controls.Add(Me.Label16)
        Me.AskToUpdate.Controls.Add(Me.lblImportance)
        Me.AskToUpdate.Controls.Add(Me.Label14)
        Me.AskToUpdate.Controls.Add(Me.lblFileSize)
        Me.AskToUpdate.Controls.Add(Me.Label13)
        Me.AskToUpdate.Controls.Add(Me.txtChangelog)
        Me.AskToUpdate.Controls.Add(Me.Label11)
        Me.AskToUpdate.Controls.Add(Me.lblUserVersion)
        Me.AskToUpdate.Controls.Add(Me.Label12)
        Me.AskToUpdate.Controls.Add(Me.lblNewVersion)
        Me.AskToUpdate.Controls.Add(Me.Label10)
        Me.AskToUpdate.Controls.Add(Me.Label9)
        Me.AskToUpdate.Controls.Add(Me.Label7)
        Me.AskToUpdate.Location = New System.Drawing.Point(4, 5)
        Me.AskToUpdate.Name = "AskToUpdate"
        Me.AskToUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.AskToUpdate.Size = New System.Drawing.Size(460, 255)
        Me.AskToUpdate.TabIndex = 3
        Me.AskToUpdate.Text = "UpdateAvailable"
        Me.AskToUpdate.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.process_stop
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(6, 219)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(95, 30)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "Cancel"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.go_jump
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(359, 219)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(95, 30)
        Me.Button4.TabIndex = 37
        Me.Button4.Text = "Download"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(13, 186)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(441, 30)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Click Update to download the update now or Cancel to not update or download later" & _
    "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "You can also download this version from the official website."
        '
        'lblImportance
        '
        Me.lblImportance.AutoSize = True
        Me.lblImportance.BackColor = System.Drawing.Color.Transparent
        Me.lblImportance.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblImportance.Location = New System.Drawing.Point(384, 164)
        Me.lblImportance.Name = "lblImportance"
        Me.lblImportance.Size = New System.Drawing.Size(70, 13)
        Me.lblImportance.TabIndex = 35
        Me.lblImportance.Text = "lblImportance"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(219, 164)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(154, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = "Importance of the update:"
        '
        'lblFileSize
        '
        Me.lblFileSize.AutoSize = True
        Me.lblFileSize.BackColor = System.Drawing.Color.Transparent
        Me.lblFileSize.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblFileSize.Location = New System.Drawing.Point(160, 164)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(53, 13)
        Me.lblFileSize.TabIndex = 33
        Me.lblFileSize.Text = "lblFileSize"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(12, 164)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "Size of the download:"
        '
        'txtChangelog
        '
        Me.txtChangelog.Location = New System.Drawing.Point(16, 81)
        Me.txtChangelog.Multiline = True
        Me.txtChangelog.Name = "txtChangelog"
        Me.txtChangelog.ReadOnly = True
        Me.txtChangelog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtChangelog.Size = New System.Drawing.Size(438, 80)
        Me.txtChangelog.TabIndex = 31
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(13, 65)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Changelog:"
        '
        'lblUserVersion
        '
        Me.lblUserVersion.AutoSize = True
        Me.lblUserVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblUserVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUserVersion.Location = New System.Drawing.Point(348, 52)
        Me.lblUserVersion.Name = "lblUserVersion"
        Me.lblUserVersion.Size = New System.Drawing.Size(74, 13)
        Me.lblUserVersion.TabIndex = 29
        Me.lblUserVersion.Text = "lblUserVersion"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(182, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Version you have installed:"
        '
        'lblNewVersion
        '
        Me.lblNewVersion.AutoSize = True
        Me.lblNewVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblNewVersion.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblNewVersion.Location = New System.Drawing.Point(102, 52)
        Me.lblNewVersion.Name = "lblNewVersion"
        Me.lblNewVersion.Size = New System.Drawing.Size(74, 13)
        Me.lblNewVersion.TabIndex = 27
        Me.lblNewVersion.Text = "lblNewVersion"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(13, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "New version:"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(13, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(441, 28)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "A new version of Pelvotra Browser is available for download. Details of the update:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(6, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(119, 21)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Time to update!"
        '
        'DownloadComplete
        '
        Me.DownloadComplete.Controls.Add(Me.Button10)
        Me.DownloadComplete.Controls.Add(Me.Label21)
        Me.DownloadComplete.Controls.Add(Me.Label22)
        Me.DownloadComplete.Location = New System.Drawing.Point(4, 5)
        Me.DownloadComplete.Name = "DownloadComplete"
        Me.DownloadComplete.Padding = New System.Windows.Forms.Padding(3)
        Me.DownloadComplete.Size = New System.Drawing.Size(460, 255)
        Me.DownloadComplete.TabIndex = 6
        Me.DownloadComplete.Text = "DownloadComplete"
        Me.DownloadComplete.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Image = My.Resources.Resources.edit_redo
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(359, 220)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(95, 30)
        Me.Button10.TabIndex = 29
        Me.Button10.Text = "Update"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(13, 24)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(441, 147)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = resources.GetString("Label21.Text")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(6, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 21)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "Update"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Header_gradient
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(497, 379)
        Me.Controls.Add(Me.tabsteps)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "DrasaZa"
        Me.tabsteps.ResumeLayout(False)
        Me.Welcome.ResumeLayout(False)
        Me.Welcome.PerformLayout()
        Me.CheckForUpdates.ResumeLayout(False)
        Me.CheckForUpdates.PerformLayout()
        Me.UpToDate.ResumeLayout(False)
        Me.UpToDate.PerformLayout()
        Me.DownloadParams.ResumeLayout(False)
        Me.DownloadParams.PerformLayout()
        Me.DownloadUpdate.ResumeLayout(False)
        Me.DownloadUpdate.PerformLayout()
        Me.AskToUpdate.ResumeLayout(False)
        Me.AskToUpdate.PerformLayout()
        Me.DownloadComplete.ResumeLayout(False)
        Me.DownloadComplete.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabsteps As System.Windows.Forms.TabControl
    Friend WithEvents Welcome As System.Windows.Forms.TabPage
    Friend WithEvents CheckForUpdates As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.TextBox
    Friend WithEvents UpToDate As System.Windows.Forms.TabPage
    Friend WithEvents AskToUpdate As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblNewVersion As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblUserVersion As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtChangelog As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblImportance As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents DownloadUpdate As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DownloadParams As System.Windows.Forms.TabPage
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents pbDownload As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents DownloadComplete As System.Windows.Forms.TabPage
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
