<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmError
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
        Me.lblErrorMessage = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblInnerException = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblErrorSource = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblGBVersion = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblGBDefaultBrowser = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblErrorStackTrace = New System.Windows.Forms.Label()
        Me.lblClosingRequired = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Size = New System.Drawing.Size(110, 17)
        Me.Label1.Text = "What happened:"
        Me.Label1.Name = "Label1"
        '
        'lblErrorMessage
        '
        Me.lblErrorMessage.Location = New System.Drawing.Point(128, 12)
        Me.lblErrorMessage.Size = New System.Drawing.Size(440, 34)
        Me.lblErrorMessage.Text = ""
        Me.lblErrorMessage.Name = "lblErrorMessage"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Size = New System.Drawing.Size(110, 17)
        Me.Label2.Text = "Inner error:"
        Me.Label2.Name = "Label2"
        '
        'lblInnerException
        '
        Me.lblInnerException.Location = New System.Drawing.Point(128, 52)
        Me.lblInnerException.Size = New System.Drawing.Size(440, 34)
        Me.lblInnerException.Text = ""
        Me.lblInnerException.Name = "lblInnerException"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 92)
        Me.Label3.Size = New System.Drawing.Size(110, 17)
        Me.Label3.Text = "Source:"
        Me.Label3.Name = "Label3"
        '
        'lblErrorSource
        '
        Me.lblErrorSource.Location = New System.Drawing.Point(128, 92)
        Me.lblErrorSource.Size = New System.Drawing.Size(440, 34)
        Me.lblErrorSource.Text = ""
        Me.lblErrorSource.Name = "lblErrorSource"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 132)
        Me.Label4.Size = New System.Drawing.Size(110, 17)
        Me.Label4.Text = "Version:"
        Me.Label4.Name = "Label4"
        '
        'lblGBVersion
        '
        Me.lblGBVersion.Location = New System.Drawing.Point(128, 132)
        Me.lblGBVersion.Size = New System.Drawing.Size(440, 34)
        Me.lblGBVersion.Text = ""
        Me.lblGBVersion.Name = "lblGBVersion"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 172)
        Me.Label5.Size = New System.Drawing.Size(110, 17)
        Me.Label5.Text = "Default engine:"
        Me.Label5.Name = "Label5"
        '
        'lblGBDefaultBrowser
        '
        Me.lblGBDefaultBrowser.Location = New System.Drawing.Point(128, 172)
        Me.lblGBDefaultBrowser.Size = New System.Drawing.Size(440, 34)
        Me.lblGBDefaultBrowser.Text = ""
        Me.lblGBDefaultBrowser.Name = "lblGBDefaultBrowser"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 212)
        Me.Label6.Size = New System.Drawing.Size(110, 17)
        Me.Label6.Text = "Stack trace:"
        Me.Label6.Name = "Label6"
        '
        'lblErrorStackTrace
        '
        Me.lblErrorStackTrace.Location = New System.Drawing.Point(128, 212)
        Me.lblErrorStackTrace.Size = New System.Drawing.Size(440, 120)
        Me.lblErrorStackTrace.Text = ""
        Me.lblErrorStackTrace.Name = "lblErrorStackTrace"
        '
        'lblClosingRequired
        '
        Me.lblClosingRequired.Location = New System.Drawing.Point(12, 338)
        Me.lblClosingRequired.Size = New System.Drawing.Size(556, 34)
        Me.lblClosingRequired.Text = ""
        Me.lblClosingRequired.Name = "lblClosingRequired"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(493, 378)
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.Text = "Close"
        Me.btnClose.Name = "btnClose"
        '
        'frmError
        '
        Me.ClientSize = New System.Drawing.Size(580, 413)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblClosingRequired)
        Me.Controls.Add(Me.lblErrorStackTrace)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblGBDefaultBrowser)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblGBVersion)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblErrorSource)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblInnerException)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblErrorMessage)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmError"
        Me.Text = "WeltaTor - Error report"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblErrorMessage As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblInnerException As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblErrorSource As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblGBVersion As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblGBDefaultBrowser As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblErrorStackTrace As System.Windows.Forms.Label
    Friend WithEvents lblClosingRequired As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
