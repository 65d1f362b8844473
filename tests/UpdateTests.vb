Imports System.Net
Imports Release_Calendar_Creator

''' <summary>
''' Each test gets its own loopback HTTP server and Form1, with the two update paths pointed at the
''' server and restored in Dispose.
''' </summary>
Public Class UpdateTests
    Implements IDisposable

    ' The user's own temp folder, not the shared C:\temp.
    Private ReadOnly Download As String = IO.Path.Combine(IO.Path.GetTempPath(), "SelvoTix_ReleaseCalendarCreatorSetup.exe")
    Private ReadOnly setup As Byte() = Text.Encoding.ASCII.GetBytes("setup served by the test")
    ''' <summary>
    ''' The listener serves whatever is stored in served at the time of each request, so each test
    ''' sets the version before clicking.
    ''' </summary>
    Private ReadOnly listener As New HttpListener
    Private ReadOnly savedTxt As String = GlobalVariables.Path_ReleaseCalendarCreator_txt
    Private ReadOnly savedExe As String = GlobalVariables.Path_ReleaseCalendarCreator_exe
    Private ReadOnly main As New Form1
    Private served As String

    ' A small web server on 127.0.0.1 that serves version.txt and the setup.
    Public Sub New()
        ' Binding to port 0 lets the OS pick a free port; the probe is stopped so that
        ' HttpListener can take that port for its prefix.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim prefix = "http://127.0.0.1:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        listener.Prefixes.Add(prefix)
        listener.Start()
        listener.BeginGetContext(AddressOf Serve, Nothing)
        GlobalVariables.Path_ReleaseCalendarCreator_txt = prefix & "version.txt"
        GlobalVariables.Path_ReleaseCalendarCreator_exe = prefix & "setup.exe"
        ' A setup left over from an earlier run would make the download asserts pass without a
        ' download.
        IO.File.Delete(Download)
        main.Show()
    End Sub

    Private Sub Serve(result As IAsyncResult)
        ' Close completes the pending BeginGetContext, so this check keeps that last callback from
        ' calling EndGetContext on a closed listener.
        If Not listener.IsListening Then Return
        Dim context = listener.EndGetContext(result)
        ' Listening is re-armed before the reply is written, so a second request such as the setup
        ' download can be accepted.
        listener.BeginGetContext(AddressOf Serve, Nothing)
        ' Any path other than /version.txt gets the setup bytes.
        Dim body = If(context.Request.Url.AbsolutePath = "/version.txt", Text.Encoding.ASCII.GetBytes(served), setup)
        context.Response.OutputStream.Write(body, 0, body.Length)
        context.Response.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Close()
        listener.Close()
        GlobalVariables.Path_ReleaseCalendarCreator_txt = savedTxt
        GlobalVariables.Path_ReleaseCalendarCreator_exe = savedExe
    End Sub

    ' Clicks "Check for Update", lets the check run to its end, answers its prompt with reply and
    ' returns the prompt's text, if any.
    Private Function CheckForUpdate(version As String, Optional reply As String = "No") As String
        served = version
        Return Dialogs.AnswerMessage(
            Sub()
                main.ToolStripStatusLabel2.PerformClick()
                ' Pumping inside the action lets Timer1 carry the check through to the end and
                ' lets the Dialogs watcher answer the prompt, with the wait capped at ten seconds.
                Dialogs.PumpUntil(Function() Not main.Timer1.Enabled)
            End Sub, reply)
    End Function

    <Fact>
    Public Sub SameVersionSaysLatest()
        Assert.Null(CheckForUpdate(StartTests.ProgramVersion))

        Assert.Equal("You have the latest version!", main.ToolStripStatusLabel2.Text)
        Assert.False(main.ToolStripProgressBar1.Visible)
    End Sub

    <Fact>
    Public Sub OtherVersionPromptsAndNoResets()
        Assert.Equal("An update is available. Do you wish to download now?", CheckForUpdate("9.9.9.9"))

        Assert.Equal("Check for Update", main.ToolStripStatusLabel2.Text)
        Assert.Equal(0, main.ToolStripProgressBar1.Value)
        Assert.False(IO.File.Exists(Download))
    End Sub

    <Fact>
    Public Sub YesDownloadsTheSetupToTemp()
        ' The thread that hides "Downloading...", which must be the form's own.
        Dim hiddenOn As Threading.Thread = Nothing
        ' The handler keeps the thread of the last visibility change; if none happens, hiddenOn
        ' stays Nothing and the final assert fails.
        AddHandler main.lblDownloading.VisibleChanged, Sub() hiddenOn = Threading.Thread.CurrentThread

        CheckForUpdate("9.9.9.9", "Yes")
        ' The download runs on BackgroundWorker2, so the test pumps until it finishes before
        ' reading the file.
        Dialogs.PumpUntil(Function() Not main.BackgroundWorker2.IsBusy)

        Assert.Equal(setup, IO.File.ReadAllBytes(Download))
        Assert.Same(Threading.Thread.CurrentThread, hiddenOn)
    End Sub

End Class
