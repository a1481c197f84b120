Imports System.IO

''' <summary>
''' The launcher's and the radio's buttons start the device's programs. The stand-ins in
''' stubs/Windows (linked at /Windows) write each start to the log that DEVICE_LOG names.
''' </summary>
Public Class DeviceTests
    Implements IDisposable

    Private ReadOnly log As String = Path.GetTempFileName()

    Public Sub New()
        Environment.SetEnvironmentVariable("DEVICE_LOG", log)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(log)
    End Sub

    ''' <summary>The log's text once it holds expected, or after five seconds.</summary>
    Private Function LogOnceItNames(ByVal expected As String) As String
        Dim text = ""
        For i = 1 To 50
            text = File.ReadAllText(log)
            If text.Contains(expected) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return text
    End Function

    <Fact>
    Public Sub ProgramsCalculatorButtonStartsCalc()
        Using screen As New Programs
            screen.Show()
            screen.Button5.PerformClick()
            Assert.Contains("/Windows/calc.exe", LogOnceItNames("calc.exe"))
        End Using
    End Sub

    <Fact>
    Public Sub RadioPlayerIconStartsTheMediaPlayer()
        Using screen As New radio
            Tap(screen.PictureBox4)
            Assert.Contains("/Windows/wmplayer.exe", LogOnceItNames("wmplayer.exe"))
        End Using
    End Sub

    ''' <summary>
    ''' Mono looks the address up as a path under the working directory: a player stand-in placed
    ''' there receives it.
    ''' </summary>
    <Fact>
    Public Sub RadioStationButtonHandsItsStreamToThePlayer()
        Dim work = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Directory.CreateDirectory(Path.Combine(work, "mms:/stream.radio.com.pt"))
        Process.Start("ln", "-s /Windows/wmplayer.exe " & Path.Combine(work, "mms:/stream.radio.com.pt/ROLI-ENC-116")).WaitForExit()
        Dim home = Environment.CurrentDirectory
        Environment.CurrentDirectory = work
        Try
            Using screen As New radio
                screen.Show()
                screen.TabControl1.SelectedTab = screen.TabPage2
                screen.Button20.PerformClick()
                Assert.Contains("ROLI-ENC-116", LogOnceItNames("ROLI-ENC-116"))
            End Using
        Finally
            Environment.CurrentDirectory = home
            Directory.Delete(work, True)
        End Try
    End Sub
End Class
