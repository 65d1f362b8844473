''' <summary>
''' Holds the application's shared settings as module-level properties: web locations for help,
''' setup, version and feedback pages, default prompt and validation texts, and a network folder
''' with its matching web base. Every member is a public read-write String property with an
''' initializer, so any code in the project can read or replace these values at run time.
''' </summary>
Module GlobalVariables

    Public Property AppName As String = "Release Calendar Creator"
    Public Property MainHelp As String = "https://docs.example/Help/InfoDev/InfoDev_Tools/ReleaseCalendarCreator/webhelp/index.html"
    Public Property DITAZipExecutable As String = "https://docs.example/Help/InfoDev/InfoDev_Tools/ReleaseCalendarCreator/ReleaseCalendarCreatorSetup.exe"
    Public Property ServerVersion As String = "https://docs.example/Help/InfoDev/InfoDev_Tools/ReleaseCalendarCreator/version.txt"
    Public Property FeedbackURL As String = "https://docs.example/Help/Resources/Feedback/application/index.html?app=ReleaseCalendarCreator"
    Public Property DefaultCalendarURLText As String = "Enter the URL of the Teamup calendar"
    Public Property DefaultTitleText As String = "Enter title of calendar"
    ''' <summary>
    ''' Starts empty; nothing in this module sets it.
    ''' </summary>
    Public Property HTMLFilename As String = ""

    Public Property TitleMsg As String = "You must enter a new Title for the release calendar."
    Public Property TeamupMsg As String = "You must enter a valid Teamup calendar URL."

    Public Property CalendarFolderPath As String = "\\fileserver.example\InfoDevHelp\Help\resources\calendars"
    Public Property CalendarFolderPathAndFilename As String = ""
    Public Property FinalURLBase As String = "https://docs.example/Help/resources/calendars/"
    Public Property MasterTeamupCalendar As String = "https://teamup.com/YOUR_CALENDAR_KEY"

    ''' <summary>
    ''' Path_ReleaseCalendarCreator_exe and _txt start with the same strings as DITAZipExecutable
    ''' and ServerVersion, but they are independent properties, so editing one leaves its twin
    ''' unchanged.
    ''' </summary>
    Public Property Path_ReleaseCalendarCreator_exe As String = "https://docs.example/Help/InfoDev/InfoDev_Tools/ReleaseCalendarCreator/ReleaseCalendarCreatorSetup.exe"
    Public Property Path_ReleaseCalendarCreator_txt As String = "https://docs.example/Help/InfoDev/InfoDev_Tools/ReleaseCalendarCreator/version.txt"
    Public Property dlFilename As String = ""

    Public Property WhatsNextURL As String = "https://docs.example/Help/InfoDev/InfoDev_Tools/ReleaseCalendarCreator/WhatsNext.html"

End Module
