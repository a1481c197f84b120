' Acts as a launcher form: each numbered button starts one program from the \Windows folder in a
' new process, with no arguments and without waiting for it to exit. PictureBox3 works as a back
' button that shows a pressed image while the mouse is held, restores the normal image on release,
' and closes the form when clicked. PictureBox4 opens the about form as a modal dialog. The
' handlers share no state beyond the form's own controls.
Imports System.Windows.Forms
Public Class Programs


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A new Process object is built on every click, so repeated clicks start separate
        ' instances, and the object is not kept once Start returns.
        Dim start As New Process()
        ' The path is absolute from the file system root. Start raises an exception if no
        ' executable exists there.
        start.StartInfo.FileName = "\Windows\iexplore.exe"
        start.Start()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\pword.exe"
        start.Start()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\ppt.exe"

        start.Start()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\instmsgr.exe"


        start.Start()
    End Sub


    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\pxl.exe"

        start.Start()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\solitare.exe"

        start.Start()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\BubbleBreaker.exe"


        start.Start()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\calc.exe"

        start.Start()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\fexplore.exe"

        start.Start()
    End Sub



    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim start As New Process()
        start.StartInfo.FileName = "\Windows\tmail.exe"

        start.Start()
    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Me.Close()
    End Sub

    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox3_MouseDown_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Mouse events fire before Click, so the pressed image shows on press and is put back on
    ''' release before the Click handler closes the form.
    ''' </summary>
    Private Sub PictureBox3_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseDown
        PictureBox3.Image = My.Resources.Cópia_de_backbuton

    End Sub

    Private Sub PictureBox3_MouseUp_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseUp
        PictureBox3.Image = My.Resources.backbuton
    End Sub

    Private Sub PictureBox4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' ShowDialog blocks until the about form closes. A form shown modally is only hidden when
        ' closed, not disposed, so Dispose releases it afterwards.
        Dim f As New about
        f.ShowDialog()
        f.Dispose()
    End Sub
End Class
