Imports System.ComponentModel
Imports System.Net
Imports Crypto_Coin_Wealth_Builder_Program

Public Class StartTests

    <Fact>
    Public Sub StartShowsForm1MaximizedAndTheLatestVersionMessage()
        Using server As New UpdateServer("1.0.0.0"), closer As New MessageBoxCloser()
            Dim shown As Form1 = Crypto_Coin_Wealth_Builder_Program.My.Forms.Form1
            Dim stateWhenShown As FormWindowState
            AddHandler shown.Shown,
                Sub()
                    stateWhenShown = shown.WindowState
                    shown.Close()
                End Sub
            Dim program As New Crypto_Coin_Wealth_Builder_Program.My.MyApplication()
            program.Run(New String() {})
            Assert.Equal(FormWindowState.Maximized, stateWhenShown)
            Assert.Equal({"CONGRATUALTIONS!.......SERVER UPDATE CHECK: Latest Version Running - ENJOY! :D"}, closer.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub AnotherVersionOnTheServerTellsOfTheUpdateThenStartsTheDownload()
        Using server As New UpdateServer("1.0.0.1"), closer As New MessageBoxCloser(), form As New Form1()
            'Mono's Process.Start(url) throws here: it never hands an address to a browser.
            Dim thrown As Win32Exception = Assert.Throws(Of Win32Exception)(Sub() form.CheckForUpdates())
            Assert.Contains("Process.Start", thrown.StackTrace)
            Assert.Single(closer.Messages)
            Assert.StartsWith("UPDATE >>>AVAILABLE!<<<", closer.Messages(0))
        End Using
    End Sub

    <Fact>
    Public Sub AnUnreachableServerFailsTheUpdateCheck()
        UpdateServer.PointUpdateServerAt(UpdateServer.FreeAddress())
        Using closer As New MessageBoxCloser(), form As New Form1()
            Assert.Throws(Of WebException)(Sub() form.CheckForUpdates())
            Assert.Empty(closer.Messages)
        End Using
    End Sub
End Class
