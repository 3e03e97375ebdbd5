Public Class cropPicture

    ' The bitmaps.
    Private m_OriginalBm As Bitmap
    Private m_CroppedBm As Bitmap

    ' True if we are selecting a region.
    Private m_Selecting As Boolean = False

    ' The position where the mouse went down.
    Private m_X1, m_Y1 As Integer

    ' The position where the mouse went up.
    Private m_X2, m_Y2 As Integer

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Let the user select a file.
        If dlgOpen.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Try to open the file.
        Try
            ' Open the file.
            m_OriginalBm = New Bitmap(dlgOpen.FileName)
            picOriginal.Image = m_OriginalBm
            picOriginal.Visible = True
            picCropped.Visible = True
        Catch ex As Exception
            MessageBox.Show("Error opening file " & _
                dlgOpen.FileName & ControlChars.CrLf & _
                ex.Message, "Error Opening File", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub picOriginal_Resize(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles picOriginal.Resize
        ' Position picCropped.
        picCropped.ClientSize = picOriginal.ClientSize
        ' With AutoSize, loading an image raises Resize, so the cropped box and the form follow
        ' the picture size with an 8 pixel margin.
        picCropped.Location = New Point(picOriginal.Right + 8, picOriginal.Top)

        ' Size the form.
        Me.ClientSize = New Size(picCropped.Right + 8, _
            picOriginal.Bottom + 8)
    End Sub

    Private Sub picOriginal_MouseDown(ByVal sender As Object, _
        ByVal e As MouseEventArgs) Handles picOriginal.MouseDown

        ' Start selecting.
        m_Selecting = True
        ' Both corners start equal, so a click without a drag leaves a zero-size selection that
        ' MouseUp ignores.
        m_X1 = e.X
        m_Y1 = e.Y
        m_X2 = e.X
        m_Y2 = e.Y

        ' Display the original bitmap.
        picOriginal.Image = m_OriginalBm
    End Sub

    Private Sub picOriginal_MouseMove(ByVal sender As Object, _
        ByVal e As MouseEventArgs) Handles picOriginal.MouseMove

        If Not m_Selecting Then Exit Sub
        m_X2 = e.X
        m_Y2 = e.Y

        ' Do nothing if X1 = X2 or Y1 = Y2.
        If m_X1 = m_X2 Then Exit Sub
        If m_Y1 = m_Y2 Then Exit Sub

        ' Copy the bitmap.
        Dim bm As Bitmap = DirectCast(m_OriginalBm.Clone(), Bitmap)

        ' Draw the selection rectangle on the copy.
        Using gr As Graphics = Graphics.FromImage(bm)
            ' Each move draws on a fresh clone of m_OriginalBm, so earlier rectangles never pile
            ' up and the crop still reads from the unmarked original.
            Dim rect As Rectangle = New Rectangle( _
                Math.Min(m_X1, m_X2), Math.Min(m_Y1, m_Y2), _
                Math.Abs(m_X2 - m_X1), Math.Abs(m_Y2 - m_Y1))
            gr.DrawRectangle(Pens.Red, rect)
        End Using

        ' Display the result, and free the marked copy shown before it.
        Dim shown As Image = picOriginal.Image
        picOriginal.Image = bm
        If shown IsNot m_OriginalBm Then shown.Dispose()
    End Sub

    Private Sub picOriginal_MouseUp(ByVal sender As Object, _
        ByVal e As MouseEventArgs) Handles picOriginal.MouseUp

        If Not m_Selecting Then Exit Sub
        m_Selecting = False

        ' Crop the image.
        Dim src_rect As Rectangle = New Rectangle( _
            Math.Min(m_X1, m_X2), Math.Min(m_Y1, m_Y2), _
            Math.Abs(m_X2 - m_X1), Math.Abs(m_Y2 - m_Y1))
        ' Do nothing if the selection is empty.
        If src_rect.Width = 0 Or src_rect.Height = 0 Then Exit Sub
        ' Dragging from (50,40) back to (20,10) gives src_rect (20,10,30,30); dst_rect (0,0,30,30)
        ' copies those pixels one to one into the new bitmap.
        Dim dst_rect As Rectangle = New Rectangle( _
            0, 0, src_rect.Width, src_rect.Height)
        m_CroppedBm = New Bitmap(src_rect.Width, src_rect.Height)
        Using gr As Graphics = Graphics.FromImage(m_CroppedBm)
            ' With AutoSize and no scaling, mouse coordinates in picOriginal match image pixels,
            ' which is why the rectangle can be used in GraphicsUnit.Pixel.
            gr.DrawImage(m_OriginalBm, dst_rect, src_rect, GraphicsUnit.Pixel)
        End Using

        ' Display the result.
        picCropped.Image = m_CroppedBm
    End Sub

    Private Sub mnuFileSaveAs_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)
        ' Let the user select a file.
        If dlgSave.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Try to save the file.
        Try
            ' Get the file's extension.
            Dim ext As String = dlgSave.FileName.Substring( _
                dlgSave.FileName.LastIndexOf(".")).ToLower()

            ' Save the file.
            Select Case ext
                ' The extension was lowercased, so ".JPG" also matches; a name with no dot makes
                ' Substring throw and lands in the error message.
                Case ".bmp" : m_CroppedBm.Save(dlgSave.FileName, _
                        Imaging.ImageFormat.Bmp)
                Case ".gif" : m_CroppedBm.Save(dlgSave.FileName, _
                        Imaging.ImageFormat.Gif)
                Case ".jpg", ".jpeg" : m_CroppedBm.Save(dlgSave.FileName, _
                        Imaging.ImageFormat.Jpeg)
                Case Else
                    MessageBox.Show("Unknown extension " & ext, _
                        "Unknown Extension", MessageBoxButtons.OK, _
                        MessageBoxIcon.Exclamation)
            End Select
        Catch ex As Exception
            ' Display an error message.
            MessageBox.Show("Error saving file." & ControlChars.CrLf & _
                ex.Message, "Save Error", MessageBoxButtons.OK, _
                MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Public imageFilename As String
    Private Sub Form1_Load(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles Me.Load
        ' Fires for Nothing as well as empty, so imageFilename must be set before the form is
        ' shown.
        If imageFilename = "" Then
            MsgBox("Please Select File ....", MsgBoxStyle.Critical, "File Not Found")
            Me.Close()
            Exit Sub
        End If
        m_OriginalBm = New Bitmap(imageFilename.Replace("\"c, System.IO.Path.DirectorySeparatorChar))
        picOriginal.Image = m_OriginalBm
        picOriginal.Visible = True
        picCropped.Visible = True
    End Sub
End Class
