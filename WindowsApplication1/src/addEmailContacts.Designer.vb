<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addEmailContacts
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.exitButton = New System.Windows.Forms.Button()
        Me.deleteButton = New System.Windows.Forms.Button()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.BriterioDataSet = New WindowsApplication1.briterioDataSet()
        Me.ContactsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ContactsTableAdapter = New WindowsApplication1.briterioDataSetTableAdapters.contactsTableAdapter()
        Me.ContactNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ContactEmailColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BriterioDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContactNameColumn, Me.ContactEmailColumn})
        Me.DataGridView1.DataSource = Me.ContactsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(420, 300)
        Me.DataGridView1.TabIndex = 0
        '
        'saveButton
        '
        Me.saveButton.Image = My.Resources.Resources.Floppy
        Me.saveButton.Location = New System.Drawing.Point(450, 150)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(88, 46)
        Me.saveButton.TabIndex = 1
        Me.saveButton.Text = "&Save"
        Me.saveButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'deleteButton
        '
        Me.deleteButton.Image = My.Resources.Resources.EmptyTrash
        Me.deleteButton.Location = New System.Drawing.Point(450, 205)
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.Size = New System.Drawing.Size(88, 46)
        Me.deleteButton.TabIndex = 2
        Me.deleteButton.Text = "&Delete"
        Me.deleteButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'exitButton
        '
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.Location = New System.Drawing.Point(450, 262)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(88, 50)
        Me.exitButton.TabIndex = 3
        Me.exitButton.Text = "&Exit"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BriterioDataSet
        '
        Me.BriterioDataSet.DataSetName = "briterioDataSet"
        '
        'ContactsBindingSource
        '
        Me.ContactsBindingSource.DataMember = "contacts"
        Me.ContactsBindingSource.DataSource = Me.BriterioDataSet
        '
        'ContactNameColumn
        '
        Me.ContactNameColumn.DataPropertyName = "contactName"
        Me.ContactNameColumn.HeaderText = "Contact Name"
        Me.ContactNameColumn.Name = "ContactNameColumn"
        Me.ContactNameColumn.Width = 170
        '
        'ContactEmailColumn
        '
        Me.ContactEmailColumn.DataPropertyName = "contactEmail"
        Me.ContactEmailColumn.HeaderText = "Email"
        Me.ContactEmailColumn.Name = "ContactEmailColumn"
        Me.ContactEmailColumn.Width = 200
        '
        'addEmailContacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(550, 325)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.deleteButton)
        Me.Controls.Add(Me.exitButton)
        Me.Name = "addEmailContacts"
        Me.Text = "Email Contacts"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BriterioDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents exitButton As System.Windows.Forms.Button
    Friend WithEvents deleteButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents BriterioDataSet As WindowsApplication1.briterioDataSet
    Friend WithEvents ContactsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactsTableAdapter As WindowsApplication1.briterioDataSetTableAdapters.contactsTableAdapter
    Friend WithEvents ContactNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ContactEmailColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
