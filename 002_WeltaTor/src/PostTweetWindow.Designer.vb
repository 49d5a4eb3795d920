<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PostTweet
    Inherits System.Windows.Forms.UserControl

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
        Me.pnlTwitterWait = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtTwitterTweet = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtTwitterPass = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtTwitterUser = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.pnlTwitterWait.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTwitterWait
        '
        Me.pnlTwitterWait.BackColor = System.Drawing.Color.White
        Me.pnlTwitterWait.Controls.Add(Me.Label9)
        Me.pnlTwitterWait.Location = New System.Drawing.Point(0, 166)
        Me.pnlTwitterWait.Name = "pnlTwitterWait"
        Me.pnlTwitterWait.Size = New System.Drawing.Size(342, 37)
        Me.pnlTwitterWait.TabIndex = 23
        Me.pnlTwitterWait.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(319, 26)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Please wait, posting tweet..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Don't forget: you need an active internet " & _
            "conection to post tweets!"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(6, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(176, 17)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Tweet (maximum 140 chars.):"
        '
        'txtTwitterTweet
        '
        Me.txtTwitterTweet.Location = New System.Drawing.Point(6, 96)
        Me.txtTwitterTweet.MaxLength = 140
        Me.txtTwitterTweet.Multiline = True
        Me.txtTwitterTweet.Name = "txtTwitterTweet"
        Me.txtTwitterTweet.Size = New System.Drawing.Size(333, 41)
        Me.txtTwitterTweet.TabIndex = 21
        '
        'Button5
        '
        Me.Button5.Image = My.Resources.Resources.process_stop
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.Location = New System.Drawing.Point(5, 165)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(140, 33)
        Me.Button5.TabIndex = 20
        Me.Button5.Text = "Cancel"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.go_next1
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.Location = New System.Drawing.Point(151, 165)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(188, 33)
        Me.Button6.TabIndex = 19
        Me.Button6.Text = "Post it!"
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(5, 136)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(334, 23)
        Me.Button7.TabIndex = 18
        Me.Button7.Text = "Share the page I am visiting"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(3, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 17)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Password"
        '
        'txtTwitterPass
        '
        Me.txtTwitterPass.Location = New System.Drawing.Point(76, 52)
        Me.txtTwitterPass.Name = "txtTwitterPass"
        Me.txtTwitterPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(45)
        Me.txtTwitterPass.Size = New System.Drawing.Size(263, 20)
        Me.txtTwitterPass.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(3, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 17)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Username"
        '
        'txtTwitterUser
        '
        Me.txtTwitterUser.Location = New System.Drawing.Point(76, 31)
        Me.txtTwitterUser.Name = "txtTwitterUser"
        Me.txtTwitterUser.Size = New System.Drawing.Size(263, 20)
        Me.txtTwitterUser.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 15.75!)
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(0, -2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(127, 30)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Post a tweet"
        '
        'PostTweet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.Controls.Add(Me.pnlTwitterWait)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtTwitterTweet)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtTwitterPass)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtTwitterUser)
        Me.Controls.Add(Me.Label7)
        Me.Name = "PostTweet"
        Me.Size = New System.Drawing.Size(342, 200)
        Me.pnlTwitterWait.ResumeLayout(False)
        Me.pnlTwitterWait.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTwitterWait As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTwitterTweet As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTwitterPass As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTwitterUser As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
