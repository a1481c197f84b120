''' <summary>
''' A news page: a WebBrowser on one site and a back icon that closes the page. Each of Form5's news
''' pages inherits it and passes its own address.
''' </summary>
Public Class newspage

    Public Sub New(ByVal address As String)
        InitializeComponent()
        WebBrowser1.Url = New Uri(address)
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Close()
    End Sub
End Class
