<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutReleaseNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.tsStatusLabelProgress = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDownloading = New System.Windows.Forms.ToolStripStatusLabel()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.txtCalendarTitle = New System.Windows.Forms.TextBox()
        Me.txtTeamupURL = New System.Windows.Forms.TextBox()
        Me.btnCreate = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtHTMLCode = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnOpenInExplorer = New System.Windows.Forms.Button()
        Me.btnOpenInBrowser = New System.Windows.Forms.Button()
        Me.btnCopyToClipboard = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.pnlFinished = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnWhatsNext = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFinished.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(650, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 19)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Image = Global.Release_Calendar_Creator.My.Resources.Resources.icon_options
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = Global.Release_Calendar_Creator.My.Resources.Resources.icon_exit
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeedbackToolStripMenuItem, Me.AboutReleaseNotesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 19)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Image = Global.Release_Calendar_Creator.My.Resources.Resources.Feedback
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'AboutReleaseNotesToolStripMenuItem
        '
        Me.AboutReleaseNotesToolStripMenuItem.Image = Global.Release_Calendar_Creator.My.Resources.Resources.icon_help
        Me.AboutReleaseNotesToolStripMenuItem.Name = "AboutReleaseNotesToolStripMenuItem"
        Me.AboutReleaseNotesToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.AboutReleaseNotesToolStripMenuItem.Text = "About / Release Notes"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel2, Me.ToolStripProgressBar1, Me.tsStatusLabelProgress, Me.lblDownloading})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 339)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(650, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(19, 17)
        Me.ToolStripStatusLabel3.Text = "    "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(99, 17)
        Me.ToolStripStatusLabel2.Text = "Check for Update"
        Me.ToolStripStatusLabel2.ToolTipText = "Click to check for updates"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'tsStatusLabelProgress
        '
        Me.tsStatusLabelProgress.Name = "tsStatusLabelProgress"
        Me.tsStatusLabelProgress.Size = New System.Drawing.Size(121, 17)
        Me.tsStatusLabelProgress.Text = "tsStatusLabelProgress"
        '
        'lblDownloading
        '
        Me.lblDownloading.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblDownloading.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDownloading.Name = "lblDownloading"
        Me.lblDownloading.Size = New System.Drawing.Size(163, 17)
        Me.lblDownloading.Text = "Downloading... please wait..."
        '
        'picLogo
        '
        Me.picLogo.Image = Global.Release_Calendar_Creator.My.Resources.Resources.ReleaseCalendarCreator_icon_256
        Me.picLogo.Location = New System.Drawing.Point(-25, -5)
        Me.picLogo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(100, 100)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 2
        Me.picLogo.TabStop = False
        '
        'txtCalendarTitle
        '
        Me.txtCalendarTitle.Location = New System.Drawing.Point(55, 150)
        Me.txtCalendarTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCalendarTitle.Name = "txtCalendarTitle"
        Me.txtCalendarTitle.Size = New System.Drawing.Size(411, 25)
        Me.txtCalendarTitle.TabIndex = 3
        '
        'txtTeamupURL
        '
        Me.txtTeamupURL.Location = New System.Drawing.Point(55, 206)
        Me.txtTeamupURL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtTeamupURL.Name = "txtTeamupURL"
        Me.txtTeamupURL.Size = New System.Drawing.Size(411, 25)
        Me.txtTeamupURL.TabIndex = 4
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(348, 238)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(118, 35)
        Me.btnCreate.TabIndex = 5
        Me.btnCreate.Text = "Create Calendar"
        Me.btnCreate.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(103, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 60)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Release Calendar Creator will automatically create a hosting " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "page for your Teamup pr" &
    "oduct release calendar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This pa" &
    "ge is saved on the Help server in resources/calendars."
        '
        'txtHTMLCode
        '
        Me.txtHTMLCode.Location = New System.Drawing.Point(683, 30)
        Me.txtHTMLCode.Multiline = True
        Me.txtHTMLCode.Name = "txtHTMLCode"
        Me.txtHTMLCode.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtHTMLCode.Size = New System.Drawing.Size(319, 227)
        Me.txtHTMLCode.TabIndex = 7
        Me.txtHTMLCode.Text = resources.GetString("txtHTMLCode.Text")
        '
        'btnOpenInExplorer
        '
        Me.btnOpenInExplorer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOpenInExplorer.FlatAppearance.BorderSize = 0
        Me.btnOpenInExplorer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenInExplorer.Image = Global.Release_Calendar_Creator.My.Resources.Resources.thin_rounded_icons_folder
        Me.btnOpenInExplorer.Location = New System.Drawing.Point(123, 8)
        Me.btnOpenInExplorer.Name = "btnOpenInExplorer"
        Me.btnOpenInExplorer.Size = New System.Drawing.Size(34, 34)
        Me.btnOpenInExplorer.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.btnOpenInExplorer, "Show in Explorer.")
        Me.btnOpenInExplorer.UseVisualStyleBackColor = True
        '
        'btnOpenInBrowser
        '
        Me.btnOpenInBrowser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOpenInBrowser.FlatAppearance.BorderSize = 0
        Me.btnOpenInBrowser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenInBrowser.Image = Global.Release_Calendar_Creator.My.Resources.Resources.thin_rounded_icons_cloud
        Me.btnOpenInBrowser.Location = New System.Drawing.Point(73, 8)
        Me.btnOpenInBrowser.Name = "btnOpenInBrowser"
        Me.btnOpenInBrowser.Size = New System.Drawing.Size(34, 34)
        Me.btnOpenInBrowser.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.btnOpenInBrowser, "Open the published files in the default web browser.")
        Me.btnOpenInBrowser.UseVisualStyleBackColor = True
        '
        'btnCopyToClipboard
        '
        Me.btnCopyToClipboard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCopyToClipboard.FlatAppearance.BorderSize = 0
        Me.btnCopyToClipboard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyToClipboard.Image = Global.Release_Calendar_Creator.My.Resources.Resources.thin_rounded_icons_copy
        Me.btnCopyToClipboard.Location = New System.Drawing.Point(23, 8)
        Me.btnCopyToClipboard.Name = "btnCopyToClipboard"
        Me.btnCopyToClipboard.Size = New System.Drawing.Size(34, 34)
        Me.btnCopyToClipboard.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.btnCopyToClipboard, "Copy the location of the selected location to the clipboard.")
        Me.btnCopyToClipboard.UseVisualStyleBackColor = True
        '
        'pnlFinished
        '
        Me.pnlFinished.BackgroundImage = Global.Release_Calendar_Creator.My.Resources.Resources.Toolbar_bg
        Me.pnlFinished.Controls.Add(Me.btnCopyToClipboard)
        Me.pnlFinished.Controls.Add(Me.btnOpenInExplorer)
        Me.pnlFinished.Controls.Add(Me.btnOpenInBrowser)
        Me.pnlFinished.Location = New System.Drawing.Point(169, 282)
        Me.pnlFinished.Name = "pnlFinished"
        Me.pnlFinished.Size = New System.Drawing.Size(400, 50)
        Me.pnlFinished.TabIndex = 36
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(52, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(275, 17)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Calendar Title (ex. DocPrep Release Calendar)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(52, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(357, 17)
        Me.Label3.TabIndex = 38
        Me.Label3.Text = "Teamup URL (ex. https://teamup.com/ksXXXXXXXXXXXXXXXX)"
        '
        'btnWhatsNext
        '
        Me.btnWhatsNext.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnWhatsNext.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWhatsNext.Location = New System.Drawing.Point(55, 289)
        Me.btnWhatsNext.Name = "btnWhatsNext"
        Me.btnWhatsNext.Size = New System.Drawing.Size(108, 35)
        Me.btnWhatsNext.TabIndex = 39
        Me.btnWhatsNext.Text = "What's Next?"
        Me.btnWhatsNext.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 361)
        Me.Controls.Add(Me.btnWhatsNext)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pnlFinished)
        Me.Controls.Add(Me.txtHTMLCode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.txtTeamupURL)
        Me.Controls.Add(Me.txtCalendarTitle)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFinished.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents picLogo As PictureBox
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutReleaseNotesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents txtCalendarTitle As TextBox
    Friend WithEvents txtTeamupURL As TextBox
    Friend WithEvents btnCreate As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents txtHTMLCode As TextBox
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As ToolStripProgressBar
    Friend WithEvents tsStatusLabelProgress As ToolStripStatusLabel
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnOpenInExplorer As Button
    Friend WithEvents btnOpenInBrowser As Button
    Friend WithEvents btnCopyToClipboard As Button
    Friend WithEvents pnlFinished As Panel
    Friend WithEvents Timer1 As Timer
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents lblDownloading As ToolStripStatusLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnWhatsNext As Button
End Class
