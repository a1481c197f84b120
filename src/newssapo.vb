''' <summary>
''' Sapo sport news page, shown by Form5's "Sport" button.
''' </summary>
Public Class newssapo
    Inherits newspage

    Public Sub New()
        MyBase.New("http://desporto.sapo.pt/")
    End Sub
End Class
