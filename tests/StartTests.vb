Imports Release_Calendar_Creator

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests have no Dispose; each form they open is closed inside the test.
''' </summary>
Public Class StartTests

    ' Application.ProductVersion as the program's own code reads it.
    Public Shared ReadOnly ProgramVersion As String = GetType(Form1).Assembly.GetCustomAttributes(GetType(Reflection.AssemblyInformationalVersionAttribute), False)(0).InformationalVersion

    <Fact>
    Public Sub StartShowsSplashThenMainWindow()
        Dim splashLines As String = Nothing
        Dim main As Form1 = Nothing
        ' The timer ticks inside Run's message loop, recording the splash text on every tick where
        ' it is visible, then closing the main window once it appears so Run can return.
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    Dim splash = TryCast(f, Splash)
                    If splash IsNot Nothing AndAlso splash.Visible Then
                        splashLines = splash.ApplicationTitle.Text & "|" & splash.Version.Text & "|" & splash.Copyright.Text
                    End If
                    If TypeOf f Is Form1 AndAlso f.Visible Then main = DirectCast(f, Form1)
                Next
                If main IsNot Nothing Then
                    watch.Stop()
                    main.Close()
                End If
            End Sub
        watch.Start()

        Dim app As New Global.Release_Calendar_Creator.My.MyApplication()
        ' Run blocks the test until the main window closes; an empty array means no command-line
        ' arguments.
        app.Run(New String() {})

        ' splashLines stays Nothing if the splash was never seen visible, and then the assert
        ' fails; the three texts are joined with "|" to compare them in one step.
        Assert.Equal("Release Calendar Creator|" & ProgramVersion & "|" & ChrW(169) & " 2016 Example Software", splashLines)
        Assert.Equal(GlobalVariables.AppName, main.Text)
        Assert.Equal("Current Version: " & ProgramVersion, main.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsNameVersionAndCopyright()
        Dim about As String = Nothing
        Using main As New Form1
            main.Show()
            Dialogs.WhileOpen(AddressOf main.AboutReleaseNotesToolStripMenuItem.PerformClick, Function(f) TypeOf f Is ReleaseNotes,
                Sub(f)
                    about = f.Controls.Find("txtAbout", True)(0).Text
                    f.Close()
                End Sub)
        End Using
        Assert.Equal("Release Calendar Creator" & vbCrLf & "Version " & ProgramVersion & vbCrLf & ChrW(169) & " 2016 Example Software" & vbCrLf & "All rights reserved.", about)
    End Sub

End Class
