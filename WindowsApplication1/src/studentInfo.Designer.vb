<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class studentInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(studentInfo))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.agentCombo = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.photoText = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.IDText = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.lookupListBox = New System.Windows.Forms.ListBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.femaleRadio = New System.Windows.Forms.RadioButton
        Me.maleRadio = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.dobDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.studentNameText = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.passportNoText = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.contactNoText = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.emailText = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cityText = New System.Windows.Forms.TextBox
        Me.address2Text = New System.Windows.Forms.TextBox
        Me.address1Text = New System.Windows.Forms.TextBox
        Me.SImage = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.expText = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ieltsScoreText = New System.Windows.Forms.TextBox
        Me.courseNameText = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.countryCombo = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.exitButton = New System.Windows.Forms.Button
        Me.deleteButton = New System.Windows.Forms.Button
        Me.saveButton = New System.Windows.Forms.Button
        Me.picFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.classColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.yearColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.percentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.engMarksColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.SImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.agentCombo)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.photoText)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.SImage)
        Me.Panel1.Location = New System.Drawing.Point(12, 38)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(623, 244)
        Me.Panel1.TabIndex = 7
        '
        'agentCombo
        '
        Me.agentCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.agentCombo.FormattingEnabled = True
        Me.agentCombo.Location = New System.Drawing.Point(427, 207)
        Me.agentCombo.Name = "agentCombo"
        Me.agentCombo.Size = New System.Drawing.Size(171, 21)
        Me.agentCombo.TabIndex = 34
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label4.Location = New System.Drawing.Point(403, 192)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "Reffered By"
        '
        'photoText
        '
        Me.photoText.Enabled = False
        Me.photoText.Location = New System.Drawing.Point(403, 176)
        Me.photoText.Multiline = True
        Me.photoText.Name = "photoText"
        Me.photoText.Size = New System.Drawing.Size(195, 18)
        Me.photoText.TabIndex = 8
        Me.photoText.TabStop = False
        Me.photoText.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.IDText)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.lookupListBox)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.femaleRadio)
        Me.GroupBox6.Controls.Add(Me.maleRadio)
        Me.GroupBox6.Controls.Add(Me.Label2)
        Me.GroupBox6.Controls.Add(Me.dobDateTimePicker)
        Me.GroupBox6.Controls.Add(Me.studentNameText)
        Me.GroupBox6.Controls.Add(Me.Label1)
        Me.GroupBox6.Controls.Add(Me.passportNoText)
        Me.GroupBox6.Location = New System.Drawing.Point(15, 7)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(385, 99)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Personal Info"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.Location = New System.Drawing.Point(10, 74)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(66, 13)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Passport no."
        '
        'IDText
        '
        Me.IDText.Location = New System.Drawing.Point(306, 12)
        Me.IDText.Name = "IDText"
        Me.IDText.ReadOnly = True
        Me.IDText.Size = New System.Drawing.Size(59, 20)
        Me.IDText.TabIndex = 7
        Me.IDText.TabStop = False
        Me.IDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label16.Location = New System.Drawing.Point(280, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "ID"
        '
        'lookupListBox
        '
        Me.lookupListBox.FormattingEnabled = True
        Me.lookupListBox.Location = New System.Drawing.Point(80, 28)
        Me.lookupListBox.Name = "lookupListBox"
        Me.lookupListBox.Size = New System.Drawing.Size(194, 95)
        Me.lookupListBox.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(186, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Gender"
        '
        'femaleRadio
        '
        Me.femaleRadio.AutoSize = True
        Me.femaleRadio.Location = New System.Drawing.Point(306, 45)
        Me.femaleRadio.Name = "femaleRadio"
        Me.femaleRadio.Size = New System.Drawing.Size(59, 17)
        Me.femaleRadio.TabIndex = 4
        Me.femaleRadio.TabStop = True
        Me.femaleRadio.Text = "Female"
        Me.femaleRadio.UseVisualStyleBackColor = True
        '
        'maleRadio
        '
        Me.maleRadio.AutoSize = True
        Me.maleRadio.Checked = True
        Me.maleRadio.Location = New System.Drawing.Point(237, 45)
        Me.maleRadio.Name = "maleRadio"
        Me.maleRadio.Size = New System.Drawing.Size(48, 17)
        Me.maleRadio.TabIndex = 3
        Me.maleRadio.TabStop = True
        Me.maleRadio.Text = "Male"
        Me.maleRadio.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label2.Location = New System.Drawing.Point(8, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Date Of Birth"
        '
        'dobDateTimePicker
        '
        Me.dobDateTimePicker.CustomFormat = "dd/MM/yyyy"
        Me.dobDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dobDateTimePicker.Location = New System.Drawing.Point(81, 43)
        Me.dobDateTimePicker.MaxDate = New Date(2020, 12, 31, 0, 0, 0, 0)
        Me.dobDateTimePicker.MinDate = New Date(1954, 1, 1, 0, 0, 0, 0)
        Me.dobDateTimePicker.Name = "dobDateTimePicker"
        Me.dobDateTimePicker.Size = New System.Drawing.Size(93, 20)
        Me.dobDateTimePicker.TabIndex = 2
        '
        'studentNameText
        '
        Me.studentNameText.Location = New System.Drawing.Point(80, 12)
        Me.studentNameText.Name = "studentNameText"
        Me.studentNameText.Size = New System.Drawing.Size(194, 20)
        Me.studentNameText.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(8, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        '
        'passportNoText
        '
        Me.passportNoText.Location = New System.Drawing.Point(80, 71)
        Me.passportNoText.MaxLength = 10
        Me.passportNoText.Name = "passportNoText"
        Me.passportNoText.Size = New System.Drawing.Size(94, 20)
        Me.passportNoText.TabIndex = 5
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.contactNoText)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.emailText)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.cityText)
        Me.GroupBox5.Controls.Add(Me.address2Text)
        Me.GroupBox5.Controls.Add(Me.address1Text)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 112)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(385, 123)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Contact Information"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(7, 103)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Contact No."
        '
        'contactNoText
        '
        Me.contactNoText.Location = New System.Drawing.Point(73, 99)
        Me.contactNoText.Name = "contactNoText"
        Me.contactNoText.Size = New System.Drawing.Size(179, 20)
        Me.contactNoText.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(7, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = " Email ID"
        '
        'emailText
        '
        Me.emailText.Location = New System.Drawing.Point(73, 76)
        Me.emailText.Name = "emailText"
        Me.emailText.Size = New System.Drawing.Size(179, 20)
        Me.emailText.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(7, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = " City"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(5, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Address"
        '
        'cityText
        '
        Me.cityText.Location = New System.Drawing.Point(73, 55)
        Me.cityText.Name = "cityText"
        Me.cityText.Size = New System.Drawing.Size(179, 20)
        Me.cityText.TabIndex = 7
        '
        'address2Text
        '
        Me.address2Text.Location = New System.Drawing.Point(73, 35)
        Me.address2Text.Name = "address2Text"
        Me.address2Text.Size = New System.Drawing.Size(292, 20)
        Me.address2Text.TabIndex = 6
        '
        'address1Text
        '
        Me.address1Text.Location = New System.Drawing.Point(73, 14)
        Me.address1Text.Name = "address1Text"
        Me.address1Text.Size = New System.Drawing.Size(292, 20)
        Me.address1Text.TabIndex = 5
        '
        'SImage
        '
        Me.SImage.BackgroundImage = My.Resources.Resources.defaultImage
        Me.SImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SImage.Location = New System.Drawing.Point(416, 16)
        Me.SImage.Name = "SImage"
        Me.SImage.Size = New System.Drawing.Size(182, 166)
        Me.SImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SImage.TabIndex = 7
        Me.SImage.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.expText)
        Me.GroupBox3.Location = New System.Drawing.Point(356, 282)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(279, 85)
        Me.GroupBox3.TabIndex = 31
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Experience"
        '
        'expText
        '
        Me.expText.Location = New System.Drawing.Point(6, 19)
        Me.expText.Multiline = True
        Me.expText.Name = "expText"
        Me.expText.Size = New System.Drawing.Size(240, 42)
        Me.expText.TabIndex = 31
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.ieltsScoreText)
        Me.GroupBox4.Controls.Add(Me.courseNameText)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.countryCombo)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Location = New System.Drawing.Point(355, 360)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(280, 111)
        Me.GroupBox4.TabIndex = 32
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Interest"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(16, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 13)
        Me.Label14.TabIndex = 34
        Me.Label14.Text = " IELTS Score"
        '
        'ieltsScoreText
        '
        Me.ieltsScoreText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ieltsScoreText.ForeColor = System.Drawing.Color.Green
        Me.ieltsScoreText.Location = New System.Drawing.Point(118, 71)
        Me.ieltsScoreText.MaxLength = 3
        Me.ieltsScoreText.Name = "ieltsScoreText"
        Me.ieltsScoreText.Size = New System.Drawing.Size(78, 22)
        Me.ieltsScoreText.TabIndex = 35
        '
        'courseNameText
        '
        Me.courseNameText.Location = New System.Drawing.Point(75, 43)
        Me.courseNameText.Name = "courseNameText"
        Me.courseNameText.Size = New System.Drawing.Size(171, 20)
        Me.courseNameText.TabIndex = 33
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(6, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 13)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = "Course"
        '
        'countryCombo
        '
        Me.countryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.countryCombo.FormattingEnabled = True
        Me.countryCombo.Location = New System.Drawing.Point(75, 13)
        Me.countryCombo.Name = "countryCombo"
        Me.countryCombo.Size = New System.Drawing.Size(171, 21)
        Me.countryCombo.TabIndex = 32
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(6, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Country"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Haettenschweiler", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label15.Location = New System.Drawing.Point(218, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(183, 28)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Student Information"
        '
        'exitButton
        '
        Me.exitButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.Location = New System.Drawing.Point(654, 399)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(85, 50)
        Me.exitButton.TabIndex = 36
        Me.exitButton.Text = "&Exit"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.exitButton.UseVisualStyleBackColor = True
        '
        'deleteButton
        '
        Me.deleteButton.Image = My.Resources.Resources.EmptyTrash
        Me.deleteButton.Location = New System.Drawing.Point(654, 325)
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(85, 49)
        Me.deleteButton.TabIndex = 35
        Me.deleteButton.Text = "&Delete"
        Me.deleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.deleteButton.UseVisualStyleBackColor = True
        '
        'saveButton
        '
        Me.saveButton.Image = My.Resources.Resources.Floppy
        Me.saveButton.Location = New System.Drawing.Point(654, 249)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(85, 46)
        Me.saveButton.TabIndex = 34
        Me.saveButton.Text = "Save"
        Me.saveButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'picFileDialog
        '
        Me.picFileDialog.FileName = "OpenFileDialog1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.DataGridView1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 282)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(343, 189)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Education"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.classColumn, Me.yearColumn, Me.percentColumn, Me.engMarksColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(10, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(326, 150)
        Me.DataGridView1.TabIndex = 38
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(651, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 158)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'classColumn
        '
        Me.classColumn.HeaderText = "Class"
        Me.classColumn.MaxInputLength = 20
        Me.classColumn.Name = "classColumn"
        '
        'yearColumn
        '
        Me.yearColumn.HeaderText = "Year"
        Me.yearColumn.MaxInputLength = 4
        Me.yearColumn.Name = "yearColumn"
        Me.yearColumn.Width = 50
        '
        'percentColumn
        '
        Me.percentColumn.HeaderText = "%age"
        Me.percentColumn.MaxInputLength = 4
        Me.percentColumn.Name = "percentColumn"
        Me.percentColumn.Width = 50
        '
        'engMarksColumn
        '
        Me.engMarksColumn.HeaderText = "Eng %age"
        Me.engMarksColumn.MaxInputLength = 4
        Me.engMarksColumn.Name = "engMarksColumn"
        Me.engMarksColumn.Width = 80
        '
        'studentInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(751, 493)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "studentInfo"
        Me.Text = "studentInfo"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.SImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SImage As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents expText As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cityText As System.Windows.Forms.TextBox
    Friend WithEvents address2Text As System.Windows.Forms.TextBox
    Friend WithEvents address1Text As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents countryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents dobDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents studentNameText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents contactNoText As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents emailText As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents femaleRadio As System.Windows.Forms.RadioButton
    Friend WithEvents maleRadio As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents picFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents lookupListBox As System.Windows.Forms.ListBox
    Friend WithEvents courseNameText As System.Windows.Forms.TextBox
    Friend WithEvents IDText As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents passportNoText As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ieltsScoreText As System.Windows.Forms.TextBox
    Friend WithEvents photoText As System.Windows.Forms.TextBox
    Friend WithEvents agentCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents classColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents yearColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents percentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents engMarksColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
