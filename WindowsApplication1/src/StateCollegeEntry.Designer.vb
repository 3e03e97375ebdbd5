<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StateCollegeEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StateCollegeEntry))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.stateCombo = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.countryCombo = New System.Windows.Forms.ComboBox()
        Me.collegeText = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.email5Text = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.email4Text = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.email3Text = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.email2Text = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.address2Text = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.address1Text = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.email1Text = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.contactNameText = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CommissionText = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.closeButton = New System.Windows.Forms.Button()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.modifyButton = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Footlight MT Light", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(219, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(279, 34)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "State College Entry"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.stateCombo)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.countryCombo)
        Me.GroupBox1.Controls.Add(Me.collegeText)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(266, 111)
        Me.GroupBox1.TabIndex = 43
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Country and State"
        '
        'stateCombo
        '
        Me.stateCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stateCombo.FormattingEnabled = True
        Me.stateCombo.Location = New System.Drawing.Point(103, 55)
        Me.stateCombo.Name = "stateCombo"
        Me.stateCombo.Size = New System.Drawing.Size(143, 21)
        Me.stateCombo.TabIndex = 36
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(6, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 35
        Me.Label10.Text = "State Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(5, 29)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 33
        Me.Label8.Text = "Country"
        '
        'countryCombo
        '
        Me.countryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.countryCombo.FormattingEnabled = True
        Me.countryCombo.Location = New System.Drawing.Point(103, 26)
        Me.countryCombo.Name = "countryCombo"
        Me.countryCombo.Size = New System.Drawing.Size(143, 21)
        Me.countryCombo.TabIndex = 34
        '
        'collegeText
        '
        Me.collegeText.Location = New System.Drawing.Point(102, 82)
        Me.collegeText.Name = "collegeText"
        Me.collegeText.Size = New System.Drawing.Size(143, 20)
        Me.collegeText.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(5, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "College Name"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(284, 64)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(433, 401)
        Me.DataGridView1.TabIndex = 44
        '
        'Column1
        '
        Me.Column1.HeaderText = "SNo."
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 40
        '
        'Column2
        '
        Me.Column2.HeaderText = "College Name"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'Column4
        '
        Me.Column4.HeaderText = "Contact Name"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "Commn."
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 50
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.email5Text)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.email4Text)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.email3Text)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.email2Text)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.address2Text)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.address1Text)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.email1Text)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.contactNameText)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.CommissionText)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 181)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(265, 284)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "College Info"
        '
        'email5Text
        '
        Me.email5Text.Location = New System.Drawing.Point(103, 146)
        Me.email5Text.Name = "email5Text"
        Me.email5Text.Size = New System.Drawing.Size(143, 20)
        Me.email5Text.TabIndex = 55
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(5, 149)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "Contact Email"
        '
        'email4Text
        '
        Me.email4Text.Location = New System.Drawing.Point(102, 120)
        Me.email4Text.Name = "email4Text"
        Me.email4Text.Size = New System.Drawing.Size(143, 20)
        Me.email4Text.TabIndex = 53
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(7, 123)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "Contact Email"
        '
        'email3Text
        '
        Me.email3Text.Location = New System.Drawing.Point(102, 94)
        Me.email3Text.Name = "email3Text"
        Me.email3Text.Size = New System.Drawing.Size(143, 20)
        Me.email3Text.TabIndex = 51
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(5, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "Contact Email"
        '
        'email2Text
        '
        Me.email2Text.Location = New System.Drawing.Point(103, 68)
        Me.email2Text.Name = "email2Text"
        Me.email2Text.Size = New System.Drawing.Size(143, 20)
        Me.email2Text.TabIndex = 49
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(7, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 13)
        Me.Label9.TabIndex = 48
        Me.Label9.Text = "Contact Email"
        '
        'address2Text
        '
        Me.address2Text.Location = New System.Drawing.Point(103, 197)
        Me.address2Text.Name = "address2Text"
        Me.address2Text.Size = New System.Drawing.Size(143, 20)
        Me.address2Text.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(7, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Address2"
        '
        'address1Text
        '
        Me.address1Text.Location = New System.Drawing.Point(103, 173)
        Me.address1Text.Name = "address1Text"
        Me.address1Text.Size = New System.Drawing.Size(143, 20)
        Me.address1Text.TabIndex = 45
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(7, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 13)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Address1"
        '
        'email1Text
        '
        Me.email1Text.Location = New System.Drawing.Point(102, 45)
        Me.email1Text.Name = "email1Text"
        Me.email1Text.Size = New System.Drawing.Size(143, 20)
        Me.email1Text.TabIndex = 43
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(6, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Contact Email"
        '
        'contactNameText
        '
        Me.contactNameText.Location = New System.Drawing.Point(102, 19)
        Me.contactNameText.Name = "contactNameText"
        Me.contactNameText.Size = New System.Drawing.Size(143, 20)
        Me.contactNameText.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(6, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 13)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Contact Person"
        '
        'CommissionText
        '
        Me.CommissionText.Location = New System.Drawing.Point(112, 232)
        Me.CommissionText.Name = "CommissionText"
        Me.CommissionText.Size = New System.Drawing.Size(79, 20)
        Me.CommissionText.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(6, 239)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "College Commission"
        '
        'closeButton
        '
        Me.closeButton.Image = My.Resources.Resources.Close
        Me.closeButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.closeButton.Location = New System.Drawing.Point(722, 416)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(94, 48)
        Me.closeButton.TabIndex = 47
        Me.closeButton.Text = "&Close"
        Me.closeButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.closeButton.UseVisualStyleBackColor = True
        '
        'saveButton
        '
        Me.saveButton.Image = My.Resources.Resources.save
        Me.saveButton.Location = New System.Drawing.Point(723, 312)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(90, 48)
        Me.saveButton.TabIndex = 46
        Me.saveButton.Text = "Save"
        Me.saveButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(722, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 158)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'modifyButton
        '
        Me.modifyButton.Image = My.Resources.Resources.modify
        Me.modifyButton.Location = New System.Drawing.Point(723, 363)
        Me.modifyButton.Name = "modifyButton"
        Me.modifyButton.Size = New System.Drawing.Size(90, 48)
        Me.modifyButton.TabIndex = 49
        Me.modifyButton.Text = "Modify"
        Me.modifyButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.modifyButton.UseVisualStyleBackColor = True
        '
        'StateCollegeEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 477)
        Me.Controls.Add(Me.modifyButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.closeButton)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StateCollegeEntry"
        Me.Text = "StateCollegeEntry"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents stateCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents countryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CommissionText As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents collegeText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents closeButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents contactNameText As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents address2Text As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents address1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents email1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents modifyButton As System.Windows.Forms.Button
    Friend WithEvents email5Text As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents email4Text As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents email3Text As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents email2Text As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
