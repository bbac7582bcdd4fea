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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.LOGINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODULE1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODULE2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODULE3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODULE4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MODULE5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.INSTRUCTIONSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarbadosSandalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DollarrcomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewswireToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpaceperiumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AritmetaiUniversityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassiphoriumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CBHostingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EscaloveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FundingaltToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IKnowdleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarbadosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrenadaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterestNexusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LaptopCheapDealsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NationwideWorkerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrafficsenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViralPoliticalMachineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebperiumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrafficulousToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.INSTRUCTIONSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardGameBizToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NAWPAmaonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NAWPShareasaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NAWPWalmartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NAWPTravelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.HomelessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmergencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EducationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RealEstateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.FacebookProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookGroupsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterPostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkedInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.CraigslistToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassiphoriumToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackpageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SlideshareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PreziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmazeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoutubeUploadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToonzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowtoonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnimakerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SniplyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiigoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScoopitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PinterestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClipzineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.HootsuiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IFTTTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.AlltopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BizsugarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlogengageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlokubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AffbuzzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListlyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripButton()
        Me.TextBoxAddress = New System.Windows.Forms.TextBox()
        Me.goButton = New System.Windows.Forms.PictureBox()
        Me.backButton = New System.Windows.Forms.PictureBox()
        Me.TextBoxAddress2 = New System.Windows.Forms.TextBox()
        Me.goButton1 = New System.Windows.Forms.PictureBox()
        Me.backButton2 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RestoreBrowser4PadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreBrowser3PADToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.goButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(946, 753)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("https://portal.example/TMTE-TaskCMS/", System.UriKind.Absolute)
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(853, 754)
        Me.WebBrowser2.TabIndex = 1
        Me.WebBrowser2.Url = New System.Uri("http://facebook.com", System.UriKind.Absolute)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Location = New System.Drawing.Point(2, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(952, 30)
        Me.Panel1.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton16})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(952, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButton1.Text = "TASKS"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LOGINToolStripMenuItem, Me.MODULE1ToolStripMenuItem, Me.MODULE2ToolStripMenuItem, Me.MODULE3ToolStripMenuItem, Me.MODULE4ToolStripMenuItem, Me.MODULE5ToolStripMenuItem})
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(118, 22)
        Me.ToolStripButton2.Text = "SUBMIT TO VAs"
        '
        'LOGINToolStripMenuItem
        '
        Me.LOGINToolStripMenuItem.Name = "LOGINToolStripMenuItem"
        Me.LOGINToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LOGINToolStripMenuItem.Text = "LOGIN"
        '
        'MODULE1ToolStripMenuItem
        '
        Me.MODULE1ToolStripMenuItem.Name = "MODULE1ToolStripMenuItem"
        Me.MODULE1ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MODULE1ToolStripMenuItem.Text = "MODULE - 1"
        '
        'MODULE2ToolStripMenuItem
        '
        Me.MODULE2ToolStripMenuItem.Name = "MODULE2ToolStripMenuItem"
        Me.MODULE2ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MODULE2ToolStripMenuItem.Text = "MODULE - 2"
        '
        'MODULE3ToolStripMenuItem
        '
        Me.MODULE3ToolStripMenuItem.Name = "MODULE3ToolStripMenuItem"
        Me.MODULE3ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MODULE3ToolStripMenuItem.Text = "MODULE - 3"
        '
        'MODULE4ToolStripMenuItem
        '
        Me.MODULE4ToolStripMenuItem.Name = "MODULE4ToolStripMenuItem"
        Me.MODULE4ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MODULE4ToolStripMenuItem.Text = "MODULE - 4"
        '
        'MODULE5ToolStripMenuItem
        '
        Me.MODULE5ToolStripMenuItem.Name = "MODULE5ToolStripMenuItem"
        Me.MODULE5ToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.MODULE5ToolStripMenuItem.Text = "MODULE - 5"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.INSTRUCTIONSToolStripMenuItem1, Me.BarbadosSandalsToolStripMenuItem, Me.DollarrcomToolStripMenuItem, Me.NewswireToolStripMenuItem, Me.SpaceperiumToolStripMenuItem, Me.AritmetaiUniversityToolStripMenuItem, Me.ClassiphoriumToolStripMenuItem, Me.CBHostingToolStripMenuItem, Me.EscaloveToolStripMenuItem, Me.FundingaltToolStripMenuItem, Me.IKnowdleToolStripMenuItem, Me.BarbadosToolStripMenuItem, Me.GrenadaToolStripMenuItem, Me.InterestNexusToolStripMenuItem, Me.LaptopCheapDealsToolStripMenuItem, Me.NationwideWorkerToolStripMenuItem, Me.TrafficsenderToolStripMenuItem, Me.ViralPoliticalMachineToolStripMenuItem, Me.WebperiumToolStripMenuItem, Me.TrafficulousToolStripMenuItem})
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton3.Text = "SITES"
        '
        'INSTRUCTIONSToolStripMenuItem1
        '
        Me.INSTRUCTIONSToolStripMenuItem1.Name = "INSTRUCTIONSToolStripMenuItem1"
        Me.INSTRUCTIONSToolStripMenuItem1.Size = New System.Drawing.Size(185, 22)
        Me.INSTRUCTIONSToolStripMenuItem1.Text = "INSTRUCTIONS"
        '
        'BarbadosSandalsToolStripMenuItem
        '
        Me.BarbadosSandalsToolStripMenuItem.Name = "BarbadosSandalsToolStripMenuItem"
        Me.BarbadosSandalsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.BarbadosSandalsToolStripMenuItem.Text = "Barbados - Sandals"
        '
        'DollarrcomToolStripMenuItem
        '
        Me.DollarrcomToolStripMenuItem.Name = "DollarrcomToolStripMenuItem"
        Me.DollarrcomToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.DollarrcomToolStripMenuItem.Text = "5Dollarr.com"
        '
        'NewswireToolStripMenuItem
        '
        Me.NewswireToolStripMenuItem.Name = "NewswireToolStripMenuItem"
        Me.NewswireToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.NewswireToolStripMenuItem.Text = "Newswire"
        '
        'SpaceperiumToolStripMenuItem
        '
        Me.SpaceperiumToolStripMenuItem.Name = "SpaceperiumToolStripMenuItem"
        Me.SpaceperiumToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.SpaceperiumToolStripMenuItem.Text = "Spaceperium"
        '
        'AritmetaiUniversityToolStripMenuItem
        '
        Me.AritmetaiUniversityToolStripMenuItem.Name = "AritmetaiUniversityToolStripMenuItem"
        Me.AritmetaiUniversityToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.AritmetaiUniversityToolStripMenuItem.Text = "Aritmetai University"
        '
        'ClassiphoriumToolStripMenuItem
        '
        Me.ClassiphoriumToolStripMenuItem.Name = "ClassiphoriumToolStripMenuItem"
        Me.ClassiphoriumToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ClassiphoriumToolStripMenuItem.Text = "Classiphorium"
        '
        'CBHostingToolStripMenuItem
        '
        Me.CBHostingToolStripMenuItem.Name = "CBHostingToolStripMenuItem"
        Me.CBHostingToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.CBHostingToolStripMenuItem.Text = "CBHosting"
        '
        'EscaloveToolStripMenuItem
        '
        Me.EscaloveToolStripMenuItem.Name = "EscaloveToolStripMenuItem"
        Me.EscaloveToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.EscaloveToolStripMenuItem.Text = "Escalove"
        '
        'FundingaltToolStripMenuItem
        '
        Me.FundingaltToolStripMenuItem.Name = "FundingaltToolStripMenuItem"
        Me.FundingaltToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.FundingaltToolStripMenuItem.Text = "Fundingalt"
        '
        'IKnowdleToolStripMenuItem
        '
        Me.IKnowdleToolStripMenuItem.Name = "IKnowdleToolStripMenuItem"
        Me.IKnowdleToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.IKnowdleToolStripMenuItem.Text = "iKnowdle"
        '
        'BarbadosToolStripMenuItem
        '
        Me.BarbadosToolStripMenuItem.Name = "BarbadosToolStripMenuItem"
        Me.BarbadosToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.BarbadosToolStripMenuItem.Text = "Barbados"
        '
        'GrenadaToolStripMenuItem
        '
        Me.GrenadaToolStripMenuItem.Name = "GrenadaToolStripMenuItem"
        Me.GrenadaToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.GrenadaToolStripMenuItem.Text = "Grenada"
        '
        'InterestNexusToolStripMenuItem
        '
        Me.InterestNexusToolStripMenuItem.Name = "InterestNexusToolStripMenuItem"
        Me.InterestNexusToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.InterestNexusToolStripMenuItem.Text = "InterestNexus"
        '
        'LaptopCheapDealsToolStripMenuItem
        '
        Me.LaptopCheapDealsToolStripMenuItem.Name = "LaptopCheapDealsToolStripMenuItem"
        Me.LaptopCheapDealsToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.LaptopCheapDealsToolStripMenuItem.Text = "LaptopCheapDeals"
        '
        'NationwideWorkerToolStripMenuItem
        '
        Me.NationwideWorkerToolStripMenuItem.Name = "NationwideWorkerToolStripMenuItem"
        Me.NationwideWorkerToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.NationwideWorkerToolStripMenuItem.Text = "Nationwide Worker"
        '
        'TrafficsenderToolStripMenuItem
        '
        Me.TrafficsenderToolStripMenuItem.Name = "TrafficsenderToolStripMenuItem"
        Me.TrafficsenderToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.TrafficsenderToolStripMenuItem.Text = "Trafficsender"
        '
        'ViralPoliticalMachineToolStripMenuItem
        '
        Me.ViralPoliticalMachineToolStripMenuItem.Name = "ViralPoliticalMachineToolStripMenuItem"
        Me.ViralPoliticalMachineToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.ViralPoliticalMachineToolStripMenuItem.Text = "ViralPoliticalMachine"
        '
        'WebperiumToolStripMenuItem
        '
        Me.WebperiumToolStripMenuItem.Name = "WebperiumToolStripMenuItem"
        Me.WebperiumToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.WebperiumToolStripMenuItem.Text = "Webperium"
        '
        'TrafficulousToolStripMenuItem
        '
        Me.TrafficulousToolStripMenuItem.Name = "TrafficulousToolStripMenuItem"
        Me.TrafficulousToolStripMenuItem.Size = New System.Drawing.Size(185, 22)
        Me.TrafficulousToolStripMenuItem.Text = "Trafficulous"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.INSTRUCTIONSToolStripMenuItem, Me.CardGameBizToolStripMenuItem, Me.NAWPAmaonToolStripMenuItem, Me.NAWPShareasaleToolStripMenuItem, Me.NAWPWalmartToolStripMenuItem, Me.NAWPTravelToolStripMenuItem})
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(76, 22)
        Me.ToolStripButton12.Text = "OFFERS"
        '
        'INSTRUCTIONSToolStripMenuItem
        '
        Me.INSTRUCTIONSToolStripMenuItem.Name = "INSTRUCTIONSToolStripMenuItem"
        Me.INSTRUCTIONSToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.INSTRUCTIONSToolStripMenuItem.Text = "INSTRUCTIONS"
        '
        'CardGameBizToolStripMenuItem
        '
        Me.CardGameBizToolStripMenuItem.Name = "CardGameBizToolStripMenuItem"
        Me.CardGameBizToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CardGameBizToolStripMenuItem.Text = "Card Game Biz"
        '
        'NAWPAmaonToolStripMenuItem
        '
        Me.NAWPAmaonToolStripMenuItem.Name = "NAWPAmaonToolStripMenuItem"
        Me.NAWPAmaonToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NAWPAmaonToolStripMenuItem.Text = "NAWP - Amaon"
        '
        'NAWPShareasaleToolStripMenuItem
        '
        Me.NAWPShareasaleToolStripMenuItem.Name = "NAWPShareasaleToolStripMenuItem"
        Me.NAWPShareasaleToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NAWPShareasaleToolStripMenuItem.Text = "NAWP - Shareasale"
        '
        'NAWPWalmartToolStripMenuItem
        '
        Me.NAWPWalmartToolStripMenuItem.Name = "NAWPWalmartToolStripMenuItem"
        Me.NAWPWalmartToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NAWPWalmartToolStripMenuItem.Text = "NAWP - Walmart"
        '
        'NAWPTravelToolStripMenuItem
        '
        Me.NAWPTravelToolStripMenuItem.Name = "NAWPTravelToolStripMenuItem"
        Me.NAWPTravelToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NAWPTravelToolStripMenuItem.Text = "NAWP - Travel"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomelessToolStripMenuItem, Me.EmergencyToolStripMenuItem, Me.EducationToolStripMenuItem, Me.RealEstateToolStripMenuItem})
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripButton13.Text = "INITIATIVES"
        '
        'HomelessToolStripMenuItem
        '
        Me.HomelessToolStripMenuItem.Name = "HomelessToolStripMenuItem"
        Me.HomelessToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.HomelessToolStripMenuItem.Text = "Homeless"
        '
        'EmergencyToolStripMenuItem
        '
        Me.EmergencyToolStripMenuItem.Name = "EmergencyToolStripMenuItem"
        Me.EmergencyToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.EmergencyToolStripMenuItem.Text = "Emergency"
        '
        'EducationToolStripMenuItem
        '
        Me.EducationToolStripMenuItem.Name = "EducationToolStripMenuItem"
        Me.EducationToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.EducationToolStripMenuItem.Text = "Education"
        '
        'RealEstateToolStripMenuItem
        '
        Me.RealEstateToolStripMenuItem.Name = "RealEstateToolStripMenuItem"
        Me.RealEstateToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.RealEstateToolStripMenuItem.Text = "Real Estate"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(148, 22)
        Me.ToolStripButton4.Text = "ADVERTISER TRAINING"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(105, 22)
        Me.ToolStripButton5.Text = "TM PROGRAM"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(109, 22)
        Me.ToolStripButton6.Text = "INSTRUCTIONS"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.ToolStrip2)
        Me.Panel2.Location = New System.Drawing.Point(960, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(854, 30)
        Me.Panel2.TabIndex = 3
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripDropDownButton1})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(854, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookProfileToolStripMenuItem, Me.FacebookGroupsToolStripMenuItem, Me.TwitterSearchToolStripMenuItem, Me.TwitterPostToolStripMenuItem, Me.YoutubeToolStripMenuItem, Me.LinkedInToolStripMenuItem})
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(115, 22)
        Me.ToolStripButton7.Text = "SOCIAL MEDIA"
        '
        'FacebookProfileToolStripMenuItem
        '
        Me.FacebookProfileToolStripMenuItem.Name = "FacebookProfileToolStripMenuItem"
        Me.FacebookProfileToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.FacebookProfileToolStripMenuItem.Text = "Facebook Profile"
        '
        'FacebookGroupsToolStripMenuItem
        '
        Me.FacebookGroupsToolStripMenuItem.Name = "FacebookGroupsToolStripMenuItem"
        Me.FacebookGroupsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.FacebookGroupsToolStripMenuItem.Text = "Facebook Groups"
        '
        'TwitterSearchToolStripMenuItem
        '
        Me.TwitterSearchToolStripMenuItem.Name = "TwitterSearchToolStripMenuItem"
        Me.TwitterSearchToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.TwitterSearchToolStripMenuItem.Text = "Twitter Search"
        '
        'TwitterPostToolStripMenuItem
        '
        Me.TwitterPostToolStripMenuItem.Name = "TwitterPostToolStripMenuItem"
        Me.TwitterPostToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.TwitterPostToolStripMenuItem.Text = "Twitter Post"
        '
        'YoutubeToolStripMenuItem
        '
        Me.YoutubeToolStripMenuItem.Name = "YoutubeToolStripMenuItem"
        Me.YoutubeToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.YoutubeToolStripMenuItem.Text = "Youtube"
        '
        'LinkedInToolStripMenuItem
        '
        Me.LinkedInToolStripMenuItem.Name = "LinkedInToolStripMenuItem"
        Me.LinkedInToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.LinkedInToolStripMenuItem.Text = "LinkedIn"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(83, 22)
        Me.ToolStripButton8.Text = "FORUMS"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CraigslistToolStripMenuItem, Me.ClassiphoriumToolStripMenuItem1, Me.BackpageToolStripMenuItem})
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(102, 22)
        Me.ToolStripButton9.Text = "PLATFORMS"
        '
        'CraigslistToolStripMenuItem
        '
        Me.CraigslistToolStripMenuItem.Name = "CraigslistToolStripMenuItem"
        Me.CraigslistToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CraigslistToolStripMenuItem.Text = "Craigslist"
        '
        'ClassiphoriumToolStripMenuItem1
        '
        Me.ClassiphoriumToolStripMenuItem1.Name = "ClassiphoriumToolStripMenuItem1"
        Me.ClassiphoriumToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.ClassiphoriumToolStripMenuItem1.Text = "Classiphorium"
        '
        'BackpageToolStripMenuItem
        '
        Me.BackpageToolStripMenuItem.Name = "BackpageToolStripMenuItem"
        Me.BackpageToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.BackpageToolStripMenuItem.Text = "Backpage"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(60, 22)
        Me.ToolStripButton10.Text = "QAB"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SlideshareToolStripMenuItem, Me.PreziToolStripMenuItem, Me.EmazeToolStripMenuItem, Me.YoutubeUploadToolStripMenuItem, Me.OpenToonzToolStripMenuItem, Me.PowtoonToolStripMenuItem, Me.AnimakerToolStripMenuItem, Me.SniplyToolStripMenuItem, Me.DiigoToolStripMenuItem, Me.ScoopitToolStripMenuItem, Me.PinterestToolStripMenuItem, Me.ClipzineToolStripMenuItem})
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(119, 22)
        Me.ToolStripButton11.Text = "CREATE ASSETS"
        '
        'SlideshareToolStripMenuItem
        '
        Me.SlideshareToolStripMenuItem.Name = "SlideshareToolStripMenuItem"
        Me.SlideshareToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SlideshareToolStripMenuItem.Text = "Slideshare"
        '
        'PreziToolStripMenuItem
        '
        Me.PreziToolStripMenuItem.Name = "PreziToolStripMenuItem"
        Me.PreziToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PreziToolStripMenuItem.Text = "Prezi"
        '
        'EmazeToolStripMenuItem
        '
        Me.EmazeToolStripMenuItem.Name = "EmazeToolStripMenuItem"
        Me.EmazeToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.EmazeToolStripMenuItem.Text = "Emaze"
        '
        'YoutubeUploadToolStripMenuItem
        '
        Me.YoutubeUploadToolStripMenuItem.Name = "YoutubeUploadToolStripMenuItem"
        Me.YoutubeUploadToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.YoutubeUploadToolStripMenuItem.Text = "Youtube Upload"
        '
        'OpenToonzToolStripMenuItem
        '
        Me.OpenToonzToolStripMenuItem.Name = "OpenToonzToolStripMenuItem"
        Me.OpenToonzToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.OpenToonzToolStripMenuItem.Text = "OpenToonz"
        '
        'PowtoonToolStripMenuItem
        '
        Me.PowtoonToolStripMenuItem.Name = "PowtoonToolStripMenuItem"
        Me.PowtoonToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PowtoonToolStripMenuItem.Text = "Powtoon"
        '
        'AnimakerToolStripMenuItem
        '
        Me.AnimakerToolStripMenuItem.Name = "AnimakerToolStripMenuItem"
        Me.AnimakerToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.AnimakerToolStripMenuItem.Text = "Animaker"
        '
        'SniplyToolStripMenuItem
        '
        Me.SniplyToolStripMenuItem.Name = "SniplyToolStripMenuItem"
        Me.SniplyToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SniplyToolStripMenuItem.Text = "Snip.ly"
        '
        'DiigoToolStripMenuItem
        '
        Me.DiigoToolStripMenuItem.Name = "DiigoToolStripMenuItem"
        Me.DiigoToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.DiigoToolStripMenuItem.Text = "Diigo"
        '
        'ScoopitToolStripMenuItem
        '
        Me.ScoopitToolStripMenuItem.Name = "ScoopitToolStripMenuItem"
        Me.ScoopitToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ScoopitToolStripMenuItem.Text = "Scoop.it"
        '
        'PinterestToolStripMenuItem
        '
        Me.PinterestToolStripMenuItem.Name = "PinterestToolStripMenuItem"
        Me.PinterestToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.PinterestToolStripMenuItem.Text = "Pinterest"
        '
        'ClipzineToolStripMenuItem
        '
        Me.ClipzineToolStripMenuItem.Name = "ClipzineToolStripMenuItem"
        Me.ClipzineToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.ClipzineToolStripMenuItem.Text = "Clipzine"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HootsuiteToolStripMenuItem, Me.IFTTTToolStripMenuItem})
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(85, 22)
        Me.ToolStripButton14.Text = "UTILITIES"
        '
        'HootsuiteToolStripMenuItem
        '
        Me.HootsuiteToolStripMenuItem.Name = "HootsuiteToolStripMenuItem"
        Me.HootsuiteToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.HootsuiteToolStripMenuItem.Text = "Hootsuite"
        '
        'IFTTTToolStripMenuItem
        '
        Me.IFTTTToolStripMenuItem.Name = "IFTTTToolStripMenuItem"
        Me.IFTTTToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.IFTTTToolStripMenuItem.Text = "IFTTT"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlltopToolStripMenuItem, Me.BizsugarToolStripMenuItem, Me.BlogengageToolStripMenuItem, Me.BlokubeToolStripMenuItem, Me.AffbuzzToolStripMenuItem, Me.ListlyToolStripMenuItem})
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripButton15.Text = "BACKLINKS"
        '
        'AlltopToolStripMenuItem
        '
        Me.AlltopToolStripMenuItem.Name = "AlltopToolStripMenuItem"
        Me.AlltopToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.AlltopToolStripMenuItem.Text = "Alltop"
        '
        'BizsugarToolStripMenuItem
        '
        Me.BizsugarToolStripMenuItem.Name = "BizsugarToolStripMenuItem"
        Me.BizsugarToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.BizsugarToolStripMenuItem.Text = "Bizsugar"
        '
        'BlogengageToolStripMenuItem
        '
        Me.BlogengageToolStripMenuItem.Name = "BlogengageToolStripMenuItem"
        Me.BlogengageToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.BlogengageToolStripMenuItem.Text = "Blogengage"
        '
        'BlokubeToolStripMenuItem
        '
        Me.BlokubeToolStripMenuItem.Name = "BlokubeToolStripMenuItem"
        Me.BlokubeToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.BlokubeToolStripMenuItem.Text = "Blokube"
        '
        'AffbuzzToolStripMenuItem
        '
        Me.AffbuzzToolStripMenuItem.Name = "AffbuzzToolStripMenuItem"
        Me.AffbuzzToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.AffbuzzToolStripMenuItem.Text = "Affbuzz"
        '
        'ListlyToolStripMenuItem
        '
        Me.ListlyToolStripMenuItem.Name = "ListlyToolStripMenuItem"
        Me.ListlyToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.ListlyToolStripMenuItem.Text = "List.ly"
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(98, 22)
        Me.ToolStripDropDownButton1.Text = "VA TRAINING"
        '
        'TextBoxAddress
        '
        Me.TextBoxAddress.Location = New System.Drawing.Point(50, 29)
        Me.TextBoxAddress.Name = "TextBoxAddress"
        Me.TextBoxAddress.Size = New System.Drawing.Size(901, 20)
        Me.TextBoxAddress.TabIndex = 4
        '
        'goButton
        '
        Me.goButton.Image = CType(resources.GetObject("goButton.Image"), System.Drawing.Image)
        Me.goButton.Location = New System.Drawing.Point(22, 30)
        Me.goButton.Name = "goButton"
        Me.goButton.Size = New System.Drawing.Size(24, 19)
        Me.goButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goButton.TabIndex = 5
        Me.goButton.TabStop = False
        '
        'backButton
        '
        Me.backButton.Image = CType(resources.GetObject("backButton.Image"), System.Drawing.Image)
        Me.backButton.Location = New System.Drawing.Point(-2, 28)
        Me.backButton.Name = "backButton"
        Me.backButton.Size = New System.Drawing.Size(25, 21)
        Me.backButton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backButton.TabIndex = 6
        Me.backButton.TabStop = False
        '
        'TextBoxAddress2
        '
        Me.TextBoxAddress2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxAddress2.Location = New System.Drawing.Point(1009, 27)
        Me.TextBoxAddress2.Name = "TextBoxAddress2"
        Me.TextBoxAddress2.Size = New System.Drawing.Size(802, 20)
        Me.TextBoxAddress2.TabIndex = 7
        '
        'goButton1
        '
        Me.goButton1.Image = CType(resources.GetObject("goButton1.Image"), System.Drawing.Image)
        Me.goButton1.Location = New System.Drawing.Point(980, 27)
        Me.goButton1.Name = "goButton1"
        Me.goButton1.Size = New System.Drawing.Size(23, 22)
        Me.goButton1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.goButton1.TabIndex = 8
        Me.goButton1.TabStop = False
        '
        'backButton2
        '
        Me.backButton2.Image = CType(resources.GetObject("backButton2.Image"), System.Drawing.Image)
        Me.backButton2.Location = New System.Drawing.Point(957, 27)
        Me.backButton2.Name = "backButton2"
        Me.backButton2.Size = New System.Drawing.Size(23, 22)
        Me.backButton2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backButton2.TabIndex = 9
        Me.backButton2.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 55)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1809, 794)
        Me.SplitContainer1.SplitterDistance = 946
        Me.SplitContainer1.SplitterWidth = 10
        Me.SplitContainer1.TabIndex = 10
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.WebBrowser1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.WebBrowser4)
        Me.SplitContainer3.Size = New System.Drawing.Size(946, 794)
        Me.SplitContainer3.SplitterDistance = 753
        Me.SplitContainer3.TabIndex = 1
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser4.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.Size = New System.Drawing.Size(946, 37)
        Me.WebBrowser4.TabIndex = 0
        Me.WebBrowser4.Url = New System.Uri("http://editpad.org", System.UriKind.Absolute)
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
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
        Me.SplitContainer2.Size = New System.Drawing.Size(853, 794)
        Me.SplitContainer2.SplitterDistance = 754
        Me.SplitContainer2.TabIndex = 2
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser3.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(853, 36)
        Me.WebBrowser3.TabIndex = 0
        Me.WebBrowser3.Url = New System.Uri("http://editpad.org", System.UriKind.Absolute)
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RestoreBrowser4PadToolStripMenuItem, Me.RestoreBrowser3PADToolStripMenuItem})
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripButton16.Text = "CONTROLS"
        '
        'RestoreBrowser4PadToolStripMenuItem
        '
        Me.RestoreBrowser4PadToolStripMenuItem.Name = "RestoreBrowser4PadToolStripMenuItem"
        Me.RestoreBrowser4PadToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.RestoreBrowser4PadToolStripMenuItem.Text = "Restore Browser4-PAD"
        '
        'RestoreBrowser3PADToolStripMenuItem
        '
        Me.RestoreBrowser3PADToolStripMenuItem.Name = "RestoreBrowser3PADToolStripMenuItem"
        Me.RestoreBrowser3PADToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.RestoreBrowser3PADToolStripMenuItem.Text = "Restore Browser3-PAD"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(1810, 850)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.backButton2)
        Me.Controls.Add(Me.goButton1)
        Me.Controls.Add(Me.TextBoxAddress2)
        Me.Controls.Add(Me.backButton)
        Me.Controls.Add(Me.goButton)
        Me.Controls.Add(Me.TextBoxAddress)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Traffic Suite By Rev. Dr. John Doe - Prepared For Jane Roe"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        CType(Me.goButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.backButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents MODULE1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MODULE2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MODULE3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MODULE4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MODULE5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents BarbadosSandalsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LOGINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBoxAddress As System.Windows.Forms.TextBox
    Friend WithEvents goButton As System.Windows.Forms.PictureBox
    Friend WithEvents backButton As System.Windows.Forms.PictureBox
    Friend WithEvents TextBoxAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents goButton1 As System.Windows.Forms.PictureBox
    Friend WithEvents backButton2 As System.Windows.Forms.PictureBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DollarrcomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewswireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpaceperiumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AritmetaiUniversityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassiphoriumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBHostingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EscaloveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FundingaltToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IKnowdleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarbadosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrenadaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterestNexusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaptopCheapDealsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NationwideWorkerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrafficsenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViralPoliticalMachineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebperiumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INSTRUCTIONSToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents INSTRUCTIONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CardGameBizToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NAWPAmaonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NAWPShareasaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NAWPWalmartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NAWPTravelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HomelessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmergencyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EducationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RealEstateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents FacebookProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookGroupsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterSearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterPostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinkedInToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CraigslistToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassiphoriumToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackpageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SlideshareToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreziToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmazeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YoutubeUploadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToonzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PowtoonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnimakerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SniplyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiigoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ScoopitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PinterestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClipzineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents HootsuiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IFTTTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents AlltopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BizsugarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlogengageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlokubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AffbuzzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrafficulousToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RestoreBrowser4PadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreBrowser3PADToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
