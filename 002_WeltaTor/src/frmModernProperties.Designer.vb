<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModernProperties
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Size = New System.Drawing.Size(70, 17)
        Me.Label1.Text = "Address:"
        Me.Label1.Name = "Label1"
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(90, 15)
        Me.lblAddress.Size = New System.Drawing.Size(380, 34)
        Me.lblAddress.Text = ""
        Me.lblAddress.Name = "lblAddress"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Size = New System.Drawing.Size(70, 17)
        Me.Label2.Text = "Title:"
        Me.Label2.Name = "Label2"
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(90, 52)
        Me.lblTitle.Size = New System.Drawing.Size(380, 34)
        Me.lblTitle.Text = ""
        Me.lblTitle.Name = "lblTitle"
        '
        'frmModernProperties
        '
        Me.ClientSize = New System.Drawing.Size(480, 110)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmModernProperties"
        Me.Text = "Page properties"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label

End Class
