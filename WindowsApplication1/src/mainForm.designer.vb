<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountryListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StateListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UniversityEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoursesEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgentMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddEmailContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentControlCenterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentScanInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MastersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountryStateListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UniversityListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AgentListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudentApplicationStatusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SudentListWithInvalidPassportNoToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UploadDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadDatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.collegeListButton = New System.Windows.Forms.Button()
        Me.studentAppStatusReportButton = New System.Windows.Forms.Button()
        Me.agentListButton = New System.Windows.Forms.Button()
        Me.studentListButton = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.StudentCCButton = New System.Windows.Forms.Button()
        Me.studentInfoButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.exitAppButton = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.dbPwdLabel = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.daysLeftLabel = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.userTypeLabel = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.licenseLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.registerPanel = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.registerPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EntryToolStripMenuItem, Me.ReportsToolStripMenuItem, Me.AnalysisToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(990, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'EntryToolStripMenuItem
        '
        Me.EntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterToolStripMenuItem, Me.StudentInformationToolStripMenuItem, Me.StudentControlCenterToolStripMenuItem1, Me.StudentScanInfoToolStripMenuItem})
        Me.EntryToolStripMenuItem.Name = "EntryToolStripMenuItem"
        Me.EntryToolStripMenuItem.Size = New System.Drawing.Size(45, 20)
        Me.EntryToolStripMenuItem.Text = "Entry"
        '
        'MasterToolStripMenuItem
        '
        Me.MasterToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CountryListToolStripMenuItem, Me.StateListToolStripMenuItem, Me.UniversityEntryToolStripMenuItem, Me.CoursesEntryToolStripMenuItem, Me.AgentMasterToolStripMenuItem, Me.AddEmailContactsToolStripMenuItem})
        Me.MasterToolStripMenuItem.Name = "MasterToolStripMenuItem"
        Me.MasterToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.MasterToolStripMenuItem.Text = "Master"
        '
        'CountryListToolStripMenuItem
        '
        Me.CountryListToolStripMenuItem.Name = "CountryListToolStripMenuItem"
        Me.CountryListToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CountryListToolStripMenuItem.Text = "Country List"
        '
        'StateListToolStripMenuItem
        '
        Me.StateListToolStripMenuItem.Name = "StateListToolStripMenuItem"
        Me.StateListToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.StateListToolStripMenuItem.Text = "Country State List"
        '
        'UniversityEntryToolStripMenuItem
        '
        Me.UniversityEntryToolStripMenuItem.Name = "UniversityEntryToolStripMenuItem"
        Me.UniversityEntryToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.UniversityEntryToolStripMenuItem.Text = "University Entry"
        '
        'CoursesEntryToolStripMenuItem
        '
        Me.CoursesEntryToolStripMenuItem.Name = "CoursesEntryToolStripMenuItem"
        Me.CoursesEntryToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.CoursesEntryToolStripMenuItem.Text = "Courses Entry"
        Me.CoursesEntryToolStripMenuItem.Visible = False
        '
        'AgentMasterToolStripMenuItem
        '
        Me.AgentMasterToolStripMenuItem.Name = "AgentMasterToolStripMenuItem"
        Me.AgentMasterToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AgentMasterToolStripMenuItem.Text = "Agent Master"
        '
        'AddEmailContactsToolStripMenuItem
        '
        Me.AddEmailContactsToolStripMenuItem.Name = "AddEmailContactsToolStripMenuItem"
        Me.AddEmailContactsToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AddEmailContactsToolStripMenuItem.Text = "Add Email Contacts"
        '
        'StudentInformationToolStripMenuItem
        '
        Me.StudentInformationToolStripMenuItem.Name = "StudentInformationToolStripMenuItem"
        Me.StudentInformationToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.StudentInformationToolStripMenuItem.Text = "Student Information"
        '
        'StudentControlCenterToolStripMenuItem1
        '
        Me.StudentControlCenterToolStripMenuItem1.Name = "StudentControlCenterToolStripMenuItem1"
        Me.StudentControlCenterToolStripMenuItem1.Size = New System.Drawing.Size(197, 22)
        Me.StudentControlCenterToolStripMenuItem1.Text = "Student Control Center"
        '
        'StudentScanInfoToolStripMenuItem
        '
        Me.StudentScanInfoToolStripMenuItem.Name = "StudentScanInfoToolStripMenuItem"
        Me.StudentScanInfoToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.StudentScanInfoToolStripMenuItem.Text = "Student Scan Info"
        Me.StudentScanInfoToolStripMenuItem.Visible = False
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MastersToolStripMenuItem, Me.StudentApplicationStatusToolStripMenuItem})
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.ReportsToolStripMenuItem.Text = "Reports"
        '
        'MastersToolStripMenuItem
        '
        Me.MastersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CountryStateListToolStripMenuItem, Me.UniversityListToolStripMenuItem, Me.AgentListToolStripMenuItem, Me.StudentListToolStripMenuItem})
        Me.MastersToolStripMenuItem.Name = "MastersToolStripMenuItem"
        Me.MastersToolStripMenuItem.Size = New System.Drawing.Size(218, 22)
        Me.MastersToolStripMenuItem.Text = "Masters"
        '
        'CountryStateListToolStripMenuItem
        '
        Me.CountryStateListToolStripMenuItem.Name = "CountryStateListToolStripMenuItem"
        Me.CountryStateListToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.CountryStateListToolStripMenuItem.Text = "Country State List"
        Me.CountryStateListToolStripMenuItem.Visible = False
        '
        'UniversityListToolStripMenuItem
        '
        Me.UniversityListToolStripMenuItem.Name = "UniversityListToolStripMenuItem"
        Me.UniversityListToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.UniversityListToolStripMenuItem.Text = "University List"
        '
        'AgentListToolStripMenuItem
        '
        Me.AgentListToolStripMenuItem.Name = "AgentListToolStripMenuItem"
        Me.AgentListToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.AgentListToolStripMenuItem.Text = "Agent List"
        '
        'StudentListToolStripMenuItem
        '
        Me.StudentListToolStripMenuItem.Name = "StudentListToolStripMenuItem"
        Me.StudentListToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.StudentListToolStripMenuItem.Text = "Student List"
        '
        'StudentApplicationStatusToolStripMenuItem
        '
        Me.StudentApplicationStatusToolStripMenuItem.Name = "StudentApplicationStatusToolStripMenuItem"
        Me.StudentApplicationStatusToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.StudentApplicationStatusToolStripMenuItem.Text = "Student Application Status"
        '
        'AnalysisToolStripMenuItem
        '
        Me.AnalysisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusSummaryToolStripMenuItem, Me.SudentListWithInvalidPassportNoToolStripMenuItem1})
        Me.AnalysisToolStripMenuItem.Name = "AnalysisToolStripMenuItem"
        Me.AnalysisToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.AnalysisToolStripMenuItem.Text = "Analysis"
        '
        'StatusSummaryToolStripMenuItem
        '
        Me.StatusSummaryToolStripMenuItem.Name = "StatusSummaryToolStripMenuItem"
        Me.StatusSummaryToolStripMenuItem.Size = New System.Drawing.Size(257, 22)
        Me.StatusSummaryToolStripMenuItem.Text = "Status Summary "
        '
        'SudentListWithInvalidPassportNoToolStripMenuItem1
        '
        Me.SudentListWithInvalidPassportNoToolStripMenuItem1.Name = "SudentListWithInvalidPassportNoToolStripMenuItem1"
        Me.SudentListWithInvalidPassportNoToolStripMenuItem1.Size = New System.Drawing.Size(257, 22)
        Me.SudentListWithInvalidPassportNoToolStripMenuItem1.Text = "Sudent List with Invalid Passport No"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CheckForUpdateToolStripMenuItem, Me.UploadDatabaseToolStripMenuItem, Me.DownloadDatabaseToolStripMenuItem, Me.RegisterToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'CheckForUpdateToolStripMenuItem
        '
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check For Update"
        '
        'UploadDatabaseToolStripMenuItem
        '
        Me.UploadDatabaseToolStripMenuItem.Name = "UploadDatabaseToolStripMenuItem"
        Me.UploadDatabaseToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UploadDatabaseToolStripMenuItem.Text = "Upload Database"
        '
        'DownloadDatabaseToolStripMenuItem
        '
        Me.DownloadDatabaseToolStripMenuItem.Name = "DownloadDatabaseToolStripMenuItem"
        Me.DownloadDatabaseToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.DownloadDatabaseToolStripMenuItem.Text = "Download Database"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.RegisterToolStripMenuItem.Text = "Register"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox1.Controls.Add(Me.collegeListButton)
        Me.GroupBox1.Controls.Add(Me.studentAppStatusReportButton)
        Me.GroupBox1.Controls.Add(Me.agentListButton)
        Me.GroupBox1.Controls.Add(Me.studentListButton)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.StudentCCButton)
        Me.GroupBox1.Controls.Add(Me.studentInfoButton)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.exitAppButton)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Location = New System.Drawing.Point(723, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(267, 652)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Quick List"
        '
        'collegeListButton
        '
        Me.collegeListButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collegeListButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.collegeListButton.Location = New System.Drawing.Point(22, 164)
        Me.collegeListButton.Name = "collegeListButton"
        Me.collegeListButton.Size = New System.Drawing.Size(239, 30)
        Me.collegeListButton.TabIndex = 18
        Me.collegeListButton.Text = "College List"
        Me.collegeListButton.UseVisualStyleBackColor = True
        '
        'studentAppStatusReportButton
        '
        Me.studentAppStatusReportButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.studentAppStatusReportButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.studentAppStatusReportButton.Location = New System.Drawing.Point(22, 268)
        Me.studentAppStatusReportButton.Name = "studentAppStatusReportButton"
        Me.studentAppStatusReportButton.Size = New System.Drawing.Size(239, 28)
        Me.studentAppStatusReportButton.TabIndex = 17
        Me.studentAppStatusReportButton.Text = "Student Application Status List"
        Me.studentAppStatusReportButton.UseVisualStyleBackColor = True
        '
        'agentListButton
        '
        Me.agentListButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.agentListButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.agentListButton.Location = New System.Drawing.Point(22, 198)
        Me.agentListButton.Name = "agentListButton"
        Me.agentListButton.Size = New System.Drawing.Size(239, 28)
        Me.agentListButton.TabIndex = 16
        Me.agentListButton.Text = "Agent List"
        Me.agentListButton.UseVisualStyleBackColor = True
        '
        'studentListButton
        '
        Me.studentListButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.studentListButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.studentListButton.Location = New System.Drawing.Point(22, 232)
        Me.studentListButton.Name = "studentListButton"
        Me.studentListButton.Size = New System.Drawing.Size(239, 30)
        Me.studentListButton.TabIndex = 15
        Me.studentListButton.Text = "Student Information Report"
        Me.studentListButton.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label9.Location = New System.Drawing.Point(21, 135)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 22)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Reports"
        '
        'StudentCCButton
        '
        Me.StudentCCButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StudentCCButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StudentCCButton.Location = New System.Drawing.Point(19, 86)
        Me.StudentCCButton.Name = "StudentCCButton"
        Me.StudentCCButton.Size = New System.Drawing.Size(239, 30)
        Me.StudentCCButton.TabIndex = 13
        Me.StudentCCButton.Text = "Student Control Center"
        Me.StudentCCButton.UseVisualStyleBackColor = True
        '
        'studentInfoButton
        '
        Me.studentInfoButton.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.studentInfoButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.studentInfoButton.Location = New System.Drawing.Point(19, 50)
        Me.studentInfoButton.Name = "studentInfoButton"
        Me.studentInfoButton.Size = New System.Drawing.Size(239, 30)
        Me.studentInfoButton.TabIndex = 12
        Me.studentInfoButton.Text = "Student Information"
        Me.studentInfoButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(15, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 22)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Entry"
        '
        'exitAppButton
        '
        Me.exitAppButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.exitAppButton.BackColor = System.Drawing.Color.DarkRed
        Me.exitAppButton.FlatAppearance.BorderSize = 4
        Me.exitAppButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Brown
        Me.exitAppButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.exitAppButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exitAppButton.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.exitAppButton.Location = New System.Drawing.Point(70, 398)
        Me.exitAppButton.Name = "exitAppButton"
        Me.exitAppButton.Size = New System.Drawing.Size(130, 69)
        Me.exitAppButton.TabIndex = 10
        Me.exitAppButton.Text = "Exit Application"
        Me.exitAppButton.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 473)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(261, 176)
        Me.Panel1.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(13, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(234, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "12 Sample Street, Example City"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(162, 55)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 32)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Of"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(130, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(127, 29)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Solutions"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(132, 92)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 32)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Vendorline"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(119, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 32)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Product"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(9, 3)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(108, 143)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'dbPwdLabel
        '
        Me.dbPwdLabel.AutoSize = True
        Me.dbPwdLabel.Location = New System.Drawing.Point(418, 416)
        Me.dbPwdLabel.Name = "dbPwdLabel"
        Me.dbPwdLabel.Size = New System.Drawing.Size(39, 13)
        Me.dbPwdLabel.TabIndex = 7
        Me.dbPwdLabel.Text = "Label9"
        Me.dbPwdLabel.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox2.Controls.Add(Me.daysLeftLabel)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.userTypeLabel)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.licenseLabel)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.Location = New System.Drawing.Point(0, 627)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(723, 49)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        '
        'daysLeftLabel
        '
        Me.daysLeftLabel.AutoSize = True
        Me.daysLeftLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.daysLeftLabel.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.daysLeftLabel.Location = New System.Drawing.Point(546, 20)
        Me.daysLeftLabel.Name = "daysLeftLabel"
        Me.daysLeftLabel.Size = New System.Drawing.Size(67, 14)
        Me.daysLeftLabel.TabIndex = 7
        Me.daysLeftLabel.Text = "Days Left : "
        Me.daysLeftLabel.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.ProgressBar1.Location = New System.Drawing.Point(288, 15)
        Me.ProgressBar1.Maximum = 30
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(216, 26)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 5
        '
        'userTypeLabel
        '
        Me.userTypeLabel.AutoSize = True
        Me.userTypeLabel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userTypeLabel.Location = New System.Drawing.Point(819, 19)
        Me.userTypeLabel.Name = "userTypeLabel"
        Me.userTypeLabel.Size = New System.Drawing.Size(12, 16)
        Me.userTypeLabel.TabIndex = 6
        Me.userTypeLabel.Text = ":"
        Me.userTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(750, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "User Type :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'licenseLabel
        '
        Me.licenseLabel.AutoSize = True
        Me.licenseLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.licenseLabel.Location = New System.Drawing.Point(93, 16)
        Me.licenseLabel.Name = "licenseLabel"
        Me.licenseLabel.Size = New System.Drawing.Size(0, 15)
        Me.licenseLabel.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Licensed To :"
        '
        'registerPanel
        '
        Me.registerPanel.BackColor = System.Drawing.SystemColors.GrayText
        Me.registerPanel.Controls.Add(Me.Label15)
        Me.registerPanel.Controls.Add(Me.Button1)
        Me.registerPanel.Controls.Add(Me.Label14)
        Me.registerPanel.Controls.Add(Me.Label13)
        Me.registerPanel.Controls.Add(Me.Label12)
        Me.registerPanel.Controls.Add(Me.Label11)
        Me.registerPanel.Controls.Add(Me.Label10)
        Me.registerPanel.Location = New System.Drawing.Point(144, 134)
        Me.registerPanel.Name = "registerPanel"
        Me.registerPanel.Size = New System.Drawing.Size(469, 323)
        Me.registerPanel.TabIndex = 9
        Me.registerPanel.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(21, 212)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(411, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "If You have already Purchased the software and got the License then click the butt" & _
            "on"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(142, 252)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(161, 53)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Register"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label14.Location = New System.Drawing.Point(226, 165)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(158, 13)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "contact@vendor.example"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(43, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "To Buy This product Send Email to : "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(20, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(214, 24)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "support from the Vendor"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(20, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(411, 24)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Register Your product to get Latest updates and "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(138, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(166, 22)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Register Product"
        '
        'mainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(990, 676)
        Me.Controls.Add(Me.registerPanel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.dbPwdLabel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "mainForm"
        Me.Text = "Foriegn Student Application Management System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.registerPanel.ResumeLayout(False)
        Me.registerPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountryListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StateListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UniversityEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoursesEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgentMasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentControlCenterToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReportsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentScanInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents exitAppButton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents StudentCCButton As System.Windows.Forms.Button
    Friend WithEvents studentInfoButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UploadDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dbPwdLabel As System.Windows.Forms.Label
    Friend WithEvents DownloadDatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents daysLeftLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents userTypeLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents licenseLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents registerPanel As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RegisterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MastersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountryStateListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UniversityListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AgentListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents studentListButton As System.Windows.Forms.Button
    Friend WithEvents agentListButton As System.Windows.Forms.Button
    Friend WithEvents studentAppStatusReportButton As System.Windows.Forms.Button
    Friend WithEvents collegeListButton As System.Windows.Forms.Button
    Friend WithEvents AddEmailContactsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusSummaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StudentApplicationStatusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SudentListWithInvalidPassportNoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
