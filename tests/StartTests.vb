''' <summary>
''' Checks that the version number of the assembly holding Form1 appears in two places. The first is
''' the splash screen built by the application's start-up code. The second is the about box, where
''' it is prefixed with "Version ", opened from the main window's toolbar label.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub SplashScreenAndAboutBoxShowTheVersion()
        OnNewThread(Sub()
                        NewDatabase()
                        Dim version As String = GetType(CalraVan.Form1).Assembly.GetName().Version.ToString()
                        ' The splash screen that the program's start makes.
                        Dim start As New CalraVan.My.MyApplication()
                        ' OnCreateSplashScreen is a protected member, so it is reached by
                        ' reflection; this builds the splash screen without running the
                        ' application.
                        GetType(CalraVan.My.MyApplication).GetMethod("OnCreateSplashScreen", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(start, Nothing)
                        Dim splash As CalraVan.SplashScreen1 = start.SplashScreen
                        splash.Show()
                        Assert.Equal(version, splash.lbl_version.Text)

                        Dim main As CalraVan.Form1 = StartMainWindow()
                        Dim aboutVersion As String = Nothing
                        ' The handler reads the label before OK closes the box, so aboutVersion is
                        ' filled in by the time the click returns.
                        AnswerDialogs(Sub(about As CalraVan.AboutBox1)
                                          aboutVersion = about.LabelVersion.Text
                                          about.OKButton.PerformClick()
                                      End Sub)
                        main.ToolStripLabel1.PerformClick()
                        Assert.Equal("Version " & version, aboutVersion)
                    End Sub)
    End Sub

End Class
