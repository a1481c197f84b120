''' <summary>
''' Google news page, shown by Form5's "Google news" button.
''' </summary>
Public Class newsgoogle
    Inherits newspage

    Public Sub New()
        MyBase.New("http://news.google.com/")
    End Sub
End Class
