''' <summary>
''' Checks for and applies updates to calravan.exe and its database at startup, then launches
''' calravan.exe and disposes the form. If calravan.new is already present, it is swapped in without
''' a network check. Otherwise a downloaded version text is compared with the local one, and on any
''' difference the new executable and database are downloaded and swapped. Each swap keeps the
''' replaced file as a backup. Errors in the online check are swallowed, so the launch still
''' follows.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' The form stays hidden unless the online check runs.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Check for new version
        Me.Hide()

        'First - check for new version, etc.
        Dim myProcess As New Process()
        Dim appPath As String
        ' Ends with a backslash so that file names can be appended directly.
        appPath = Application.StartupPath & "\"
        myProcess.StartInfo.FileName = appPath & "calravan.exe"

        'Have we already downloaded an update? 
        If System.IO.File.Exists(appPath & "calravan.new") Then
            Dim info As New System.IO.FileInfo(appPath & "calravan.new")
            ' A zero-length file counts as a failed download. It is deleted along with any pending
            ' database, so the next start does the online check again.
            If info.Length <> 0 Then
                'We found a new version that has already been downloaded, so don't bug the user about the update. Just swap the files.
                System.IO.File.Replace(appPath & "calravan.new", appPath & "calravan.exe", appPath & "calravan.old")

                'Now, swap the databases
                If System.IO.File.Exists(appPath & "CalraVan.accdbnew") Then
                    ' File.Replace moves the .accdbnew file over CalraVan.accdb and keeps the old
                    ' one as CalraVan.accdb-old. The database is only swapped when the executable
                    ' was.
                    System.IO.File.Replace(appPath & "CalraVan.accdbnew", appPath & "CalraVan.accdb", appPath & "CalraVan.accdb-old")

                End If

                
            Else
                System.IO.File.Delete(appPath & "calravan.new")
                If System.IO.File.Exists(appPath & "CalraVan.accdbnew") Then
                    System.IO.File.Delete(appPath & "CalraVan.accdbnew")
                End If
            End If
        Else
            Try

                'Show the form so user can see what's going on.
                Me.Show()
                Application.DoEvents()
                ' The arguments are empty credentials, no progress dialog, a 10000 ms timeout and
                ' overwrite enabled. A timeout or network error jumps to the outer Catch.
                My.Computer.Network.DownloadFile("http://updates.example/appupdates/latestversion.txt", System.Windows.Forms.Application.StartupPath & "\latestversion.txt", "", "", False, 10000, True)
                If System.IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\latestversion.txt") And System.IO.File.Exists(System.Windows.Forms.Application.StartupPath + "\installedversion.txt") Then
                    Dim latestVersion = System.Windows.Forms.Application.StartupPath & "\latestversion.txt"
                    Dim fileReader As String
                    Dim fileStream = New System.IO.StreamReader(latestVersion)
                    fileReader = fileStream.ReadToEnd()
                    fileStream.Close()
                    Dim installedVersion = System.Windows.Forms.Application.StartupPath & "\installedversion.txt"
                    Dim fileReader2 As String
                    Dim fileStream2 = New System.IO.StreamReader(installedVersion)
                    fileReader2 = fileStream2.ReadToEnd()
                    fileStream2.Close()
                    ' Any difference after trimming triggers an update, not only a higher number.
                    ' For example, "1.2" against "1.2\r\n" matches, but "1.1" against "1.2"
                    ' updates in either direction.
                    If Trim(fileReader) <> Trim(fileReader2) Then
                        Label1.Text = "Downloading software update..."
                        Application.DoEvents()
                        Label2.Text = "Downloading application..."
                        Label2.Visible = True
                        Application.DoEvents()
                        My.Computer.Network.DownloadFile("http://updates.example/appupdates/calravan.exe", System.Windows.Forms.Application.StartupPath & "\calravan.new", "", "", False, 30000, True)
                        Label2.Text = "Downloading new database..."
                        Application.DoEvents()
                        Try
                            ' A failed database download is ignored, so the executable may be
                            ' swapped on its own.
                            My.Computer.Network.DownloadFile("http://updates.example/appupdates/CalraVan.accdb", System.Windows.Forms.Application.StartupPath & "\CalraVan.accdbnew", "", "", False, 30000, True)
                        Catch

                        End Try

                        'Check to see if the download was complete, before renaming the file(s)
                        If System.IO.File.Exists(appPath & "calravan.new") Then
                            ' This is the same completeness check used for an update left over
                            ' from an earlier run.
                            Dim info As New System.IO.FileInfo(appPath & "calravan.new")
                            If info.Length <> 0 Then
                                'The file is fine, so rename the file(s) we've downloaded
                                System.IO.File.Replace(appPath & "calravan.new", appPath & "calravan.exe", appPath & "calravan.old")

                                'Now, swap the databases
                                If System.IO.File.Exists(appPath & "CalraVan.accdbnew") Then
                                    System.IO.File.Replace(appPath & "CalraVan.accdbnew", appPath & "CalraVan.accdb", appPath & "CalraVan.accdb-old")
                                End If


                            Else
                                ' An empty download is discarded so that it is not mistaken for a
                                ' finished update on the next start.
                                System.IO.File.Delete(appPath & "calravan.new")
                                If System.IO.File.Exists(appPath & "CalraVan.accdbnew") Then
                                    System.IO.File.Delete(appPath & "CalraVan.accdbnew")
                                End If
                            End If
                        End If
                    End If
                End If

            Catch ex As Exception

            End Try

        End If
        'Fire up Calravan
        myProcess.Start()
        ' The launcher closes once calravan.exe has been started.
        Me.Dispose()

    End Sub
End Class
