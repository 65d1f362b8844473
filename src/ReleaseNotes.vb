Public Class ReleaseNotes
    ''' <summary>
    ''' Public field that is read on load to head the about text.
    ''' </summary>
    Public AppName As String = "Release Calendar Creator"

    Private Sub ReleaseNotes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.ReleaseCalendar
        Me.Text = "Release Calendar Creator Release Notes"

        With Me.panelAbout
            .Left = 0
            .Top = 0
            ' Sized once from the form's height as it loads, 10 pixels short of it.
            .Height = Me.Height - 10
            .Width = 200
            .BackColor = Color.LightSteelBlue
        End With

        With Me.WebBrowser1
            .Top = 0
            ' The browser starts 2 pixels right of the 200-pixel panel and is sized from it.
            .Left = panelAbout.Width + 2
            .Height = panelAbout.Height - 20
            ' For example, a 737-wide form gives 737 - 200 - 20 = 517.
            .Width = Me.Width - panelAbout.Width - 20
            ' A failed navigation is shown in a message box instead of stopping the load, so the
            ' about text and centering below still run.
            Try
                .Navigate("https://docs.example/Help/Tools/ReleaseNotes.html?option=calendar")
            Catch ex As Exception
                MsgBox("Cannot open the Release Notes web page. Please verify you have connection to the Internet." + vbCrLf + ex.Message)
            End Try

        End With

        ' The version shown follows Application.ProductVersion.
        Me.txtAbout.Text = AppName + vbCrLf + "Version " + Application.ProductVersion + vbCrLf + ChrW(169) + " " + "2016 Example Software" & vbCrLf & "All rights reserved."
        Me.CenterToParent()
    End Sub
End Class
