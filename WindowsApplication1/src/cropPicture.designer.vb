<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cropPicture
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cropPicture))
        Me.picOriginal = New System.Windows.Forms.PictureBox
        Me.picCropped = New System.Windows.Forms.PictureBox
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog
        CType(Me.picOriginal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCropped, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picOriginal
        '
        Me.picOriginal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picOriginal.Location = New System.Drawing.Point(8, 32)
        Me.picOriginal.Name = "picOriginal"
        Me.picOriginal.Size = New System.Drawing.Size(56, 50)
        Me.picOriginal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picOriginal.TabIndex = 1
        Me.picOriginal.TabStop = False
        Me.picOriginal.Visible = False
        '
        'picCropped
        '
        Me.picCropped.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCropped.Location = New System.Drawing.Point(72, 32)
        Me.picCropped.Name = "picCropped"
        Me.picCropped.Size = New System.Drawing.Size(56, 50)
        Me.picCropped.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCropped.TabIndex = 2
        Me.picCropped.TabStop = False
        Me.picCropped.Visible = False
        '
        'dlgSave
        '
        Me.dlgSave.Filter = "Graphics Files|*.bmp;*.gif;*.jpg;*.jpeg|Bitmaps|*.bmp|GIFs|*.gif|JPEGs|*.jpg;*.jp" & _
            "eg|All Files|*.*"
        '
        'dlgOpen
        '
        Me.dlgOpen.FileName = "OpenFileDialog1"
        Me.dlgOpen.Filter = "Graphics Files|*.bmp;*.gif;*.jpg;*.jpeg|Bitmaps|*.bmp|GIFs|*.gif|JPEGs|*.jpg;*.jp" & _
            "eg|All Files|*.*"
        '
        'cropPicture
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 381)
        Me.Controls.Add(Me.picCropped)
        Me.Controls.Add(Me.picOriginal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "cropPicture"
        Me.Text = "Crop Picture"
        CType(Me.picOriginal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCropped, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picOriginal As System.Windows.Forms.PictureBox
    Friend WithEvents picCropped As System.Windows.Forms.PictureBox
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog

End Class
