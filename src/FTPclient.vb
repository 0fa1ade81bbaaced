Namespace Utilities.FTP

    ''' <summary>
    ''' Uploads files to one FTP server. Creating it only keeps the server and the credentials;
    ''' each Upload opens its own connection.
    ''' </summary>
    Public Class FTPclient

        Private Hostname As String
        Private Username As String
        Private Password As String

        Public Sub New(ByVal Hostname As String, ByVal Username As String, ByVal Password As String)
            Me.Hostname = Hostname
            Me.Username = Username
            Me.Password = Password
        End Sub

        ''' <summary>
        ''' Sends the local file in binary mode as targetFilename on the server and returns True.
        ''' A failure throws. The name is escaped, so a "#" or "?" in it stays part of it; a
        ''' backslash stays a folder separator.
        ''' </summary>
        Public Function Upload(ByVal localFilename As String, ByVal targetFilename As String) As Boolean
            Dim Request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" & Hostname & "/" & Uri.EscapeDataString(targetFilename).Replace("%5C", "/"))
            Request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            Request.UseBinary = True
            Request.Credentials = New System.Net.NetworkCredential(Username, Password)
            Dim Content As Byte() = System.IO.File.ReadAllBytes(localFilename)
            Request.ContentLength = Content.Length
            Using Stream As System.IO.Stream = Request.GetRequestStream()
                Stream.Write(Content, 0, Content.Length)
            End Using
            Request.GetResponse().Close()
            Return True
        End Function

    End Class

End Namespace
