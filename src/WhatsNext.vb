''' <summary>
''' Shows the page at GlobalVariables.WhatsNextURL, centred on its parent form.
''' </summary>
Public Class WhatsNext

    Private Sub WhatsNext_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate(GlobalVariables.WhatsNextURL)
        Me.CenterToParent()
    End Sub

End Class
