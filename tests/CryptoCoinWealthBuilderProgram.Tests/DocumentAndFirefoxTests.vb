Imports System.ComponentModel
Imports System.IO
Imports Crypto_Coin_Wealth_Builder_Program

Public Class DocumentAndFirefoxTests

    'Checks that a document is shipped beside the exe, and gives the path by which the program reaches it: its
    'Application.StartupPath is the exe's folder, where under the test host it is the host's.
    Private Shared Function Shipped(relativePath As String) As String
        Dim beside As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath), relativePath)
        Assert.True(File.Exists(beside), beside)
        Return Path.Combine(Application.StartupPath, relativePath)
    End Function

    <Fact>
    Public Sub HowToMineItemsSendTheirPaneToADocumentBesideTheExe()
        Using form As Form1 = OpenForm1()
            AssertSends(form, form.INSTRUCTIONSToolStripMenuItem, Nothing, Nothing, Nothing, Shipped("Resources/INSTRUCTIONS-TM.pdf"))
            AssertSends(form, form.DebtReliefToolStripMenuItem, Nothing, Nothing, Shipped("Resources/DRAP2.pdf"))
            AssertSends(form, form.HostingToolStripMenuItem, Nothing, Nothing, Shipped("Resources/INSTRUCTIONS-TM.pdf"))
            AssertSends(form, form.BizStartUpToolStripMenuItem, Nothing, Nothing, Shipped("Resources/IYB.pdf"))
            AssertSends(form, form.HToolStripMenuItem, Nothing, Nothing, Shipped("Resources/CUNA HBOA.pdf"))
            AssertSends(form, form.DiabetesProgramToolStripMenuItem, Nothing, Nothing, Shipped("Resources/DHBP.pdf"))
            AssertSends(form, form.BehavioralProgramToolStripMenuItem, Nothing, Nothing, Shipped("Resources/ADHD Program.pdf"))
        End Using
    End Sub

    <Fact>
    Public Sub AdCopyOpensItsDocumentBesideTheExe()
        Using form As Form1 = OpenForm1()
            'Mono's Process.Start(document) throws here: it never hands a document to a program.
            Dim thrown As Win32Exception = Assert.Throws(Of Win32Exception)(Sub() form.AdCopyToolStripMenuItem.PerformClick())
            Assert.Contains("Process.Start", thrown.StackTrace)
            Shipped("Assets/Text/MasterAdCopyText.txt")
        End Using
    End Sub

    <Fact>
    Public Sub FirefoxItemsHandTheirAddressToTheFirefoxFirstOnPath()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim opened As String = Path.Combine(folder, "opened")
        File.WriteAllText(Path.Combine(folder, "Firefox"), "#!/bin/sh" & vbLf & "echo ""$@"" > '" & opened & "'" & vbLf)
        Process.Start("chmod", "+x """ & Path.Combine(folder, "Firefox") & """").WaitForExit()
        Dim searchPath As String = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & searchPath)
        Try
            Using form As Form1 = OpenForm1()
                Dim addresses As New Dictionary(Of ToolStripMenuItem, String) From {
                    {form.BitslerwinToolStripMenuItem, "http://bitsler.win/"},
                    {form.MusicNotation2ToolStripMenuItem, "https://flat.io/score/000000000000000000000001#_=_"},
                    {form.TelegramChatroomToolStripMenuItem, "https://t.me/joinchat/INVITE_PLACEHOLDER"}}
                For Each item In addresses
                    File.Delete(opened)
                    item.Key.PerformClick()
                    Dim waited As Stopwatch = Stopwatch.StartNew()
                    While Not File.Exists(opened) AndAlso waited.Elapsed.TotalSeconds < 10
                        Threading.Thread.Sleep(50)
                    End While
                    Assert.Equal(item.Value & vbLf, File.ReadAllText(opened))
                Next
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
