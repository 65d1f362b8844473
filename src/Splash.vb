Public Class Splash

    Private Sub Splash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set title.
        Icon = My.Resources.Resources.ReleaseCalendar
        BackColor = Color.FromArgb(34, 102, 147)
        ' An empty assembly title falls back to the assembly name with any extension stripped.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = My.Application.Info.Title
        Else
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        Version.Text = System.Windows.Forms.Application.ProductVersion
        Copyright.Text = My.Application.Info.Copyright
    End Sub

End Class
