<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StudentControlCenter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StudentControlCenter))
        Me.picFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.scanDataGridView = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ThumbnailControl1 = New ImageThumbControl.ThumbnailControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.appStatusCombo = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PassportOriginalCheck = New System.Windows.Forms.CheckBox
        Me.passportCopyCheck = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.postGraduationCheck = New System.Windows.Forms.CheckBox
        Me.GraduationCheck = New System.Windows.Forms.CheckBox
        Me.twelveCheck = New System.Windows.Forms.CheckBox
        Me.matricCheck = New System.Windows.Forms.CheckBox
        Me.visaStatusCombo = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.collegeSessionDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.courseText = New System.Windows.Forms.TextBox
        Me.stateCombo = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.countryCombo = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.collegeCombo = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.dobText = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.passportNoText = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.IDRadioButton = New System.Windows.Forms.RadioButton
        Me.nameRadioButton = New System.Windows.Forms.RadioButton
        Me.Label17 = New System.Windows.Forms.Label
        Me.addprofileButton = New System.Windows.Forms.Button
        Me.agentCombo = New System.Windows.Forms.ComboBox
        Me.studentNameComboBox = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ieltsScoreText = New System.Windows.Forms.TextBox
        Me.IDText = New System.Windows.Forms.TextBox
        Me.IDLabel = New System.Windows.Forms.Label
        Me.cityText = New System.Windows.Forms.TextBox
        Me.nameLabel = New System.Windows.Forms.Label
        Me.address2Text = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Address1Text = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.courseFeePaidText = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.courseFeeText = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.AppFeePaidText = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.AppFeeText = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.remarkText = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.exitButton = New System.Windows.Forms.Button
        Me.deleteButton = New System.Windows.Forms.Button
        Me.updateStatusButton = New System.Windows.Forms.Button
        Me.saveButton = New System.Windows.Forms.Button
        Me.SImage = New System.Windows.Forms.PictureBox
        Me.cropButton = New System.Windows.Forms.Button
        Me.emailButton = New System.Windows.Forms.Button
        Me.deleteSelImagesButton = New System.Windows.Forms.Button
        Me.zipScanButton = New System.Windows.Forms.Button
        Me.addScanButton = New System.Windows.Forms.Button
        Me.TabPage2.SuspendLayout()
        CType(Me.scanDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picFileDialog
        '
        Me.picFileDialog.FileName = "OpenFileDialog1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label4.Location = New System.Drawing.Point(270, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(333, 33)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Student Control Center"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.cropButton)
        Me.TabPage2.Controls.Add(Me.emailButton)
        Me.TabPage2.Controls.Add(Me.deleteSelImagesButton)
        Me.TabPage2.Controls.Add(Me.zipScanButton)
        Me.TabPage2.Controls.Add(Me.addScanButton)
        Me.TabPage2.Controls.Add(Me.scanDataGridView)
        Me.TabPage2.Controls.Add(Me.ThumbnailControl1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(799, 459)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Photo Copies"
        '
        'scanDataGridView
        '
        Me.scanDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.scanDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column5, Me.Column4})
        Me.scanDataGridView.Location = New System.Drawing.Point(278, 74)
        Me.scanDataGridView.Name = "scanDataGridView"
        Me.scanDataGridView.Size = New System.Drawing.Size(515, 379)
        Me.scanDataGridView.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.HeaderText = "SNo."
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Description"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Visible = False
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "Scanned Filename"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 370
        '
        'Column5
        '
        Me.Column5.HeaderText = "ID"
        Me.Column5.Name = "Column5"
        Me.Column5.Visible = False
        Me.Column5.Width = 40
        '
        'Column4
        '
        Me.Column4.HeaderText = "Select"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column4.Width = 50
        '
        'ThumbnailControl1
        '
        Me.ThumbnailControl1.FolderPath = Nothing
        Me.ThumbnailControl1.Location = New System.Drawing.Point(6, 6)
        Me.ThumbnailControl1.Name = "ThumbnailControl1"
        Me.ThumbnailControl1.Size = New System.Drawing.Size(266, 447)
        Me.ThumbnailControl1.TabIndex = 0
        Me.ThumbnailControl1.thumbFolderPath = Nothing
        Me.ThumbnailControl1.UseEditor = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Panel7)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(799, 459)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Student Details"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.updateStatusButton)
        Me.GroupBox6.Controls.Add(Me.appStatusCombo)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.PassportOriginalCheck)
        Me.GroupBox6.Controls.Add(Me.saveButton)
        Me.GroupBox6.Controls.Add(Me.passportCopyCheck)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.postGraduationCheck)
        Me.GroupBox6.Controls.Add(Me.GraduationCheck)
        Me.GroupBox6.Controls.Add(Me.twelveCheck)
        Me.GroupBox6.Controls.Add(Me.matricCheck)
        Me.GroupBox6.Controls.Add(Me.visaStatusCombo)
        Me.GroupBox6.Controls.Add(Me.Label5)
        Me.GroupBox6.Location = New System.Drawing.Point(617, 21)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(169, 432)
        Me.GroupBox6.TabIndex = 15
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Official Use Only"
        '
        'appStatusCombo
        '
        Me.appStatusCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.appStatusCombo.FormattingEnabled = True
        Me.appStatusCombo.Location = New System.Drawing.Point(27, 42)
        Me.appStatusCombo.Name = "appStatusCombo"
        Me.appStatusCombo.Size = New System.Drawing.Size(121, 21)
        Me.appStatusCombo.TabIndex = 16
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label7.Location = New System.Drawing.Point(17, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Application Status"
        '
        'PassportOriginalCheck
        '
        Me.PassportOriginalCheck.AutoSize = True
        Me.PassportOriginalCheck.Location = New System.Drawing.Point(26, 338)
        Me.PassportOriginalCheck.Name = "PassportOriginalCheck"
        Me.PassportOriginalCheck.Size = New System.Drawing.Size(105, 17)
        Me.PassportOriginalCheck.TabIndex = 24
        Me.PassportOriginalCheck.Text = "Passport Original"
        Me.PassportOriginalCheck.UseVisualStyleBackColor = True
        '
        'passportCopyCheck
        '
        Me.passportCopyCheck.AutoSize = True
        Me.passportCopyCheck.Location = New System.Drawing.Point(26, 314)
        Me.passportCopyCheck.Name = "passportCopyCheck"
        Me.passportCopyCheck.Size = New System.Drawing.Size(94, 17)
        Me.passportCopyCheck.TabIndex = 23
        Me.passportCopyCheck.Text = "Passport Copy"
        Me.passportCopyCheck.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(17, 179)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(92, 16)
        Me.Label27.TabIndex = 28
        Me.Label27.Text = "Photo Copies"
        '
        'postGraduationCheck
        '
        Me.postGraduationCheck.AutoSize = True
        Me.postGraduationCheck.Location = New System.Drawing.Point(26, 275)
        Me.postGraduationCheck.Name = "postGraduationCheck"
        Me.postGraduationCheck.Size = New System.Drawing.Size(102, 17)
        Me.postGraduationCheck.TabIndex = 22
        Me.postGraduationCheck.Text = "Post Graduation"
        Me.postGraduationCheck.UseVisualStyleBackColor = True
        '
        'GraduationCheck
        '
        Me.GraduationCheck.AutoSize = True
        Me.GraduationCheck.Location = New System.Drawing.Point(26, 252)
        Me.GraduationCheck.Name = "GraduationCheck"
        Me.GraduationCheck.Size = New System.Drawing.Size(78, 17)
        Me.GraduationCheck.TabIndex = 21
        Me.GraduationCheck.Text = "Graduation"
        Me.GraduationCheck.UseVisualStyleBackColor = True
        '
        'twelveCheck
        '
        Me.twelveCheck.AutoSize = True
        Me.twelveCheck.Location = New System.Drawing.Point(26, 228)
        Me.twelveCheck.Name = "twelveCheck"
        Me.twelveCheck.Size = New System.Drawing.Size(47, 17)
        Me.twelveCheck.TabIndex = 20
        Me.twelveCheck.Text = "12th"
        Me.twelveCheck.UseVisualStyleBackColor = True
        '
        'matricCheck
        '
        Me.matricCheck.AutoSize = True
        Me.matricCheck.Location = New System.Drawing.Point(26, 203)
        Me.matricCheck.Name = "matricCheck"
        Me.matricCheck.Size = New System.Drawing.Size(47, 17)
        Me.matricCheck.TabIndex = 19
        Me.matricCheck.Text = "10th"
        Me.matricCheck.UseVisualStyleBackColor = True
        '
        'visaStatusCombo
        '
        Me.visaStatusCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.visaStatusCombo.FormattingEnabled = True
        Me.visaStatusCombo.Location = New System.Drawing.Point(27, 89)
        Me.visaStatusCombo.Name = "visaStatusCombo"
        Me.visaStatusCombo.Size = New System.Drawing.Size(121, 21)
        Me.visaStatusCombo.TabIndex = 17
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label5.Location = New System.Drawing.Point(17, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Visa Status"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.collegeSessionDateTimePicker)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.courseText)
        Me.GroupBox5.Controls.Add(Me.stateCombo)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.countryCombo)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.collegeCombo)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Location = New System.Drawing.Point(21, 223)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(411, 146)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Course Details"
        '
        'collegeSessionDateTimePicker
        '
        Me.collegeSessionDateTimePicker.CustomFormat = "MMMM-yyyy"
        Me.collegeSessionDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.collegeSessionDateTimePicker.Location = New System.Drawing.Point(110, 120)
        Me.collegeSessionDateTimePicker.Name = "collegeSessionDateTimePicker"
        Me.collegeSessionDateTimePicker.Size = New System.Drawing.Size(122, 20)
        Me.collegeSessionDateTimePicker.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label12.Location = New System.Drawing.Point(14, 122)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Univ. Session"
        '
        'courseText
        '
        Me.courseText.Location = New System.Drawing.Point(110, 95)
        Me.courseText.Name = "courseText"
        Me.courseText.Size = New System.Drawing.Size(278, 20)
        Me.courseText.TabIndex = 7
        '
        'stateCombo
        '
        Me.stateCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.stateCombo.FormattingEnabled = True
        Me.stateCombo.Location = New System.Drawing.Point(110, 41)
        Me.stateCombo.Name = "stateCombo"
        Me.stateCombo.Size = New System.Drawing.Size(278, 21)
        Me.stateCombo.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label8.Location = New System.Drawing.Point(13, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "State"
        '
        'countryCombo
        '
        Me.countryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.countryCombo.FormattingEnabled = True
        Me.countryCombo.Location = New System.Drawing.Point(110, 16)
        Me.countryCombo.Name = "countryCombo"
        Me.countryCombo.Size = New System.Drawing.Size(278, 21)
        Me.countryCombo.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(13, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Country"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label10.Location = New System.Drawing.Point(13, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Course Applied"
        '
        'collegeCombo
        '
        Me.collegeCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.collegeCombo.FormattingEnabled = True
        Me.collegeCombo.Location = New System.Drawing.Point(110, 68)
        Me.collegeCombo.Name = "collegeCombo"
        Me.collegeCombo.Size = New System.Drawing.Size(278, 21)
        Me.collegeCombo.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(12, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "University/College"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.dobText)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.passportNoText)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.IDRadioButton)
        Me.GroupBox4.Controls.Add(Me.nameRadioButton)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.addprofileButton)
        Me.GroupBox4.Controls.Add(Me.agentCombo)
        Me.GroupBox4.Controls.Add(Me.studentNameComboBox)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.ieltsScoreText)
        Me.GroupBox4.Controls.Add(Me.IDText)
        Me.GroupBox4.Controls.Add(Me.IDLabel)
        Me.GroupBox4.Controls.Add(Me.SImage)
        Me.GroupBox4.Controls.Add(Me.cityText)
        Me.GroupBox4.Controls.Add(Me.nameLabel)
        Me.GroupBox4.Controls.Add(Me.address2Text)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.Address1Text)
        Me.GroupBox4.Location = New System.Drawing.Point(21, 18)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(590, 198)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Student Information"
        '
        'dobText
        '
        Me.dobText.Enabled = False
        Me.dobText.Location = New System.Drawing.Point(287, 65)
        Me.dobText.Name = "dobText"
        Me.dobText.Size = New System.Drawing.Size(101, 20)
        Me.dobText.TabIndex = 49
        Me.dobText.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label16.Location = New System.Drawing.Point(204, 67)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 48
        Me.Label16.Text = "Date Of Birth"
        '
        'passportNoText
        '
        Me.passportNoText.Enabled = False
        Me.passportNoText.Location = New System.Drawing.Point(79, 63)
        Me.passportNoText.Name = "passportNoText"
        Me.passportNoText.Size = New System.Drawing.Size(101, 20)
        Me.passportNoText.TabIndex = 47
        Me.passportNoText.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label1.Location = New System.Drawing.Point(6, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Passport No."
        '
        'IDRadioButton
        '
        Me.IDRadioButton.AutoSize = True
        Me.IDRadioButton.Location = New System.Drawing.Point(80, 14)
        Me.IDRadioButton.Name = "IDRadioButton"
        Me.IDRadioButton.Size = New System.Drawing.Size(36, 17)
        Me.IDRadioButton.TabIndex = 45
        Me.IDRadioButton.Text = "ID"
        Me.IDRadioButton.UseVisualStyleBackColor = True
        '
        'nameRadioButton
        '
        Me.nameRadioButton.AutoSize = True
        Me.nameRadioButton.Checked = True
        Me.nameRadioButton.Location = New System.Drawing.Point(153, 14)
        Me.nameRadioButton.Name = "nameRadioButton"
        Me.nameRadioButton.Size = New System.Drawing.Size(53, 17)
        Me.nameRadioButton.TabIndex = 44
        Me.nameRadioButton.TabStop = True
        Me.nameRadioButton.Text = "Name"
        Me.nameRadioButton.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label17.Location = New System.Drawing.Point(11, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 43
        Me.Label17.Text = "Search By"
        '
        'addprofileButton
        '
        Me.addprofileButton.Location = New System.Drawing.Point(316, 35)
        Me.addprofileButton.Name = "addprofileButton"
        Me.addprofileButton.Size = New System.Drawing.Size(110, 23)
        Me.addprofileButton.TabIndex = 42
        Me.addprofileButton.Text = "Add Student Profile"
        Me.addprofileButton.UseVisualStyleBackColor = True
        '
        'agentCombo
        '
        Me.agentCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.agentCombo.Enabled = False
        Me.agentCombo.FormattingEnabled = True
        Me.agentCombo.Location = New System.Drawing.Point(80, 162)
        Me.agentCombo.Name = "agentCombo"
        Me.agentCombo.Size = New System.Drawing.Size(160, 21)
        Me.agentCombo.TabIndex = 41
        '
        'studentNameComboBox
        '
        Me.studentNameComboBox.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.studentNameComboBox.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.studentNameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.studentNameComboBox.FormattingEnabled = True
        Me.studentNameComboBox.Location = New System.Drawing.Point(94, 36)
        Me.studentNameComboBox.Name = "studentNameComboBox"
        Me.studentNameComboBox.Size = New System.Drawing.Size(205, 21)
        Me.studentNameComboBox.TabIndex = 40
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label26.Location = New System.Drawing.Point(14, 162)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Reffered By"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(246, 162)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = " IELTS Score"
        '
        'ieltsScoreText
        '
        Me.ieltsScoreText.Enabled = False
        Me.ieltsScoreText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ieltsScoreText.ForeColor = System.Drawing.Color.Green
        Me.ieltsScoreText.Location = New System.Drawing.Point(348, 154)
        Me.ieltsScoreText.Name = "ieltsScoreText"
        Me.ieltsScoreText.Size = New System.Drawing.Size(78, 26)
        Me.ieltsScoreText.TabIndex = 37
        Me.ieltsScoreText.TabStop = False
        Me.ieltsScoreText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDText
        '
        Me.IDText.Location = New System.Drawing.Point(80, 37)
        Me.IDText.MaxLength = 5
        Me.IDText.Name = "IDText"
        Me.IDText.Size = New System.Drawing.Size(64, 20)
        Me.IDText.TabIndex = 17
        Me.IDText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IDLabel
        '
        Me.IDLabel.AutoSize = True
        Me.IDLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.IDLabel.Location = New System.Drawing.Point(12, 41)
        Me.IDLabel.Name = "IDLabel"
        Me.IDLabel.Size = New System.Drawing.Size(18, 13)
        Me.IDLabel.TabIndex = 16
        Me.IDLabel.Text = "ID"
        '
        'cityText
        '
        Me.cityText.Enabled = False
        Me.cityText.Location = New System.Drawing.Point(80, 137)
        Me.cityText.Name = "cityText"
        Me.cityText.Size = New System.Drawing.Size(152, 20)
        Me.cityText.TabIndex = 13
        Me.cityText.TabStop = False
        '
        'nameLabel
        '
        Me.nameLabel.AutoSize = True
        Me.nameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.nameLabel.Location = New System.Drawing.Point(10, 42)
        Me.nameLabel.Name = "nameLabel"
        Me.nameLabel.Size = New System.Drawing.Size(35, 13)
        Me.nameLabel.TabIndex = 8
        Me.nameLabel.Text = "Name"
        '
        'address2Text
        '
        Me.address2Text.Enabled = False
        Me.address2Text.Location = New System.Drawing.Point(80, 116)
        Me.address2Text.Name = "address2Text"
        Me.address2Text.Size = New System.Drawing.Size(280, 20)
        Me.address2Text.TabIndex = 12
        Me.address2Text.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(6, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Address"
        '
        'Address1Text
        '
        Me.Address1Text.Enabled = False
        Me.Address1Text.Location = New System.Drawing.Point(80, 95)
        Me.Address1Text.Name = "Address1Text"
        Me.Address1Text.Size = New System.Drawing.Size(205, 20)
        Me.Address1Text.TabIndex = 11
        Me.Address1Text.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.courseFeePaidText)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.courseFeeText)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.AppFeePaidText)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.AppFeeText)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(438, 224)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(173, 145)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Fees Detail"
        '
        'courseFeePaidText
        '
        Me.courseFeePaidText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.courseFeePaidText.Location = New System.Drawing.Point(92, 93)
        Me.courseFeePaidText.Name = "courseFeePaidText"
        Me.courseFeePaidText.Size = New System.Drawing.Size(74, 20)
        Me.courseFeePaidText.TabIndex = 12
        Me.courseFeePaidText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label14.Location = New System.Drawing.Point(6, 96)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 13)
        Me.Label14.TabIndex = 18
        Me.Label14.Text = "Fees Paid"
        '
        'courseFeeText
        '
        Me.courseFeeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.courseFeeText.Location = New System.Drawing.Point(92, 68)
        Me.courseFeeText.Name = "courseFeeText"
        Me.courseFeeText.Size = New System.Drawing.Size(74, 20)
        Me.courseFeeText.TabIndex = 11
        Me.courseFeeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label15.Location = New System.Drawing.Point(7, 71)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(58, 13)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "Tution Fee"
        '
        'AppFeePaidText
        '
        Me.AppFeePaidText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppFeePaidText.Location = New System.Drawing.Point(92, 43)
        Me.AppFeePaidText.Name = "AppFeePaidText"
        Me.AppFeePaidText.Size = New System.Drawing.Size(74, 20)
        Me.AppFeePaidText.TabIndex = 10
        Me.AppFeePaidText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label13.Location = New System.Drawing.Point(5, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 13)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "Fees Paid"
        '
        'AppFeeText
        '
        Me.AppFeeText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AppFeeText.Location = New System.Drawing.Point(92, 18)
        Me.AppFeeText.Name = "AppFeeText"
        Me.AppFeeText.Size = New System.Drawing.Size(74, 20)
        Me.AppFeeText.TabIndex = 9
        Me.AppFeeText.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label11.Location = New System.Drawing.Point(6, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 13)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Application Fee"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.remarkText)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Location = New System.Drawing.Point(21, 375)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(590, 78)
        Me.Panel7.TabIndex = 13
        '
        'remarkText
        '
        Me.remarkText.Location = New System.Drawing.Point(17, 19)
        Me.remarkText.Multiline = True
        Me.remarkText.Name = "remarkText"
        Me.remarkText.Size = New System.Drawing.Size(561, 52)
        Me.remarkText.TabIndex = 14
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(11, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 16)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "Remark"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(8, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(807, 485)
        Me.TabControl1.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 510)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(925, 22)
        Me.StatusStrip1.TabIndex = 42
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(826, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(88, 158)
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        'exitButton
        '
        Me.exitButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.exitButton.Location = New System.Drawing.Point(827, 456)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(87, 50)
        Me.exitButton.TabIndex = 27
        Me.exitButton.Text = "&Exit"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.exitButton.UseVisualStyleBackColor = True
        '
        'deleteButton
        '
        Me.deleteButton.Image = My.Resources.Resources.EmptyTrash
        Me.deleteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteButton.Location = New System.Drawing.Point(826, 401)
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(88, 49)
        Me.deleteButton.TabIndex = 25
        Me.deleteButton.Text = "&Delete"
        Me.deleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.deleteButton.UseVisualStyleBackColor = True
        '
        'updateStatusButton
        '
        Me.updateStatusButton.Image = My.Resources.Resources.modify
        Me.updateStatusButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.updateStatusButton.Location = New System.Drawing.Point(26, 121)
        Me.updateStatusButton.Name = "updateStatusButton"
        Me.updateStatusButton.Size = New System.Drawing.Size(122, 40)
        Me.updateStatusButton.TabIndex = 18
        Me.updateStatusButton.Text = "Update Status"
        Me.updateStatusButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.updateStatusButton.UseVisualStyleBackColor = True
        '
        'saveButton
        '
        Me.saveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.saveButton.Image = My.Resources.Resources.Floppy
        Me.saveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.saveButton.Location = New System.Drawing.Point(28, 380)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(103, 46)
        Me.saveButton.TabIndex = 26
        Me.saveButton.Text = "Save"
        Me.saveButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'SImage
        '
        Me.SImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SImage.Enabled = False
        Me.SImage.Location = New System.Drawing.Point(438, 12)
        Me.SImage.Name = "SImage"
        Me.SImage.Size = New System.Drawing.Size(132, 168)
        Me.SImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SImage.TabIndex = 14
        Me.SImage.TabStop = False
        '
        'cropButton
        '
        Me.cropButton.Image = My.Resources.Resources.Scissors1
        Me.cropButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cropButton.Location = New System.Drawing.Point(278, 6)
        Me.cropButton.Name = "cropButton"
        Me.cropButton.Size = New System.Drawing.Size(93, 62)
        Me.cropButton.TabIndex = 44
        Me.cropButton.Text = "Crop Selected Image"
        Me.cropButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cropButton.UseVisualStyleBackColor = True
        '
        'emailButton
        '
        Me.emailButton.Image = My.Resources.Resources.mailSentIcon
        Me.emailButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.emailButton.Location = New System.Drawing.Point(701, 6)
        Me.emailButton.Name = "emailButton"
        Me.emailButton.Size = New System.Drawing.Size(91, 62)
        Me.emailButton.TabIndex = 43
        Me.emailButton.Text = "Send Email"
        Me.emailButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.emailButton.UseVisualStyleBackColor = True
        '
        'deleteSelImagesButton
        '
        Me.deleteSelImagesButton.Image = My.Resources.Resources.EmptyTrash
        Me.deleteSelImagesButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteSelImagesButton.Location = New System.Drawing.Point(496, 6)
        Me.deleteSelImagesButton.Name = "deleteSelImagesButton"
        Me.deleteSelImagesButton.Size = New System.Drawing.Size(93, 62)
        Me.deleteSelImagesButton.TabIndex = 4
        Me.deleteSelImagesButton.Text = "Delete Selected Images"
        Me.deleteSelImagesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.deleteSelImagesButton.UseVisualStyleBackColor = True
        '
        'zipScanButton
        '
        Me.zipScanButton.Image = My.Resources.Resources.WinZip_icon1
        Me.zipScanButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.zipScanButton.Location = New System.Drawing.Point(601, 6)
        Me.zipScanButton.Name = "zipScanButton"
        Me.zipScanButton.Size = New System.Drawing.Size(90, 62)
        Me.zipScanButton.TabIndex = 3
        Me.zipScanButton.Text = "Zip Selected Images"
        Me.zipScanButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.zipScanButton.UseVisualStyleBackColor = True
        '
        'addScanButton
        '
        Me.addScanButton.Image = My.Resources.Resources.Folder_Pictures
        Me.addScanButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.addScanButton.Location = New System.Drawing.Point(385, 6)
        Me.addScanButton.Name = "addScanButton"
        Me.addScanButton.Size = New System.Drawing.Size(94, 62)
        Me.addScanButton.TabIndex = 2
        Me.addScanButton.Text = "Add Scanned Images"
        Me.addScanButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.addScanButton.UseVisualStyleBackColor = True
        '
        'StudentControlCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(925, 532)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.TabControl1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "StudentControlCenter"
        Me.Text = "StudenControlCenter"
        Me.TabPage2.ResumeLayout(False)
        CType(Me.scanDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents zipScanButton As System.Windows.Forms.Button
    Friend WithEvents addScanButton As System.Windows.Forms.Button
    Friend WithEvents scanDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ThumbnailControl1 As ImageThumbControl.ThumbnailControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents updateStatusButton As System.Windows.Forms.Button
    Friend WithEvents appStatusCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PassportOriginalCheck As System.Windows.Forms.CheckBox
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents passportCopyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents postGraduationCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GraduationCheck As System.Windows.Forms.CheckBox
    Friend WithEvents twelveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents matricCheck As System.Windows.Forms.CheckBox
    Friend WithEvents visaStatusCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents courseText As System.Windows.Forms.TextBox
    Friend WithEvents stateCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents countryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents collegeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents addprofileButton As System.Windows.Forms.Button
    Friend WithEvents agentCombo As System.Windows.Forms.ComboBox
    Friend WithEvents studentNameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ieltsScoreText As System.Windows.Forms.TextBox
    Friend WithEvents IDText As System.Windows.Forms.TextBox
    Friend WithEvents IDLabel As System.Windows.Forms.Label
    Friend WithEvents SImage As System.Windows.Forms.PictureBox
    Friend WithEvents cityText As System.Windows.Forms.TextBox
    Friend WithEvents nameLabel As System.Windows.Forms.Label
    Friend WithEvents address2Text As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Address1Text As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents courseFeePaidText As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents courseFeeText As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents AppFeePaidText As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents AppFeeText As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents remarkText As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents deleteSelImagesButton As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents collegeSessionDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents IDRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents nameRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dobText As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents passportNoText As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents emailButton As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cropButton As System.Windows.Forms.Button
End Class
