Imports Release_Calendar_Creator

Public Class OptionsTests
    Implements IDisposable

    ''' <summary>
    ''' Default is the process-wide settings object, so the value is saved at construction and
    ''' restored in Dispose, keeping other tests on the stored setting.
    ''' </summary>
    Private ReadOnly settings As Global.Release_Calendar_Creator.My.MySettings = Global.Release_Calendar_Creator.My.MySettings.Default
    Private ReadOnly saved As String = settings.CheckForNewVersionOnStartup

    Public Sub Dispose() Implements IDisposable.Dispose
        settings.CheckForNewVersionOnStartup = saved
    End Sub

    <Fact>
    Public Sub TickingAndClearingTheBoxStoresTheSetting()
        Using dialog As New Options
            dialog.Show()
            dialog.chkVersionOnStartup.Checked = True
            ' The setting is a string, so ticking the box should store "True" and clearing it
            ' "False", straight away while the dialog is still open.
            Assert.Equal("True", settings.CheckForNewVersionOnStartup)
            dialog.chkVersionOnStartup.Checked = False
            Assert.Equal("False", settings.CheckForNewVersionOnStartup)
        End Using
    End Sub

    <Fact>
    Public Sub OptionsOpenedFromTheMenuShowsTheStoredSetting()
        ' "False" is stored before Form1 exists and "True" only after it is shown, so a ticked box
        ' proves the dialog reads the value current when the menu is clicked.
        settings.CheckForNewVersionOnStartup = "False"
        Dim ticked As Boolean
        Using main As New Form1
            main.Show()
            settings.CheckForNewVersionOnStartup = "True"
            Dialogs.WhileOpen(AddressOf main.OptionsToolStripMenuItem.PerformClick, Function(f) TypeOf f Is Options,
                Sub(f)
                    ticked = DirectCast(f, Options).chkVersionOnStartup.Checked
                    f.Close()
                End Sub)
        End Using
        Assert.True(ticked)
    End Sub

    <Theory>
    <InlineData("True", True)>
    <InlineData("False", False)>
    Public Sub StartupChecksForUpdateWhenTheSettingIsOn(setting As String, checks As Boolean)
        settings.CheckForNewVersionOnStartup = setting
        Using main As New Form1
            main.Show()
            ' Timer1 running right after Show is how a startup update check shows up; stopping it
            ' keeps it from ticking before the form is disposed.
            Assert.Equal(checks, main.Timer1.Enabled)
            main.Timer1.Stop()
        End Using
    End Sub

End Class
