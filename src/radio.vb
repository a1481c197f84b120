''' <summary>
''' Launches internet radio stations from a form of buttons. Each wired stream button builds a
''' ProcessStartInfo with UseShellExecute set and passes a fixed address to Process.Start, so the
''' system's handler for the mms or http scheme does the playback rather than this form. The picture
''' boxes close the form, start the player executable directly, or show the about form modally. No
''' fields are shared between handlers, so every click stands alone and the order of clicks does not
''' matter.
''' </summary>
Public Class radio

    Private Sub PictureBox3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox3_MouseDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Closes only this form; a player already launched by a stream button runs in its own
        ' process and keeps playing after the form is gone.
        Close()
    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox2_MouseDown_1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' A new ProcessStartInfo is built on each click and nothing from earlier clicks is reused,
        ' so clicking again just asks the shell to open the same stream once more.
        Dim myProcessStartInfo As New ProcessStartInfo()
        ' Needed for an address rather than a file: with shell execute the scheme is looked up in
        ' the system's protocol associations, while without it Process.Start would try to run the
        ' address string as an executable and fail.
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-116"
        ' Returns once the shell has taken the address; no Process object is kept, so this form
        ' cannot stop or track playback. If no application is registered for the scheme,
        ' Process.Start throws and nothing in this handler catches it, so the exception reaches
        ' the click event.
        Process.Start(myProcessStartInfo)

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Same launch steps as the Button20 handler; the stream buttons differ only in the numeric
        ' suffix at the end of the address, so changing a station means editing just this string.
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-138"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-064"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-021"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-201"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-124"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-034"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-130"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-080"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-176"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-116"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-142"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-401"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-137"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-195"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-139"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-196"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-050"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "mms://stream.radio.com.pt/ROLI-ENC-178"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' A form's KeyDown is raised for keys pressed while a child control has focus only when
    ''' KeyPreview is true; each branch below tests one key code and runs no statements.
    ''' </summary>
    Private Sub radio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Windows.Forms.Keys.Up) Then

        End If

        If (e.KeyCode = Windows.Forms.Keys.Down) Then

        End If

        If (e.KeyCode = Windows.Forms.Keys.Left) Then

        End If

        If (e.KeyCode = Windows.Forms.Keys.Right) Then

        End If

        If (e.KeyCode = Windows.Forms.Keys.Return) Then

        End If

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' Unlike the stream buttons, this creates a Process directly and does not set
        ' UseShellExecute, so it launches an executable path instead of opening an address.
        Dim player As New Process

        ' The path begins with a backslash and has no drive letter, so it is rooted rather than
        ' relative to the working folder; no arguments are set, so the player starts without a
        ' stream.
        player.StartInfo.FileName = "\Windows\wmplayer.exe"

        ' Start returns as soon as the process is launched and the handler does not wait for it; a
        ' missing executable raises an exception that is not caught here.
        player.Start()
    End Sub

    ''' <summary>
    ''' This is the handler wired to Button15 through its Handles clause; it opens an http playlist
    ''' address, so the shell passes it to whatever is registered for http, which then decides how
    ''' the playlist is played.
    ''' </summary>
    Private Sub Button15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim myProcessStartInfo As New ProcessStartInfo()
        myProcessStartInfo.UseShellExecute = True
        myProcessStartInfo.FileName = "http://www.streamingradio.co.uk/asx/streamingradio.asx"
        Process.Start(myProcessStartInfo)
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ' A new about form is created on every click, so no dialog state carries over between
        ' openings.
        Dim F As New about
        ' ShowDialog blocks this handler and keeps this form from taking input until the dialog is
        ' closed.
        F.ShowDialog()
        ' A form shown with ShowDialog is hidden rather than disposed when it closes, so this
        ' explicit Dispose releases its window handle and controls; F must not be used after this
        ' line.
        F.Dispose()

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub
End Class
