<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Templates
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RichTextBoxTemplate1 = New System.Windows.Forms.RichTextBox()
        Me.BTNUseTemplate1 = New System.Windows.Forms.Button()
        Me.RichTextBoxTemplate2 = New System.Windows.Forms.RichTextBox()
        Me.BTNUseTemplate2 = New System.Windows.Forms.Button()
        Me.RichTextBoxTemplate3 = New System.Windows.Forms.RichTextBox()
        Me.BTNUseTemplate3 = New System.Windows.Forms.Button()
        Me.RichTextBoxTemplate4 = New System.Windows.Forms.RichTextBox()
        Me.BTNUseTemplate4 = New System.Windows.Forms.Button()
        Me.RichTextBoxTemplate5 = New System.Windows.Forms.RichTextBox()
        Me.BTNUseTemplate5 = New System.Windows.Forms.Button()
        Me.BTNSave = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RichTextBoxTemplate1)
        Me.GroupBox1.Controls.Add(Me.BTNUseTemplate1)
        Me.GroupBox1.Controls.Add(Me.RichTextBoxTemplate2)
        Me.GroupBox1.Controls.Add(Me.BTNUseTemplate2)
        Me.GroupBox1.Controls.Add(Me.RichTextBoxTemplate3)
        Me.GroupBox1.Controls.Add(Me.BTNUseTemplate3)
        Me.GroupBox1.Controls.Add(Me.RichTextBoxTemplate4)
        Me.GroupBox1.Controls.Add(Me.BTNUseTemplate4)
        Me.GroupBox1.Controls.Add(Me.RichTextBoxTemplate5)
        Me.GroupBox1.Controls.Add(Me.BTNUseTemplate5)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(283, 254)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Templates"
        '
        'RichTextBoxTemplate1
        '
        Me.RichTextBoxTemplate1.Location = New System.Drawing.Point(8, 19)
        Me.RichTextBoxTemplate1.Name = "RichTextBoxTemplate1"
        Me.RichTextBoxTemplate1.Size = New System.Drawing.Size(209, 40)
        Me.RichTextBoxTemplate1.TabIndex = 0
        Me.RichTextBoxTemplate1.Text = ""
        '
        'BTNUseTemplate1
        '
        Me.BTNUseTemplate1.Location = New System.Drawing.Point(223, 19)
        Me.BTNUseTemplate1.Name = "BTNUseTemplate1"
        Me.BTNUseTemplate1.Size = New System.Drawing.Size(52, 40)
        Me.BTNUseTemplate1.TabIndex = 1
        Me.BTNUseTemplate1.Text = "Use"
        Me.BTNUseTemplate1.UseVisualStyleBackColor = True
        '
        'RichTextBoxTemplate2
        '
        Me.RichTextBoxTemplate2.Location = New System.Drawing.Point(8, 65)
        Me.RichTextBoxTemplate2.Name = "RichTextBoxTemplate2"
        Me.RichTextBoxTemplate2.Size = New System.Drawing.Size(209, 40)
        Me.RichTextBoxTemplate2.TabIndex = 2
        Me.RichTextBoxTemplate2.Text = ""
        '
        'BTNUseTemplate2
        '
        Me.BTNUseTemplate2.Location = New System.Drawing.Point(223, 65)
        Me.BTNUseTemplate2.Name = "BTNUseTemplate2"
        Me.BTNUseTemplate2.Size = New System.Drawing.Size(52, 40)
        Me.BTNUseTemplate2.TabIndex = 3
        Me.BTNUseTemplate2.Text = "Use"
        Me.BTNUseTemplate2.UseVisualStyleBackColor = True
        '
        'RichTextBoxTemplate3
        '
        Me.RichTextBoxTemplate3.Location = New System.Drawing.Point(8, 111)
        Me.RichTextBoxTemplate3.Name = "RichTextBoxTemplate3"
        Me.RichTextBoxTemplate3.Size = New System.Drawing.Size(209, 40)
        Me.RichTextBoxTemplate3.TabIndex = 4
        Me.RichTextBoxTemplate3.Text = ""
        '
        'BTNUseTemplate3
        '
        Me.BTNUseTemplate3.Location = New System.Drawing.Point(223, 111)
        Me.BTNUseTemplate3.Name = "BTNUseTemplate3"
        Me.BTNUseTemplate3.Size = New System.Drawing.Size(52, 40)
        Me.BTNUseTemplate3.TabIndex = 5
        Me.BTNUseTemplate3.Text = "Use"
        Me.BTNUseTemplate3.UseVisualStyleBackColor = True
        '
        'RichTextBoxTemplate4
        '
        Me.RichTextBoxTemplate4.Location = New System.Drawing.Point(8, 157)
        Me.RichTextBoxTemplate4.Name = "RichTextBoxTemplate4"
        Me.RichTextBoxTemplate4.Size = New System.Drawing.Size(209, 40)
        Me.RichTextBoxTemplate4.TabIndex = 6
        Me.RichTextBoxTemplate4.Text = ""
        '
        'BTNUseTemplate4
        '
        Me.BTNUseTemplate4.Location = New System.Drawing.Point(223, 157)
        Me.BTNUseTemplate4.Name = "BTNUseTemplate4"
        Me.BTNUseTemplate4.Size = New System.Drawing.Size(52, 40)
        Me.BTNUseTemplate4.TabIndex = 7
        Me.BTNUseTemplate4.Text = "Use"
        Me.BTNUseTemplate4.UseVisualStyleBackColor = True
        '
        'RichTextBoxTemplate5
        '
        Me.RichTextBoxTemplate5.Location = New System.Drawing.Point(8, 203)
        Me.RichTextBoxTemplate5.Name = "RichTextBoxTemplate5"
        Me.RichTextBoxTemplate5.Size = New System.Drawing.Size(209, 40)
        Me.RichTextBoxTemplate5.TabIndex = 8
        Me.RichTextBoxTemplate5.Text = ""
        '
        'BTNUseTemplate5
        '
        Me.BTNUseTemplate5.Location = New System.Drawing.Point(223, 203)
        Me.BTNUseTemplate5.Name = "BTNUseTemplate5"
        Me.BTNUseTemplate5.Size = New System.Drawing.Size(52, 40)
        Me.BTNUseTemplate5.TabIndex = 9
        Me.BTNUseTemplate5.Text = "Use"
        Me.BTNUseTemplate5.UseVisualStyleBackColor = True
        '
        'BTNSave
        '
        Me.BTNSave.Location = New System.Drawing.Point(8, 268)
        Me.BTNSave.Name = "BTNSave"
        Me.BTNSave.Size = New System.Drawing.Size(283, 27)
        Me.BTNSave.TabIndex = 1
        Me.BTNSave.Text = "Save"
        Me.BTNSave.UseVisualStyleBackColor = True
        '
        'Templates
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.ClientSize = New System.Drawing.Size(297, 303)
        Me.Controls.Add(Me.BTNSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Templates"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Templates"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RichTextBoxTemplate1 As System.Windows.Forms.RichTextBox
    Friend WithEvents BTNUseTemplate1 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxTemplate2 As System.Windows.Forms.RichTextBox
    Friend WithEvents BTNUseTemplate2 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxTemplate3 As System.Windows.Forms.RichTextBox
    Friend WithEvents BTNUseTemplate3 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxTemplate4 As System.Windows.Forms.RichTextBox
    Friend WithEvents BTNUseTemplate4 As System.Windows.Forms.Button
    Friend WithEvents RichTextBoxTemplate5 As System.Windows.Forms.RichTextBox
    Friend WithEvents BTNUseTemplate5 As System.Windows.Forms.Button
    Friend WithEvents BTNSave As System.Windows.Forms.Button
End Class
