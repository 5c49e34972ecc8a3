' Stand-in for the vendor's download server, which can't be reached from here. It serves on
' http://127.0.0.1:8765/ the script package that the installer downloads, as a zip made from the
' sample package folder beside this file, and answers 404 for any other path.
Imports System.IO
Imports System.IO.Compression
Imports System.Net

Module Program
    Const PackagePath As String = "/Download/Toolbox/Schraubenverbindung/Schraubenverbindung.zip"

    Sub Main()
        Dim zipPath As String = Path.GetTempFileName()
        File.Delete(zipPath)
        ZipFile.CreateFromDirectory(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schraubenverbindung - ScrewConnector"), zipPath, CompressionLevel.Optimal, True)
        Dim package As Byte() = File.ReadAllBytes(zipPath)
        File.Delete(zipPath)

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:8765/")
        listener.Start()
        Console.WriteLine("Download server stand-in on http://127.0.0.1:8765" & PackagePath)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            If context.Request.HttpMethod = "GET" AndAlso context.Request.Url.AbsolutePath = PackagePath Then
                context.Response.ContentType = "application/zip"
                context.Response.ContentLength64 = package.Length
                context.Response.OutputStream.Write(package, 0, package.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        Loop
    End Sub
End Module
