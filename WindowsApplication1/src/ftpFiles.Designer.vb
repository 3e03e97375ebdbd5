<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ftpFiles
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
        Me.uploadButton = New System.Windows.Forms.Button()
        Me.closeButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'uploadButton
        '
        Me.uploadButton.Location = New System.Drawing.Point(12, 12)
        Me.uploadButton.Name = "uploadButton"
        Me.uploadButton.Size = New System.Drawing.Size(120, 30)
        Me.uploadButton.TabIndex = 0
        Me.uploadButton.Text = "&Upload Database"
        '
        'closeButton
        '
        Me.closeButton.Location = New System.Drawing.Point(140, 12)
        Me.closeButton.Name = "closeButton"
        Me.closeButton.Size = New System.Drawing.Size(90, 30)
        Me.closeButton.TabIndex = 1
        Me.closeButton.Text = "&Close"
        '
        'ftpFiles
        '
        Me.ClientSize = New System.Drawing.Size(244, 56)
        Me.Controls.Add(Me.uploadButton)
        Me.Controls.Add(Me.closeButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ftpFiles"
        Me.Text = "Upload Database"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents uploadButton As System.Windows.Forms.Button
    Friend WithEvents closeButton As System.Windows.Forms.Button
End Class
