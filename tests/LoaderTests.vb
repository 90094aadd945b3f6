Imports System.IO

Public Class LoaderTests

    ''' <summary>
    ''' A folder with the loader, a calravan.exe of these bytes and a CalraVan.accdb. Each calravan.exe
    ''' installed here is the update server stand-in, a program that exits at once without arguments;
    ''' a byte added at its end makes another version of it.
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

    ''' <summary>The process that runs the calravan.exe of the install folder, as the loader names it.</summary>
    Private Shared Function Calravan(ByVal install As String) As Process
        For Each running As String In Directory.GetDirectories("/proc")
            Try
                If File.ReadAllText(running & "/cmdline").Contains(install.TrimEnd("/"c) & "\calravan.exe") Then Return Process.GetProcessById(CInt(Path.GetFileName(running)))
            Catch ex As IOException
            End Try
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub LoaderSwapsInTheServedUpdateAndStartsIt()
        Dim installed() As Byte = File.ReadAllBytes(Folder & "UpdateServer.exe")
        Dim install As String = NewInstall(installed)
        File.Copy(Folder & "CalraVan.sql", install & "CalraVan.sql")
        File.WriteAllText(install & "installedversion.txt", "0.90.5.0")
        Dim served As String = install & "served/appupdates/"
        Directory.CreateDirectory(served)
        Dim version As String = Reflection.AssemblyName.GetAssemblyName(Folder & "calravan.exe").Version.ToString()
        File.WriteAllText(served & "latestversion.txt", version)
        NewDatabase()
        File.Copy(Folder & "CalraVan.accdb", served & "CalraVan.accdb")
        File.Copy(Folder & "calravan.exe", served & "calravan.exe")

        Dim proxy As String = Nothing
        Dim server As Process = StartUpdateServer(install & "served", proxy)
        Try
            RunLoader(install, proxy)
        Finally
            server.Kill()
        End Try

        Assert.Equal(File.ReadAllBytes(served & "calravan.exe"), File.ReadAllBytes(install & "calravan.exe"))
        Assert.Equal(installed, File.ReadAllBytes(install & "calravan.old"))
        Assert.Equal(File.ReadAllBytes(served & "CalraVan.accdb"), File.ReadAllBytes(install & "CalraVan.accdb"))
        Assert.Equal("installed database", File.ReadAllText(install & "CalraVan.accdb-old"))

        ' The calravan that the loader started writes its version to installedversion.txt as its main window loads.
        Dim written As String = ""
        For wait As Integer = 1 To 120
            Try
                written = File.ReadAllText(install & "installedversion.txt")
            Catch ex As IOException
            End Try
            If written = version Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Dim started As Process = Calravan(install)
        If started IsNot Nothing Then started.Kill()
        Assert.Equal(version, written)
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
