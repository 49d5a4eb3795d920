<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocExplorer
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.deWB = New Skybound.Gecko.GeckoWebBrowser()
        Me.SuspendLayout()
        '
        'deWB
        '
        Me.deWB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.deWB.Name = "deWB"
        '
        'frmDocExplorer
        '
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.deWB)
        Me.Name = "frmDocExplorer"
        Me.Text = "Document explorer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents deWB As Skybound.Gecko.GeckoWebBrowser

End Class
