Imports Release_Calendar_Creator

''' <summary>
''' xUnit builds a new instance for each test, so the constructor and Dispose wrap every test with a
''' fresh Form1, a fresh page folder and restored globals.
''' </summary>
Public Class CreateTests
    Implements IDisposable

    Private ReadOnly main As New Form1
    ''' <summary>
    ''' A random name under the user's temp folder, so pages written by one test never show up in
    ''' another; Page reads back from here.
    ''' </summary>
    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    ''' <summary>
    ''' GlobalVariables holds shared values, so both are read before any test changes them and are
    ''' put back in Dispose.
    ''' </summary>
    Private ReadOnly savedFolder As String = GlobalVariables.CalendarFolderPath
    Private ReadOnly baseURL As String = GlobalVariables.FinalURLBase

    Public Sub New()
        ' The program makes C:\temp itself where it is missing.
        If IO.Directory.Exists("C:/temp") Then IO.Directory.Delete("C:/temp", True)
        IO.Directory.CreateDirectory(folder)
        ' The folder is redirected before the form is shown, so every Create in the test writes
        ' here.
        GlobalVariables.CalendarFolderPath = folder
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Close()
        GlobalVariables.CalendarFolderPath = savedFolder
        GlobalVariables.FinalURLBase = baseURL
        ' The delete is recursive, so it also removes whatever pages the test wrote.
        IO.Directory.Delete(folder, True)
    End Sub

    ' Fills in the form, clicks Create Calendar and returns the message it gives, if any.
    Private Function Create(title As String, url As String) As String
        main.txtCalendarTitle.Text = title
        main.txtTeamupURL.Text = url
        ' AnswerMessage returns Nothing when no message box opens, so a Nothing result means the
        ' input was accepted.
        Return Dialogs.AnswerMessage(AddressOf main.btnCreate.PerformClick)
    End Function

    Private Function Page(name As String) As String
        Return IO.File.ReadAllText(IO.Path.Combine(folder, name))
    End Function

    <Fact>
    Public Sub CreateWritesThePageIntoTheCalendarFolder()
        Assert.Null(Create("Q3 Release Calendar", "https://teamup.com/ks123"))

        ' The file name is the title with its spaces removed: "Q3 Release Calendar" becomes
        ' "Q3ReleaseCalendar.html".
        Assert.Contains("<title>Q3 Release Calendar</title>", Page("Q3ReleaseCalendar.html"))
        Assert.Contains("<iframe src=""https://teamup.com/ks123""", Page("Q3ReleaseCalendar.html"))
        ' baseURL was captured before the click, so this checks that the page name was added to
        ' the original base exactly once.
        Assert.Equal(baseURL & "Q3ReleaseCalendar.html", GlobalVariables.FinalURLBase)
        Assert.Equal("HTML file created!", main.tsStatusLabelProgress.Text)
        Assert.True(main.pnlFinished.Visible)
    End Sub

    <Fact>
    Public Sub EmptyTitleOrURLGivesItsMessageAndWritesNothing()
        ' Each check leaves the other field valid, so each message can come only from its own
        ' empty field.
        Assert.Equal(GlobalVariables.TitleMsg, Create("", "https://teamup.com/ks123"))
        Assert.Equal(GlobalVariables.TeamupMsg, Create("Empty URL", ""))

        Assert.Empty(IO.Directory.GetFiles(folder))
        ' "Empty URL" would become EmptyURL.html, and the constructor cleared C:/temp, so no page
        ' can exist there from an earlier run.
        Assert.False(IO.File.Exists("C:/temp/EmptyURL.html"))
        Assert.False(main.pnlFinished.Visible)
    End Sub

    <Fact>
    Public Sub SecondCreationGivesItsOwnPageAndURL()
        Create("First", "https://teamup.com/ks1")
        Create("Second", "https://teamup.com/ks2")

        Assert.Contains("<title>Second</title>", Page("Second.html"))
        Assert.Contains("<iframe src=""https://teamup.com/ks2""", Page("Second.html"))
        ' After two creations the base must prefix only "Second.html", not the URL built for
        ' First.
        Assert.Equal(baseURL & "Second.html", GlobalVariables.FinalURLBase)
    End Sub

    <Fact>
    Public Sub CopyPutsThePageURLOnTheClipboard()
        Create("Q3", "https://teamup.com/ks123")

        ' The copy shows a message box, which has to be answered before PerformClick returns.
        Dim message = Dialogs.AnswerMessage(AddressOf main.btnCopyToClipboard.PerformClick)

        Assert.Equal(baseURL & "Q3.html", Clipboard.GetText())
        Assert.EndsWith(baseURL & "Q3.html", message)
    End Sub

    <Fact>
    Public Sub WhatsNextOpensItsDialog()
        Create("Q3", "https://teamup.com/ks123")
        Dim opened As Boolean

        ' The dialog is closed inside the callback so that the click can return; if the dialog
        ' never becomes visible, opened stays False.
        Dialogs.WhileOpen(AddressOf main.btnWhatsNext.PerformClick, Function(f) TypeOf f Is WhatsNext,
            Sub(f)
                opened = True
                f.Close()
            End Sub)

        Assert.True(opened)
    End Sub

End Class
