''' <summary>
''' Technorati news page, shown by Form5's "Technorati" button.
''' </summary>
Public Class newstechnorati
    Inherits newspage

    Public Sub New()
        MyBase.New("http://technorati.com/")
    End Sub
End Class
