' Lays out a grid of thumbnails for the files in a folder inside the ImageThumbnail container, and
' remembers the image behind the last thumbnail clicked. GenerateThumbs lists the folder set in
' FolderPath, builds a PictureBox for each supported file and tags it with the file's full path. A
' click reads that tag to load the image, first opening the file in its associated program when
' UseEditor is set. FolderPath must be set before GenerateThumbs, and thumbFolderPath supplies the
' icons shown for PDF and Word files.
Imports System.ComponentModel

Public Class ThumbnailControl


    ''' <summary>
    ''' Holds the last image loaded by a thumbnail click and is returned by GetSelectedImage; it is
    ''' Nothing until a click loads successfully.
    ''' </summary>
    Private _Image As System.Drawing.Image
    Private _FolderPath As String
    ''' <summary>
    ''' Icon file names are appended to this value directly, so it needs a trailing separator.
    ''' </summary>
    Private _thumbFolderPath As String
    Private _UseEditor As Boolean = False

    'Provides ability to set currently selected theme folder
    Public Property thumbFolderPath() As String
        Get
            Return _thumbFolderPath
        End Get
        Set(ByVal Value As String)
            ' Backslashes become this system's separator, so images load off Windows too.
            _thumbFolderPath = If(Value Is Nothing, Nothing, Value.Replace("\"c, System.IO.Path.DirectorySeparatorChar))
        End Set
    End Property
    Public Property FolderPath() As String
        Get
            Return _FolderPath
        End Get
        Set(ByVal Value As String)
            _FolderPath = If(Value Is Nothing, Nothing, Value.Replace("\"c, System.IO.Path.DirectorySeparatorChar))
        End Set
    End Property

    Public Sub GenerateThumbs()
        Dim FileNames As String()
        ' Any failure, such as an unset or missing folder, is discarded here and leaves the grid
        ' as it was.
        Try
            FileNames = System.IO.Directory.GetFiles(_FolderPath)
            Call GenerateThumbs(FileNames)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GenerateThumbs(ByVal ImgPath As String())
        Try
            Dim k As Integer
            Dim YPos As Integer = 1
            Dim XPos As Integer = 1
            Dim mypicturebox As PictureBox
            Dim extension As String

            'note: the callback data parameter is not used with this callback, so it is a null reference (Nothing in Visual Basic).
            Dim callbackData As IntPtr

            ' Only the six listed extensions, compared without regard to case through ToUpper, get
            ' a box; other files are skipped and do not advance the position.
            For k = 0 To ImgPath.Length - 1
                extension = System.IO.Path.GetExtension(ImgPath(k)).ToUpper

                If extension = ".BMP" Or extension = ".JPG" Or extension = ".GIF" Or extension = ".PDF" Or extension = ".DOC" Or extension = ".DOCX" Then
                    ' Boxes step 80 pixels across and rows step 90 down. With a 400-pixel-wide
                    ' container the threshold is 300, so boxes sit at x 1, 81, 161 and 241, and
                    ' the fifth box wraps to the next row.
                    If XPos >= (ImageThumbnail.Width - 100) Then
                        YPos = YPos + 90
                        XPos = 1
                    End If
                    mypicturebox = New PictureBox
                    AddHandler mypicturebox.Click, AddressOf PictureBox_Click
                    AddHandler mypicturebox.Click, AddressOf PictureBox_DoubleClick
                    mypicturebox.BackColor = Color.Black
                    mypicturebox.BorderStyle = BorderStyle.FixedSingle
                    mypicturebox.SizeMode = PictureBoxSizeMode.StretchImage
                    mypicturebox.Location = New Point(XPos, YPos)
                    XPos = XPos + 80
                    mypicturebox.Name = "PictureBox" & k.ToString
                    mypicturebox.Size = New System.Drawing.Size(72, 82)
                    mypicturebox.TabIndex = 0
                    mypicturebox.TabStop = False

                    If extension = ".PDF" Then
                        ' In Visual Basic, Nothing compares equal to "", so an unset path and an
                        ' empty path both fall back to the fixed icon folder.
                        If Me._thumbFolderPath <> "" Then
                            mypicturebox.Image = System.Drawing.Image.FromFile(_thumbFolderPath & "pdf_icon.png")
                        Else
                            mypicturebox.Image = System.Drawing.Image.FromFile("C:\images\pdf_icon.png")
                        End If
                    ElseIf extension = ".DOC" Or extension = ".DOCX" Then
                        If Me._thumbFolderPath <> "" Then
                            mypicturebox.Image = System.Drawing.Image.FromFile(_thumbFolderPath & "officeword.png")
                        Else
                            mypicturebox.Image = System.Drawing.Image.FromFile("C:\images\officeword.png")
                        End If
                    Else
                        ' The abort delegate and IntPtr are required by the GetThumbnailImage
                        ' signature. The full-size image is released once its thumbnail is made.
                        Using fullImage As Image = System.Drawing.Image.FromFile(ImgPath(k))
                            mypicturebox.Image = fullImage.GetThumbnailImage(72, 80, New Image.GetThumbnailImageAbort(AddressOf ThumbNailAbort), callbackData)
                        End Using
                    End If
                    ' PictureBox_Click opens and loads the full path stored here.
                    mypicturebox.Tag = ImgPath(k)
                    ImageThumbnail.Controls.Add(mypicturebox)
                    System.Threading.Thread.Sleep(10)
                End If
            Next

        Catch ex As Exception
            Throw New Exception("GenerateThumbs", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Removes every thumbnail but leaves the selected image in place.
    ''' </summary>
    Public Sub clearThumbs()
        Me.ImageThumbnail.Controls.Clear()
    End Sub

    Public ReadOnly Property GetSelectedImage() As System.Drawing.Image
        Get
            Return _Image
        End Get
    End Property

    ''' <summary>
    ''' Thumbnail creation is never aborted.
    ''' </summary>
    Private Function ThumbNailAbort() As Boolean
        Return False
    End Function

    Private Sub PictureBox_DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    ''' <summary>
    ''' Runs on every thumbnail click.
    ''' </summary>
    Private Sub PictureBox_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            ' Nothing stays selected when the viewer or the load below fails.
            _Image = Nothing
            Dim thumbnail As PictureBox = CType(sender, PictureBox)

            ' When UseEditor is on, the file opens in its associated program and this thread
            ' blocks until that process exits. The load below then reads the file as it is after
            ' the program closes.
            If UseEditor Then
                Dim Proc As Process = Process.Start(CStr(thumbnail.Tag))
                If Proc IsNot Nothing Then Proc.WaitForExit()
            End If

            ' For PDF and Word files this load fails silently, and no image is selected.
            _Image = System.Drawing.Image.FromFile(thumbnail.Tag)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' When True, a click opens the file externally before it is loaded; the default is False.
    ''' </summary>
    Public Property UseEditor() As Boolean
        Get
            Return _UseEditor
        End Get
        Set(ByVal value As Boolean)
            _UseEditor = value
        End Set
    End Property

End Class
