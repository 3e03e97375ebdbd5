Imports System.IO
Imports System.Net

''' <summary>
''' Sends and fetches files on one FTP server. Remote names are paths below the server's root.
''' </summary>
Public Class FTPclient

    Private cHost As String
    Private cUser As String
    Private cPassword As String

    Public Sub New(ByVal inptHost As String, ByVal inptUser As String, ByVal inptPassword As String)
        cHost = inptHost
        cUser = inptUser
        cPassword = inptPassword
    End Sub

    Private Function getRequest(ByVal inptRemoteFile As String, ByVal inptMethod As String) As FtpWebRequest
        Dim req As FtpWebRequest = CType(WebRequest.Create("ftp://" & cHost & "/" & inptRemoteFile.TrimStart("/"c)), FtpWebRequest)
        req.Credentials = New NetworkCredential(cUser, cPassword)
        req.Method = inptMethod
        req.UseBinary = True
        Return req
    End Function

    ''' <summary>
    ''' Throws when the transfer fails, or when the local file exists and permitOverwrite is
    ''' False; the local file is written only after the whole remote file has arrived.
    ''' </summary>
    Public Sub Download(ByVal inptRemoteFile As String, ByVal inptLocalFile As String, ByVal permitOverwrite As Boolean)
        If File.Exists(inptLocalFile) AndAlso Not permitOverwrite Then
            Throw New ApplicationException("File " & inptLocalFile & " already exists")
        End If
        Dim data As New MemoryStream
        Using resp As WebResponse = getRequest(inptRemoteFile, WebRequestMethods.Ftp.DownloadFile).GetResponse(), respStream As Stream = resp.GetResponseStream()
            respStream.CopyTo(data)
        End Using
        File.WriteAllBytes(inptLocalFile, data.ToArray())
    End Sub

    Public Sub Upload(ByVal inptLocalFile As String, ByVal inptRemoteFile As String)
        Dim req As FtpWebRequest = getRequest(inptRemoteFile, WebRequestMethods.Ftp.UploadFile)
        Dim data() As Byte = File.ReadAllBytes(inptLocalFile)
        Using reqStream As Stream = req.GetRequestStream()
            reqStream.Write(data, 0, data.Length)
        End Using
        req.GetResponse().Close()
    End Sub

End Class
