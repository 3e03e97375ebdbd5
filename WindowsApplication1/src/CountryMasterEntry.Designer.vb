<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CountryMasterEntry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CountryMasterEntry))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.exitButton = New System.Windows.Forms.Button()
        Me.deleteButton = New System.Windows.Forms.Button()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BriterioDataSet = New WindowsApplication1.briterioDataSet()
        Me.CountryMasterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CountryMasterTableAdapter = New WindowsApplication1.briterioDataSetTableAdapters.countryMasterTableAdapter()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CountryNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BriterioDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CountryMasterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.CountryNameDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.CountryMasterBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(37, 46)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(364, 365)
        Me.DataGridView1.TabIndex = 0
        '
        'exitButton
        '
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.Location = New System.Drawing.Point(453, 361)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(88, 50)
        Me.exitButton.TabIndex = 25
        Me.exitButton.Text = "&Exit"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.exitButton.UseVisualStyleBackColor = True
        '
        'deleteButton
        '
        Me.deleteButton.Image = My.Resources.Resources.EmptyTrash
        Me.deleteButton.Location = New System.Drawing.Point(453, 281)
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(88, 49)
        Me.deleteButton.TabIndex = 24
        Me.deleteButton.Text = "&Delete"
        Me.deleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.deleteButton.UseVisualStyleBackColor = True
        '
        'saveButton
        '
        Me.saveButton.Image = My.Resources.Resources.Floppy
        Me.saveButton.Location = New System.Drawing.Point(453, 218)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(88, 46)
        Me.saveButton.TabIndex = 23
        Me.saveButton.Text = "&Save"
        Me.saveButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(103, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(209, 25)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "CountryMaster Entry"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(453, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 187)
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'BriterioDataSet
        '
        Me.BriterioDataSet.DataSetName = "briterioDataSet"
        Me.BriterioDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CountryMasterBindingSource
        '
        Me.CountryMasterBindingSource.DataMember = "countryMaster"
        Me.CountryMasterBindingSource.DataSource = Me.BriterioDataSet
        '
        'CountryMasterTableAdapter
        '
        Me.CountryMasterTableAdapter.ClearBeforeFill = True
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Width = 30
        '
        'CountryNameDataGridViewTextBoxColumn
        '
        Me.CountryNameDataGridViewTextBoxColumn.DataPropertyName = "CountryName"
        Me.CountryNameDataGridViewTextBoxColumn.HeaderText = "CountryName"
        Me.CountryNameDataGridViewTextBoxColumn.Name = "CountryNameDataGridViewTextBoxColumn"
        Me.CountryNameDataGridViewTextBoxColumn.Width = 250
        '
        'CountryMasterEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(566, 435)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.exitButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CountryMasterEntry"
        Me.Text = "CountryMasterEntry"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BriterioDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CountryMasterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BriterioDataSet As WindowsApplication1.briterioDataSet
    Friend WithEvents CountryMasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountryMasterTableAdapter As WindowsApplication1.briterioDataSetTableAdapters.countryMasterTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountryNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
