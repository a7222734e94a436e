' Stand-in for the download server downloads.example: answers requests for https://downloads.example/...
' with the file that stands at the same path under a local folder, through the framework's file requests.
Imports System.IO
Imports System.Net

Public Class DownloadsExample
    Implements IWebRequestCreate

    Private Shared Folder As String

    ' Registers the stand-in for https://downloads.example/, serving the files under folder.
    Public Shared Sub Register(ByVal folder As String)
        DownloadsExample.Folder = folder
        WebRequest.RegisterPrefix("https://downloads.example/", New DownloadsExample())
    End Sub

    Public Function Create(ByVal uri As Uri) As WebRequest Implements IWebRequestCreate.Create
        Return WebRequest.Create(New Uri(Path.Combine(Folder, Uri.UnescapeDataString(uri.AbsolutePath).TrimStart("/"c))))
    End Function
End Class
