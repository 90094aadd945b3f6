''' <summary>
''' Signs a user in by downloading an encrypted account file named after the typed username,
''' decrypting it with Form1.DecryptFile and checking its comma-separated fields for password,
''' account type and an optional expiry date. On success it stores the account type in
''' Form1.accounttype, creates the calravan.acc marker in the startup folder and downloads the
''' update file for that type. On each failure path it deletes the marker, shows a message and
''' leaves the form open. settrialfile, removetrialfile and checktrialfile all work on the same
''' marker path.
''' </summary>
Public Class Login
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        
        lbl_status.Text = "Checking credentials..."
        ' DoEvents lets the status label repaint before the blocking downloads below.
        Application.DoEvents()
        ' Clearing both update files first means a failed sign-in never leaves an update file from
        ' an earlier run behind.
        If System.IO.File.Exists(Application.StartupPath & "\uk.sstorm") Then
            System.IO.File.Delete(Application.StartupPath & "\uk.sstorm")
        End If
        If System.IO.File.Exists(Application.StartupPath & "\all.sstorm") Then
            System.IO.File.Delete(Application.StartupPath & "\all.sstorm")
        End If
    
        ' DownloadFile without an overwrite argument throws if the target already exists, so any
        ' earlier copy must go first.
        If System.IO.File.Exists(Application.StartupPath & "\" & UsernameTextBox.Text & ".enc") Then
            System.IO.File.Delete(Application.StartupPath & "\" & UsernameTextBox.Text & ".enc")
        End If
        Try
            My.Computer.Network.DownloadFile("http://www.matchdata-vendor.example/users/" & UsernameTextBox.Text & ".enc", Application.StartupPath & "\" & UsernameTextBox.Text & ".enc")
        Catch ex As Exception
            ' Only errors whose message contains 404 stop here. Other download errors fall through
            ' to the existence check below, which shows the same message if no file arrived.
            If ex.Message.Contains("404") Then
                removetrialfile()
                MsgBox("Username or Password Incorrect", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End Try

       
        If System.IO.File.Exists(Application.StartupPath & "\" & UsernameTextBox.Text & ".enc") Then
            Form1.DecryptFile(Application.StartupPath & "\" & UsernameTextBox.Text & ".enc", Application.StartupPath & "\" & UsernameTextBox.Text & ".txt", "ACCOUNT_FILE_KEY_PLACEHOLDER")
            Dim mycontents As String = ""
            Dim myfile As String = Application.StartupPath & "\" & UsernameTextBox.Text & ".txt"
            Dim mysreader As IO.StreamReader = New IO.StreamReader(myfile)
            mycontents = mysreader.ReadToEnd()
            mysreader.Close()
            Dim myinfo() As String
            ' Field 1 is the password, field 2 the account type and an optional field 3 an expiry
            ' date. For example "name,secret,EURO" splits into three fields, so UBound is 2 and no
            ' expiry check runs.
            myinfo = Split(mycontents, ",")
            If myinfo(1) = PasswordTextBox.Text Then
                Dim expired As String = myinfo(2)
                If UBound(myinfo) > 2 Then
                    ' CDate parses with the current culture. An expiry at or before now overrides
                    ' the account type with EXPIRED.
                    If CDate(myinfo(3)) <= Now Then
                        expired = "EXPIRED"
                    End If
                End If
                If Not expired = "EXPIRED" Then
                    'the username,password,and account type declared
                    'are corroborated
                    settrialfile()
                    lbl_status.Text = "Downloading Update File..."
                    Application.DoEvents()
                    ' EURO and FREE both map to the all update file. Any other type, such as UK,
                    ' gets the uk file.
                    If expired = "EURO" Or expired = "FREE" Then
                        Form1.accounttype = "EURO"
                        My.Computer.Network.DownloadFile("http://www.matchdata-vendor.example/updates/all.sstorm", Application.StartupPath & "\all.sstorm")
                    Else
                        Form1.accounttype = "UK"
                        My.Computer.Network.DownloadFile("http://www.matchdata-vendor.example/updates/uk.sstorm", Application.StartupPath & "\uk.sstorm")
                    End If

                Else
                    'membership has expired
                    removetrialfile()
                    MsgBox("Your CalraVan Membership has expired. Please visit http://www.matchdata-vendor.example or email accounts@matchdata-vendor.example to renew or extend your subscription.", MsgBoxStyle.Critical)
                    lbl_status.Text = ""
                    Exit Sub
                End If

            Else
                removetrialfile()
                MsgBox("Username or Password Incorrect", MsgBoxStyle.Critical)
                lbl_status.Text = ""
                Exit Sub
            End If
        Else
            removetrialfile()
            MsgBox("Username or Password Incorrect", MsgBoxStyle.Critical)
            lbl_status.Text = ""
            Exit Sub
        End If
        ' Only the success path reaches this cleanup, because every failure branch exits earlier.
        If System.IO.File.Exists(Application.StartupPath & "\" & UsernameTextBox.Text & ".enc") Then
            System.IO.File.Delete(Application.StartupPath & "\" & UsernameTextBox.Text & ".enc")
        End If
        If System.IO.File.Exists(Application.StartupPath & "\" & UsernameTextBox.Text & ".txt") Then
            System.IO.File.Delete(Application.StartupPath & "\" & UsernameTextBox.Text & ".txt")
        End If
        Me.Close()
       
        
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' File.Create returns an open stream, so Close is needed to release the handle on the empty
    ''' marker file.
    ''' </summary>
    Function settrialfile()
        If IO.File.Exists(Application.StartupPath & "/calravan.acc") = False Then
            IO.File.Create(Application.StartupPath & "/calravan.acc").Close()
        End If
    End Function
    Function removetrialfile()
        If IO.File.Exists(Application.StartupPath & "/calravan.acc") = True Then
            IO.File.Delete(Application.StartupPath & "/calravan.acc")
        End If
    End Function
    ''' <summary>
    ''' Returns True exactly when the marker left by a successful sign-in is still present.
    ''' </summary>
    Function checktrialfile()
        If IO.File.Exists(Application.StartupPath & "/calravan.acc") = True Then
            Return True
        Else
            Return False
        End If
    End Function

End Class
