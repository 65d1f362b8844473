''' <summary>
''' Options dialog that fixes its size, reads the startup version-check setting into a checkbox, and
''' writes it back as the string "True" or "False" whenever the box changes.
''' </summary>
Public Class Options
    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Height = 388
        Me.Width = 492
        Me.Icon = My.Resources.ReleaseCalendar
        ' Equal minimum and maximum sizes lock the form at 492 by 456, which overrides the 388
        ' height set above.
        Me.MaximumSize = New Size(492, 456)
        Me.MinimumSize = New Size(492, 456)

        Me.Text = GlobalVariables.AppName & " Options"
        ListBox1.SelectedIndex = 0
        ' The setting is a string, so only an exact, case-sensitive "True" checks the box.
        chkVersionOnStartup.Checked = (My.Settings.CheckForNewVersionOnStartup = "True")
        Me.CenterToParent()



    End Sub

    Private Sub chkVersionOnStartup_CheckedChanged(sender As Object, e As EventArgs) Handles chkVersionOnStartup.CheckedChanged
        If chkVersionOnStartup.Checked = True Then
            My.Settings.CheckForNewVersionOnStartup = "True"
        Else
            My.Settings.CheckForNewVersionOnStartup = "False"
        End If

    End Sub
End Class
