<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class studentApplStatusReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(studentApplStatusReport))
        Me.companyNameLabel = New System.Windows.Forms.Label
        Me.headingLabel = New System.Windows.Forms.Label
        Me.exitButton = New System.Windows.Forms.Button
        Me.modifyButton = New System.Windows.Forms.Button
        Me.deleteButton = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.previewButton = New System.Windows.Forms.Button
        Me.printButton = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.visaStatusComboBox = New System.Windows.Forms.ComboBox
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.appStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.visaStatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.agentColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'companyNameLabel
        '
        Me.companyNameLabel.AutoSize = True
        Me.companyNameLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companyNameLabel.Location = New System.Drawing.Point(373, 32)
        Me.companyNameLabel.Name = "companyNameLabel"
        Me.companyNameLabel.Size = New System.Drawing.Size(50, 16)
        Me.companyNameLabel.TabIndex = 43
        Me.companyNameLabel.Text = "Label1"
        '
        'headingLabel
        '
        Me.headingLabel.AutoSize = True
        Me.headingLabel.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headingLabel.Location = New System.Drawing.Point(263, -4)
        Me.headingLabel.Name = "headingLabel"
        Me.headingLabel.Size = New System.Drawing.Size(345, 34)
        Me.headingLabel.TabIndex = 42
        Me.headingLabel.Text = "Student Application Status Report"
        '
        'exitButton
        '
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.Location = New System.Drawing.Point(840, 505)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(86, 48)
        Me.exitButton.TabIndex = 49
        Me.exitButton.Text = "Close"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.exitButton.UseVisualStyleBackColor = True
        '
        'modifyButton
        '
        Me.modifyButton.Image = My.Resources.Resources.modify
        Me.modifyButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.modifyButton.Location = New System.Drawing.Point(837, 336)
        Me.modifyButton.Name = "modifyButton"
        Me.modifyButton.Size = New System.Drawing.Size(87, 43)
        Me.modifyButton.TabIndex = 48
        Me.modifyButton.Text = "Modify"
        Me.modifyButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.modifyButton.UseVisualStyleBackColor = True
        '
        'deleteButton
        '
        Me.deleteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteButton.Image = My.Resources.Resources.EmptyTrash
        Me.deleteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteButton.Location = New System.Drawing.Point(837, 258)
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(87, 45)
        Me.deleteButton.TabIndex = 47
        Me.deleteButton.Text = "&Delete"
        Me.deleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.deleteButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.isLogo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(840, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(82, 115)
        Me.PictureBox1.TabIndex = 46
        Me.PictureBox1.TabStop = False
        '
        'previewButton
        '
        Me.previewButton.Image = My.Resources.Resources.printPreview
        Me.previewButton.Location = New System.Drawing.Point(840, 385)
        Me.previewButton.Name = "previewButton"
        Me.previewButton.Size = New System.Drawing.Size(86, 51)
        Me.previewButton.TabIndex = 45
        Me.previewButton.Text = "Preview"
        Me.previewButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.previewButton.UseVisualStyleBackColor = True
        '
        'printButton
        '
        Me.printButton.Image = My.Resources.Resources.printIcon
        Me.printButton.Location = New System.Drawing.Point(840, 442)
        Me.printButton.Name = "printButton"
        Me.printButton.Size = New System.Drawing.Size(86, 50)
        Me.printButton.TabIndex = 44
        Me.printButton.Text = "Print"
        Me.printButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.printButton.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column9, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.appStatusColumn, Me.visaStatusColumn, Me.agentColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(13, 71)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(809, 483)
        Me.DataGridView1.TabIndex = 50
        '
        'PrintDocument1
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.visaStatusComboBox)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(144, 52)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Visa Status"
        '
        'visaStatusComboBox
        '
        Me.visaStatusComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.visaStatusComboBox.FormattingEnabled = True
        Me.visaStatusComboBox.Location = New System.Drawing.Point(18, 20)
        Me.visaStatusComboBox.Name = "visaStatusComboBox"
        Me.visaStatusComboBox.Size = New System.Drawing.Size(110, 21)
        Me.visaStatusComboBox.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 10
        '
        'Column2
        '
        Me.Column2.HeaderText = "Student Name"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'Column9
        '
        Me.Column9.HeaderText = "Session"
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 80
        '
        'Column3
        '
        Me.Column3.HeaderText = "Country"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column3.Width = 80
        '
        'Column4
        '
        Me.Column4.HeaderText = "State/City"
        Me.Column4.Name = "Column4"
        Me.Column4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "College Name"
        Me.Column5.Name = "Column5"
        Me.Column5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column5.Width = 140
        '
        'Column6
        '
        Me.Column6.HeaderText = "Course"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = False
        Me.Column6.Width = 120
        '
        'appStatusColumn
        '
        Me.appStatusColumn.HeaderText = "Application Status"
        Me.appStatusColumn.Name = "appStatusColumn"
        '
        'visaStatusColumn
        '
        Me.visaStatusColumn.HeaderText = "Visa Status"
        Me.visaStatusColumn.Name = "visaStatusColumn"
        '
        'agentColumn
        '
        Me.agentColumn.HeaderText = "RefferedBy"
        Me.agentColumn.Name = "agentColumn"
        '
        'studentApplStatusReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 566)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.modifyButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.previewButton)
        Me.Controls.Add(Me.printButton)
        Me.Controls.Add(Me.companyNameLabel)
        Me.Controls.Add(Me.headingLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "studentApplStatusReport"
        Me.Text = "studentApplStatusReport"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents modifyButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents previewButton As System.Windows.Forms.Button
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents companyNameLabel As System.Windows.Forms.Label
    Friend WithEvents headingLabel As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents visaStatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents appStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents visaStatusColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents agentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
