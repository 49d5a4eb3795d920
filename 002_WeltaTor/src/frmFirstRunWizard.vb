Imports System.IO, System.Reflection, System.Threading, System.Net, System.Text, System.ComponentModel
Imports System.Net.NetworkInformation, System.Xml, Microsoft.Samples.VisualStudio.GlobalizationTools
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports WeltaTor.cls13

Partial Public Class frmFirstRunWizard
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents chkUseAero As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtTwitterPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtTwitterUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lblTwitterPassword As System.Windows.Forms.Label
    Friend WithEvents lblTwitterUsername As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblAllowAero As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents rbCuil As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Disposes every child control and then the form itself while it is closing. Any exception
    ''' raised while doing so is swallowed, so closing always goes ahead.
    ''' </summary>
    Private Sub frmFirstRunWizard_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For Each item In Me.Controls
                item.Dispose()
            Next
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub AeroWizard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabControl1.HideTabs = True
        Dim space As Object
        Dim labelt As Object
        ' With glass the header panel is painted black. The plain look below uses a white panel
        ' with a centred header image instead.
        If AeroEnabled Then
            Panel3.BackColor = Color.Black
        Else
            Panel3.BackColor = Color.White
            Panel3.BackgroundImage = My.Resources.Header2
            Panel3.BackgroundImageLayout = ImageLayout.Center
            ' Transparent BackColor in Windows Forms shows the parent's background. These controls
            ' are reparented to Panel3 so the header image shows behind them.
            Label1.Parent = Panel3
            Label1.BackColor = Color.Transparent
            PictureBox1.Parent = Panel3
            PictureBox1.BackColor = Color.Transparent
            PictureBox2.Parent = Panel3
            PictureBox2.BackColor = Color.Transparent
        End If
        If AeroEnabled Then
            ' Glass uses a themed label with shadow and glow and places it at x = 0. The 24-space
            ' prefix then pushes the title text to the right. The plain label instead starts at x
            ' = 67 with no prefix.
            labelt = New VistaControls.ThemeText.ThemedLabel()
            labelt.ShadowEnabled = True
            labelt.TextAlignVertical = System.Windows.Forms.VisualStyles.VerticalAlignment.Center
            labelt.GlowSize = 6
            labelt.Location = New System.Drawing.Point(0, 1)
            space = ("                        ")
        Else
            labelt = New Label()
            labelt.Location = New Point(67, 15)
            labelt.Parent = Panel3
            labelt.BackColor = Color.Transparent
            space = ("")
        End If
        ' The anchors stretch the 602-pixel-wide title label along with the header when the form
        ' is resized.
        labelt.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        labelt.Font = New System.Drawing.Font("Corbel", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        labelt.Name = "ThemedLabel2"
        labelt.Size = New System.Drawing.Size(602, 37)
        labelt.TabIndex = 5
        labelt.Visible = True
        Panel3.Controls.Add(labelt)
        Button1.Text = LanguageTexts_Next
        Button2.Text = LanguageTexts_Cancel
        Me.Text = ApplicationTitle
        ' The title is the prefix plus ApplicationTitle: 24 spaces on glass, none otherwise.
        labelt.Text = space + ApplicationTitle
        ToolTip1.SetToolTip(PictureBox2, LanguageTexts_Back)
        ' Any exception in this block is reported and the application restarts. That includes a
        ' missing registry key, a missing InstallProperties subkey or a missing value.
        Try
            frmMain.Hide()
            Dim lvg As New ListViewGroup
            Dim keyName As String = Nothing
            ' Reads the Windows Installer product list registered under the LocalSystem SID. Each
            ' product's details sit in its InstallProperties subkey.
            keyName = "SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products"
            Using regKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(keyName)
                Dim comp = regKey.GetSubKeyNames
                For Each item As String In comp
                    Dim name = My.Computer.Registry.LocalMachine.OpenSubKey(keyName).OpenSubKey(item).OpenSubKey("InstallProperties").GetValue("DisplayName")
                    Dim InstallDir = My.Computer.Registry.LocalMachine.OpenSubKey(keyName).OpenSubKey(item).OpenSubKey("InstallProperties").GetValue("InstallLocation")
                    Dim publisher = My.Computer.Registry.LocalMachine.OpenSubKey(keyName).OpenSubKey(item).OpenSubKey("InstallProperties").GetValue("Publisher")
                    Dim Uninstall = My.Computer.Registry.LocalMachine.OpenSubKey(keyName).OpenSubKey(item).OpenSubKey("InstallProperties").GetValue("UninstallString")
                    ' Products whose DisplayName is empty are left out of the group.
                    If Not name.ToString = "" Then
                        Dim lvi As New ListViewItem()
                        lvi.Text = name.ToString
                        lvi.SubItems.Add(InstallDir.ToString)
                        Dim Subgg As New ListViewItem.ListViewSubItem()
                        Subgg.Name = "publisher"
                        Subgg.Text = publisher.ToString
                        lvi.SubItems.Add(Subgg)
                        lvg.Items.Add(lvi)
                    End If
                Next
                For Each itema As ListViewItem In lvg.Items

                Next
                ' Browsers offered for import are detected only by these fixed file paths. A
                ' browser installed elsewhere is not listed.
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) + "\Internet Explorer\iexplore.exe") = True Then
                    cmbBrowsers.Items.Add("Microsoft Internet Explorer")
                End If
                If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.StartMenu) + "\Programs\Mozilla Firefox\Mozilla Firefox.lnk") = True Then
                    cmbBrowsers.Items.Add("Mozilla Firefox")
                End If
            End Using
            ' The glass option follows frmMain.AeroEnabled. Where glass is unavailable the box is
            ' unchecked and disabled, so it cannot be turned on.
            If frmMain.AeroEnabled Then
                chkUseAero.Enabled = True
                chkUseAero.Checked = True
            Else
                chkUseAero.Enabled = False
                chkUseAero.Checked = False
            End If
        Catch ex As Exception
            AppManager.ReportError(ex, True)
            Application.Restart()
        End Try
    End Sub
    ''' <summary>
    ''' The form, Panel3 and PictureBox1 all start a drag, so the borderless window can be moved by
    ''' its header. Only the left button counts.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown, PictureBox1.MouseDown, Panel3.MouseDown
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = True

            ' This stores the press point in the sending control's own coordinates. Mouse capture
            ' keeps later MouseMove events on that same control, so the offsets stay consistent.
            MouseDownX = e.X
            MouseDownY = e.Y
        End If
    End Sub
    Private Sub Form1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp, PictureBox1.MouseUp, Panel3.MouseUp
        If e.Button = MouseButtons.Left Then
            IsFormBeingDragged = False
        End If
    End Sub
    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove, PictureBox1.MouseMove, Panel3.MouseMove
        If IsFormBeingDragged Then
            Dim temp As Point = New Point
            ' The form moves by the cursor's offset from the press point. For example, pressed at
            ' X = 10 and moved to X = 25, the form shifts 15 pixels right. Once the form has
            ' moved, the cursor is back at the press point relative to the control.
            temp.X = Me.Location.X + (e.X - MouseDownX)
            temp.Y = Me.Location.Y + (e.Y - MouseDownY)
            Me.Location = temp
            temp = Nothing
        End If
    End Sub
End Class
