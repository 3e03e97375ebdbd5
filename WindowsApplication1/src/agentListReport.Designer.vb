<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class agentListReport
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(agentListReport))
        Me.companyNameLabel = New System.Windows.Forms.Label
        Me.headingLabel = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.modifyButton = New System.Windows.Forms.Button
        Me.deleteButton = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.previewButton = New System.Windows.Forms.Button
        Me.printButton = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.exitButton = New System.Windows.Forms.Button
        Me.visaStatusButton = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'companyNameLabel
        '
        Me.companyNameLabel.AutoSize = True
        Me.companyNameLabel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.companyNameLabel.Location = New System.Drawing.Point(281, 46)
        Me.companyNameLabel.Name = "companyNameLabel"
        Me.companyNameLabel.Size = New System.Drawing.Size(50, 16)
        Me.companyNameLabel.TabIndex = 35
        Me.companyNameLabel.Text = "Label1"
        '
        'headingLabel
        '
        Me.headingLabel.AutoSize = True
        Me.headingLabel.Font = New System.Drawing.Font("Haettenschweiler", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headingLabel.Location = New System.Drawing.Point(231, 4)
        Me.headingLabel.Name = "headingLabel"
        Me.headingLabel.Size = New System.Drawing.Size(190, 34)
        Me.headingLabel.TabIndex = 34
        Me.headingLabel.Text = "Agent Information"
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column5, Me.Column2, Me.Column3, Me.Column4})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.Location = New System.Drawing.Point(1, 71)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(692, 493)
        Me.DataGridView1.TabIndex = 33
        '
        'Column1
        '
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 5
        '
        'Column5
        '
        Me.Column5.HeaderText = "Agent Name"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 150
        '
        'Column2
        '
        Me.Column2.HeaderText = "Address"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 250
        '
        'Column3
        '
        Me.Column3.HeaderText = "City"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 150
        '
        'Column4
        '
        Me.Column4.HeaderText = "Phone"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'modifyButton
        '
        Me.modifyButton.Image = My.Resources.Resources.modify
        Me.modifyButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.modifyButton.Location = New System.Drawing.Point(700, 359)
        Me.modifyButton.Name = "modifyButton"
        Me.modifyButton.Size = New System.Drawing.Size(102, 48)
        Me.modifyButton.TabIndex = 40
        Me.modifyButton.Text = "Student List"
        Me.modifyButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.modifyButton.UseVisualStyleBackColor = True
        '
        'deleteButton
        '
        Me.deleteButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.deleteButton.Image = My.Resources.Resources.EmptyTrash
        Me.deleteButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.deleteButton.Location = New System.Drawing.Point(700, 248)
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(102, 52)
        Me.deleteButton.TabIndex = 39
        Me.deleteButton.Text = "&Delete"
        Me.deleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.deleteButton.UseVisualStyleBackColor = True
        Me.deleteButton.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.isLogo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(705, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(97, 146)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'previewButton
        '
        Me.previewButton.Image = My.Resources.Resources.printPreview
        Me.previewButton.Location = New System.Drawing.Point(699, 409)
        Me.previewButton.Name = "previewButton"
        Me.previewButton.Size = New System.Drawing.Size(104, 50)
        Me.previewButton.TabIndex = 37
        Me.previewButton.Text = "Preview"
        Me.previewButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.previewButton.UseVisualStyleBackColor = True
        '
        'printButton
        '
        Me.printButton.Image = My.Resources.Resources.printIcon
        Me.printButton.Location = New System.Drawing.Point(700, 462)
        Me.printButton.Name = "printButton"
        Me.printButton.Size = New System.Drawing.Size(104, 48)
        Me.printButton.TabIndex = 36
        Me.printButton.Text = "Print"
        Me.printButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.printButton.UseVisualStyleBackColor = True
        '
        'PrintDocument1
        '
        '
        'exitButton
        '
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.Location = New System.Drawing.Point(700, 512)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(104, 49)
        Me.exitButton.TabIndex = 41
        Me.exitButton.Text = "Close"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.exitButton.UseVisualStyleBackColor = True
        '
        'visaStatusButton
        '
        Me.visaStatusButton.Image = My.Resources.Resources.scan
        Me.visaStatusButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.visaStatusButton.Location = New System.Drawing.Point(700, 306)
        Me.visaStatusButton.Name = "visaStatusButton"
        Me.visaStatusButton.Size = New System.Drawing.Size(102, 52)
        Me.visaStatusButton.TabIndex = 42
        Me.visaStatusButton.Text = "Visa Status Report"
        Me.visaStatusButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.visaStatusButton.UseVisualStyleBackColor = True
        '
        'agentListReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(810, 566)
        Me.Controls.Add(Me.visaStatusButton)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.modifyButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.previewButton)
        Me.Controls.Add(Me.printButton)
        Me.Controls.Add(Me.companyNameLabel)
        Me.Controls.Add(Me.headingLabel)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "agentListReport"
        Me.Text = "agentListReport"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents modifyButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents previewButton As System.Windows.Forms.Button
    Friend WithEvents printButton As System.Windows.Forms.Button
    Friend WithEvents companyNameLabel As System.Windows.Forms.Label
    Friend WithEvents headingLabel As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents visaStatusButton As System.Windows.Forms.Button
End Class
