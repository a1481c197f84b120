''' <summary>
''' Each screen opens from the one before it and closes by its back icon.
''' </summary>
Public Class ScreenTests

    <Fact>
    Public Sub MainMenuNewsButtonShowsTheNewsMenu()
        Using menu As New Form1
            menu.Show()
            Dim shown = Opened(Sub() menu.Button1.PerformClick())
            Assert.IsType(Of Form5)(Assert.Single(shown))
        End Using
    End Sub

    <Fact>
    Public Sub NewsMenuSportButtonShowsTheSportPage()
        Using news As New Form5
            news.Show()
            Dim shown = Opened(Sub() news.Button3.PerformClick())
            Assert.IsType(Of newssapo)(Assert.Single(shown))
            Assert.True(shown(0).IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub InfoIconShowsAboutAndItsBackIconClosesIt()
        Dim forced As List(Of Form) = Nothing
        Using screen As New Programs
            ' The screen is never shown: Tap raises OnClick on the info icon directly, and the
            ' about form is closed only by tapping its own back icon.
            Dim shown = Opened(Sub() Tap(screen.PictureBox4), Sub(f) Tap(CType(f, about).PictureBox3), forced)
            Assert.IsType(Of about)(Assert.Single(shown))
            ' Empty means the back icon closed the form; a form still open after two seconds would
            ' have been force-closed and listed here.
            Assert.Empty(forced)
            Assert.True(shown(0).IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub BackIconShowsPressedImageWhileHeldAndClosesTheScreen()
        ' The placeholder images all look alike, so only their Tag names tell the pressed image
        ' from the normal one.
        TagResourceImages()
        Dim held As Object = Nothing, released As Object = Nothing
        Dim forced As List(Of Form) = Nothing
        Using menu As New Form1
            menu.Show()
            Dim shown = Opened(Sub() menu.Button1.PerformClick(),
                Sub(f)
                    Dim back = CType(f, Form5).PictureBox3
                    ' Each image's Tag is read straight after its event, because the image may be
                    ' swapped again by the next event.
                    Raise(back, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                    held = back.Image.Tag
                    Raise(back, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
                    released = back.Image.Tag
                    Tap(back)
                End Sub, forced)
            Assert.IsType(Of Form5)(Assert.Single(shown))
            Assert.Empty(forced)
        End Using
        ' Held means the image was set on mouse down; released means it was set back on mouse up.
        Assert.Equal("Cópia_de_backbuton", held)
        Assert.Equal("backbuton", released)
    End Sub
End Class
