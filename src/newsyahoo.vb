''' <summary>
''' Yahoo! news page, shown by Form5's "Yahoo!" button.
''' </summary>
Public Class newsyahoo
    Inherits newspage

    Public Sub New()
        MyBase.New("http://news.yahoo.com/")
    End Sub
End Class
