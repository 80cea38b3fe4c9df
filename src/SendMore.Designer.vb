<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendMore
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendMore))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxSendto8 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxSendto7 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxSendto6 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBoxSendto5 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxSendto4 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxSendto3 = New System.Windows.Forms.TextBox
        Me.TextBoxSendto2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BTNApply = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBoxSendto8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBoxSendto7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBoxSendto6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TextBoxSendto5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TextBoxSendto4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TextBoxSendto3)
        Me.GroupBox1.Controls.Add(Me.TextBoxSendto2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 210)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Send to more e-mails"
        '
        'TextBoxSendto8
        '
        Me.TextBoxSendto8.Location = New System.Drawing.Point(59, 181)
        Me.TextBoxSendto8.Name = "TextBoxSendto8"
        Me.TextBoxSendto8.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxSendto8.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 184)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Send to:"
        '
        'TextBoxSendto7
        '
        Me.TextBoxSendto7.Location = New System.Drawing.Point(59, 155)
        Me.TextBoxSendto7.Name = "TextBoxSendto7"
        Me.TextBoxSendto7.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxSendto7.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Send to:"
        '
        'TextBoxSendto6
        '
        Me.TextBoxSendto6.Location = New System.Drawing.Point(59, 129)
        Me.TextBoxSendto6.Name = "TextBoxSendto6"
        Me.TextBoxSendto6.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxSendto6.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Send to:"
        '
        'TextBoxSendto5
        '
        Me.TextBoxSendto5.Location = New System.Drawing.Point(59, 103)
        Me.TextBoxSendto5.Name = "TextBoxSendto5"
        Me.TextBoxSendto5.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxSendto5.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Send to:"
        '
        'TextBoxSendto4
        '
        Me.TextBoxSendto4.Location = New System.Drawing.Point(59, 77)
        Me.TextBoxSendto4.Name = "TextBoxSendto4"
        Me.TextBoxSendto4.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxSendto4.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Send to:"
        '
        'TextBoxSendto3
        '
        Me.TextBoxSendto3.Location = New System.Drawing.Point(59, 51)
        Me.TextBoxSendto3.Name = "TextBoxSendto3"
        Me.TextBoxSendto3.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxSendto3.TabIndex = 3
        '
        'TextBoxSendto2
        '
        Me.TextBoxSendto2.Location = New System.Drawing.Point(59, 26)
        Me.TextBoxSendto2.Name = "TextBoxSendto2"
        Me.TextBoxSendto2.Size = New System.Drawing.Size(184, 20)
        Me.TextBoxSendto2.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Send to:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Send to:"
        '
        'BTNApply
        '
        Me.BTNApply.Location = New System.Drawing.Point(8, 224)
        Me.BTNApply.Name = "BTNApply"
        Me.BTNApply.Size = New System.Drawing.Size(256, 29)
        Me.BTNApply.TabIndex = 1
        Me.BTNApply.Text = "Apply"
        Me.BTNApply.UseVisualStyleBackColor = True
        '
        'SendMore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ClientSize = New System.Drawing.Size(272, 258)
        Me.Controls.Add(Me.BTNApply)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(278, 282)
        Me.MinimumSize = New System.Drawing.Size(278, 282)
        Me.Name = "SendMore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "More e-mails"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxSendto8 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSendto7 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSendto6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSendto5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSendto4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSendto3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSendto2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BTNApply As System.Windows.Forms.Button
End Class
