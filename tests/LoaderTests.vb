Imports System.IO

Public Class LoaderTests

    ''' <summary>
    ''' A folder with the loader, a calravan.exe of these bytes and a CalraVan.accdb. Each calravan.exe
    ''' that a test gives, which the loader starts at the end, is the update server stand-in, a program
    ''' that exits at once without arguments; a byte added at its end makes another version of it.
    ''' </summary>
    Private Shared Function NewInstall(ByVal calravan() As Byte) As String
        Dim install As String = Path.Combine(Path.GetTempPath(), "calravan-loader-" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(install)
        For Each name As String In Directory.GetFiles(Folder, "System.*.dll").Concat({Folder & "CalraVanLoader.exe"})
            File.Copy(name, install & Path.GetFileName(name))
        Next
        File.WriteAllBytes(install & "calravan.exe", calravan)
        File.WriteAllText(install & "CalraVan.accdb", "installed database")
        File.WriteAllText(install & "installedversion.txt", "0.90.5.1")
        Return install
    End Function

    Private Shared Sub RunLoader(ByVal install As String, Optional ByVal proxy As String = Nothing)
        Assert.True(Mono(install, "CalraVanLoader.exe", proxy).WaitForExit(60000))
    End Sub

    <Fact>
    Public Sub LoaderSwapsInTheServedUpdate()
        Dim installed() As Byte = File.ReadAllBytes(Folder & "calravan.exe")
        Dim install As String = NewInstall(installed)
        Dim served As String = install & "served/appupdates/"
        Directory.CreateDirectory(served)
        File.WriteAllText(served & "latestversion.txt", "0.90.5.2")
        File.WriteAllText(served & "CalraVan.accdb", "served database")
        File.Copy(Folder & "UpdateServer.exe", served & "calravan.exe")

        Dim proxy As String = Nothing
        Dim server As Process = StartUpdateServer(install & "served", proxy)
        Try
            RunLoader(install, proxy)
        Finally
            server.Kill()
        End Try

        Assert.Equal(File.ReadAllBytes(served & "calravan.exe"), File.ReadAllBytes(install & "calravan.exe"))
        Assert.Equal(installed, File.ReadAllBytes(install & "calravan.old"))
        Assert.Equal("served database", File.ReadAllText(install & "CalraVan.accdb"))
        Assert.Equal("installed database", File.ReadAllText(install & "CalraVan.accdb-old"))
        Directory.Delete(install, True)
    End Sub

    <Fact>
    Public Sub LoaderSwapsInAnUpdateAlreadyDownloadedUnlessEmpty()
        Dim installed() As Byte = File.ReadAllBytes(Folder & "UpdateServer.exe")
        Dim install As String = NewInstall(installed)

        ' An empty calravan.new is a broken download: it and its database are deleted.
        File.WriteAllText(install & "calravan.new", "")
        File.WriteAllText(install & "CalraVan.accdbnew", "downloaded database")
        RunLoader(install)
        Assert.False(File.Exists(install & "calravan.new") Or File.Exists(install & "CalraVan.accdbnew"))
        Assert.Equal(installed, File.ReadAllBytes(install & "calravan.exe"))

        ' A whole one is swapped in without asking the server, which no proxy points at here.
        Dim downloaded() As Byte = installed.Concat({CByte(0)}).ToArray()
        File.WriteAllBytes(install & "calravan.new", downloaded)
        File.WriteAllText(install & "CalraVan.accdbnew", "downloaded database")
        RunLoader(install)
        Assert.Equal(downloaded, File.ReadAllBytes(install & "calravan.exe"))
        Assert.Equal(installed, File.ReadAllBytes(install & "calravan.old"))
        Assert.Equal("downloaded database", File.ReadAllText(install & "CalraVan.accdb"))
        Assert.Equal("installed database", File.ReadAllText(install & "CalraVan.accdb-old"))
        Directory.Delete(install, True)
    End Sub

End Class
