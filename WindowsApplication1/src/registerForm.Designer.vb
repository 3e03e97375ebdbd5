<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class registerForm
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(registerForm))
    Me.registerButton = New System.Windows.Forms.Button
    Me.closeButton = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.fileTextBox = New System.Windows.Forms.TextBox
    Me.browseButton = New System.Windows.Forms.Button
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
    Me.PictureBox1 = New System.Windows.Forms.PictureBox
    Me.Label2 = New System.Windows.Forms.Label
    Me.dbCheckBox = New System.Windows.Forms.CheckBox
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'registerButton
    '
    Me.registerButton.Location = New System.Drawing.Point(128, 169)
    Me.registerButton.Name = "registerButton"
    Me.registerButton.Size = New System.Drawing.Size(82, 44)
    Me.registerButton.TabIndex = 0
    Me.registerButton.Text = "&Register"
    Me.registerButton.UseVisualStyleBackColor = True
    '
    'closeButton
    '
    Me.closeButton.Image = My.Resources.Resources.Close
    Me.closeButton.Location = New System.Drawing.Point(245, 170)
    Me.closeButton.Name = "closeButton"
    Me.closeButton.Size = New System.Drawing.Size(88, 43)
    Me.closeButton.TabIndex = 1
    Me.closeButton.Text = "&Close"
    Me.closeButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.closeButton.UseVisualStyleBackColor = True
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(9, 87)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(96, 13)
    Me.Label1.TabIndex = 2
    Me.Label1.Text = "Select License File"
    '
    'fileTextBox
    '
    Me.fileTextBox.Location = New System.Drawing.Point(12, 109)
    Me.fileTextBox.Name = "fileTextBox"
    Me.fileTextBox.Size = New System.Drawing.Size(267, 20)
    Me.fileTextBox.TabIndex = 3
    '
    'browseButton
    '
    Me.browseButton.Location = New System.Drawing.Point(289, 107)
    Me.browseButton.Name = "browseButton"
    Me.browseButton.Size = New System.Drawing.Size(26, 23)
    Me.browseButton.TabIndex = 4
    Me.browseButton.Text = "..."
    Me.browseButton.UseVisualStyleBackColor = True
    '
    'OpenFileDialog1
    '
    Me.OpenFileDialog1.FileName = "OpenFileDialog1"
    '
    'PictureBox1
    '
    Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
    Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.PictureBox1.Location = New System.Drawing.Point(294, 0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(144, 130)
    Me.PictureBox1.TabIndex = 5
    Me.PictureBox1.TabStop = False
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.Location = New System.Drawing.Point(76, 30)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(178, 19)
    Me.Label2.TabIndex = 6
    Me.Label2.Text = "Register Your Product"
    '
    'dbCheckBox
    '
    Me.dbCheckBox.AutoSize = True
    Me.dbCheckBox.Location = New System.Drawing.Point(12, 144)
    Me.dbCheckBox.Name = "dbCheckBox"
    Me.dbCheckBox.Size = New System.Drawing.Size(156, 17)
    Me.dbCheckBox.TabIndex = 8
    Me.dbCheckBox.Text = "Database On this Computer"
    Me.dbCheckBox.UseVisualStyleBackColor = True
    '
    'registerForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(438, 225)
    Me.Controls.Add(Me.dbCheckBox)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.browseButton)
    Me.Controls.Add(Me.fileTextBox)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.closeButton)
    Me.Controls.Add(Me.registerButton)
    Me.Controls.Add(Me.PictureBox1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "registerForm"
    Me.Text = "Register Your Product"
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents registerButton As System.Windows.Forms.Button
  Friend WithEvents closeButton As System.Windows.Forms.Button
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents fileTextBox As System.Windows.Forms.TextBox
  Friend WithEvents browseButton As System.Windows.Forms.Button
  Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents dbCheckBox As System.Windows.Forms.CheckBox
End Class
