<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InvalidPassportNoStudentList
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.studentNameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.passportNoColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.exitButton = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDColumn, Me.studentNameColumn, Me.passportNoColumn})
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(460, 320)
        Me.DataGridView1.TabIndex = 0
        '
        'IDColumn
        '
        Me.IDColumn.HeaderText = "ID"
        Me.IDColumn.Name = "IDColumn"
        Me.IDColumn.Width = 50
        '
        'studentNameColumn
        '
        Me.studentNameColumn.HeaderText = "Student Name"
        Me.studentNameColumn.Name = "studentNameColumn"
        Me.studentNameColumn.Width = 200
        '
        'passportNoColumn
        '
        Me.passportNoColumn.HeaderText = "Passport No"
        Me.passportNoColumn.Name = "passportNoColumn"
        Me.passportNoColumn.Width = 150
        '
        'exitButton
        '
        Me.exitButton.Image = My.Resources.Resources.Close
        Me.exitButton.Location = New System.Drawing.Point(384, 340)
        Me.exitButton.Name = "exitButton"
        Me.exitButton.Size = New System.Drawing.Size(88, 50)
        Me.exitButton.TabIndex = 1
        Me.exitButton.Text = "&Exit"
        Me.exitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'InvalidPassportNoStudentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 400)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.exitButton)
        Me.KeyPreview = True
        Me.Name = "InvalidPassportNoStudentList"
        Me.Text = "Student List with Invalid Passport No"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents IDColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents studentNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents passportNoColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents exitButton As System.Windows.Forms.Button
End Class
