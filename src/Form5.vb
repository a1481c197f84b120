''' <summary>
''' Acts as a menu that opens a modal news form for each of six buttons and an about dialog, and
''' closes itself from a back image. The handlers wired with Handles clauses create a fresh form
''' instance on every click. They block in ShowDialog until the user closes that form, then dispose
''' it, so no form state carries over between clicks. The back image on PictureBox3 gives pressed
''' feedback by swapping between two resource images on MouseDown and MouseUp.
''' </summary>
Public Class Form5

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub WebBrowser6_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmTechnorati As New newstechnorati
        newstechnorati.ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmBbc As New newsbbc
        newsbbc.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmGoogle As New newsgoogle
        newsgoogle.ShowDialog()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmSapo As New newssapo
        newssapo.ShowDialog()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmPhone As New newsppt
        newsppt.ShowDialog()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frmYahoo As New newsyahoo
        newsyahoo.ShowDialog()

    End Sub

    Private Sub PictureBox1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' A new newsbbc instance is built on every click, and ShowDialog keeps Form5 blocked until
    ''' that instance closes.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim frmBbc As New newsbbc
        frmBbc.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so this
        ' Dispose call releases its window handle and controls. The handlers for Buttons 2 to 6
        ' repeat the same create, show and dispose sequence with their own form types.
        frmBbc.Dispose()

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim frmGoogle As New newsgoogle
        frmGoogle.ShowDialog()
        frmGoogle.Dispose()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim frmSapo As New newssapo
        frmSapo.ShowDialog()
        frmSapo.Dispose()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim frmTechnorati As New newstechnorati
        frmTechnorati.ShowDialog()
        frmTechnorati.Dispose()
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim frmPhone As New newsppt
        frmPhone.ShowDialog()
        frmPhone.Dispose()

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim frmYahoo As New newsyahoo
        frmYahoo.ShowDialog()
        frmYahoo.Dispose()

    End Sub

    ''' <summary>
    ''' Clicking the back image closes Form5 itself, not any of the news forms, which are already
    ''' closed by the time this form can take input again.
    ''' </summary>
    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

        Close()

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the pressed version of the back image for as long as the mouse button is held down on
    ''' it.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Image = My.Resources.Resources.Cópia_de_backbuton
    End Sub

    ''' <summary>
    ''' Puts the normal image back when the button is released, so the pressed look lasts only for
    ''' the length of the press.
    ''' </summary>
    Private Sub PictureBox3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox3.Image = My.Resources.Resources.backbuton
    End Sub


    Private Sub PictureBox2_MouseDown_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the about form using the same pattern as the news buttons: a fresh instance per click,
    ''' shown modally and disposed once it is closed.
    ''' </summary>
    Private Sub PictureBox4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Dim frmAbout As New about
        frmAbout.ShowDialog()
        frmAbout.Dispose()
    End Sub
End Class
