<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThumbnailControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ImageThumbnail = New System.Windows.Forms.Panel
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'ImageThumbnail
        '
        Me.ImageThumbnail.AutoScroll = True
        Me.ImageThumbnail.BackColor = System.Drawing.Color.Gainsboro
        Me.ImageThumbnail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ImageThumbnail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ImageThumbnail.Location = New System.Drawing.Point(0, 0)
        Me.ImageThumbnail.Name = "ImageThumbnail"
        Me.ImageThumbnail.Size = New System.Drawing.Size(269, 189)
        Me.ImageThumbnail.TabIndex = 3
        '
        'ThumbnailControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ImageThumbnail)
        Me.Name = "ThumbnailControl"
        Me.Size = New System.Drawing.Size(269, 189)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageThumbnail As System.Windows.Forms.Panel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog

End Class
