Imports System.IO
Imports Crypto_Coin_Wealth_Builder_Program

''' <summary>
''' Where a click should start a program, these tests put a recording script first on PATH and read
''' back what it was given; a pane sent to a shipped document is checked as a file address.
''' </summary>
Public Class DocumentAndFirefoxTests

    'Checks that a document is shipped beside the exe, and gives the path by which the program reaches it: its
    'Application.StartupPath is the exe's folder, where under the test host it is the host's.
    Private Shared Function Shipped(relativePath As String) As String
        ' CodeBase is a file URI of the assembly that holds Form1, and LocalPath turns it into a
        ' disk path, so the check looks in the folder the exe was built to.
        Dim beside As String = Path.Combine(Path.GetDirectoryName(New Uri(GetType(Form1).Assembly.CodeBase).LocalPath), relativePath)
        Assert.True(File.Exists(beside), beside)
        ' AssertSends passes the returned path through New Uri, so it is compared as a file URI,
        ' with the space in a name such as CUNA HBOA.pdf escaped.
        Return Path.Combine(Application.StartupPath, relativePath)
    End Function

    <Fact>
    Public Sub HowToMineItemsSendTheirPaneToADocumentBesideTheExe()
        Using form As Form1 = OpenForm1()
            ' This item sends pane 4 to its document, where the items below send pane 3.
            AssertSends(form, form.INSTRUCTIONSToolStripMenuItem, Nothing, Nothing, Nothing, Shipped("Resources/INSTRUCTIONS-TM.pdf"))
            AssertSends(form, form.DebtReliefToolStripMenuItem, Nothing, Nothing, Shipped("Resources/DRAP2.pdf"))
            AssertSends(form, form.HostingToolStripMenuItem, Nothing, Nothing, Shipped("Resources/INSTRUCTIONS-TM.pdf"))
            AssertSends(form, form.BizStartUpToolStripMenuItem, Nothing, Nothing, Shipped("Resources/IYB.pdf"))
            AssertSends(form, form.HouseBuyingToolStripMenuItem, Nothing, Nothing, Shipped("Resources/CUNA HBOA.pdf"))
            AssertSends(form, form.DiabetesProgramToolStripMenuItem, Nothing, Nothing, Shipped("Resources/DHBP.pdf"))
            AssertSends(form, form.BehavioralProgramToolStripMenuItem, Nothing, Nothing, Shipped("Resources/ADHD Program.pdf"))
        End Using
    End Sub

    <Fact>
    Public Sub AdCopyOpensItsDocumentBesideTheExeThenSendsPanes4And3()
        Using xdgOpen As New RecordingProgram("xdg-open"), form As Form1 = OpenForm1()
            AssertSends(form, form.AdCopyToolStripMenuItem, Nothing, Nothing, "http://vendor.example/TaskCMS", "http://ezarticlelink.com/articlespinner/free.php")
            ' The stub Process wraps the path in quotes for xdg-open, and the shell strips them
            ' when the script echoes its arguments, so the recorded run is the bare path.
            Assert.Equal(Shipped("Assets/Text/MasterAdCopyText.txt"), xdgOpen.NextRun())
        End Using
    End Sub

    <Fact>
    Public Sub FirefoxItemsHandTheirAddressToTheFirefoxFirstOnPath()
        Using firefox As New RecordingProgram("Firefox"), form As Form1 = OpenForm1()
            Dim addresses As New Dictionary(Of ToolStripMenuItem, String) From {
                {form.BitslerwinToolStripMenuItem, "http://bitsler.win/"},
                {form.MusicNotation2ToolStripMenuItem, "https://flat.io/score/000000000000000000000001#_=_"},
                {form.TelegramChatroomToolStripMenuItem, "https://t.me/joinchat/INVITE_PLACEHOLDER"}}
            For Each item In addresses
                item.Key.PerformClick()
                ' If a click starts nothing, no record appears: NextRun gives up after ten
                ' seconds, and reading the absent file fails the test.
                Assert.Equal(item.Value, firefox.NextRun())
            Next
        End Using
    End Sub
End Class
