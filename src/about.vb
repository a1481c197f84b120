''' <summary>
''' About dialog, shown modally by each screen's info icon. The back icon closes it.
''' </summary>
Public Class about

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Close()
    End Sub
End Class
