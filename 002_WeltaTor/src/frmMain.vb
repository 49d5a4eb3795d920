''' <summary>
''' The main window: its tabs hold the start page, the browser tabs and the other windows.
''' </summary>
Public Class frmMain
    ''' <summary>Whether DWM glass is in use; only Windows from version 6 has it.</summary>
    Public AeroEnabled As Boolean

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Environment.OSVersion.Platform = PlatformID.Win32NT AndAlso Environment.OSVersion.Version.Major >= 6 Then AeroEnabled = AeroWizardDWM.DwmIsCompositionEnabled()
        ' A window that was handed a tab keeps just that tab.
        If tc1.TabCount = 0 Then tc1.TabPages.Add(New frmStart)
    End Sub

    Private Sub NewTabToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewTabToolStripMenuItem.Click
        AppManager.AddTab(New TabPage(New frmStart), "")
    End Sub

    Private Sub HistoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HistoryToolStripMenuItem.Click
        AppManager.AddTab(New TabPage(New frmHistory), "")
    End Sub

    Private Sub FileBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileBrowserToolStripMenuItem.Click
        AppManager.AddTab(New TabPage(New frmFileBrowser), "")
    End Sub
End Class
