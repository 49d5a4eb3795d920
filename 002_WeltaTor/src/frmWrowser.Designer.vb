<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWrowser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWrowser))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnBack = New System.Windows.Forms.ToolStripButton
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton
        Me.btnForward = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.CopiarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ProcurarNaPáginaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.GravarTodasAsImagensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TakeScreenshotOfThePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GuardarPáginaComoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PropriedadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VisualizarPropriedadesAvançadasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OldViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ProgramadorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerCódigoFonteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExplorarDocumentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaiorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaisPequenoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtAddress = New System.Windows.Forms.ToolStripTextBox
        Me.wb = New WebKit.WebKitBrowser
        Me.normalContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtStatus = New System.Windows.Forms.Label
        Me.pnlStatus = New System.Windows.Forms.Panel
        Me.prgStatus = New System.Windows.Forms.ProgressBar
        Me.ToolStrip1.SuspendLayout()
        Me.normalContext.SuspendLayout()
        Me.pnlStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        Me.ToolStrip1.AllowItemReorder = True
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.ToolStrip1.BackgroundImage = Nothing
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnBack, Me.btnRefresh, Me.btnForward, Me.ToolStripSeparator2, Me.ToolStripDropDownButton1, Me.txtAddress})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'btnBack
        '
        Me.btnBack.AccessibleDescription = Nothing
        Me.btnBack.AccessibleName = Nothing
        resources.ApplyResources(Me.btnBack, "btnBack")
        Me.btnBack.BackgroundImage = Nothing
        Me.btnBack.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnBack.Image = My.Resources.Resources.go_previous
        Me.btnBack.Name = "btnBack"
        '
        'btnRefresh
        '
        Me.btnRefresh.AccessibleDescription = Nothing
        Me.btnRefresh.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRefresh, "btnRefresh")
        Me.btnRefresh.BackgroundImage = Nothing
        Me.btnRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnRefresh.Image = My.Resources.Resources.view_refresh
        Me.btnRefresh.Name = "btnRefresh"
        '
        'btnForward
        '
        Me.btnForward.AccessibleDescription = Nothing
        Me.btnForward.AccessibleName = Nothing
        Me.btnForward.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.btnForward, "btnForward")
        Me.btnForward.BackgroundImage = Nothing
        Me.btnForward.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnForward.Image = My.Resources.Resources.go_next
        Me.btnForward.Name = "btnForward"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.AccessibleDescription = Nothing
        Me.ToolStripDropDownButton1.AccessibleName = Nothing
        Me.ToolStripDropDownButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.ToolStripDropDownButton1, "ToolStripDropDownButton1")
        Me.ToolStripDropDownButton1.BackgroundImage = Nothing
        Me.ToolStripDropDownButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopiarToolStripMenuItem1, Me.ProcurarNaPáginaToolStripMenuItem, Me.ToolStripSeparator3, Me.GravarTodasAsImagensToolStripMenuItem, Me.TakeScreenshotOfThePageToolStripMenuItem, Me.GuardarPáginaComoToolStripMenuItem, Me.PropriedadesToolStripMenuItem, Me.ToolStripSeparator4, Me.ProgramadorToolStripMenuItem, Me.ToolStripSeparator5, Me.ZoomToolStripMenuItem, Me.ImprimirToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.text_html
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'CopiarToolStripMenuItem1
        '
        Me.CopiarToolStripMenuItem1.AccessibleDescription = Nothing
        Me.CopiarToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.CopiarToolStripMenuItem1, "CopiarToolStripMenuItem1")
        Me.CopiarToolStripMenuItem1.BackgroundImage = Nothing
        Me.CopiarToolStripMenuItem1.Image = My.Resources.Resources.edit_copy
        Me.CopiarToolStripMenuItem1.Name = "CopiarToolStripMenuItem1"
        Me.CopiarToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'ProcurarNaPáginaToolStripMenuItem
        '
        Me.ProcurarNaPáginaToolStripMenuItem.AccessibleDescription = Nothing
        Me.ProcurarNaPáginaToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ProcurarNaPáginaToolStripMenuItem, "ProcurarNaPáginaToolStripMenuItem")
        Me.ProcurarNaPáginaToolStripMenuItem.BackgroundImage = Nothing
        Me.ProcurarNaPáginaToolStripMenuItem.Image = My.Resources.Resources.edit_find
        Me.ProcurarNaPáginaToolStripMenuItem.Name = "ProcurarNaPáginaToolStripMenuItem"
        Me.ProcurarNaPáginaToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'GravarTodasAsImagensToolStripMenuItem
        '
        Me.GravarTodasAsImagensToolStripMenuItem.AccessibleDescription = Nothing
        Me.GravarTodasAsImagensToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.GravarTodasAsImagensToolStripMenuItem, "GravarTodasAsImagensToolStripMenuItem")
        Me.GravarTodasAsImagensToolStripMenuItem.BackgroundImage = Nothing
        Me.GravarTodasAsImagensToolStripMenuItem.Image = My.Resources.Resources.document_save
        Me.GravarTodasAsImagensToolStripMenuItem.Name = "GravarTodasAsImagensToolStripMenuItem"
        Me.GravarTodasAsImagensToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TakeScreenshotOfThePageToolStripMenuItem
        '
        Me.TakeScreenshotOfThePageToolStripMenuItem.AccessibleDescription = Nothing
        Me.TakeScreenshotOfThePageToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TakeScreenshotOfThePageToolStripMenuItem, "TakeScreenshotOfThePageToolStripMenuItem")
        Me.TakeScreenshotOfThePageToolStripMenuItem.BackgroundImage = Nothing
        Me.TakeScreenshotOfThePageToolStripMenuItem.Name = "TakeScreenshotOfThePageToolStripMenuItem"
        Me.TakeScreenshotOfThePageToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'GuardarPáginaComoToolStripMenuItem
        '
        Me.GuardarPáginaComoToolStripMenuItem.AccessibleDescription = Nothing
        Me.GuardarPáginaComoToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.GuardarPáginaComoToolStripMenuItem, "GuardarPáginaComoToolStripMenuItem")
        Me.GuardarPáginaComoToolStripMenuItem.BackgroundImage = Nothing
        Me.GuardarPáginaComoToolStripMenuItem.Image = My.Resources.Resources.document_save_as
        Me.GuardarPáginaComoToolStripMenuItem.Name = "GuardarPáginaComoToolStripMenuItem"
        Me.GuardarPáginaComoToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PropriedadesToolStripMenuItem
        '
        Me.PropriedadesToolStripMenuItem.AccessibleDescription = Nothing
        Me.PropriedadesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PropriedadesToolStripMenuItem, "PropriedadesToolStripMenuItem")
        Me.PropriedadesToolStripMenuItem.BackgroundImage = Nothing
        Me.PropriedadesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisualizarPropriedadesAvançadasToolStripMenuItem, Me.OldViewToolStripMenuItem})
        Me.PropriedadesToolStripMenuItem.Image = My.Resources.Resources.document_properties
        Me.PropriedadesToolStripMenuItem.Name = "PropriedadesToolStripMenuItem"
        Me.PropriedadesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'VisualizarPropriedadesAvançadasToolStripMenuItem
        '
        Me.VisualizarPropriedadesAvançadasToolStripMenuItem.AccessibleDescription = Nothing
        Me.VisualizarPropriedadesAvançadasToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.VisualizarPropriedadesAvançadasToolStripMenuItem, "VisualizarPropriedadesAvançadasToolStripMenuItem")
        Me.VisualizarPropriedadesAvançadasToolStripMenuItem.BackgroundImage = Nothing
        Me.VisualizarPropriedadesAvançadasToolStripMenuItem.Name = "VisualizarPropriedadesAvançadasToolStripMenuItem"
        Me.VisualizarPropriedadesAvançadasToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OldViewToolStripMenuItem
        '
        Me.OldViewToolStripMenuItem.AccessibleDescription = Nothing
        Me.OldViewToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OldViewToolStripMenuItem, "OldViewToolStripMenuItem")
        Me.OldViewToolStripMenuItem.BackgroundImage = Nothing
        Me.OldViewToolStripMenuItem.Name = "OldViewToolStripMenuItem"
        Me.OldViewToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'ProgramadorToolStripMenuItem
        '
        Me.ProgramadorToolStripMenuItem.AccessibleDescription = Nothing
        Me.ProgramadorToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgramadorToolStripMenuItem, "ProgramadorToolStripMenuItem")
        Me.ProgramadorToolStripMenuItem.BackgroundImage = Nothing
        Me.ProgramadorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerCódigoFonteToolStripMenuItem, Me.ExplorarDocumentoToolStripMenuItem})
        Me.ProgramadorToolStripMenuItem.Image = My.Resources.Resources.applications_development
        Me.ProgramadorToolStripMenuItem.Name = "ProgramadorToolStripMenuItem"
        Me.ProgramadorToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'VerCódigoFonteToolStripMenuItem
        '
        Me.VerCódigoFonteToolStripMenuItem.AccessibleDescription = Nothing
        Me.VerCódigoFonteToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.VerCódigoFonteToolStripMenuItem, "VerCódigoFonteToolStripMenuItem")
        Me.VerCódigoFonteToolStripMenuItem.BackgroundImage = Nothing
        Me.VerCódigoFonteToolStripMenuItem.Image = My.Resources.Resources.text_x_script
        Me.VerCódigoFonteToolStripMenuItem.Name = "VerCódigoFonteToolStripMenuItem"
        Me.VerCódigoFonteToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ExplorarDocumentoToolStripMenuItem
        '
        Me.ExplorarDocumentoToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExplorarDocumentoToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExplorarDocumentoToolStripMenuItem, "ExplorarDocumentoToolStripMenuItem")
        Me.ExplorarDocumentoToolStripMenuItem.BackgroundImage = Nothing
        Me.ExplorarDocumentoToolStripMenuItem.Image = My.Resources.Resources.x_office_drawing
        Me.ExplorarDocumentoToolStripMenuItem.Name = "ExplorarDocumentoToolStripMenuItem"
        Me.ExplorarDocumentoToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AccessibleDescription = Nothing
        Me.ToolStripSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ZoomToolStripMenuItem
        '
        Me.ZoomToolStripMenuItem.AccessibleDescription = Nothing
        Me.ZoomToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ZoomToolStripMenuItem, "ZoomToolStripMenuItem")
        Me.ZoomToolStripMenuItem.BackgroundImage = Nothing
        Me.ZoomToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MaiorToolStripMenuItem, Me.NormalToolStripMenuItem, Me.MaisPequenoToolStripMenuItem})
        Me.ZoomToolStripMenuItem.Image = My.Resources.Resources.system_search
        Me.ZoomToolStripMenuItem.Name = "ZoomToolStripMenuItem"
        Me.ZoomToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'MaiorToolStripMenuItem
        '
        Me.MaiorToolStripMenuItem.AccessibleDescription = Nothing
        Me.MaiorToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MaiorToolStripMenuItem, "MaiorToolStripMenuItem")
        Me.MaiorToolStripMenuItem.BackgroundImage = Nothing
        Me.MaiorToolStripMenuItem.Image = My.Resources.Resources.list_add
        Me.MaiorToolStripMenuItem.Name = "MaiorToolStripMenuItem"
        '
        'NormalToolStripMenuItem
        '
        Me.NormalToolStripMenuItem.AccessibleDescription = Nothing
        Me.NormalToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NormalToolStripMenuItem, "NormalToolStripMenuItem")
        Me.NormalToolStripMenuItem.BackgroundImage = Nothing
        Me.NormalToolStripMenuItem.Name = "NormalToolStripMenuItem"
        '
        'MaisPequenoToolStripMenuItem
        '
        Me.MaisPequenoToolStripMenuItem.AccessibleDescription = Nothing
        Me.MaisPequenoToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.MaisPequenoToolStripMenuItem, "MaisPequenoToolStripMenuItem")
        Me.MaisPequenoToolStripMenuItem.BackgroundImage = Nothing
        Me.MaisPequenoToolStripMenuItem.Image = My.Resources.Resources.list_remove
        Me.MaisPequenoToolStripMenuItem.Name = "MaisPequenoToolStripMenuItem"
        '
        'ImprimirToolStripMenuItem
        '
        Me.ImprimirToolStripMenuItem.AccessibleDescription = Nothing
        Me.ImprimirToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ImprimirToolStripMenuItem, "ImprimirToolStripMenuItem")
        Me.ImprimirToolStripMenuItem.BackgroundImage = Nothing
        Me.ImprimirToolStripMenuItem.Image = My.Resources.Resources.printer
        Me.ImprimirToolStripMenuItem.Name = "ImprimirToolStripMenuItem"
        Me.ImprimirToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'txtAddress
        '
        Me.txtAddress.AcceptsReturn = True
        Me.txtAddress.AccessibleDescription = Nothing
        Me.txtAddress.AccessibleName = Nothing
        Me.txtAddress.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtAddress.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        resources.ApplyResources(Me.txtAddress, "txtAddress")
        Me.txtAddress.Name = "txtAddress"
        '
        'wb
        '
        Me.wb.AccessibleDescription = Nothing
        Me.wb.AccessibleName = Nothing
        resources.ApplyResources(Me.wb, "wb")
        Me.wb.BackColor = System.Drawing.Color.White
        Me.wb.BackgroundImage = Nothing
        Me.wb.ContextMenuStrip = Me.normalContext
        Me.wb.Font = Nothing
        Me.wb.Name = "wb"
        Me.wb.Url = New System.Uri("about:blank", System.UriKind.Absolute)
        '
        'normalContext
        '
        Me.normalContext.AccessibleDescription = Nothing
        Me.normalContext.AccessibleName = Nothing
        resources.ApplyResources(Me.normalContext, "normalContext")
        Me.normalContext.BackgroundImage = Nothing
        Me.normalContext.Font = Nothing
        Me.normalContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem})
        Me.normalContext.Name = "normalContext"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.AccessibleDescription = Nothing
        Me.TestToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TestToolStripMenuItem, "TestToolStripMenuItem")
        Me.TestToolStripMenuItem.BackgroundImage = Nothing
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'txtStatus
        '
        Me.txtStatus.AccessibleDescription = Nothing
        Me.txtStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.txtStatus, "txtStatus")
        Me.txtStatus.Font = Nothing
        Me.txtStatus.Name = "txtStatus"
        '
        'pnlStatus
        '
        Me.pnlStatus.AccessibleDescription = Nothing
        Me.pnlStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlStatus, "pnlStatus")
        Me.pnlStatus.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnlStatus.BackgroundImage = Nothing
        Me.pnlStatus.Controls.Add(Me.prgStatus)
        Me.pnlStatus.Controls.Add(Me.txtStatus)
        Me.pnlStatus.Font = Nothing
        Me.pnlStatus.Name = "pnlStatus"
        '
        'prgStatus
        '
        Me.prgStatus.AccessibleDescription = Nothing
        Me.prgStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.prgStatus, "prgStatus")
        Me.prgStatus.BackgroundImage = Nothing
        Me.prgStatus.Font = Nothing
        Me.prgStatus.Name = "prgStatus"
        Me.prgStatus.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        '
        'frmWrowser
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.pnlStatus)
        Me.Controls.Add(Me.wb)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = Nothing
        Me.Name = "frmWrowser"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.normalContext.ResumeLayout(False)
        Me.pnlStatus.ResumeLayout(False)
        Me.pnlStatus.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CopiarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcurarNaPáginaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GravarTodasAsImagensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TakeScreenshotOfThePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarPáginaComoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropriedadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualizarPropriedadesAvançadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OldViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProgramadorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VerCódigoFonteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplorarDocumentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaiorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NormalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MaisPequenoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImprimirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtAddress As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents wb As WebKit.WebKitBrowser
    Friend WithEvents txtStatus As System.Windows.Forms.Label
    Friend WithEvents pnlStatus As System.Windows.Forms.Panel
    Friend WithEvents prgStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents normalContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
