<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ABOUTMIDASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HOWTOMINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.INSTRUCTIONSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebtReliefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HostingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BizStartUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HouseBuyingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiabetesProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BehavioralProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CLASSIFIEDMININGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassiphoriumcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CraigslistorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassifiedadscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GlobalfreeclassifiedadscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClazorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MuamatcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmericanlistedcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsfreeadscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PennysaverusacomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EpagecomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeadstimeorgToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdhoardscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeclassifiedscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BuysellcommunitycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FreeadscitycomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreasureclassifiedscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ipost360comToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoodideocomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwapacecomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GenclassifiedscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FilibicomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsedcaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BIZOPPFORUMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DigitalpointcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WarriorforumcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackhatworldcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffiliatefixcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebmastersuncomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebhostingtalkcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UKbusinessforumscoukToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FastlaneforumcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeomasteringcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.V7ncomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebmasterworldcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeoclerkscomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WickedfirecomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoneymakerdiscussioncomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumsseochatcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ForumssearchenginewatchcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EwebdiscussioncomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThebotnetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FatgeckocomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebhostingmarketcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoneymakergroupcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CRYPTOFORUMSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEEPMININGLOCALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocalBizEmailSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkshopStrategyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SENDEMAILSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GMAILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YAHOOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OUTLOOKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WIDEMININGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogCreationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BloggerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.INSTAGRAMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterFallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ASSETSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AdGraphicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DisplayAdsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MiningLinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CRYPTOANALYSISToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CryptopiaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoinExchangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CryptoHubToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CryptoSlateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MINIMININGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CasinoBasedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BitslerwinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LearnTradingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UTILITIESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculator3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Calculator1com3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MusicNotation2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HangoutsGoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CurrentTime6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TelegramChatroomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FULLSCOPESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EthereumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.backButton = New System.Windows.Forms.Button()
        Me.goButton = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.WebBrowser5 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser6 = New System.Windows.Forms.WebBrowser()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(528, 375)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("https://www.cryptocompare.com", System.UriKind.Absolute)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(777, 429)
        Me.WebBrowser2.TabIndex = 5
        Me.WebBrowser2.Url = New System.Uri("https://www.worldcoinindex.com/", System.UriKind.Absolute)
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser3.Location = New System.Drawing.Point(0, 28)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScriptErrorsSuppressed = True
        Me.WebBrowser3.Size = New System.Drawing.Size(777, 399)
        Me.WebBrowser3.TabIndex = 6
        Me.WebBrowser3.Url = New System.Uri("https://www.bitmex.com/app/trade/XBTUSD", System.UriKind.Absolute)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 70000
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ABOUTMIDASToolStripMenuItem, Me.HOWTOMINEToolStripMenuItem, Me.CLASSIFIEDMININGToolStripMenuItem, Me.BIZOPPFORUMSToolStripMenuItem, Me.CRYPTOFORUMSToolStripMenuItem, Me.DEEPMININGLOCALToolStripMenuItem, Me.WIDEMININGToolStripMenuItem, Me.ASSETSToolStripMenuItem, Me.CRYPTOANALYSISToolStripMenuItem, Me.MINIMININGToolStripMenuItem, Me.UTILITIESToolStripMenuItem, Me.FULLSCOPESToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1599, 24)
        Me.MenuStrip1.TabIndex = 66
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ABOUTMIDASToolStripMenuItem
        '
        Me.ABOUTMIDASToolStripMenuItem.Name = "ABOUTMIDASToolStripMenuItem"
        Me.ABOUTMIDASToolStripMenuItem.Size = New System.Drawing.Size(144, 20)
        Me.ABOUTMIDASToolStripMenuItem.Text = "ABOUT CRYPTO MINER"
        '
        'HOWTOMINEToolStripMenuItem
        '
        Me.HOWTOMINEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.INSTRUCTIONSToolStripMenuItem, Me.DebtReliefToolStripMenuItem, Me.HostingToolStripMenuItem, Me.BizStartUpToolStripMenuItem, Me.HouseBuyingToolStripMenuItem, Me.DiabetesProgramToolStripMenuItem, Me.BehavioralProgramToolStripMenuItem})
        Me.HOWTOMINEToolStripMenuItem.Name = "HOWTOMINEToolStripMenuItem"
        Me.HOWTOMINEToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.HOWTOMINEToolStripMenuItem.Text = "MINING"
        '
        'INSTRUCTIONSToolStripMenuItem
        '
        Me.INSTRUCTIONSToolStripMenuItem.Name = "INSTRUCTIONSToolStripMenuItem"
        Me.INSTRUCTIONSToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.INSTRUCTIONSToolStripMenuItem.Text = "INSTRUCTIONS"
        '
        'DebtReliefToolStripMenuItem
        '
        Me.DebtReliefToolStripMenuItem.Name = "DebtReliefToolStripMenuItem"
        Me.DebtReliefToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DebtReliefToolStripMenuItem.Text = "Debt Relief"
        '
        'HostingToolStripMenuItem
        '
        Me.HostingToolStripMenuItem.Name = "HostingToolStripMenuItem"
        Me.HostingToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.HostingToolStripMenuItem.Text = "Hosting"
        '
        'BizStartUpToolStripMenuItem
        '
        Me.BizStartUpToolStripMenuItem.Name = "BizStartUpToolStripMenuItem"
        Me.BizStartUpToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BizStartUpToolStripMenuItem.Text = "Biz Start-Up"
        '
        'HouseBuyingToolStripMenuItem
        '
        Me.HouseBuyingToolStripMenuItem.Name = "HouseBuyingToolStripMenuItem"
        Me.HouseBuyingToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.HouseBuyingToolStripMenuItem.Text = "House Buying"
        '
        'DiabetesProgramToolStripMenuItem
        '
        Me.DiabetesProgramToolStripMenuItem.Name = "DiabetesProgramToolStripMenuItem"
        Me.DiabetesProgramToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.DiabetesProgramToolStripMenuItem.Text = "Diabetes Program"
        '
        'BehavioralProgramToolStripMenuItem
        '
        Me.BehavioralProgramToolStripMenuItem.Name = "BehavioralProgramToolStripMenuItem"
        Me.BehavioralProgramToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.BehavioralProgramToolStripMenuItem.Text = "Behavioral Program"
        '
        'CLASSIFIEDMININGToolStripMenuItem
        '
        Me.CLASSIFIEDMININGToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClassiphoriumcomToolStripMenuItem, Me.CraigslistorgToolStripMenuItem, Me.ClassifiedadscomToolStripMenuItem, Me.GlobalfreeclassifiedadscomToolStripMenuItem, Me.ClazorgToolStripMenuItem, Me.MuamatcomToolStripMenuItem, Me.AmericanlistedcomToolStripMenuItem, Me.UsfreeadscomToolStripMenuItem, Me.PennysaverusacomToolStripMenuItem, Me.EpagecomToolStripMenuItem, Me.FreeadstimeorgToolStripMenuItem, Me.AdhoardscomToolStripMenuItem, Me.FreeclassifiedscomToolStripMenuItem, Me.BuysellcommunitycomToolStripMenuItem, Me.FreeadscitycomToolStripMenuItem, Me.TreasureclassifiedscomToolStripMenuItem, Me.Ipost360comToolStripMenuItem, Me.GoodideocomToolStripMenuItem, Me.SwapacecomToolStripMenuItem, Me.GenclassifiedscomToolStripMenuItem, Me.FilibicomToolStripMenuItem, Me.UsedcaToolStripMenuItem})
        Me.CLASSIFIEDMININGToolStripMenuItem.Name = "CLASSIFIEDMININGToolStripMenuItem"
        Me.CLASSIFIEDMININGToolStripMenuItem.Size = New System.Drawing.Size(131, 20)
        Me.CLASSIFIEDMININGToolStripMenuItem.Text = "CLASSIFIEDS MINING"
        '
        'ClassiphoriumcomToolStripMenuItem
        '
        Me.ClassiphoriumcomToolStripMenuItem.Name = "ClassiphoriumcomToolStripMenuItem"
        Me.ClassiphoriumcomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ClassiphoriumcomToolStripMenuItem.Text = "Classiphorium.com"
        '
        'CraigslistorgToolStripMenuItem
        '
        Me.CraigslistorgToolStripMenuItem.Name = "CraigslistorgToolStripMenuItem"
        Me.CraigslistorgToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.CraigslistorgToolStripMenuItem.Text = "Craigslist.org"
        '
        'ClassifiedadscomToolStripMenuItem
        '
        Me.ClassifiedadscomToolStripMenuItem.Name = "ClassifiedadscomToolStripMenuItem"
        Me.ClassifiedadscomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ClassifiedadscomToolStripMenuItem.Text = "Classifiedads.com"
        '
        'GlobalfreeclassifiedadscomToolStripMenuItem
        '
        Me.GlobalfreeclassifiedadscomToolStripMenuItem.Name = "GlobalfreeclassifiedadscomToolStripMenuItem"
        Me.GlobalfreeclassifiedadscomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.GlobalfreeclassifiedadscomToolStripMenuItem.Text = "Global-free-classified-ads.com"
        '
        'ClazorgToolStripMenuItem
        '
        Me.ClazorgToolStripMenuItem.Name = "ClazorgToolStripMenuItem"
        Me.ClazorgToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ClazorgToolStripMenuItem.Text = "Claz.org"
        '
        'MuamatcomToolStripMenuItem
        '
        Me.MuamatcomToolStripMenuItem.Name = "MuamatcomToolStripMenuItem"
        Me.MuamatcomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MuamatcomToolStripMenuItem.Text = "Muamat.com"
        '
        'AmericanlistedcomToolStripMenuItem
        '
        Me.AmericanlistedcomToolStripMenuItem.Name = "AmericanlistedcomToolStripMenuItem"
        Me.AmericanlistedcomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.AmericanlistedcomToolStripMenuItem.Text = "Americanlisted.com"
        '
        'UsfreeadscomToolStripMenuItem
        '
        Me.UsfreeadscomToolStripMenuItem.Name = "UsfreeadscomToolStripMenuItem"
        Me.UsfreeadscomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.UsfreeadscomToolStripMenuItem.Text = "Usfreeads.com"
        '
        'PennysaverusacomToolStripMenuItem
        '
        Me.PennysaverusacomToolStripMenuItem.Name = "PennysaverusacomToolStripMenuItem"
        Me.PennysaverusacomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.PennysaverusacomToolStripMenuItem.Text = "Pennysaverusa.com"
        '
        'EpagecomToolStripMenuItem
        '
        Me.EpagecomToolStripMenuItem.Name = "EpagecomToolStripMenuItem"
        Me.EpagecomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.EpagecomToolStripMenuItem.Text = "Epage.com"
        '
        'FreeadstimeorgToolStripMenuItem
        '
        Me.FreeadstimeorgToolStripMenuItem.Name = "FreeadstimeorgToolStripMenuItem"
        Me.FreeadstimeorgToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.FreeadstimeorgToolStripMenuItem.Text = "Freeadstime.org"
        '
        'AdhoardscomToolStripMenuItem
        '
        Me.AdhoardscomToolStripMenuItem.Name = "AdhoardscomToolStripMenuItem"
        Me.AdhoardscomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.AdhoardscomToolStripMenuItem.Text = "Adhoards.com"
        '
        'FreeclassifiedscomToolStripMenuItem
        '
        Me.FreeclassifiedscomToolStripMenuItem.Name = "FreeclassifiedscomToolStripMenuItem"
        Me.FreeclassifiedscomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.FreeclassifiedscomToolStripMenuItem.Text = "Freeclassifieds.com"
        '
        'BuysellcommunitycomToolStripMenuItem
        '
        Me.BuysellcommunitycomToolStripMenuItem.Name = "BuysellcommunitycomToolStripMenuItem"
        Me.BuysellcommunitycomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.BuysellcommunitycomToolStripMenuItem.Text = "Buysellcommunity.com"
        '
        'FreeadscitycomToolStripMenuItem
        '
        Me.FreeadscitycomToolStripMenuItem.Name = "FreeadscitycomToolStripMenuItem"
        Me.FreeadscitycomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.FreeadscitycomToolStripMenuItem.Text = "Freeadscity.com"
        '
        'TreasureclassifiedscomToolStripMenuItem
        '
        Me.TreasureclassifiedscomToolStripMenuItem.Name = "TreasureclassifiedscomToolStripMenuItem"
        Me.TreasureclassifiedscomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.TreasureclassifiedscomToolStripMenuItem.Text = "Treasureclassifieds.com"
        '
        'Ipost360comToolStripMenuItem
        '
        Me.Ipost360comToolStripMenuItem.Name = "Ipost360comToolStripMenuItem"
        Me.Ipost360comToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.Ipost360comToolStripMenuItem.Text = "Ipost360.com"
        '
        'GoodideocomToolStripMenuItem
        '
        Me.GoodideocomToolStripMenuItem.Name = "GoodideocomToolStripMenuItem"
        Me.GoodideocomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.GoodideocomToolStripMenuItem.Text = "Goodideo.com"
        '
        'SwapacecomToolStripMenuItem
        '
        Me.SwapacecomToolStripMenuItem.Name = "SwapacecomToolStripMenuItem"
        Me.SwapacecomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.SwapacecomToolStripMenuItem.Text = "Swapace.com"
        '
        'GenclassifiedscomToolStripMenuItem
        '
        Me.GenclassifiedscomToolStripMenuItem.Name = "GenclassifiedscomToolStripMenuItem"
        Me.GenclassifiedscomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.GenclassifiedscomToolStripMenuItem.Text = "genclassifieds.com"
        '
        'FilibicomToolStripMenuItem
        '
        Me.FilibicomToolStripMenuItem.Name = "FilibicomToolStripMenuItem"
        Me.FilibicomToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.FilibicomToolStripMenuItem.Text = "Filibi.com"
        '
        'UsedcaToolStripMenuItem
        '
        Me.UsedcaToolStripMenuItem.Name = "UsedcaToolStripMenuItem"
        Me.UsedcaToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.UsedcaToolStripMenuItem.Text = "Used.ca"
        '
        'BIZOPPFORUMSToolStripMenuItem
        '
        Me.BIZOPPFORUMSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DigitalpointcomToolStripMenuItem, Me.WarriorforumcomToolStripMenuItem, Me.BlackhatworldcomToolStripMenuItem, Me.AffiliatefixcomToolStripMenuItem, Me.WebmastersuncomToolStripMenuItem, Me.WebhostingtalkcomToolStripMenuItem, Me.UKbusinessforumscoukToolStripMenuItem, Me.FastlaneforumcomToolStripMenuItem, Me.SeomasteringcomToolStripMenuItem, Me.V7ncomToolStripMenuItem, Me.WebmasterworldcomToolStripMenuItem, Me.SeoclerkscomToolStripMenuItem, Me.WickedfirecomToolStripMenuItem, Me.MoneymakerdiscussioncomToolStripMenuItem, Me.ForumsseochatcomToolStripMenuItem, Me.ForumssearchenginewatchcomToolStripMenuItem, Me.EwebdiscussioncomToolStripMenuItem, Me.ThebotnetToolStripMenuItem, Me.FatgeckocomToolStripMenuItem, Me.WebhostingmarketcomToolStripMenuItem, Me.MoneymakergroupcomToolStripMenuItem})
        Me.BIZOPPFORUMSToolStripMenuItem.Name = "BIZOPPFORUMSToolStripMenuItem"
        Me.BIZOPPFORUMSToolStripMenuItem.Size = New System.Drawing.Size(158, 20)
        Me.BIZOPPFORUMSToolStripMenuItem.Text = "BIZ OPP FORUMS MINING"
        '
        'DigitalpointcomToolStripMenuItem
        '
        Me.DigitalpointcomToolStripMenuItem.Name = "DigitalpointcomToolStripMenuItem"
        Me.DigitalpointcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.DigitalpointcomToolStripMenuItem.Text = "Digitalpoint.com"
        '
        'WarriorforumcomToolStripMenuItem
        '
        Me.WarriorforumcomToolStripMenuItem.Name = "WarriorforumcomToolStripMenuItem"
        Me.WarriorforumcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.WarriorforumcomToolStripMenuItem.Text = "Warriorforum.com"
        '
        'BlackhatworldcomToolStripMenuItem
        '
        Me.BlackhatworldcomToolStripMenuItem.Name = "BlackhatworldcomToolStripMenuItem"
        Me.BlackhatworldcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.BlackhatworldcomToolStripMenuItem.Text = "Blackhatworld.com"
        '
        'AffiliatefixcomToolStripMenuItem
        '
        Me.AffiliatefixcomToolStripMenuItem.Name = "AffiliatefixcomToolStripMenuItem"
        Me.AffiliatefixcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.AffiliatefixcomToolStripMenuItem.Text = "Affiliatefix.com"
        '
        'WebmastersuncomToolStripMenuItem
        '
        Me.WebmastersuncomToolStripMenuItem.Name = "WebmastersuncomToolStripMenuItem"
        Me.WebmastersuncomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.WebmastersuncomToolStripMenuItem.Text = "Webmastersun.com"
        '
        'WebhostingtalkcomToolStripMenuItem
        '
        Me.WebhostingtalkcomToolStripMenuItem.Name = "WebhostingtalkcomToolStripMenuItem"
        Me.WebhostingtalkcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.WebhostingtalkcomToolStripMenuItem.Text = "Webhostingtalk.com"
        '
        'UKbusinessforumscoukToolStripMenuItem
        '
        Me.UKbusinessforumscoukToolStripMenuItem.Name = "UKbusinessforumscoukToolStripMenuItem"
        Me.UKbusinessforumscoukToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.UKbusinessforumscoukToolStripMenuItem.Text = "UKbusinessforums.co.uk"
        '
        'FastlaneforumcomToolStripMenuItem
        '
        Me.FastlaneforumcomToolStripMenuItem.Name = "FastlaneforumcomToolStripMenuItem"
        Me.FastlaneforumcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.FastlaneforumcomToolStripMenuItem.Text = "Fastlaneforum.com"
        '
        'SeomasteringcomToolStripMenuItem
        '
        Me.SeomasteringcomToolStripMenuItem.Name = "SeomasteringcomToolStripMenuItem"
        Me.SeomasteringcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.SeomasteringcomToolStripMenuItem.Text = "Seomastering.com"
        '
        'V7ncomToolStripMenuItem
        '
        Me.V7ncomToolStripMenuItem.Name = "V7ncomToolStripMenuItem"
        Me.V7ncomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.V7ncomToolStripMenuItem.Text = "V7n.com"
        '
        'WebmasterworldcomToolStripMenuItem
        '
        Me.WebmasterworldcomToolStripMenuItem.Name = "WebmasterworldcomToolStripMenuItem"
        Me.WebmasterworldcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.WebmasterworldcomToolStripMenuItem.Text = "Webmasterworld.com"
        '
        'SeoclerkscomToolStripMenuItem
        '
        Me.SeoclerkscomToolStripMenuItem.Name = "SeoclerkscomToolStripMenuItem"
        Me.SeoclerkscomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.SeoclerkscomToolStripMenuItem.Text = "Seoclerks.com"
        '
        'WickedfirecomToolStripMenuItem
        '
        Me.WickedfirecomToolStripMenuItem.Name = "WickedfirecomToolStripMenuItem"
        Me.WickedfirecomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.WickedfirecomToolStripMenuItem.Text = "Wickedfire.com"
        '
        'MoneymakerdiscussioncomToolStripMenuItem
        '
        Me.MoneymakerdiscussioncomToolStripMenuItem.Name = "MoneymakerdiscussioncomToolStripMenuItem"
        Me.MoneymakerdiscussioncomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MoneymakerdiscussioncomToolStripMenuItem.Text = "Moneymakerdiscussion.com"
        '
        'ForumsseochatcomToolStripMenuItem
        '
        Me.ForumsseochatcomToolStripMenuItem.Name = "ForumsseochatcomToolStripMenuItem"
        Me.ForumsseochatcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ForumsseochatcomToolStripMenuItem.Text = "Forums.seochat.com"
        '
        'ForumssearchenginewatchcomToolStripMenuItem
        '
        Me.ForumssearchenginewatchcomToolStripMenuItem.Name = "ForumssearchenginewatchcomToolStripMenuItem"
        Me.ForumssearchenginewatchcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ForumssearchenginewatchcomToolStripMenuItem.Text = "Forums.searchenginewatch.com"
        '
        'EwebdiscussioncomToolStripMenuItem
        '
        Me.EwebdiscussioncomToolStripMenuItem.Name = "EwebdiscussioncomToolStripMenuItem"
        Me.EwebdiscussioncomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.EwebdiscussioncomToolStripMenuItem.Text = "Ewebdiscussion.com"
        '
        'ThebotnetToolStripMenuItem
        '
        Me.ThebotnetToolStripMenuItem.Name = "ThebotnetToolStripMenuItem"
        Me.ThebotnetToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.ThebotnetToolStripMenuItem.Text = "Thebot.net"
        '
        'FatgeckocomToolStripMenuItem
        '
        Me.FatgeckocomToolStripMenuItem.Name = "FatgeckocomToolStripMenuItem"
        Me.FatgeckocomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.FatgeckocomToolStripMenuItem.Text = "Fatgecko.com"
        '
        'WebhostingmarketcomToolStripMenuItem
        '
        Me.WebhostingmarketcomToolStripMenuItem.Name = "WebhostingmarketcomToolStripMenuItem"
        Me.WebhostingmarketcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.WebhostingmarketcomToolStripMenuItem.Text = "Webhosting-market.com"
        '
        'MoneymakergroupcomToolStripMenuItem
        '
        Me.MoneymakergroupcomToolStripMenuItem.Name = "MoneymakergroupcomToolStripMenuItem"
        Me.MoneymakergroupcomToolStripMenuItem.Size = New System.Drawing.Size(246, 22)
        Me.MoneymakergroupcomToolStripMenuItem.Text = "Moneymakergroup.com"
        '
        'CRYPTOFORUMSToolStripMenuItem
        '
        Me.CRYPTOFORUMSToolStripMenuItem.Name = "CRYPTOFORUMSToolStripMenuItem"
        Me.CRYPTOFORUMSToolStripMenuItem.Size = New System.Drawing.Size(113, 20)
        Me.CRYPTOFORUMSToolStripMenuItem.Text = "CRYPTO FORUMS"
        '
        'DEEPMININGLOCALToolStripMenuItem
        '
        Me.DEEPMININGLOCALToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LocalBizEmailSearchToolStripMenuItem, Me.WorkshopStrategyToolStripMenuItem, Me.SENDEMAILSToolStripMenuItem})
        Me.DEEPMININGLOCALToolStripMenuItem.Name = "DEEPMININGLOCALToolStripMenuItem"
        Me.DEEPMININGLOCALToolStripMenuItem.Size = New System.Drawing.Size(140, 20)
        Me.DEEPMININGLOCALToolStripMenuItem.Text = "DEEP MINING - LOCAL"
        '
        'LocalBizEmailSearchToolStripMenuItem
        '
        Me.LocalBizEmailSearchToolStripMenuItem.Name = "LocalBizEmailSearchToolStripMenuItem"
        Me.LocalBizEmailSearchToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.LocalBizEmailSearchToolStripMenuItem.Text = "Local Biz Email Search"
        '
        'WorkshopStrategyToolStripMenuItem
        '
        Me.WorkshopStrategyToolStripMenuItem.Name = "WorkshopStrategyToolStripMenuItem"
        Me.WorkshopStrategyToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.WorkshopStrategyToolStripMenuItem.Text = "Workshop Strategy"
        '
        'SENDEMAILSToolStripMenuItem
        '
        Me.SENDEMAILSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GMAILToolStripMenuItem, Me.YAHOOToolStripMenuItem, Me.OUTLOOKToolStripMenuItem})
        Me.SENDEMAILSToolStripMenuItem.Name = "SENDEMAILSToolStripMenuItem"
        Me.SENDEMAILSToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.SENDEMAILSToolStripMenuItem.Text = "SEND EMAILS"
        '
        'GMAILToolStripMenuItem
        '
        Me.GMAILToolStripMenuItem.Name = "GMAILToolStripMenuItem"
        Me.GMAILToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.GMAILToolStripMenuItem.Text = "GMAIL"
        '
        'YAHOOToolStripMenuItem
        '
        Me.YAHOOToolStripMenuItem.Name = "YAHOOToolStripMenuItem"
        Me.YAHOOToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.YAHOOToolStripMenuItem.Text = "YAHOO"
        '
        'OUTLOOKToolStripMenuItem
        '
        Me.OUTLOOKToolStripMenuItem.Name = "OUTLOOKToolStripMenuItem"
        Me.OUTLOOKToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.OUTLOOKToolStripMenuItem.Text = "OUTLOOK"
        '
        'WIDEMININGToolStripMenuItem
        '
        Me.WIDEMININGToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlogCreationToolStripMenuItem, Me.INSTAGRAMToolStripMenuItem, Me.TwitterFallToolStripMenuItem})
        Me.WIDEMININGToolStripMenuItem.Name = "WIDEMININGToolStripMenuItem"
        Me.WIDEMININGToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.WIDEMININGToolStripMenuItem.Text = "WIDE MINING"
        '
        'BlogCreationToolStripMenuItem
        '
        Me.BlogCreationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BloggerToolStripMenuItem})
        Me.BlogCreationToolStripMenuItem.Name = "BlogCreationToolStripMenuItem"
        Me.BlogCreationToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.BlogCreationToolStripMenuItem.Text = "Blog Creation"
        '
        'BloggerToolStripMenuItem
        '
        Me.BloggerToolStripMenuItem.Name = "BloggerToolStripMenuItem"
        Me.BloggerToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.BloggerToolStripMenuItem.Text = "Blogger"
        '
        'INSTAGRAMToolStripMenuItem
        '
        Me.INSTAGRAMToolStripMenuItem.Name = "INSTAGRAMToolStripMenuItem"
        Me.INSTAGRAMToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.INSTAGRAMToolStripMenuItem.Text = "INSTAGRAM"
        '
        'TwitterFallToolStripMenuItem
        '
        Me.TwitterFallToolStripMenuItem.Name = "TwitterFallToolStripMenuItem"
        Me.TwitterFallToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.TwitterFallToolStripMenuItem.Text = "Twitter-Fall"
        '
        'ASSETSToolStripMenuItem
        '
        Me.ASSETSToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdCopyToolStripMenuItem, Me.AdGraphicsToolStripMenuItem, Me.DisplayAdsToolStripMenuItem, Me.MiningLinksToolStripMenuItem})
        Me.ASSETSToolStripMenuItem.Name = "ASSETSToolStripMenuItem"
        Me.ASSETSToolStripMenuItem.Size = New System.Drawing.Size(58, 20)
        Me.ASSETSToolStripMenuItem.Text = "ASSETS"
        '
        'AdCopyToolStripMenuItem
        '
        Me.AdCopyToolStripMenuItem.Name = "AdCopyToolStripMenuItem"
        Me.AdCopyToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.AdCopyToolStripMenuItem.Text = "Ad Copy"
        '
        'AdGraphicsToolStripMenuItem
        '
        Me.AdGraphicsToolStripMenuItem.Name = "AdGraphicsToolStripMenuItem"
        Me.AdGraphicsToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.AdGraphicsToolStripMenuItem.Text = "Ad Graphics"
        '
        'DisplayAdsToolStripMenuItem
        '
        Me.DisplayAdsToolStripMenuItem.Name = "DisplayAdsToolStripMenuItem"
        Me.DisplayAdsToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.DisplayAdsToolStripMenuItem.Text = "Display Ads"
        '
        'MiningLinksToolStripMenuItem
        '
        Me.MiningLinksToolStripMenuItem.Name = "MiningLinksToolStripMenuItem"
        Me.MiningLinksToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.MiningLinksToolStripMenuItem.Text = "Mining Links"
        '
        'CRYPTOANALYSISToolStripMenuItem
        '
        Me.CRYPTOANALYSISToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CryptopiaToolStripMenuItem, Me.CoinExchangeToolStripMenuItem, Me.CryptoHubToolStripMenuItem, Me.CryptoSlateToolStripMenuItem})
        Me.CRYPTOANALYSISToolStripMenuItem.Name = "CRYPTOANALYSISToolStripMenuItem"
        Me.CRYPTOANALYSISToolStripMenuItem.Size = New System.Drawing.Size(120, 20)
        Me.CRYPTOANALYSISToolStripMenuItem.Text = "CRYPTO-ANALYSIS"
        '
        'CryptopiaToolStripMenuItem
        '
        Me.CryptopiaToolStripMenuItem.Name = "CryptopiaToolStripMenuItem"
        Me.CryptopiaToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CryptopiaToolStripMenuItem.Text = "Cryptopia"
        '
        'CoinExchangeToolStripMenuItem
        '
        Me.CoinExchangeToolStripMenuItem.Name = "CoinExchangeToolStripMenuItem"
        Me.CoinExchangeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CoinExchangeToolStripMenuItem.Text = "Coin Exchange"
        '
        'CryptoHubToolStripMenuItem
        '
        Me.CryptoHubToolStripMenuItem.Name = "CryptoHubToolStripMenuItem"
        Me.CryptoHubToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CryptoHubToolStripMenuItem.Text = "CryptoHub"
        '
        'CryptoSlateToolStripMenuItem
        '
        Me.CryptoSlateToolStripMenuItem.Name = "CryptoSlateToolStripMenuItem"
        Me.CryptoSlateToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CryptoSlateToolStripMenuItem.Text = "Crypto-Slate"
        '
        'MINIMININGToolStripMenuItem
        '
        Me.MINIMININGToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CasinoBasedToolStripMenuItem, Me.LearnTradingToolStripMenuItem})
        Me.MINIMININGToolStripMenuItem.Name = "MINIMININGToolStripMenuItem"
        Me.MINIMININGToolStripMenuItem.Size = New System.Drawing.Size(93, 20)
        Me.MINIMININGToolStripMenuItem.Text = "MINI-MINING"
        '
        'CasinoBasedToolStripMenuItem
        '
        Me.CasinoBasedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BitslerwinToolStripMenuItem})
        Me.CasinoBasedToolStripMenuItem.Name = "CasinoBasedToolStripMenuItem"
        Me.CasinoBasedToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CasinoBasedToolStripMenuItem.Text = "Casino-Based"
        '
        'BitslerwinToolStripMenuItem
        '
        Me.BitslerwinToolStripMenuItem.Name = "BitslerwinToolStripMenuItem"
        Me.BitslerwinToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.BitslerwinToolStripMenuItem.Text = "Bitsler.win - New Window"
        '
        'LearnTradingToolStripMenuItem
        '
        Me.LearnTradingToolStripMenuItem.Name = "LearnTradingToolStripMenuItem"
        Me.LearnTradingToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.LearnTradingToolStripMenuItem.Text = "Learn Trading"
        '
        'UTILITIESToolStripMenuItem
        '
        Me.UTILITIESToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Calculator3ToolStripMenuItem, Me.Calculator1com3ToolStripMenuItem, Me.MusicNotation2ToolStripMenuItem, Me.HangoutsGoogleToolStripMenuItem, Me.CurrentTime6ToolStripMenuItem, Me.TelegramChatroomToolStripMenuItem})
        Me.UTILITIESToolStripMenuItem.Name = "UTILITIESToolStripMenuItem"
        Me.UTILITIESToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.UTILITIESToolStripMenuItem.Text = "UTILITIES"
        '
        'Calculator3ToolStripMenuItem
        '
        Me.Calculator3ToolStripMenuItem.Name = "Calculator3ToolStripMenuItem"
        Me.Calculator3ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Calculator3ToolStripMenuItem.Text = "Calculator 3"
        '
        'Calculator1com3ToolStripMenuItem
        '
        Me.Calculator1com3ToolStripMenuItem.Name = "Calculator1com3ToolStripMenuItem"
        Me.Calculator1com3ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.Calculator1com3ToolStripMenuItem.Text = "Calculator-1.com 3"
        '
        'MusicNotation2ToolStripMenuItem
        '
        Me.MusicNotation2ToolStripMenuItem.Name = "MusicNotation2ToolStripMenuItem"
        Me.MusicNotation2ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.MusicNotation2ToolStripMenuItem.Text = "Music Notation - 2"
        '
        'HangoutsGoogleToolStripMenuItem
        '
        Me.HangoutsGoogleToolStripMenuItem.Name = "HangoutsGoogleToolStripMenuItem"
        Me.HangoutsGoogleToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HangoutsGoogleToolStripMenuItem.Text = "Hangouts-Google"
        '
        'CurrentTime6ToolStripMenuItem
        '
        Me.CurrentTime6ToolStripMenuItem.Name = "CurrentTime6ToolStripMenuItem"
        Me.CurrentTime6ToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.CurrentTime6ToolStripMenuItem.Text = "Current Time - 6"
        '
        'TelegramChatroomToolStripMenuItem
        '
        Me.TelegramChatroomToolStripMenuItem.Name = "TelegramChatroomToolStripMenuItem"
        Me.TelegramChatroomToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.TelegramChatroomToolStripMenuItem.Text = "Telegram Chatroom"
        '
        'FULLSCOPESToolStripMenuItem
        '
        Me.FULLSCOPESToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EthereumToolStripMenuItem})
        Me.FULLSCOPESToolStripMenuItem.Name = "FULLSCOPESToolStripMenuItem"
        Me.FULLSCOPESToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.FULLSCOPESToolStripMenuItem.Text = "FULL SCOPES"
        '
        'EthereumToolStripMenuItem
        '
        Me.EthereumToolStripMenuItem.Name = "EthereumToolStripMenuItem"
        Me.EthereumToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.EthereumToolStripMenuItem.Text = "Ethereum"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(817, 102)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 67
        Me.PictureBox1.TabStop = False
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser4.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScriptErrorsSuppressed = True
        Me.WebBrowser4.Size = New System.Drawing.Size(528, 373)
        Me.WebBrowser4.TabIndex = 68
        Me.WebBrowser4.Url = New System.Uri("https://en.bitcoin.it/wiki/Main_Page", System.UriKind.Absolute)
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(288, 135)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.WebBrowser1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.WebBrowser4)
        Me.SplitContainer1.Size = New System.Drawing.Size(528, 752)
        Me.SplitContainer1.SplitterDistance = 375
        Me.SplitContainer1.TabIndex = 74
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer2.Location = New System.Drawing.Point(822, 27)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.WebBrowser2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.WebBrowser3)
        Me.SplitContainer2.Panel2.Controls.Add(Me.backButton)
        Me.SplitContainer2.Panel2.Controls.Add(Me.goButton)
        Me.SplitContainer2.Panel2.Controls.Add(Me.TextBox1)
        Me.SplitContainer2.Size = New System.Drawing.Size(777, 860)
        Me.SplitContainer2.SplitterDistance = 429
        Me.SplitContainer2.TabIndex = 75
        '
        'backButton
        '
        Me.backButton.Location = New System.Drawing.Point(0, 0)
        Me.backButton.Name = "backButton"
        Me.backButton.Size = New System.Drawing.Size(34, 23)
        Me.backButton.TabIndex = 71
        Me.backButton.Text = "<<"
        Me.backButton.UseVisualStyleBackColor = True
        '
        'goButton
        '
        Me.goButton.Location = New System.Drawing.Point(33, -1)
        Me.goButton.Name = "goButton"
        Me.goButton.Size = New System.Drawing.Size(35, 23)
        Me.goButton.TabIndex = 70
        Me.goButton.Text = "GO"
        Me.goButton.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(74, 2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(703, 20)
        Me.TextBox1.TabIndex = 69
        '
        'WebBrowser5
        '
        Me.WebBrowser5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser5.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.ScriptErrorsSuppressed = True
        Me.WebBrowser5.Size = New System.Drawing.Size(282, 704)
        Me.WebBrowser5.TabIndex = 77
        Me.WebBrowser5.Url = New System.Uri("https://vendor.example/TaskCMS/?page_id=4172", System.UriKind.Absolute)
        '
        'WebBrowser6
        '
        Me.WebBrowser6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser6.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser6.Name = "WebBrowser6"
        Me.WebBrowser6.Size = New System.Drawing.Size(282, 44)
        Me.WebBrowser6.TabIndex = 78
        Me.WebBrowser6.Url = New System.Uri("http://clocktab.com", System.UriKind.Absolute)
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 135)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.WebBrowser5)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.WebBrowser6)
        Me.SplitContainer3.Size = New System.Drawing.Size(282, 752)
        Me.SplitContainer3.SplitterDistance = 704
        Me.SplitContainer3.TabIndex = 76
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.ClientSize = New System.Drawing.Size(1599, 888)
        Me.Controls.Add(Me.SplitContainer3)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "CRYPTO-COIN MINING PROGRAM  - Bitcoin"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents ABOUTMIDASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HOWTOMINEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CLASSIFIEDMININGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassiphoriumcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CraigslistorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassifiedadscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalfreeclassifiedadscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClazorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MuamatcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AmericanlistedcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsfreeadscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PennysaverusacomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EpagecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeadstimeorgToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdhoardscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeclassifiedscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuysellcommunitycomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeadscitycomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreasureclassifiedscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Ipost360comToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GoodideocomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SwapacecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GenclassifiedscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilibicomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BIZOPPFORUMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DigitalpointcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WarriorforumcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackhatworldcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffiliatefixcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebmastersuncomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebhostingtalkcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UKbusinessforumscoukToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FastlaneforumcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeomasteringcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents V7ncomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebmasterworldcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeoclerkscomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WickedfirecomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoneymakerdiscussioncomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForumsseochatcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ForumssearchenginewatchcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EwebdiscussioncomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThebotnetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FatgeckocomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebhostingmarketcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoneymakergroupcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DEEPMININGLOCALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocalBizEmailSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WorkshopStrategyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SENDEMAILSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GMAILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YAHOOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OUTLOOKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WIDEMININGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlogCreationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BloggerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsedcaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ASSETSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdGraphicsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisplayAdsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MiningLinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser5 As System.Windows.Forms.WebBrowser
    Friend WithEvents CRYPTOANALYSISToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CryptopiaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoinExchangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CryptoHubToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents goButton As System.Windows.Forms.Button
    Friend WithEvents backButton As System.Windows.Forms.Button
    Friend WithEvents INSTRUCTIONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MINIMININGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CasinoBasedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BitslerwinToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CRYPTOFORUMSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser6 As System.Windows.Forms.WebBrowser
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents LearnTradingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UTILITIESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Calculator3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Calculator1com3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusicNotation2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FULLSCOPESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EthereumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HangoutsGoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DebtReliefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HostingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BizStartUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HouseBuyingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiabetesProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BehavioralProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CurrentTime6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelegramChatroomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CryptoSlateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INSTAGRAMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterFallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
