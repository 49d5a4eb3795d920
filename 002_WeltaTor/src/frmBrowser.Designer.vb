<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBrowser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBrowser))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnBack = New System.Windows.Forms.ToolStripButton
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton
        Me.btnForward = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.CortarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopiarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ColarToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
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
        Me.JavaScriptConsoleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ZoomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaiorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NormalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MaisPequenoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImprimirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.txtAddress = New System.Windows.Forms.ToolStripTextBox
        Me.wb = New Skybound.Gecko.GeckoWebBrowser
        Me.normalContext = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.editSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.CopyImageURLToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyImageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenImageInANewTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.imageSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.OpenLinkInNewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GeckoTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.WebKitTabToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenLinkInNewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GeckoTabInNewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebKitTabInNewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyLinkAddressToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.linkSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SavePageAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewSourceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlStatus = New System.Windows.Forms.Panel
        Me.prgStatus = New System.Windows.Forms.ProgressBar
        Me.txtStatus = New System.Windows.Forms.Label
        Me.pnlFind = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.txtFind = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.normalContext.SuspendLayout()
        Me.pnlStatus.SuspendLayout()
        Me.pnlFind.SuspendLayout()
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
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CortarToolStripMenuItem, Me.CopiarToolStripMenuItem1, Me.ColarToolStripMenuItem1, Me.ToolStripMenuItem4, Me.ProcurarNaPáginaToolStripMenuItem, Me.ToolStripSeparator3, Me.GravarTodasAsImagensToolStripMenuItem, Me.TakeScreenshotOfThePageToolStripMenuItem, Me.GuardarPáginaComoToolStripMenuItem, Me.PropriedadesToolStripMenuItem, Me.ToolStripSeparator4, Me.ProgramadorToolStripMenuItem, Me.ToolStripSeparator5, Me.ZoomToolStripMenuItem, Me.ImprimirToolStripMenuItem})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.text_html
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        '
        'CortarToolStripMenuItem
        '
        Me.CortarToolStripMenuItem.AccessibleDescription = Nothing
        Me.CortarToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CortarToolStripMenuItem, "CortarToolStripMenuItem")
        Me.CortarToolStripMenuItem.BackgroundImage = Nothing
        Me.CortarToolStripMenuItem.Image = My.Resources.Resources.edit_cut
        Me.CortarToolStripMenuItem.Name = "CortarToolStripMenuItem"
        Me.CortarToolStripMenuItem.ShortcutKeyDisplayString = Nothing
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
        'ColarToolStripMenuItem1
        '
        Me.ColarToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ColarToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ColarToolStripMenuItem1, "ColarToolStripMenuItem1")
        Me.ColarToolStripMenuItem1.BackgroundImage = Nothing
        Me.ColarToolStripMenuItem1.Image = My.Resources.Resources.edit_paste
        Me.ColarToolStripMenuItem1.Name = "ColarToolStripMenuItem1"
        Me.ColarToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.AccessibleDescription = Nothing
        Me.ToolStripMenuItem4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        Me.ToolStripMenuItem4.BackgroundImage = Nothing
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.edit_select_all
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeyDisplayString = Nothing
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
        Me.ProgramadorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerCódigoFonteToolStripMenuItem, Me.ExplorarDocumentoToolStripMenuItem, Me.JavaScriptConsoleToolStripMenuItem})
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
        'JavaScriptConsoleToolStripMenuItem
        '
        Me.JavaScriptConsoleToolStripMenuItem.AccessibleDescription = Nothing
        Me.JavaScriptConsoleToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.JavaScriptConsoleToolStripMenuItem, "JavaScriptConsoleToolStripMenuItem")
        Me.JavaScriptConsoleToolStripMenuItem.BackgroundImage = Nothing
        Me.JavaScriptConsoleToolStripMenuItem.Image = My.Resources.Resources.text_x_boo
        Me.JavaScriptConsoleToolStripMenuItem.Name = "JavaScriptConsoleToolStripMenuItem"
        Me.JavaScriptConsoleToolStripMenuItem.ShortcutKeyDisplayString = Nothing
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
        Me.txtAddress.BackColor = System.Drawing.Color.White
        Me.txtAddress.Name = "txtAddress"
        '
        'wb
        '
        Me.wb.AccessibleDescription = Nothing
        Me.wb.AccessibleName = Nothing
        resources.ApplyResources(Me.wb, "wb")
        Me.wb.Name = "wb"
        '
        'normalContext
        '
        Me.normalContext.AccessibleDescription = Nothing
        Me.normalContext.AccessibleName = Nothing
        resources.ApplyResources(Me.normalContext, "normalContext")
        Me.normalContext.BackgroundImage = Nothing
        Me.normalContext.Font = Nothing
        Me.normalContext.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.editSeparator, Me.CopyImageURLToolStripMenuItem1, Me.CopyImageToolStripMenuItem1, Me.OpenImageInANewTabToolStripMenuItem1, Me.imageSeparator, Me.OpenLinkInNewTabToolStripMenuItem, Me.OpenLinkInNewWindowToolStripMenuItem, Me.CopyLinkAddressToolStripMenuItem1, Me.linkSeparator, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripSeparator1, Me.SavePageAsToolStripMenuItem, Me.PrintToolStripMenuItem, Me.ViewSourceToolStripMenuItem, Me.ToolStripSeparator7, Me.PropertiesToolStripMenuItem})
        Me.normalContext.Name = "ContextMenuStrip1"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.AccessibleDescription = Nothing
        Me.CutToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CutToolStripMenuItem, "CutToolStripMenuItem")
        Me.CutToolStripMenuItem.BackgroundImage = Nothing
        Me.CutToolStripMenuItem.Image = My.Resources.Resources.edit_cut
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        Me.CopyToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyToolStripMenuItem.Image = My.Resources.Resources.edit_copy
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.AccessibleDescription = Nothing
        Me.PasteToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PasteToolStripMenuItem, "PasteToolStripMenuItem")
        Me.PasteToolStripMenuItem.BackgroundImage = Nothing
        Me.PasteToolStripMenuItem.Image = My.Resources.Resources.edit_paste
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'editSeparator
        '
        Me.editSeparator.AccessibleDescription = Nothing
        Me.editSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.editSeparator, "editSeparator")
        Me.editSeparator.Name = "editSeparator"
        '
        'CopyImageURLToolStripMenuItem1
        '
        Me.CopyImageURLToolStripMenuItem1.AccessibleDescription = Nothing
        Me.CopyImageURLToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyImageURLToolStripMenuItem1, "CopyImageURLToolStripMenuItem1")
        Me.CopyImageURLToolStripMenuItem1.BackgroundImage = Nothing
        Me.CopyImageURLToolStripMenuItem1.Name = "CopyImageURLToolStripMenuItem1"
        Me.CopyImageURLToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'CopyImageToolStripMenuItem1
        '
        Me.CopyImageToolStripMenuItem1.AccessibleDescription = Nothing
        Me.CopyImageToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyImageToolStripMenuItem1, "CopyImageToolStripMenuItem1")
        Me.CopyImageToolStripMenuItem1.BackgroundImage = Nothing
        Me.CopyImageToolStripMenuItem1.Name = "CopyImageToolStripMenuItem1"
        Me.CopyImageToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'OpenImageInANewTabToolStripMenuItem1
        '
        Me.OpenImageInANewTabToolStripMenuItem1.AccessibleDescription = Nothing
        Me.OpenImageInANewTabToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.OpenImageInANewTabToolStripMenuItem1, "OpenImageInANewTabToolStripMenuItem1")
        Me.OpenImageInANewTabToolStripMenuItem1.BackgroundImage = Nothing
        Me.OpenImageInANewTabToolStripMenuItem1.Name = "OpenImageInANewTabToolStripMenuItem1"
        Me.OpenImageInANewTabToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'imageSeparator
        '
        Me.imageSeparator.AccessibleDescription = Nothing
        Me.imageSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.imageSeparator, "imageSeparator")
        Me.imageSeparator.Name = "imageSeparator"
        '
        'OpenLinkInNewTabToolStripMenuItem
        '
        Me.OpenLinkInNewTabToolStripMenuItem.AccessibleDescription = Nothing
        Me.OpenLinkInNewTabToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OpenLinkInNewTabToolStripMenuItem, "OpenLinkInNewTabToolStripMenuItem")
        Me.OpenLinkInNewTabToolStripMenuItem.BackgroundImage = Nothing
        Me.OpenLinkInNewTabToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeckoTabToolStripMenuItem1, Me.WebKitTabToolStripMenuItem1})
        Me.OpenLinkInNewTabToolStripMenuItem.Name = "OpenLinkInNewTabToolStripMenuItem"
        Me.OpenLinkInNewTabToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'GeckoTabToolStripMenuItem1
        '
        Me.GeckoTabToolStripMenuItem1.AccessibleDescription = Nothing
        Me.GeckoTabToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.GeckoTabToolStripMenuItem1, "GeckoTabToolStripMenuItem1")
        Me.GeckoTabToolStripMenuItem1.BackgroundImage = Nothing
        Me.GeckoTabToolStripMenuItem1.Name = "GeckoTabToolStripMenuItem1"
        Me.GeckoTabToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'WebKitTabToolStripMenuItem1
        '
        Me.WebKitTabToolStripMenuItem1.AccessibleDescription = Nothing
        Me.WebKitTabToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.WebKitTabToolStripMenuItem1, "WebKitTabToolStripMenuItem1")
        Me.WebKitTabToolStripMenuItem1.BackgroundImage = Nothing
        Me.WebKitTabToolStripMenuItem1.Name = "WebKitTabToolStripMenuItem1"
        Me.WebKitTabToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'OpenLinkInNewWindowToolStripMenuItem
        '
        Me.OpenLinkInNewWindowToolStripMenuItem.AccessibleDescription = Nothing
        Me.OpenLinkInNewWindowToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OpenLinkInNewWindowToolStripMenuItem, "OpenLinkInNewWindowToolStripMenuItem")
        Me.OpenLinkInNewWindowToolStripMenuItem.BackgroundImage = Nothing
        Me.OpenLinkInNewWindowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeckoTabInNewWindowToolStripMenuItem, Me.WebKitTabInNewWindowToolStripMenuItem})
        Me.OpenLinkInNewWindowToolStripMenuItem.Name = "OpenLinkInNewWindowToolStripMenuItem"
        Me.OpenLinkInNewWindowToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'GeckoTabInNewWindowToolStripMenuItem
        '
        Me.GeckoTabInNewWindowToolStripMenuItem.AccessibleDescription = Nothing
        Me.GeckoTabInNewWindowToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.GeckoTabInNewWindowToolStripMenuItem, "GeckoTabInNewWindowToolStripMenuItem")
        Me.GeckoTabInNewWindowToolStripMenuItem.BackgroundImage = Nothing
        Me.GeckoTabInNewWindowToolStripMenuItem.Name = "GeckoTabInNewWindowToolStripMenuItem"
        Me.GeckoTabInNewWindowToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'WebKitTabInNewWindowToolStripMenuItem
        '
        Me.WebKitTabInNewWindowToolStripMenuItem.AccessibleDescription = Nothing
        Me.WebKitTabInNewWindowToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.WebKitTabInNewWindowToolStripMenuItem, "WebKitTabInNewWindowToolStripMenuItem")
        Me.WebKitTabInNewWindowToolStripMenuItem.BackgroundImage = Nothing
        Me.WebKitTabInNewWindowToolStripMenuItem.Name = "WebKitTabInNewWindowToolStripMenuItem"
        Me.WebKitTabInNewWindowToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CopyLinkAddressToolStripMenuItem1
        '
        Me.CopyLinkAddressToolStripMenuItem1.AccessibleDescription = Nothing
        Me.CopyLinkAddressToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyLinkAddressToolStripMenuItem1, "CopyLinkAddressToolStripMenuItem1")
        Me.CopyLinkAddressToolStripMenuItem1.BackgroundImage = Nothing
        Me.CopyLinkAddressToolStripMenuItem1.Name = "CopyLinkAddressToolStripMenuItem1"
        Me.CopyLinkAddressToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'linkSeparator
        '
        Me.linkSeparator.AccessibleDescription = Nothing
        Me.linkSeparator.AccessibleName = Nothing
        resources.ApplyResources(Me.linkSeparator, "linkSeparator")
        Me.linkSeparator.Name = "linkSeparator"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.AccessibleDescription = Nothing
        Me.ToolStripMenuItem1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        Me.ToolStripMenuItem1.BackgroundImage = Nothing
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.go_previous1
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.AccessibleDescription = Nothing
        Me.ToolStripMenuItem2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        Me.ToolStripMenuItem2.BackgroundImage = Nothing
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.go_next1
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.AccessibleDescription = Nothing
        Me.ToolStripMenuItem3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        Me.ToolStripMenuItem3.BackgroundImage = Nothing
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.view_refresh1
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'SavePageAsToolStripMenuItem
        '
        Me.SavePageAsToolStripMenuItem.AccessibleDescription = Nothing
        Me.SavePageAsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SavePageAsToolStripMenuItem, "SavePageAsToolStripMenuItem")
        Me.SavePageAsToolStripMenuItem.BackgroundImage = Nothing
        Me.SavePageAsToolStripMenuItem.Image = My.Resources.Resources.document_save_as
        Me.SavePageAsToolStripMenuItem.Name = "SavePageAsToolStripMenuItem"
        Me.SavePageAsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.AccessibleDescription = Nothing
        Me.PrintToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        Me.PrintToolStripMenuItem.BackgroundImage = Nothing
        Me.PrintToolStripMenuItem.Image = My.Resources.Resources.printer
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ViewSourceToolStripMenuItem
        '
        Me.ViewSourceToolStripMenuItem.AccessibleDescription = Nothing
        Me.ViewSourceToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ViewSourceToolStripMenuItem, "ViewSourceToolStripMenuItem")
        Me.ViewSourceToolStripMenuItem.BackgroundImage = Nothing
        Me.ViewSourceToolStripMenuItem.Image = My.Resources.Resources.text_x_script
        Me.ViewSourceToolStripMenuItem.Name = "ViewSourceToolStripMenuItem"
        Me.ViewSourceToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AccessibleDescription = Nothing
        Me.ToolStripSeparator7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.AccessibleDescription = Nothing
        Me.PropertiesToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PropertiesToolStripMenuItem, "PropertiesToolStripMenuItem")
        Me.PropertiesToolStripMenuItem.BackgroundImage = Nothing
        Me.PropertiesToolStripMenuItem.Image = My.Resources.Resources.document_properties
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.ShortcutKeyDisplayString = Nothing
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
        '
        'txtStatus
        '
        Me.txtStatus.AccessibleDescription = Nothing
        Me.txtStatus.AccessibleName = Nothing
        resources.ApplyResources(Me.txtStatus, "txtStatus")
        Me.txtStatus.Font = Nothing
        Me.txtStatus.Name = "txtStatus"
        '
        'pnlFind
        '
        Me.pnlFind.AccessibleDescription = Nothing
        Me.pnlFind.AccessibleName = Nothing
        resources.ApplyResources(Me.pnlFind, "pnlFind")
        Me.pnlFind.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnlFind.BackgroundImage = Nothing
        Me.pnlFind.Controls.Add(Me.Button2)
        Me.pnlFind.Controls.Add(Me.Button1)
        Me.pnlFind.Controls.Add(Me.txtFind)
        Me.pnlFind.Controls.Add(Me.Label1)
        Me.pnlFind.Font = Nothing
        Me.pnlFind.Name = "pnlFind"
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Font = Nothing
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Image = My.Resources.Resources.button_red
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Image = My.Resources.Resources.edit_find
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtFind
        '
        Me.txtFind.AccessibleDescription = Nothing
        Me.txtFind.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFind, "txtFind")
        Me.txtFind.BackgroundImage = Nothing
        Me.txtFind.Font = Nothing
        Me.txtFind.Name = "txtFind"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'frmBrowser
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.pnlStatus)
        Me.Controls.Add(Me.wb)
        Me.Controls.Add(Me.pnlFind)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = Nothing
        Me.Name = "frmBrowser"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.normalContext.ResumeLayout(False)
        Me.pnlStatus.ResumeLayout(False)
        Me.pnlStatus.PerformLayout()
        Me.pnlFind.ResumeLayout(False)
        Me.pnlFind.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnBack As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtAddress As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnForward As System.Windows.Forms.ToolStripButton
    Friend WithEvents wb As Skybound.Gecko.GeckoWebBrowser
    Friend WithEvents normalContext As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlStatus As System.Windows.Forms.Panel
    Friend WithEvents prgStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents txtStatus As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CortarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopiarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColarToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GravarTodasAsImagensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuardarPáginaComoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcurarNaPáginaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents PropriedadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisualizarPropriedadesAvançadasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OldViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TakeScreenshotOfThePageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SavePageAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewSourceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JavaScriptConsoleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenLinkInNewTabToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents linkSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GeckoTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebKitTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenLinkInNewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeckoTabInNewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyLinkAddressToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebKitTabInNewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyImageURLToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyImageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenImageInANewTabToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imageSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnlFind As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtFind As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents editSeparator As System.Windows.Forms.ToolStripSeparator

End Class
