''' <summary>
''' Pocket PC Thoughts news page, shown by Form5's "Windows Mobile" button.
''' </summary>
Public Class newsppt
    Inherits newspage

    Public Sub New()
        MyBase.New("http://www.pocketpcthoughts.com/")
    End Sub
End Class
