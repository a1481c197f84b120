''' <summary>
''' BBC news page, shown by Form5's "News" button.
''' </summary>
Public Class newsbbc
    Inherits newspage

    Public Sub New()
        MyBase.New("http://news.bbc.co.uk/")
    End Sub
End Class
