Imports System.IO

Public Class LoaderTests

    <Fact>
    Public Sub LoaderSwapsInTheServedUpdate()
        Dim install As String = Path.Combine(Path.GetTempPath(), "calravan-loader-" & Guid.NewGuid().ToString("N"))
        Dim served As String = Path.Combine(install, "served")
        Directory.CreateDirectory(Path.Combine(served, "appupdates"))
        For Each name As String In Directory.GetFiles(Folder, "System.*.dll").Concat({Folder & "CalraVanLoader.exe", Folder & "calravan.exe"})
            File.Copy(name, Path.Combine(install, Path.GetFileName(name)))
        Next
        File.WriteAllText(Path.Combine(install, "CalraVan.accdb"), "installed database")
        File.WriteAllText(Path.Combine(install, "installedversion.txt"), "0.90.5.1")
        File.WriteAllText(Path.Combine(served, "appupdates/latestversion.txt"), "0.90.5.2")
        File.WriteAllText(Path.Combine(served, "appupdates/CalraVan.accdb"), "served database")
        ' The served calravan.exe, which the loader starts at the end, is a program that exits at once.
        File.Copy(Folder & "UpdateServer.exe", Path.Combine(served, "appupdates/calravan.exe"))

        Dim proxy As String = Nothing
        Dim server As Process = StartUpdateServer(served, proxy)
        Try
            Dim loader As Process = Mono(install, "CalraVanLoader.exe", proxy)
            Assert.True(loader.WaitForExit(60000))
        Finally
            server.Kill()
        End Try

        Assert.Equal(File.ReadAllBytes(Path.Combine(served, "appupdates/calravan.exe")), File.ReadAllBytes(Path.Combine(install, "calravan.exe")))
        Assert.Equal(File.ReadAllBytes(Folder & "calravan.exe"), File.ReadAllBytes(Path.Combine(install, "calravan.old")))
        Assert.Equal("served database", File.ReadAllText(Path.Combine(install, "CalraVan.accdb")))
        Assert.Equal("installed database", File.ReadAllText(Path.Combine(install, "CalraVan.accdb-old")))
        Directory.Delete(install, True)
    End Sub

End Class
