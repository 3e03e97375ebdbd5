<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CollegeList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CollegeList))
        Me.companyNameLabel = New System.Windows.Forms.Label()
        Me.headingLabel = New System.Windows.Forms.Label()
        Me.exitButton = New System.Windows.Forms.Button()
        Me.modifyButton = New System.Windows.Forms.Button()
        Me.previewButton = New System.Windows.Forms.Button()
        Me.printButton = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.commissionReportButton = New System.Windows.Forms.Button()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'companyNameLabel
        '
        Me.companyNameLabel.AutoSize = True
        Me.companyNameLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companyNameLabel.Location = New System.Drawing.Point(324, 36)
        Me.companyNameLabel.Name = "companyNameLabel"
        Me.companyNameLabel.Size = New System.Drawing.Size(50, 16)
        Me.companyNameLabel.TabIndex = 50
        Me.companyNameLabel.Text = "Label1"
        '
        'headingLabel
        '
        Me.headingLabel.AutoSize = True
        Me.headingLabel.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headingLabel.Location = New System.Drawing.Point(214, 0)
        Me.headingLabel.Name = "headingLabel"
        Me.headingLabel.Size = New System.Drawing.Size(274, 34)
        Me.headingLabel.TabIndex = 49
        Me.headingLabel.Text = "List of College/Universities"
        '
        'exitButton
        '
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.Location = New System.Drawing.Point(636, 492)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(103, 48)
        Me.exitButton.TabIndex = 58
        Me.exitButton.Text = "Close"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.exitButton.UseVisualStyleBackColor = True
        '
        'modifyButton
        '
        Me.modifyButton.Image = My.Resources.Resources.modify
        Me.modifyButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.modifyButton.Location = New System.Drawing.Point(636, 314)
        Me.modifyButton.Name = "modifyButton"
        Me.modifyButton.Size = New System.Drawing.Size(101, 52)
        Me.modifyButton.TabIndex = 57
        Me.modifyButton.Text = "Modify"
        Me.modifyButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.modifyButton.UseVisualStyleBackColor = True
        '
        'previewButton
        '
        Me.previewButton.Image = My.Resources.Resources.printPreview
        Me.previewButton.Location = New System.Drawing.Point(636, 372)
        Me.previewButton.Name = "previewButton"
        Me.previewButton.Size = New System.Drawing.Size(103, 51)
        Me.previewButton.TabIndex = 56
        Me.previewButton.Text = "Preview"
        Me.previewButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.previewButton.UseVisualStyleBackColor = True
        '
        'printButton
        '
        Me.printButton.Image = My.Resources.Resources.printIcon
        Me.printButton.Location = New System.Drawing.Point(636, 429)
        Me.printButton.Name = "printButton"
        Me.printButton.Size = New System.Drawing.Size(103, 50)
        Me.printButton.TabIndex = 55
        Me.printButton.Text = "Print"
        Me.printButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.printButton.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.isLogo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(655, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(82, 115)
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column1, Me.Column2, Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(13, 61)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(608, 482)
        Me.DataGridView1.TabIndex = 59
        '
        'PrintDocument1
        '
        '
        'commissionReportButton
        '
        Me.commissionReportButton.Image = My.Resources.Resources.Report
        Me.commissionReportButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.commissionReportButton.Location = New System.Drawing.Point(634, 257)
        Me.commissionReportButton.Name = "commissionReportButton"
        Me.commissionReportButton.Size = New System.Drawing.Size(103, 51)
        Me.commissionReportButton.TabIndex = 60
        Me.commissionReportButton.Text = "Commission Report"
        Me.commissionReportButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.commissionReportButton.UseVisualStyleBackColor = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "ID"
        Me.Column4.Name = "Column4"
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 10
        '
        'Column1
        '
        Me.Column1.HeaderText = "Country"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "State/City"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'Column3
        '
        Me.Column3.HeaderText = "College/University"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 240
        '
        'CollegeList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(745, 566)
        Me.Controls.Add(Me.commissionReportButton)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.modifyButton)
        Me.Controls.Add(Me.previewButton)
        Me.Controls.Add(Me.printButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.companyNameLabel)
        Me.Controls.Add(Me.headingLabel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CollegeList"
        Me.Text = "CollegeList"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents companyNameLabel As System.Windows.Forms.Label
    Friend WithEvents headingLabel As System.Windows.Forms.Label
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents modifyButton As System.Windows.Forms.Button
    Friend WithEvents previewButton As System.Windows.Forms.Button
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents commissionReportButton As System.Windows.Forms.Button
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
