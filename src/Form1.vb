Imports System.Net
Imports System.IO

Public Class Form1

    ''' <summary>
    ''' Runs the version check only when the progress bar is at 100. When
    ''' ToolStripStatusLabel2_Click calls this, it has just reset the bar to 0, so the body is
    ''' skipped there and Timer1_Tick does the check once the bar fills.
    ''' </summary>
    Sub CheckForUpdates()

        ' ****************************************************************************************************
        ' The following code (below) updates text and file to have latest version number if available.  Notification will be made on whether or not the VB app is updated or not.
        ' ****************************************************************************************************
        If (ToolStripProgressBar1.Value = 100) Then
            ' Downloads the published version text in one blocking request on the UI thread. The
            ' form does not respond until the response arrives or the request fails.
            Dim updateRequest As HttpWebRequest = WebRequest.Create(GlobalVariables.Path_ReleaseCalendarCreator_txt)
            Dim updateResponse As HttpWebResponse = updateRequest.GetResponse
            Dim sr As New StreamReader(updateResponse.GetResponseStream)
            Dim tmp As String = sr.ReadToEnd
            sr.Close()
            Dim thisRelease As String

            thisRelease = Application.ProductVersion

            If tmp.Trim() = thisRelease Then
                ToolStripStatusLabel2.Text = "You have the latest version!"
            Else
                Dim result As Integer
                result = MessageBox.Show("An update is available. Do you wish to download now?", GlobalVariables.AppName & " Update Available", MessageBoxButtons.YesNo)
                If result = DialogResult.No Then
                    '***********************
                    ' NO was clicked.  Do not take any action.
                    '***********************
                    Me.Cursor = Cursors.Default
                    Exit Sub
                ElseIf result = DialogResult.Yes Then
                    '***********************
                    ' YES was clicked. Download the file in the background and install once complete.
                    '***********************
                    ToolStripStatusLabel2.Text = "Downloading update!"
                    Me.Cursor = Cursors.WaitCursor

                    lblDownloading.Visible = True
                    GlobalVariables.dlFilename = IO.Path.Combine(IO.Path.GetTempPath(), "SelvoTix_ReleaseCalendarCreatorSetup.exe")
                    ' The arguments are an empty user name and password, no progress UI, a 100000
                    ' ms timeout and overwrite enabled. The download finishes synchronously before
                    ' the background worker starts.
                    My.Computer.Network.DownloadFile(GlobalVariables.Path_ReleaseCalendarCreator_exe, GlobalVariables.dlFilename, "", "", False, 100000, True)
                    ' The installer is launched on the worker thread so the form stays responsive
                    ' while setup runs.
                    BackgroundWorker2.RunWorkerAsync()
                End If
            End If
        End If

        ' Set cursor back to default.
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub AboutReleaseNotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutReleaseNotesToolStripMenuItem.Click
        Dim ReleaseNotesDialog As New ReleaseNotes

        ReleaseNotesDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on the BackgroundWorker thread, so the label has to be hidden through Invoke on the
    ''' form's thread. WaitForExit keeps the worker busy until the downloaded setup process closes.
    ''' </summary>
    Private Sub BackgroundWorker2_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker2.DoWork
        Me.Invoke(New MethodInvoker(Sub() lblDownloading.Visible = False))

        Dim Proc As Process = Process.Start(GlobalVariables.dlFilename)
        Proc.WaitForExit()

    End Sub

    Private Sub btnCopyToClipboard_Click(sender As Object, e As EventArgs) Handles btnCopyToClipboard.Click
        ' FinalURLBase holds the URL that btnCreate_Click last rebuilt, so the copied text names
        ' the most recently created file.
        My.Computer.Clipboard.SetText(GlobalVariables.FinalURLBase)
        MsgBox("The following has been copied to the Clipboard:" & vbNewLine & GlobalVariables.FinalURLBase)
    End Sub

    Private Sub btnCopyToClipboard_MouseEnter(sender As Object, e As EventArgs) Handles btnCopyToClipboard.MouseEnter
        ' The hover image and hand cursor are set here and put back in MouseLeave, which keeps the
        ' pair consistent.
        btnCopyToClipboard.Image = My.Resources.thin_rounded_icons_copy_hover
        Me.Cursor = Cursors.Hand

    End Sub

    Private Sub btnCopyToClipboard_MouseLeave(sender As Object, e As EventArgs) Handles btnCopyToClipboard.MouseLeave
        btnCopyToClipboard.Image = My.Resources.thin_rounded_icons_copy
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnCreate_Click(sender As Object, e As EventArgs) Handles btnCreate.Click
        ' Hides the next-steps button until this run succeeds, so it never points at a previous
        ' file while validation or writing is still under way.
        If btnWhatsNext.Visible = True Then
            btnWhatsNext.Visible = False
        End If

        ' These if-statements ensure that the fields are not empty and that required fields are filled out before proceeding.
        If txtCalendarTitle.Text = "" Or txtCalendarTitle.Text = GlobalVariables.DefaultTitleText Then
            MsgBox(GlobalVariables.TitleMsg, MsgBoxStyle.Exclamation, GlobalVariables.AppName)
            Exit Sub
        End If

        If txtTeamupURL.Text = "" Or txtTeamupURL.Text = GlobalVariables.DefaultCalendarURLText Then
            MsgBox(GlobalVariables.TeamupMsg, MsgBoxStyle.Exclamation, GlobalVariables.AppName)
            Exit Sub
        End If


        Me.Cursor = Cursors.WaitCursor
        tsStatusLabelProgress.Text = "Creating HTML file... please wait..."
        pnlFinished.Visible = False

        Dim HTMLFilenameAndPath As String

        ' Replace placeholder entries in HTML code base with options selected/typed in by the user.
        Dim HTMLCode As String = txtHTMLCode.Text.Replace("<title>", "<title>" & txtCalendarTitle.Text)
        HTMLCode = HTMLCode.Replace("src=""", "src=""" & txtTeamupURL.Text)


        ' The file is first written to a fixed scratch folder. CreateDirectory does nothing if
        ' that folder already exists.
        HTMLFilenameAndPath = "C:\temp\" & GlobalVariables.HTMLFilename
        My.Computer.FileSystem.CreateDirectory("C:\temp")
        System.IO.File.WriteAllText(HTMLFilenameAndPath, HTMLCode) ' Save the filled out HTML code into a file.


        GlobalVariables.CalendarFolderPathAndFilename = GlobalVariables.CalendarFolderPath & "\" & GlobalVariables.HTMLFilename

        ' Moves the file into the configured calendar folder, overwriting any file of the same
        ' name from an earlier run.
        My.Computer.FileSystem.MoveFile(HTMLFilenameAndPath, GlobalVariables.CalendarFolderPathAndFilename, True)


        ' Just to see what the URL of the new file would be online. Once it is actually generated, the user may test it out directly in the default web browser.
        GlobalVariables.FinalURLBase = GlobalVariables.FinalURLBase.Substring(0, GlobalVariables.FinalURLBase.LastIndexOf("/") + 1) & GlobalVariables.HTMLFilename
        btnWhatsNext.Visible = True
        tsStatusLabelProgress.Text = "HTML file created!"
        Me.Cursor = Cursors.Default
        pnlFinished.Visible = True
    End Sub

    Private Sub btnOpenInBrowser_Click(sender As Object, e As EventArgs) Handles btnOpenInBrowser.Click
        ' Process.Start hands the URL to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start(GlobalVariables.FinalURLBase)
    End Sub

    Private Sub btnOpenInBrowser_MouseEnter(sender As Object, e As EventArgs) Handles btnOpenInBrowser.MouseEnter
        btnOpenInBrowser.Image = My.Resources.thin_rounded_icons_cloud_hover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub btnOpenInBrowser_MouseLeave(sender As Object, e As EventArgs) Handles btnOpenInBrowser.MouseLeave
        btnOpenInBrowser.Image = My.Resources.thin_rounded_icons_cloud
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnOpenInExplorer_Click(sender As Object, e As EventArgs) Handles btnOpenInExplorer.Click
        ' Opening a folder path through Process.Start shows it in the file explorer.
        System.Diagnostics.Process.Start(GlobalVariables.CalendarFolderPath)
    End Sub

    Private Sub btnOpenInExplorer_MouseEnter(sender As Object, e As EventArgs) Handles btnOpenInExplorer.MouseEnter
        btnOpenInExplorer.Image = My.Resources.thin_rounded_icons_folder_hover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub btnOpenInExplorer_MouseLeave(sender As Object, e As EventArgs) Handles btnOpenInExplorer.MouseLeave
        btnOpenInExplorer.Image = My.Resources.thin_rounded_icons_folder
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnWhatsNext_Click(sender As Object, e As EventArgs) Handles btnWhatsNext.Click
        Dim WhatsNextDialog As New WhatsNext

        WhatsNextDialog.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        ' End skips the application framework's save on exit.
        My.Settings.Save()
        End
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Dim OptionsDialog As New Options

        OptionsDialog.ShowDialog()
    End Sub

    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click
        Dim objCreator As Process = New Process()

        objCreator.StartInfo.FileName = GlobalVariables.FeedbackURL
        ' UseShellExecute must be True for a URL to open through its registered handler rather
        ' than be run as an executable.
        objCreator.StartInfo.UseShellExecute = True
        objCreator.StartInfo.RedirectStandardOutput = False
        objCreator.Start()

        ' Dispose releases only this Process object. It does not close the browser that was
        ' launched.
        objCreator.Dispose()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the form properties
        Me.Icon = My.Resources.ReleaseCalendar
        Me.Text = GlobalVariables.AppName
        Me.BackColor = Color.LightSteelBlue

        ' Setting the minimum and maximum to the same size as the form prevents resizing.
        Me.Size = New Size(500, 400)
        Me.MinimumSize = New Size(500, 400)
        Me.MaximumSize = New Size(500, 400)

        ' The negative X offset shifts the logo partly off the left edge. SendToBack keeps it
        ' behind the other controls.
        picLogo.Location = New Point(-25, 0)
        picLogo.Size = New System.Drawing.Size(100, 100)
        picLogo.SendToBack()

        btnWhatsNext.Visible = False

        ' ****************************************************************************************************
        ' Each of these sets the properties for the Status Strip items.
        ' ****************************************************************************************************
        ToolStripStatusLabel1.Text = "Current Version: " & Application.ProductVersion
        ToolStripStatusLabel1.BackColor = SystemColors.Control
        ToolStripStatusLabel2.BackColor = SystemColors.Control
        ToolStripStatusLabel3.BackColor = SystemColors.Control
        tsStatusLabelProgress.Text = ""

        pnlFinished.Visible = False

        lblDownloading.Visible = False

        ' Centers the form on the screen.
        Me.CenterToScreen()

        ' The setting is compared as the string "True", so only that exact text triggers the check
        ' at startup.
        If My.Settings.CheckForNewVersionOnStartup = "True" Then
            ' Reuses the status label's click handler, so a startup check behaves the same as a
            ' manual click.
            ToolStripStatusLabel2_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' This has no Handles clause, so it runs only if it is attached with AddHandler. It does the
    ''' same thing as btnCopyToClipboard_Click.
    ''' </summary>
    Private Sub lnklblClipboard_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        My.Computer.Clipboard.SetText(GlobalVariables.FinalURLBase)
        MsgBox("The following has been copied to the Clipboard:" & vbNewLine & GlobalVariables.FinalURLBase)
    End Sub

    ''' <summary>
    ''' This also has no Handles clause. It opens the same URL as btnOpenInBrowser_Click.
    ''' </summary>
    Private Sub lnklblViewCalendar_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start(GlobalVariables.FinalURLBase)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any runtime error, such as a failed web request, moves on to the next statement instead
        ' of stopping the tick.
        On Error Resume Next

        ' Each tick adds 5, so 20 ticks take the bar from 0 to 100, the value that triggers the
        ' check below.
        ToolStripProgressBar1.Increment(5)
        ToolStripStatusLabel2.Text = "Checking for update... " & ToolStripProgressBar1.Value.ToString


        If (ToolStripProgressBar1.Value = 100) Then
            ' The timer is stopped before the request and dialog so that later ticks cannot start
            ' a second check while this one is still open.
            Timer1.Stop()

            If (ToolStripProgressBar1.Value = 100) Then
                Dim updateRequest As HttpWebRequest = WebRequest.Create(GlobalVariables.Path_ReleaseCalendarCreator_txt)
                Dim updateResponse As HttpWebResponse = updateRequest.GetResponse
                Dim sr As New StreamReader(updateResponse.GetResponseStream)
                Dim tmp As String = sr.ReadToEnd
                sr.Close()
                Dim thisRelease As String

                thisRelease = Application.ProductVersion

                ' Resetting the bar to 0 with the label text "Check for Update" lets the user
                ' start over by clicking the label.
                If tmp Is Nothing Then
                    ToolStripStatusLabel2.Text = "Check for Update"
                    ToolStripProgressBar1.Value = 0
                ElseIf tmp.Trim() = thisRelease Then
                    ToolStripStatusLabel2.Text = "You have the latest version!"
                    ' Hiding the bar is what marks a finished, successful check.
                    ' ToolStripStatusLabel2_Click shows it again.
                    ToolStripProgressBar1.Visible = False
                Else
                    Dim result As Integer
                    result = MessageBox.Show("An update is available. Do you wish to download now?", GlobalVariables.AppName & " Update Available", MessageBoxButtons.YesNo)
                    If result = DialogResult.No Then
                        '***********************
                        ' NO was clicked.  Do not take any action.
                        '***********************
                        Me.Cursor = Cursors.Default

                        ToolStripStatusLabel2.Text = "Check for Update"
                        ' Declining the update puts the label and bar back in their starting
                        ' state, the same as the Nothing case.
                        ToolStripProgressBar1.Value = 0
                    ElseIf result = DialogResult.Yes Then
                        '***********************
                        ' YES was clicked. Download the file in the background and install once complete.
                        '***********************
                        ToolStripStatusLabel2.Text = "Downloading update!"
                        Me.Cursor = Cursors.WaitCursor

                        lblDownloading.Visible = True
                        GlobalVariables.dlFilename = IO.Path.Combine(IO.Path.GetTempPath(), "SelvoTix_ReleaseCalendarCreatorSetup.exe")
                        My.Computer.Network.DownloadFile(GlobalVariables.Path_ReleaseCalendarCreator_exe, GlobalVariables.dlFilename, "", "", False, 100000, True)
                        BackgroundWorker2.RunWorkerAsync()
                    End If

                    ' Restores the cursor after either answer. The Yes path has already finished
                    ' its synchronous download by this point.
                    Me.Cursor = Cursors.Default


                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets up a check: it resets the bar and starts Timer1, whose ticks fill the bar and then run
    ''' the actual version request.
    ''' </summary>
    Private Sub ToolStripStatusLabel2_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel2.Click

        Me.Cursor = Cursors.WaitCursor
        ToolStripStatusLabel2.Text = "Checking for update..."
        ToolStripProgressBar1.Visible = True
        ToolStripProgressBar1.Value = 0
        Timer1.Start()

        ToolStripStatusLabel2.Text = "Checking for update... " & ToolStripProgressBar1.Value.ToString

        CheckForUpdates()

    End Sub

    Private Sub txtCalendarTitle_TextChanged(sender As Object, e As EventArgs) Handles txtCalendarTitle.TextChanged
        ' Only spaces are removed, so "Team Events" becomes "TeamEvents.html". btnCreate_Click
        ' uses this name for both the file and the URL.
        GlobalVariables.HTMLFilename = txtCalendarTitle.Text.Replace(" ", "") & ".html"
    End Sub
End Class
