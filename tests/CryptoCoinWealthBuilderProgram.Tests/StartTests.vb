Imports System.Net
Imports Crypto_Coin_Wealth_Builder_Program

Public Class StartTests

    <Fact>
    Public Sub StartShowsForm1MaximizedAndTheLatestVersionMessage()
        ' The server reports the version the test assembly expects as current, and the closer
        ' records and dismisses each message box.
        Using server As New UpdateServer("1.0.0.0"), closer As New MessageBoxCloser()
            Dim shown As Form1 = Crypto_Coin_Wealth_Builder_Program.My.Forms.Form1
            Dim stateWhenShown As FormWindowState
            ' The handler is attached before Run, so it catches the first Shown; closing the main
            ' form there ends the message loop and lets Run return.
            AddHandler shown.Shown,
                Sub()
                    stateWhenShown = shown.WindowState
                    shown.Close()
                End Sub
            ' The program starts through its application object, so the startup path, including
            ' window state and the update check, is the program's own.
            Dim program As New Crypto_Coin_Wealth_Builder_Program.My.MyApplication()
            program.Run(New String() {})
            Assert.Equal(FormWindowState.Maximized, stateWhenShown)
            ' Exactly one message was shown.
            Assert.Equal({"CONGRATUALTIONS!.......SERVER UPDATE CHECK: Latest Version Running - ENJOY! :D"}, closer.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AnotherVersionOnTheServerTellsOfTheUpdateThenStartsTheDownload()
        Using server As New UpdateServer("1.0.0.1"), closer As New MessageBoxCloser(), xdgOpen As New RecordingProgram("xdg-open"), form As New Form1()
            ' The check is called directly here, not through the form's startup.
            form.CheckForUpdates()
            Assert.Single(closer.Messages)
            Assert.StartsWith("UPDATE >>>AVAILABLE!<<<", closer.Messages(0))
            ' The download address is the configured server address plus the exe name; the stub
            ' Process hands it to xdg-open.
            Assert.Equal(Crypto_Coin_Wealth_Builder_Program.My.MySettings.Default.UpdateServer & "CryptoCoinWealthBuilder.exe?dl=1", xdgOpen.NextRun())
        End Using
    End Sub

    <Fact>
    Public Sub AVersionFileEndingInANewlineIsTheSameVersion()
        ' A trailing CRLF in the served version still counts as the running version.
        Using server As New UpdateServer("1.0.0.0" & vbCrLf), closer As New MessageBoxCloser(), xdgOpen As New RecordingProgram("xdg-open"), form As New Form1()
            form.CheckForUpdates()
            Assert.Equal({"CONGRATUALTIONS!.......SERVER UPDATE CHECK: Latest Version Running - ENJOY! :D"}, closer.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnreachableServerFailsTheUpdateCheckButForm1StillOpens()
        ' No UpdateServer is started, so the setting points at a port that nothing listens on.
        UpdateServer.PointUpdateServerAt(UpdateServer.FreeAddress())
        Using closer As New MessageBoxCloser(), form As New Form1()
            ' The WebException comes out of CheckForUpdates, and no message box is shown.
            Assert.Throws(Of WebException)(Sub() form.CheckForUpdates())
            Assert.Empty(closer.Messages)
            Dim shown As Boolean
            AddHandler form.Shown,
                Sub()
                    shown = True
                    form.Close()
                End Sub
            ' Even with the server unreachable, the form still reaches Shown, and no message box
            ' appears.
            Application.Run(form)
            Assert.True(shown)
            Assert.Empty(closer.Messages)
        End Using
    End Sub
End Class
