<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class summaryStats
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(summaryStats))
        Me.Label2 = New System.Windows.Forms.Label
        Me.yearCombo = New System.Windows.Forms.ComboBox
        Me.appliedText = New System.Windows.Forms.TextBox
        Me.grantedText = New System.Windows.Forms.TextBox
        Me.deniedText = New System.Windows.Forms.TextBox
        Me.visaUPText = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.closeButton = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.letterOfferText = New System.Windows.Forms.TextBox
        Me.letterVisaText = New System.Windows.Forms.TextBox
        Me.letterUPText = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.countryCombo = New System.Windows.Forms.ComboBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Students Applied"
        '
        'yearCombo
        '
        Me.yearCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.yearCombo.FormattingEnabled = True
        Me.yearCombo.Location = New System.Drawing.Point(20, 20)
        Me.yearCombo.Name = "yearCombo"
        Me.yearCombo.Size = New System.Drawing.Size(87, 21)
        Me.yearCombo.TabIndex = 5
        '
        'appliedText
        '
        Me.appliedText.Location = New System.Drawing.Point(27, 116)
        Me.appliedText.Name = "appliedText"
        Me.appliedText.Size = New System.Drawing.Size(71, 20)
        Me.appliedText.TabIndex = 7
        '
        'grantedText
        '
        Me.grantedText.Location = New System.Drawing.Point(135, 32)
        Me.grantedText.Name = "grantedText"
        Me.grantedText.Size = New System.Drawing.Size(71, 20)
        Me.grantedText.TabIndex = 8
        '
        'deniedText
        '
        Me.deniedText.Location = New System.Drawing.Point(253, 32)
        Me.deniedText.Name = "deniedText"
        Me.deniedText.Size = New System.Drawing.Size(71, 20)
        Me.deniedText.TabIndex = 9
        '
        'visaUPText
        '
        Me.visaUPText.Location = New System.Drawing.Point(18, 32)
        Me.visaUPText.Name = "visaUPText"
        Me.visaUPText.Size = New System.Drawing.Size(71, 20)
        Me.visaUPText.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(121, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(196, 29)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Yearly Statistics"
        '
        'closeButton
        '
        Me.closeButton.Image = My.Resources.Resources.Close
        Me.closeButton.Location = New System.Drawing.Point(167, 328)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(94, 48)
        Me.closeButton.TabIndex = 42
        Me.closeButton.Text = "&Close"
        Me.closeButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeButton.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.yearCombo)
        Me.GroupBox1.Location = New System.Drawing.Point(27, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(122, 54)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Year"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.grantedText)
        Me.GroupBox2.Controls.Add(Me.deniedText)
        Me.GroupBox2.Controls.Add(Me.visaUPText)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 239)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(349, 67)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Visa Status"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Under Processing"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(250, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Visa Denied"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(132, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Visa Granted"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.letterOfferText)
        Me.GroupBox3.Controls.Add(Me.letterVisaText)
        Me.GroupBox3.Controls.Add(Me.letterUPText)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 153)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(349, 67)
        Me.GroupBox3.TabIndex = 45
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "College/University Stat"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Under Processing"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(250, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Visa Letter"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(132, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Offer Letter"
        '
        'letterOfferText
        '
        Me.letterOfferText.Location = New System.Drawing.Point(135, 32)
        Me.letterOfferText.Name = "letterOfferText"
        Me.letterOfferText.Size = New System.Drawing.Size(71, 20)
        Me.letterOfferText.TabIndex = 8
        '
        'letterVisaText
        '
        Me.letterVisaText.Location = New System.Drawing.Point(253, 32)
        Me.letterVisaText.Name = "letterVisaText"
        Me.letterVisaText.Size = New System.Drawing.Size(71, 20)
        Me.letterVisaText.TabIndex = 9
        '
        'letterUPText
        '
        Me.letterUPText.Location = New System.Drawing.Point(18, 32)
        Me.letterUPText.Name = "letterUPText"
        Me.letterUPText.Size = New System.Drawing.Size(71, 20)
        Me.letterUPText.TabIndex = 10
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.isLogo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(353, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(82, 115)
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        '
        'countryCombo
        '
        Me.countryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.countryCombo.FormattingEnabled = True
        Me.countryCombo.Location = New System.Drawing.Point(15, 16)
        Me.countryCombo.Name = "countryCombo"
        Me.countryCombo.Size = New System.Drawing.Size(121, 21)
        Me.countryCombo.TabIndex = 47
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.countryCombo)
        Me.GroupBox4.Location = New System.Drawing.Point(181, 39)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(149, 49)
        Me.GroupBox4.TabIndex = 48
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Select Country"
        '
        'summaryStats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 403)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.closeButton)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.appliedText)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "summaryStats"
        Me.Text = "Yearly Performance"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents yearCombo As System.Windows.Forms.ComboBox
    Friend WithEvents appliedText As System.Windows.Forms.TextBox
    Friend WithEvents grantedText As System.Windows.Forms.TextBox
    Friend WithEvents deniedText As System.Windows.Forms.TextBox
    Friend WithEvents visaUPText As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents letterOfferText As System.Windows.Forms.TextBox
    Friend WithEvents letterVisaText As System.Windows.Forms.TextBox
    Friend WithEvents letterUPText As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents countryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
