<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sendEmailForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(sendEmailForm))
        Me.msgTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToTextBox = New System.Windows.Forms.TextBox
        Me.subjectTextBox = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ccTextBox = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.attachLabel = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.fromCombo = New System.Windows.Forms.ComboBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.closeButton = New System.Windows.Forms.Button
        Me.sendEmailButton = New System.Windows.Forms.Button
        Me.emailFromLabel = New System.Windows.Forms.Label
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'msgTextBox
        '
        Me.msgTextBox.Location = New System.Drawing.Point(54, 173)
        Me.msgTextBox.Multiline = True
        Me.msgTextBox.Name = "msgTextBox"
        Me.msgTextBox.Size = New System.Drawing.Size(618, 185)
        Me.msgTextBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Message"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(20, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "To"
        '
        'ToTextBox
        '
        Me.ToTextBox.Location = New System.Drawing.Point(103, 43)
        Me.ToTextBox.Name = "ToTextBox"
        Me.ToTextBox.Size = New System.Drawing.Size(466, 20)
        Me.ToTextBox.TabIndex = 3
        '
        'subjectTextBox
        '
        Me.subjectTextBox.Location = New System.Drawing.Point(103, 104)
        Me.subjectTextBox.Name = "subjectTextBox"
        Me.subjectTextBox.Size = New System.Drawing.Size(466, 20)
        Me.subjectTextBox.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(55, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Subject"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 429)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(683, 22)
        Me.StatusStrip1.TabIndex = 9
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ccTextBox
        '
        Me.ccTextBox.Location = New System.Drawing.Point(103, 78)
        Me.ccTextBox.Name = "ccTextBox"
        Me.ccTextBox.Size = New System.Drawing.Size(466, 20)
        Me.ccTextBox.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(55, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "CC"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(51, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Attachment:"
        '
        'attachLabel
        '
        Me.attachLabel.AutoSize = True
        Me.attachLabel.ForeColor = System.Drawing.SystemColors.Desktop
        Me.attachLabel.Location = New System.Drawing.Point(121, 127)
        Me.attachLabel.Name = "attachLabel"
        Me.attachLabel.Size = New System.Drawing.Size(0, 13)
        Me.attachLabel.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(55, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "From"
        '
        'fromCombo
        '
        Me.fromCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.fromCombo.FormattingEnabled = True
        Me.fromCombo.Location = New System.Drawing.Point(103, 10)
        Me.fromCombo.Name = "fromCombo"
        Me.fromCombo.Size = New System.Drawing.Size(204, 21)
        Me.fromCombo.TabIndex = 16
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.isLogo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(595, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(76, 117)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'closeButton
        '
        Me.closeButton.Image = Global.WindowsApplication1.My.Resources.Resources.Close
        Me.closeButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.closeButton.Location = New System.Drawing.Point(569, 373)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(103, 44)
        Me.closeButton.TabIndex = 5
        Me.closeButton.Text = "&Close"
        Me.closeButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeButton.UseVisualStyleBackColor = True
        '
        'sendEmailButton
        '
        Me.sendEmailButton.Image = Global.WindowsApplication1.My.Resources.Resources.email
        Me.sendEmailButton.Location = New System.Drawing.Point(401, 373)
        Me.sendEmailButton.Name = "sendEmailButton"
        Me.sendEmailButton.Size = New System.Drawing.Size(102, 44)
        Me.sendEmailButton.TabIndex = 4
        Me.sendEmailButton.Text = "Send"
        Me.sendEmailButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.sendEmailButton.UseVisualStyleBackColor = True
        '
        'emailFromLabel
        '
        Me.emailFromLabel.AutoSize = True
        Me.emailFromLabel.Location = New System.Drawing.Point(330, 17)
        Me.emailFromLabel.Name = "emailFromLabel"
        Me.emailFromLabel.Size = New System.Drawing.Size(0, 13)
        Me.emailFromLabel.TabIndex = 17
        '
        'sendEmailForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 451)
        Me.Controls.Add(Me.emailFromLabel)
        Me.Controls.Add(Me.fromCombo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.attachLabel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ccTextBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.subjectTextBox)
        Me.Controls.Add(Me.closeButton)
        Me.Controls.Add(Me.sendEmailButton)
        Me.Controls.Add(Me.ToTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.msgTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "sendEmailForm"
        Me.Text = "Send Email"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents msgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents sendEmailButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents subjectTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ccTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents attachLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents fromCombo As System.Windows.Forms.ComboBox
    Friend WithEvents emailFromLabel As System.Windows.Forms.Label
End Class
