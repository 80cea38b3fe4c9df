<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSettings = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripAbout = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTemplates = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Undo = New System.Windows.Forms.ToolStripButton()
        Me.redo = New System.Windows.Forms.ToolStripButton()
        Me.copy = New System.Windows.Forms.ToolStripButton()
        Me.cut = New System.Windows.Forms.ToolStripButton()
        Me.paste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripTime = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.RichTextBoxContent = New System.Windows.Forms.RichTextBox()
        Me.BTNSendMail = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxSendMailTo = New System.Windows.Forms.TextBox()
        Me.TextBoxSubject = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SendMail = New System.Windows.Forms.Timer(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBarSending = New System.Windows.Forms.ToolStripProgressBar()
        Me.BTNContacts = New System.Windows.Forms.Button()
        Me.BTNSendMoreEmails = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.ToolStripSettings, Me.ToolStripSeparator1, Me.ToolStripAbout, Me.ToolStripSeparator2, Me.ToolStripTemplates, Me.ToolStripSeparator5, Me.Undo, Me.redo, Me.copy, Me.cut, Me.paste, Me.ToolStripDate, Me.ToolStripTime, Me.ToolStripSeparator4})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(447, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSettings
        '
        Me.ToolStripSettings.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripSettings.Name = "ToolStripSettings"
        Me.ToolStripSettings.Size = New System.Drawing.Size(49, 22)
        Me.ToolStripSettings.Text = "Settings"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripAbout
        '
        Me.ToolStripAbout.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripAbout.Name = "ToolStripAbout"
        Me.ToolStripAbout.Size = New System.Drawing.Size(40, 22)
        Me.ToolStripAbout.Text = "About"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripTemplates
        '
        Me.ToolStripTemplates.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStripTemplates.Name = "ToolStripTemplates"
        Me.ToolStripTemplates.Size = New System.Drawing.Size(62, 22)
        Me.ToolStripTemplates.Text = "Templates"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'Undo
        '
        Me.Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Undo.Image = CType(resources.GetObject("Undo.Image"), System.Drawing.Image)
        Me.Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Undo.Name = "Undo"
        Me.Undo.Size = New System.Drawing.Size(23, 22)
        Me.Undo.Text = "Undo"
        '
        'redo
        '
        Me.redo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.redo.Image = CType(resources.GetObject("redo.Image"), System.Drawing.Image)
        Me.redo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.redo.Name = "redo"
        Me.redo.Size = New System.Drawing.Size(23, 22)
        Me.redo.Text = "Redo"
        '
        'copy
        '
        Me.copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.copy.Image = CType(resources.GetObject("copy.Image"), System.Drawing.Image)
        Me.copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.copy.Name = "copy"
        Me.copy.Size = New System.Drawing.Size(23, 22)
        Me.copy.Text = "Copy"
        '
        'cut
        '
        Me.cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.cut.Image = CType(resources.GetObject("cut.Image"), System.Drawing.Image)
        Me.cut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.cut.Name = "cut"
        Me.cut.Size = New System.Drawing.Size(23, 22)
        Me.cut.Text = "Cut"
        '
        'paste
        '
        Me.paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.paste.Image = CType(resources.GetObject("paste.Image"), System.Drawing.Image)
        Me.paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.paste.Name = "paste"
        Me.paste.Size = New System.Drawing.Size(23, 22)
        Me.paste.Text = "Paste"
        '
        'ToolStripDate
        '
        Me.ToolStripDate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDate.Image = CType(resources.GetObject("ToolStripDate.Image"), System.Drawing.Image)
        Me.ToolStripDate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDate.Name = "ToolStripDate"
        Me.ToolStripDate.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripDate.Text = "Add date from today"
        '
        'ToolStripTime
        '
        Me.ToolStripTime.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripTime.Image = CType(resources.GetObject("ToolStripTime.Image"), System.Drawing.Image)
        Me.ToolStripTime.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripTime.Name = "ToolStripTime"
        Me.ToolStripTime.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripTime.Text = "Add actuel time"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'RichTextBoxContent
        '
        Me.RichTextBoxContent.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxContent.Location = New System.Drawing.Point(0, 98)
        Me.RichTextBoxContent.Name = "RichTextBoxContent"
        Me.RichTextBoxContent.Size = New System.Drawing.Size(447, 221)
        Me.RichTextBoxContent.TabIndex = 2
        Me.RichTextBoxContent.Text = ""
        '
        'BTNSendMail
        '
        Me.BTNSendMail.Location = New System.Drawing.Point(309, 42)
        Me.BTNSendMail.Name = "BTNSendMail"
        Me.BTNSendMail.Size = New System.Drawing.Size(87, 26)
        Me.BTNSendMail.TabIndex = 3
        Me.BTNSendMail.Text = "Send!"
        Me.BTNSendMail.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Send mail to:"
        '
        'TextBoxSendMailTo
        '
        Me.TextBoxSendMailTo.Location = New System.Drawing.Point(80, 46)
        Me.TextBoxSendMailTo.Name = "TextBoxSendMailTo"
        Me.TextBoxSendMailTo.Size = New System.Drawing.Size(175, 20)
        Me.TextBoxSendMailTo.TabIndex = 5
        '
        'TextBoxSubject
        '
        Me.TextBoxSubject.Location = New System.Drawing.Point(80, 72)
        Me.TextBoxSubject.Name = "TextBoxSubject"
        Me.TextBoxSubject.Size = New System.Drawing.Size(316, 20)
        Me.TextBoxSubject.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Subject:"
        '
        'SendMail
        '
        Me.SendMail.Interval = 10
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ProgressBarSending})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 320)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(447, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(55, 17)
        Me.ToolStripStatusLabel1.Text = "Progress:"
        '
        'ProgressBarSending
        '
        Me.ProgressBarSending.Name = "ProgressBarSending"
        Me.ProgressBarSending.Size = New System.Drawing.Size(100, 16)
        '
        'BTNContacts
        '
        Me.BTNContacts.BackgroundImage = CType(resources.GetObject("BTNContacts.BackgroundImage"), System.Drawing.Image)
        Me.BTNContacts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BTNContacts.Location = New System.Drawing.Point(261, 42)
        Me.BTNContacts.Name = "BTNContacts"
        Me.BTNContacts.Size = New System.Drawing.Size(24, 26)
        Me.BTNContacts.TabIndex = 9
        Me.BTNContacts.UseVisualStyleBackColor = True
        '
        'BTNSendMoreEmails
        '
        Me.BTNSendMoreEmails.BackgroundImage = CType(resources.GetObject("BTNSendMoreEmails.BackgroundImage"), System.Drawing.Image)
        Me.BTNSendMoreEmails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BTNSendMoreEmails.Location = New System.Drawing.Point(285, 42)
        Me.BTNSendMoreEmails.Name = "BTNSendMoreEmails"
        Me.BTNSendMoreEmails.Size = New System.Drawing.Size(24, 26)
        Me.BTNSendMoreEmails.TabIndex = 10
        Me.BTNSendMoreEmails.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDark
        Me.ClientSize = New System.Drawing.Size(447, 342)
        Me.Controls.Add(Me.BTNSendMoreEmails)
        Me.Controls.Add(Me.BTNContacts)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBoxSubject)
        Me.Controls.Add(Me.TextBoxSendMailTo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BTNSendMail)
        Me.Controls.Add(Me.RichTextBoxContent)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(424, 376)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mail It"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Undo As System.Windows.Forms.ToolStripButton
    Friend WithEvents redo As System.Windows.Forms.ToolStripButton
    Friend WithEvents copy As System.Windows.Forms.ToolStripButton
    Friend WithEvents cut As System.Windows.Forms.ToolStripButton
    Friend WithEvents paste As System.Windows.Forms.ToolStripButton
    Friend WithEvents RichTextBoxContent As System.Windows.Forms.RichTextBox
    Friend WithEvents BTNSendMail As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSendMailTo As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSettings As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripAbout As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextBoxSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SendMail As System.Windows.Forms.Timer
    Friend WithEvents ToolStripDate As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripTime As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBarSending As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripTemplates As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BTNContacts As System.Windows.Forms.Button
    Friend WithEvents BTNSendMoreEmails As System.Windows.Forms.Button

End Class
