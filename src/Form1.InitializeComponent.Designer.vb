Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AppearanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AmericanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChristmasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudyLevelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExpertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.BibleVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KJVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.AmplifiedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DouayRheimsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ESVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NASBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YoungsLiteralTranslationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudyModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.CrossReferenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LexiconToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MultiLanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SignUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.AsTheDaysOfNoahWereToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReligionAndRelationshipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerpentSeedDebunkedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.TheOmegaHourRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StudyAidsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DailyDevotionalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerseOfTheDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChainLinkBibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InterlinearBibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ParallelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.JewishEncyclopediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BibleAnimalsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CatholicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CondensedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JewishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternationalStandardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FoxsBookOfMartyrsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JosephusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LanguagesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HebrewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LatinToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AramaicToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LexiconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GreekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HebrewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SermonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SermonAudioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SermonCentralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BibleTimelineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResearchersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChuckMisslerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConnieHuftToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DavidRuffinoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrantJeffreyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HalLindseyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JimWilhelmsenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KingWellsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BooksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlienEncountersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AncientMythsAndTheBibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeyondScienceFictionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NWOEugenicsWarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShadowGovernmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldWatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldCurrencyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldNewsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlJazeeraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BBCWorldNewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JerusalemPostToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSNBCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldReligionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorldWeatherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.MiddleEastToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HaaretzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ScienceAndTechnologyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TechnologyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CERNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NASAToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.IntroduceYourselfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrayerRequestsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WeeklyBibleStudyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordsOfInspirationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoTutorialsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Video1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Video2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Video3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ReportAProblemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SuggestAFeatureToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WriteAReviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.DonateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.ListBox8 = New System.Windows.Forms.ListBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBox9 = New System.Windows.Forms.ListBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ListBox10 = New System.Windows.Forms.ListBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ListBox26 = New System.Windows.Forms.ListBox()
        Me.ListBox27 = New System.Windows.Forms.ListBox()
        Me.ListBox28 = New System.Windows.Forms.ListBox()
        Me.ListBox29 = New System.Windows.Forms.ListBox()
        Me.ListBox30 = New System.Windows.Forms.ListBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ListBox15 = New System.Windows.Forms.ListBox()
        Me.ListBox14 = New System.Windows.Forms.ListBox()
        Me.ListBox13 = New System.Windows.Forms.ListBox()
        Me.ListBox12 = New System.Windows.Forms.ListBox()
        Me.ListBox11 = New System.Windows.Forms.ListBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ListBox21 = New System.Windows.Forms.ListBox()
        Me.ListBox22 = New System.Windows.Forms.ListBox()
        Me.ListBox23 = New System.Windows.Forms.ListBox()
        Me.ListBox24 = New System.Windows.Forms.ListBox()
        Me.ListBox25 = New System.Windows.Forms.ListBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ListBox16 = New System.Windows.Forms.ListBox()
        Me.ListBox17 = New System.Windows.Forms.ListBox()
        Me.ListBox18 = New System.Windows.Forms.ListBox()
        Me.ListBox19 = New System.Windows.Forms.ListBox()
        Me.ListBox20 = New System.Windows.Forms.ListBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(97, 55)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(995, 470)
        Me.WebBrowser3.TabIndex = 2
        Me.WebBrowser3.Url = New System.Uri("http://www.study-portal.example", System.UriKind.Absolute)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(797, 547)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(133, 20)
        Me.TextBox1.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(936, 546)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Submit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(1098, 290)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(83, 69)
        Me.ListBox2.TabIndex = 6
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(1098, 381)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(83, 69)
        Me.ListBox3.TabIndex = 7
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Location = New System.Drawing.Point(1098, 469)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(83, 56)
        Me.ListBox4.TabIndex = 8
        '
        'ListBox5
        '
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.Location = New System.Drawing.Point(1098, 202)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(83, 69)
        Me.ListBox5.TabIndex = 9
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(1017, 546)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 10
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.Window
        Me.Label1.Location = New System.Drawing.Point(1095, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "YouTube Results"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.Window
        Me.Label2.Location = New System.Drawing.Point(1095, 274)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Dictionary Results"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.SystemColors.Window
        Me.Label3.Location = New System.Drawing.Point(1095, 365)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Wikipedia Results"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.Window
        Me.Label4.Location = New System.Drawing.Point(1098, 453)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Amazon Results"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Red
        Me.LinkLabel1.Location = New System.Drawing.Point(1101, 551)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 13)
        Me.LinkLabel1.TabIndex = 15
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "MinisterCarver"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Red
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(6, 49)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(85, 121)
        Me.ListBox1.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.Window
        Me.Label5.Location = New System.Drawing.Point(19, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(63, 13)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Bible Books"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.Window
        Me.Label6.Location = New System.Drawing.Point(19, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Glossary"
        '
        'ListBox6
        '
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.Location = New System.Drawing.Point(6, 189)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(85, 95)
        Me.ListBox6.TabIndex = 19
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.AppearanceToolStripMenuItem, Me.SignUpToolStripMenuItem, Me.StudyAidsToolStripMenuItem, Me.ResearchersToolStripMenuItem, Me.BooksToolStripMenuItem, Me.WorldWatchToolStripMenuItem, Me.ToolStripMenuItem1, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1187, 24)
        Me.MenuStrip1.TabIndex = 20
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HomePageToolStripMenuItem, Me.ToolStripSeparator1, Me.OpenNotesToolStripMenuItem, Me.SaveNotesToolStripMenuItem, Me.ToolStripSeparator15, Me.CloseToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.HelpToolStripMenuItem.Text = "File"
        '
        'HomePageToolStripMenuItem
        '
        Me.HomePageToolStripMenuItem.Name = "HomePageToolStripMenuItem"
        Me.HomePageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HomePageToolStripMenuItem.Text = "Home Page"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'OpenNotesToolStripMenuItem
        '
        Me.OpenNotesToolStripMenuItem.Name = "OpenNotesToolStripMenuItem"
        Me.OpenNotesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenNotesToolStripMenuItem.Text = "Open Notes"
        '
        'SaveNotesToolStripMenuItem
        '
        Me.SaveNotesToolStripMenuItem.Name = "SaveNotesToolStripMenuItem"
        Me.SaveNotesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveNotesToolStripMenuItem.Text = "Save Notes"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(149, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'AppearanceToolStripMenuItem
        '
        Me.AppearanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColorsToolStripMenuItem, Me.StudyLevelToolStripMenuItem, Me.ToolStripSeparator20, Me.BibleVersionToolStripMenuItem, Me.StudyModeToolStripMenuItem})
        Me.AppearanceToolStripMenuItem.Name = "AppearanceToolStripMenuItem"
        Me.AppearanceToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.AppearanceToolStripMenuItem.Text = "Options"
        '
        'ColorsToolStripMenuItem
        '
        Me.ColorsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultToolStripMenuItem1, Me.ToolStripSeparator5, Me.AmericanToolStripMenuItem, Me.ChristmasToolStripMenuItem, Me.BlackToolStripMenuItem, Me.DefaultToolStripMenuItem})
        Me.ColorsToolStripMenuItem.Name = "ColorsToolStripMenuItem"
        Me.ColorsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ColorsToolStripMenuItem.Text = "Themes"
        '
        'DefaultToolStripMenuItem1
        '
        Me.DefaultToolStripMenuItem1.Checked = True
        Me.DefaultToolStripMenuItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DefaultToolStripMenuItem1.Name = "DefaultToolStripMenuItem1"
        Me.DefaultToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.DefaultToolStripMenuItem1.Text = "Default"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(149, 6)
        '
        'AmericanToolStripMenuItem
        '
        Me.AmericanToolStripMenuItem.Name = "AmericanToolStripMenuItem"
        Me.AmericanToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AmericanToolStripMenuItem.Text = "American"
        '
        'ChristmasToolStripMenuItem
        '
        Me.ChristmasToolStripMenuItem.Name = "ChristmasToolStripMenuItem"
        Me.ChristmasToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ChristmasToolStripMenuItem.Text = "Christmas"
        '
        'BlackToolStripMenuItem
        '
        Me.BlackToolStripMenuItem.Name = "BlackToolStripMenuItem"
        Me.BlackToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BlackToolStripMenuItem.Text = "Dark"
        '
        'DefaultToolStripMenuItem
        '
        Me.DefaultToolStripMenuItem.Name = "DefaultToolStripMenuItem"
        Me.DefaultToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.DefaultToolStripMenuItem.Text = "Light"
        '
        'StudyLevelToolStripMenuItem
        '
        Me.StudyLevelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultToolStripMenuItem2, Me.ToolStripSeparator14, Me.ExpertToolStripMenuItem})
        Me.StudyLevelToolStripMenuItem.Name = "StudyLevelToolStripMenuItem"
        Me.StudyLevelToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StudyLevelToolStripMenuItem.Text = "Layout"
        '
        'DefaultToolStripMenuItem2
        '
        Me.DefaultToolStripMenuItem2.Name = "DefaultToolStripMenuItem2"
        Me.DefaultToolStripMenuItem2.Size = New System.Drawing.Size(112, 22)
        Me.DefaultToolStripMenuItem2.Text = "Default"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(109, 6)
        '
        'ExpertToolStripMenuItem
        '
        Me.ExpertToolStripMenuItem.Name = "ExpertToolStripMenuItem"
        Me.ExpertToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.ExpertToolStripMenuItem.Text = "Expert"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(149, 6)
        '
        'BibleVersionToolStripMenuItem
        '
        Me.BibleVersionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KJVToolStripMenuItem, Me.ToolStripSeparator16, Me.AmplifiedToolStripMenuItem, Me.DouayRheimsToolStripMenuItem, Me.ESVToolStripMenuItem, Me.NASBToolStripMenuItem, Me.MSGToolStripMenuItem, Me.YoungsLiteralTranslationToolStripMenuItem})
        Me.BibleVersionToolStripMenuItem.Name = "BibleVersionToolStripMenuItem"
        Me.BibleVersionToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BibleVersionToolStripMenuItem.Text = "Bible Version"
        '
        'KJVToolStripMenuItem
        '
        Me.KJVToolStripMenuItem.Name = "KJVToolStripMenuItem"
        Me.KJVToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.KJVToolStripMenuItem.Text = "KJV"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(211, 6)
        '
        'AmplifiedToolStripMenuItem
        '
        Me.AmplifiedToolStripMenuItem.Name = "AmplifiedToolStripMenuItem"
        Me.AmplifiedToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.AmplifiedToolStripMenuItem.Text = "Amplified"
        '
        'DouayRheimsToolStripMenuItem
        '
        Me.DouayRheimsToolStripMenuItem.Name = "DouayRheimsToolStripMenuItem"
        Me.DouayRheimsToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.DouayRheimsToolStripMenuItem.Text = "Douay-Rheims 1899"
        '
        'ESVToolStripMenuItem
        '
        Me.ESVToolStripMenuItem.Name = "ESVToolStripMenuItem"
        Me.ESVToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ESVToolStripMenuItem.Text = "ESV"
        '
        'NASBToolStripMenuItem
        '
        Me.NASBToolStripMenuItem.Name = "NASBToolStripMenuItem"
        Me.NASBToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.NASBToolStripMenuItem.Text = "NASB"
        '
        'MSGToolStripMenuItem
        '
        Me.MSGToolStripMenuItem.Name = "MSGToolStripMenuItem"
        Me.MSGToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.MSGToolStripMenuItem.Text = "The Message"
        '
        'YoungsLiteralTranslationToolStripMenuItem
        '
        Me.YoungsLiteralTranslationToolStripMenuItem.Name = "YoungsLiteralTranslationToolStripMenuItem"
        Me.YoungsLiteralTranslationToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.YoungsLiteralTranslationToolStripMenuItem.Text = "Young's Literal Translation"
        '
        'StudyModeToolStripMenuItem
        '
        Me.StudyModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultToolStripMenuItem3, Me.ToolStripSeparator17, Me.CrossReferenceToolStripMenuItem, Me.LexiconToolStripMenuItem, Me.MultiLanguageToolStripMenuItem})
        Me.StudyModeToolStripMenuItem.Name = "StudyModeToolStripMenuItem"
        Me.StudyModeToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.StudyModeToolStripMenuItem.Text = "Study Mode"
        '
        'DefaultToolStripMenuItem3
        '
        Me.DefaultToolStripMenuItem3.Checked = True
        Me.DefaultToolStripMenuItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DefaultToolStripMenuItem3.Name = "DefaultToolStripMenuItem3"
        Me.DefaultToolStripMenuItem3.Size = New System.Drawing.Size(158, 22)
        Me.DefaultToolStripMenuItem3.Text = "Default"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(155, 6)
        '
        'CrossReferenceToolStripMenuItem
        '
        Me.CrossReferenceToolStripMenuItem.Name = "CrossReferenceToolStripMenuItem"
        Me.CrossReferenceToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.CrossReferenceToolStripMenuItem.Text = "Cross Reference"
        '
        'LexiconToolStripMenuItem
        '
        Me.LexiconToolStripMenuItem.Name = "LexiconToolStripMenuItem"
        Me.LexiconToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.LexiconToolStripMenuItem.Text = "Lexicon"
        '
        'MultiLanguageToolStripMenuItem
        '
        Me.MultiLanguageToolStripMenuItem.Name = "MultiLanguageToolStripMenuItem"
        Me.MultiLanguageToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.MultiLanguageToolStripMenuItem.Text = "Multi Language"
        '
        'SignUpToolStripMenuItem
        '
        Me.SignUpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FacebookToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.YouTubeToolStripMenuItem1, Me.ToolStripSeparator7, Me.AsTheDaysOfNoahWereToolStripMenuItem1, Me.ReligionAndRelationshipToolStripMenuItem, Me.SerpentSeedDebunkedToolStripMenuItem, Me.ToolStripSeparator11, Me.TheOmegaHourRadioToolStripMenuItem})
        Me.SignUpToolStripMenuItem.Name = "SignUpToolStripMenuItem"
        Me.SignUpToolStripMenuItem.Size = New System.Drawing.Size(105, 20)
        Me.SignUpToolStripMenuItem.Text = "Minister Carver"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'YouTubeToolStripMenuItem1
        '
        Me.YouTubeToolStripMenuItem1.Name = "YouTubeToolStripMenuItem1"
        Me.YouTubeToolStripMenuItem1.Size = New System.Drawing.Size(214, 22)
        Me.YouTubeToolStripMenuItem1.Text = "YouTube"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(211, 6)
        '
        'AsTheDaysOfNoahWereToolStripMenuItem1
        '
        Me.AsTheDaysOfNoahWereToolStripMenuItem1.Name = "AsTheDaysOfNoahWereToolStripMenuItem1"
        Me.AsTheDaysOfNoahWereToolStripMenuItem1.Size = New System.Drawing.Size(214, 22)
        Me.AsTheDaysOfNoahWereToolStripMenuItem1.Text = "As The Days of Noah Were"
        '
        'ReligionAndRelationshipToolStripMenuItem
        '
        Me.ReligionAndRelationshipToolStripMenuItem.Name = "ReligionAndRelationshipToolStripMenuItem"
        Me.ReligionAndRelationshipToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ReligionAndRelationshipToolStripMenuItem.Text = "Religion and Relationship"
        '
        'SerpentSeedDebunkedToolStripMenuItem
        '
        Me.SerpentSeedDebunkedToolStripMenuItem.Name = "SerpentSeedDebunkedToolStripMenuItem"
        Me.SerpentSeedDebunkedToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.SerpentSeedDebunkedToolStripMenuItem.Text = "Serpent Seed: Debunked"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(211, 6)
        '
        'TheOmegaHourRadioToolStripMenuItem
        '
        Me.TheOmegaHourRadioToolStripMenuItem.Name = "TheOmegaHourRadioToolStripMenuItem"
        Me.TheOmegaHourRadioToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.TheOmegaHourRadioToolStripMenuItem.Text = "The Omega Hour Radio"
        '
        'StudyAidsToolStripMenuItem
        '
        Me.StudyAidsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DailyDevotionalToolStripMenuItem, Me.VerseOfTheDayToolStripMenuItem, Me.ToolStripSeparator8, Me.ChainLinkBibleToolStripMenuItem, Me.InterlinearBibleToolStripMenuItem, Me.ParallelToolStripMenuItem, Me.ToolStripSeparator3, Me.JewishEncyclopediaToolStripMenuItem, Me.HistoryToolStripMenuItem, Me.LanguagesToolStripMenuItem1, Me.LexiconsToolStripMenuItem, Me.SermonsToolStripMenuItem, Me.ToolStripSeparator4, Me.BibleTimelineToolStripMenuItem, Me.MapsToolStripMenuItem1})
        Me.StudyAidsToolStripMenuItem.Name = "StudyAidsToolStripMenuItem"
        Me.StudyAidsToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.StudyAidsToolStripMenuItem.Text = "Study Tools"
        '
        'DailyDevotionalToolStripMenuItem
        '
        Me.DailyDevotionalToolStripMenuItem.Name = "DailyDevotionalToolStripMenuItem"
        Me.DailyDevotionalToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.DailyDevotionalToolStripMenuItem.Text = "Daily Devotional"
        '
        'VerseOfTheDayToolStripMenuItem
        '
        Me.VerseOfTheDayToolStripMenuItem.Name = "VerseOfTheDayToolStripMenuItem"
        Me.VerseOfTheDayToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.VerseOfTheDayToolStripMenuItem.Text = "Verse of The Day"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(159, 6)
        '
        'ChainLinkBibleToolStripMenuItem
        '
        Me.ChainLinkBibleToolStripMenuItem.Name = "ChainLinkBibleToolStripMenuItem"
        Me.ChainLinkBibleToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ChainLinkBibleToolStripMenuItem.Text = "Chain Link Bible"
        '
        'InterlinearBibleToolStripMenuItem
        '
        Me.InterlinearBibleToolStripMenuItem.Name = "InterlinearBibleToolStripMenuItem"
        Me.InterlinearBibleToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.InterlinearBibleToolStripMenuItem.Text = "Interlinear Bible"
        '
        'ParallelToolStripMenuItem
        '
        Me.ParallelToolStripMenuItem.Name = "ParallelToolStripMenuItem"
        Me.ParallelToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ParallelToolStripMenuItem.Text = "Parallel Bible"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'JewishEncyclopediaToolStripMenuItem
        '
        Me.JewishEncyclopediaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BibleAnimalsToolStripMenuItem, Me.CatholicToolStripMenuItem, Me.CondensedToolStripMenuItem, Me.JewishToolStripMenuItem, Me.InternationalStandardToolStripMenuItem})
        Me.JewishEncyclopediaToolStripMenuItem.Name = "JewishEncyclopediaToolStripMenuItem"
        Me.JewishEncyclopediaToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.JewishEncyclopediaToolStripMenuItem.Text = "Encyclopedias"
        '
        'BibleAnimalsToolStripMenuItem
        '
        Me.BibleAnimalsToolStripMenuItem.Name = "BibleAnimalsToolStripMenuItem"
        Me.BibleAnimalsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.BibleAnimalsToolStripMenuItem.Text = "Bible Animals"
        '
        'CatholicToolStripMenuItem
        '
        Me.CatholicToolStripMenuItem.Name = "CatholicToolStripMenuItem"
        Me.CatholicToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CatholicToolStripMenuItem.Text = "Catholic"
        '
        'CondensedToolStripMenuItem
        '
        Me.CondensedToolStripMenuItem.Name = "CondensedToolStripMenuItem"
        Me.CondensedToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.CondensedToolStripMenuItem.Text = "Condensed"
        '
        'JewishToolStripMenuItem
        '
        Me.JewishToolStripMenuItem.Name = "JewishToolStripMenuItem"
        Me.JewishToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.JewishToolStripMenuItem.Text = "Jewish"
        '
        'InternationalStandardToolStripMenuItem
        '
        Me.InternationalStandardToolStripMenuItem.Name = "InternationalStandardToolStripMenuItem"
        Me.InternationalStandardToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.InternationalStandardToolStripMenuItem.Text = "International Standard"
        '
        'HistoryToolStripMenuItem
        '
        Me.HistoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FoxsBookOfMartyrsToolStripMenuItem, Me.JosephusToolStripMenuItem})
        Me.HistoryToolStripMenuItem.Name = "HistoryToolStripMenuItem"
        Me.HistoryToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.HistoryToolStripMenuItem.Text = "History"
        '
        'FoxsBookOfMartyrsToolStripMenuItem
        '
        Me.FoxsBookOfMartyrsToolStripMenuItem.Name = "FoxsBookOfMartyrsToolStripMenuItem"
        Me.FoxsBookOfMartyrsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.FoxsBookOfMartyrsToolStripMenuItem.Text = "Fox's Book of Martyrs"
        '
        'JosephusToolStripMenuItem
        '
        Me.JosephusToolStripMenuItem.Name = "JosephusToolStripMenuItem"
        Me.JosephusToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.JosephusToolStripMenuItem.Text = "Josephus"
        '
        'LanguagesToolStripMenuItem1
        '
        Me.LanguagesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HebrewToolStripMenuItem1, Me.GreekToolStripMenuItem1, Me.LatinToolStripMenuItem1, Me.AramaicToolStripMenuItem1})
        Me.LanguagesToolStripMenuItem1.Name = "LanguagesToolStripMenuItem1"
        Me.LanguagesToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.LanguagesToolStripMenuItem1.Text = "Languages"
        '
        'HebrewToolStripMenuItem1
        '
        Me.HebrewToolStripMenuItem1.Name = "HebrewToolStripMenuItem1"
        Me.HebrewToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.HebrewToolStripMenuItem1.Text = "Hebrew"
        '
        'GreekToolStripMenuItem1
        '
        Me.GreekToolStripMenuItem1.Name = "GreekToolStripMenuItem1"
        Me.GreekToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.GreekToolStripMenuItem1.Text = "Greek"
        '
        'LatinToolStripMenuItem1
        '
        Me.LatinToolStripMenuItem1.Name = "LatinToolStripMenuItem1"
        Me.LatinToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.LatinToolStripMenuItem1.Text = "Latin"
        '
        'AramaicToolStripMenuItem1
        '
        Me.AramaicToolStripMenuItem1.Name = "AramaicToolStripMenuItem1"
        Me.AramaicToolStripMenuItem1.Size = New System.Drawing.Size(118, 22)
        Me.AramaicToolStripMenuItem1.Text = "Aramaic"
        '
        'LexiconsToolStripMenuItem
        '
        Me.LexiconsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GreekToolStripMenuItem, Me.HebrewToolStripMenuItem})
        Me.LexiconsToolStripMenuItem.Name = "LexiconsToolStripMenuItem"
        Me.LexiconsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.LexiconsToolStripMenuItem.Text = "Lexicons"
        '
        'GreekToolStripMenuItem
        '
        Me.GreekToolStripMenuItem.Name = "GreekToolStripMenuItem"
        Me.GreekToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.GreekToolStripMenuItem.Text = "Greek"
        '
        'HebrewToolStripMenuItem
        '
        Me.HebrewToolStripMenuItem.Name = "HebrewToolStripMenuItem"
        Me.HebrewToolStripMenuItem.Size = New System.Drawing.Size(115, 22)
        Me.HebrewToolStripMenuItem.Text = "Hebrew"
        '
        'SermonsToolStripMenuItem
        '
        Me.SermonsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SermonAudioToolStripMenuItem, Me.SermonCentralToolStripMenuItem})
        Me.SermonsToolStripMenuItem.Name = "SermonsToolStripMenuItem"
        Me.SermonsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SermonsToolStripMenuItem.Text = "Sermons"
        '
        'SermonAudioToolStripMenuItem
        '
        Me.SermonAudioToolStripMenuItem.Name = "SermonAudioToolStripMenuItem"
        Me.SermonAudioToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SermonAudioToolStripMenuItem.Text = "Sermon Audio"
        '
        'SermonCentralToolStripMenuItem
        '
        Me.SermonCentralToolStripMenuItem.Name = "SermonCentralToolStripMenuItem"
        Me.SermonCentralToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.SermonCentralToolStripMenuItem.Text = "Sermon Central"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(159, 6)
        '
        'BibleTimelineToolStripMenuItem
        '
        Me.BibleTimelineToolStripMenuItem.Name = "BibleTimelineToolStripMenuItem"
        Me.BibleTimelineToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.BibleTimelineToolStripMenuItem.Text = "Bible Timeline"
        '
        'MapsToolStripMenuItem1
        '
        Me.MapsToolStripMenuItem1.Name = "MapsToolStripMenuItem1"
        Me.MapsToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.MapsToolStripMenuItem1.Text = "Maps"
        '
        'ResearchersToolStripMenuItem
        '
        Me.ResearchersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChuckMisslerToolStripMenuItem, Me.ConnieHuftToolStripMenuItem, Me.DavidRuffinoToolStripMenuItem, Me.GrantJeffreyToolStripMenuItem, Me.HalLindseyToolStripMenuItem, Me.JimWilhelmsenToolStripMenuItem, Me.KingWellsToolStripMenuItem})
        Me.ResearchersToolStripMenuItem.Name = "ResearchersToolStripMenuItem"
        Me.ResearchersToolStripMenuItem.Size = New System.Drawing.Size(81, 20)
        Me.ResearchersToolStripMenuItem.Text = "Researchers"
        '
        'ChuckMisslerToolStripMenuItem
        '
        Me.ChuckMisslerToolStripMenuItem.Name = "ChuckMisslerToolStripMenuItem"
        Me.ChuckMisslerToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ChuckMisslerToolStripMenuItem.Text = "Chuck Missler"
        '
        'ConnieHuftToolStripMenuItem
        '
        Me.ConnieHuftToolStripMenuItem.Name = "ConnieHuftToolStripMenuItem"
        Me.ConnieHuftToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ConnieHuftToolStripMenuItem.Text = "Connie Huft"
        '
        'DavidRuffinoToolStripMenuItem
        '
        Me.DavidRuffinoToolStripMenuItem.Name = "DavidRuffinoToolStripMenuItem"
        Me.DavidRuffinoToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.DavidRuffinoToolStripMenuItem.Text = "David Ruffino"
        '
        'GrantJeffreyToolStripMenuItem
        '
        Me.GrantJeffreyToolStripMenuItem.Name = "GrantJeffreyToolStripMenuItem"
        Me.GrantJeffreyToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.GrantJeffreyToolStripMenuItem.Text = "Grant Jeffrey"
        '
        'HalLindseyToolStripMenuItem
        '
        Me.HalLindseyToolStripMenuItem.Name = "HalLindseyToolStripMenuItem"
        Me.HalLindseyToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.HalLindseyToolStripMenuItem.Text = "Hal Lindsey"
        '
        'JimWilhelmsenToolStripMenuItem
        '
        Me.JimWilhelmsenToolStripMenuItem.Name = "JimWilhelmsenToolStripMenuItem"
        Me.JimWilhelmsenToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.JimWilhelmsenToolStripMenuItem.Text = "Jim Wilhelmsen"
        '
        'KingWellsToolStripMenuItem
        '
        Me.KingWellsToolStripMenuItem.Name = "KingWellsToolStripMenuItem"
        Me.KingWellsToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.KingWellsToolStripMenuItem.Text = "King Wells"
        '
        'BooksToolStripMenuItem
        '
        Me.BooksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlienEncountersToolStripMenuItem, Me.AncientMythsAndTheBibleToolStripMenuItem, Me.BeyondScienceFictionToolStripMenuItem, Me.NWOEugenicsWarsToolStripMenuItem, Me.ShadowGovernmentToolStripMenuItem})
        Me.BooksToolStripMenuItem.Name = "BooksToolStripMenuItem"
        Me.BooksToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.BooksToolStripMenuItem.Text = "Books"
        '
        'AlienEncountersToolStripMenuItem
        '
        Me.AlienEncountersToolStripMenuItem.Name = "AlienEncountersToolStripMenuItem"
        Me.AlienEncountersToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.AlienEncountersToolStripMenuItem.Text = "Alien Encounters"
        '
        'AncientMythsAndTheBibleToolStripMenuItem
        '
        Me.AncientMythsAndTheBibleToolStripMenuItem.Name = "AncientMythsAndTheBibleToolStripMenuItem"
        Me.AncientMythsAndTheBibleToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.AncientMythsAndTheBibleToolStripMenuItem.Text = "Ancient Myths and The Bible"
        '
        'BeyondScienceFictionToolStripMenuItem
        '
        Me.BeyondScienceFictionToolStripMenuItem.Name = "BeyondScienceFictionToolStripMenuItem"
        Me.BeyondScienceFictionToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.BeyondScienceFictionToolStripMenuItem.Text = "Beyond Science Fiction"
        '
        'NWOEugenicsWarsToolStripMenuItem
        '
        Me.NWOEugenicsWarsToolStripMenuItem.Name = "NWOEugenicsWarsToolStripMenuItem"
        Me.NWOEugenicsWarsToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.NWOEugenicsWarsToolStripMenuItem.Text = "NWO and The Eugenics Wars"
        '
        'ShadowGovernmentToolStripMenuItem
        '
        Me.ShadowGovernmentToolStripMenuItem.Name = "ShadowGovernmentToolStripMenuItem"
        Me.ShadowGovernmentToolStripMenuItem.Size = New System.Drawing.Size(228, 22)
        Me.ShadowGovernmentToolStripMenuItem.Text = "Shadow Government"
        '
        'WorldWatchToolStripMenuItem
        '
        Me.WorldWatchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WorldCurrencyToolStripMenuItem, Me.WorldNewsToolStripMenuItem1, Me.WorldReligionToolStripMenuItem, Me.WorldWeatherToolStripMenuItem, Me.ToolStripSeparator9, Me.MiddleEastToolStripMenuItem1, Me.ToolStripSeparator10, Me.ScienceAndTechnologyToolStripMenuItem})
        Me.WorldWatchToolStripMenuItem.Name = "WorldWatchToolStripMenuItem"
        Me.WorldWatchToolStripMenuItem.Size = New System.Drawing.Size(88, 20)
        Me.WorldWatchToolStripMenuItem.Text = "World Watch"
        '
        'WorldCurrencyToolStripMenuItem
        '
        Me.WorldCurrencyToolStripMenuItem.Name = "WorldCurrencyToolStripMenuItem"
        Me.WorldCurrencyToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.WorldCurrencyToolStripMenuItem.Text = "World Currency"
        '
        'WorldNewsToolStripMenuItem1
        '
        Me.WorldNewsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlJazeeraToolStripMenuItem, Me.BBCWorldNewsToolStripMenuItem, Me.JerusalemPostToolStripMenuItem, Me.MSNBCToolStripMenuItem})
        Me.WorldNewsToolStripMenuItem1.Name = "WorldNewsToolStripMenuItem1"
        Me.WorldNewsToolStripMenuItem1.Size = New System.Drawing.Size(203, 22)
        Me.WorldNewsToolStripMenuItem1.Text = "World News"
        '
        'AlJazeeraToolStripMenuItem
        '
        Me.AlJazeeraToolStripMenuItem.Name = "AlJazeeraToolStripMenuItem"
        Me.AlJazeeraToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AlJazeeraToolStripMenuItem.Text = "Al Jazeera"
        '
        'BBCWorldNewsToolStripMenuItem
        '
        Me.BBCWorldNewsToolStripMenuItem.Name = "BBCWorldNewsToolStripMenuItem"
        Me.BBCWorldNewsToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.BBCWorldNewsToolStripMenuItem.Text = "BBC News World"
        '
        'JerusalemPostToolStripMenuItem
        '
        Me.JerusalemPostToolStripMenuItem.Name = "JerusalemPostToolStripMenuItem"
        Me.JerusalemPostToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.JerusalemPostToolStripMenuItem.Text = "Jerusalem Post"
        '
        'MSNBCToolStripMenuItem
        '
        Me.MSNBCToolStripMenuItem.Name = "MSNBCToolStripMenuItem"
        Me.MSNBCToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.MSNBCToolStripMenuItem.Text = "MSNBC"
        '
        'WorldReligionToolStripMenuItem
        '
        Me.WorldReligionToolStripMenuItem.Name = "WorldReligionToolStripMenuItem"
        Me.WorldReligionToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.WorldReligionToolStripMenuItem.Text = "World Religion"
        '
        'WorldWeatherToolStripMenuItem
        '
        Me.WorldWeatherToolStripMenuItem.Name = "WorldWeatherToolStripMenuItem"
        Me.WorldWeatherToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.WorldWeatherToolStripMenuItem.Text = "World Weather"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(200, 6)
        '
        'MiddleEastToolStripMenuItem1
        '
        Me.MiddleEastToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.MiddleEastToolStripMenuItem1.Name = "MiddleEastToolStripMenuItem1"
        Me.MiddleEastToolStripMenuItem1.Size = New System.Drawing.Size(203, 22)
        Me.MiddleEastToolStripMenuItem1.Text = "Middle East"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem3.Text = "Temple Mount"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HaaretzToolStripMenuItem1, Me.ToolStripMenuItem5})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(153, 22)
        Me.ToolStripMenuItem4.Text = "Peace Treaty"
        '
        'HaaretzToolStripMenuItem1
        '
        Me.HaaretzToolStripMenuItem1.Name = "HaaretzToolStripMenuItem1"
        Me.HaaretzToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.HaaretzToolStripMenuItem1.Text = "Haaretz"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(114, 22)
        Me.ToolStripMenuItem5.Text = "FMEP"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(200, 6)
        '
        'ScienceAndTechnologyToolStripMenuItem
        '
        Me.ScienceAndTechnologyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneticsToolStripMenuItem, Me.TechnologyToolStripMenuItem})
        Me.ScienceAndTechnologyToolStripMenuItem.Name = "ScienceAndTechnologyToolStripMenuItem"
        Me.ScienceAndTechnologyToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ScienceAndTechnologyToolStripMenuItem.Text = "Science and Technology"
        '
        'GeneticsToolStripMenuItem
        '
        Me.GeneticsToolStripMenuItem.Name = "GeneticsToolStripMenuItem"
        Me.GeneticsToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.GeneticsToolStripMenuItem.Text = "Genetics"
        '
        'TechnologyToolStripMenuItem
        '
        Me.TechnologyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CERNToolStripMenuItem, Me.NASAToolStripMenuItem1})
        Me.TechnologyToolStripMenuItem.Name = "TechnologyToolStripMenuItem"
        Me.TechnologyToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.TechnologyToolStripMenuItem.Text = "Technology"
        '
        'CERNToolStripMenuItem
        '
        Me.CERNToolStripMenuItem.Name = "CERNToolStripMenuItem"
        Me.CERNToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.CERNToolStripMenuItem.Text = "CERN"
        '
        'NASAToolStripMenuItem1
        '
        Me.NASAToolStripMenuItem1.Name = "NASAToolStripMenuItem1"
        Me.NASAToolStripMenuItem1.Size = New System.Drawing.Size(105, 22)
        Me.NASAToolStripMenuItem1.Text = "NASA"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterToolStripMenuItem, Me.ToolStripSeparator12, Me.IntroduceYourselfToolStripMenuItem, Me.PrayerRequestsToolStripMenuItem, Me.WeeklyBibleStudyToolStripMenuItem, Me.WordsOfInspirationToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem1.Text = "Forums"
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.RegisterToolStripMenuItem.Text = "Register"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(178, 6)
        '
        'IntroduceYourselfToolStripMenuItem
        '
        Me.IntroduceYourselfToolStripMenuItem.Name = "IntroduceYourselfToolStripMenuItem"
        Me.IntroduceYourselfToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.IntroduceYourselfToolStripMenuItem.Text = "Introduce Yourself"
        '
        'PrayerRequestsToolStripMenuItem
        '
        Me.PrayerRequestsToolStripMenuItem.Name = "PrayerRequestsToolStripMenuItem"
        Me.PrayerRequestsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.PrayerRequestsToolStripMenuItem.Text = "Prayer Requests"
        '
        'WeeklyBibleStudyToolStripMenuItem
        '
        Me.WeeklyBibleStudyToolStripMenuItem.Name = "WeeklyBibleStudyToolStripMenuItem"
        Me.WeeklyBibleStudyToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.WeeklyBibleStudyToolStripMenuItem.Text = "Weekly Bible Study"
        '
        'WordsOfInspirationToolStripMenuItem
        '
        Me.WordsOfInspirationToolStripMenuItem.Name = "WordsOfInspirationToolStripMenuItem"
        Me.WordsOfInspirationToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.WordsOfInspirationToolStripMenuItem.Text = "Words of Inspiration"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.VideoTutorialsToolStripMenuItem, Me.ToolStripSeparator6, Me.ReportAProblemToolStripMenuItem, Me.SuggestAFeatureToolStripMenuItem1, Me.WriteAReviewToolStripMenuItem, Me.ToolStripSeparator13, Me.UpdateToolStripMenuItem, Me.ToolStripSeparator18, Me.DonateToolStripMenuItem})
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'VideoTutorialsToolStripMenuItem
        '
        Me.VideoTutorialsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Video1ToolStripMenuItem, Me.Video2ToolStripMenuItem, Me.Video3ToolStripMenuItem})
        Me.VideoTutorialsToolStripMenuItem.Name = "VideoTutorialsToolStripMenuItem"
        Me.VideoTutorialsToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.VideoTutorialsToolStripMenuItem.Text = "Video Tutorials"
        '
        'Video1ToolStripMenuItem
        '
        Me.Video1ToolStripMenuItem.Name = "Video1ToolStripMenuItem"
        Me.Video1ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Video1ToolStripMenuItem.Text = "Video 1"
        '
        'Video2ToolStripMenuItem
        '
        Me.Video2ToolStripMenuItem.Name = "Video2ToolStripMenuItem"
        Me.Video2ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Video2ToolStripMenuItem.Text = "Video 2"
        '
        'Video3ToolStripMenuItem
        '
        Me.Video3ToolStripMenuItem.Name = "Video3ToolStripMenuItem"
        Me.Video3ToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.Video3ToolStripMenuItem.Text = "Video 3"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(166, 6)
        '
        'ReportAProblemToolStripMenuItem
        '
        Me.ReportAProblemToolStripMenuItem.Name = "ReportAProblemToolStripMenuItem"
        Me.ReportAProblemToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ReportAProblemToolStripMenuItem.Text = "Report A Problem"
        '
        'SuggestAFeatureToolStripMenuItem1
        '
        Me.SuggestAFeatureToolStripMenuItem1.Name = "SuggestAFeatureToolStripMenuItem1"
        Me.SuggestAFeatureToolStripMenuItem1.Size = New System.Drawing.Size(169, 22)
        Me.SuggestAFeatureToolStripMenuItem1.Text = "Suggest A Feature"
        '
        'WriteAReviewToolStripMenuItem
        '
        Me.WriteAReviewToolStripMenuItem.Name = "WriteAReviewToolStripMenuItem"
        Me.WriteAReviewToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.WriteAReviewToolStripMenuItem.Text = "Write A Review"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(166, 6)
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(166, 6)
        '
        'DonateToolStripMenuItem
        '
        Me.DonateToolStripMenuItem.Name = "DonateToolStripMenuItem"
        Me.DonateToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.DonateToolStripMenuItem.Text = "Donate"
        '
        'ListBox7
        '
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.Location = New System.Drawing.Point(1098, 127)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(83, 56)
        Me.ListBox7.TabIndex = 21
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.Location = New System.Drawing.Point(1098, 52)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(83, 56)
        Me.ListBox8.TabIndex = 22
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.SystemColors.Window
        Me.Label7.Location = New System.Drawing.Point(1101, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Commentaries"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.SystemColors.Window
        Me.Label8.Location = New System.Drawing.Point(1118, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Images"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.Window
        Me.Label9.Location = New System.Drawing.Point(19, 287)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Bible Atlas"
        '
        'ListBox9
        '
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.Location = New System.Drawing.Point(6, 303)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(85, 95)
        Me.ListBox9.TabIndex = 26
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.Window
        Me.Label10.Location = New System.Drawing.Point(12, 401)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 13)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "Audio Study"
        '
        'ListBox10
        '
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.Location = New System.Drawing.Point(6, 417)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(85, 95)
        Me.ListBox10.TabIndex = 29
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Transparent
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(716, 546)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "Take Notes"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(540, 547)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(170, 20)
        Me.TextBox2.TabIndex = 31
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.ForeColor = System.Drawing.SystemColors.Window
        Me.RadioButton1.Location = New System.Drawing.Point(183, 13)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(69, 17)
        Me.RadioButton1.TabIndex = 32
        Me.RadioButton1.Text = "YouTube"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.SystemColors.Window
        Me.RadioButton2.Location = New System.Drawing.Point(120, 13)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton2.TabIndex = 33
        Me.RadioButton2.Text = "Twitter"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton6)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.Window
        Me.GroupBox1.Location = New System.Drawing.Point(97, 536)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(437, 36)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Social"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(382, 13)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton6.TabIndex = 38
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "Email"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(330, 13)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(47, 17)
        Me.RadioButton5.TabIndex = 37
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Digg"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(258, 13)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(66, 17)
        Me.RadioButton4.TabIndex = 36
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "LinkedIn"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(41, 13)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton3.TabIndex = 35
        Me.RadioButton3.Text = "Facebook"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(12, 524)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 21)
        Me.Button4.TabIndex = 35
        Me.Button4.Text = "Write"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(12, 551)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 21)
        Me.Button5.TabIndex = 36
        Me.Button5.Text = "Restore"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(97, 342)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(995, 183)
        Me.TextBox3.TabIndex = 37
        Me.TextBox3.Visible = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Text Files (.txt)|*.txt|MS Word (.doc)|*.doc"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Text Files (.txt)|*.txt"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "Text Files (.txt)|*.txt|MS Word (.doc)|*.doc"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "Text Files (.txt)|*.txt"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(97, 28)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(46, 23)
        Me.Button6.TabIndex = 41
        Me.Button6.Text = "Back"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(149, 28)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(54, 23)
        Me.Button7.TabIndex = 42
        Me.Button7.Text = "Forward"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(209, 28)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(54, 23)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "Home"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(269, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(54, 23)
        Me.Button9.TabIndex = 44
        Me.Button9.Text = "Refresh"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(329, 28)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(35, 23)
        Me.Button10.TabIndex = 45
        Me.Button10.Text = "KJV"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(370, 28)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(42, 23)
        Me.Button11.TabIndex = 46
        Me.Button11.Text = "ESV"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(418, 28)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(44, 23)
        Me.Button12.TabIndex = 47
        Me.Button12.Text = "NASB"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(468, 28)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(39, 23)
        Me.Button13.TabIndex = 48
        Me.Button13.Text = "AMP"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(513, 28)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(45, 23)
        Me.Button18.TabIndex = 50
        Me.Button18.Text = "Expert"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label16.Location = New System.Drawing.Point(625, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 13)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "Label16"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label21)
        Me.TabPage8.Controls.Add(Me.Label20)
        Me.TabPage8.Controls.Add(Me.Label19)
        Me.TabPage8.Controls.Add(Me.Label18)
        Me.TabPage8.Controls.Add(Me.Label17)
        Me.TabPage8.Controls.Add(Me.ListBox26)
        Me.TabPage8.Controls.Add(Me.ListBox27)
        Me.TabPage8.Controls.Add(Me.ListBox28)
        Me.TabPage8.Controls.Add(Me.ListBox29)
        Me.TabPage8.Controls.Add(Me.ListBox30)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(653, 160)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Books"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(565, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(31, 13)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "U - Z"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(430, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 13)
        Me.Label20.TabIndex = 54
        Me.Label20.Text = "P - T"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(300, 4)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 13)
        Me.Label19.TabIndex = 53
        Me.Label19.Text = "K - O"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(179, 4)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(27, 13)
        Me.Label18.TabIndex = 52
        Me.Label18.Text = "F - J"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(49, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 13)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "A - E"
        '
        'ListBox26
        '
        Me.ListBox26.FormattingEnabled = True
        Me.ListBox26.Location = New System.Drawing.Point(518, 20)
        Me.ListBox26.Name = "ListBox26"
        Me.ListBox26.Size = New System.Drawing.Size(120, 121)
        Me.ListBox26.TabIndex = 50
        '
        'ListBox27
        '
        Me.ListBox27.FormattingEnabled = True
        Me.ListBox27.Location = New System.Drawing.Point(392, 20)
        Me.ListBox27.Name = "ListBox27"
        Me.ListBox27.Size = New System.Drawing.Size(120, 121)
        Me.ListBox27.TabIndex = 49
        '
        'ListBox28
        '
        Me.ListBox28.FormattingEnabled = True
        Me.ListBox28.Location = New System.Drawing.Point(266, 20)
        Me.ListBox28.Name = "ListBox28"
        Me.ListBox28.Size = New System.Drawing.Size(120, 121)
        Me.ListBox28.TabIndex = 48
        '
        'ListBox29
        '
        Me.ListBox29.FormattingEnabled = True
        Me.ListBox29.Location = New System.Drawing.Point(140, 20)
        Me.ListBox29.Name = "ListBox29"
        Me.ListBox29.Size = New System.Drawing.Size(120, 121)
        Me.ListBox29.TabIndex = 47
        '
        'ListBox30
        '
        Me.ListBox30.FormattingEnabled = True
        Me.ListBox30.Location = New System.Drawing.Point(14, 20)
        Me.ListBox30.Name = "ListBox30"
        Me.ListBox30.Size = New System.Drawing.Size(120, 121)
        Me.ListBox30.TabIndex = 46
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label15)
        Me.TabPage6.Controls.Add(Me.Label14)
        Me.TabPage6.Controls.Add(Me.Label13)
        Me.TabPage6.Controls.Add(Me.Label12)
        Me.TabPage6.Controls.Add(Me.Label11)
        Me.TabPage6.Controls.Add(Me.ListBox15)
        Me.TabPage6.Controls.Add(Me.ListBox14)
        Me.TabPage6.Controls.Add(Me.ListBox13)
        Me.TabPage6.Controls.Add(Me.ListBox12)
        Me.TabPage6.Controls.Add(Me.ListBox11)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(653, 160)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Audio Bible"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(528, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "CEV - Coming Soon"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(404, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 13)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "ESV - Coming Soon"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(290, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "NASB Audio"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(171, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "NIV Audio"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(48, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "KJV Audio"
        '
        'ListBox15
        '
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.Location = New System.Drawing.Point(519, 23)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.Size = New System.Drawing.Size(120, 134)
        Me.ListBox15.TabIndex = 4
        '
        'ListBox14
        '
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.Location = New System.Drawing.Point(393, 23)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.Size = New System.Drawing.Size(120, 134)
        Me.ListBox14.TabIndex = 3
        '
        'ListBox13
        '
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.Location = New System.Drawing.Point(267, 23)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(120, 134)
        Me.ListBox13.TabIndex = 2
        '
        'ListBox12
        '
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.Location = New System.Drawing.Point(141, 23)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(120, 134)
        Me.ListBox12.TabIndex = 1
        '
        'ListBox11
        '
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.Location = New System.Drawing.Point(15, 23)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(120, 134)
        Me.ListBox11.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button14)
        Me.TabPage5.Controls.Add(Me.TextBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(653, 160)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Thesaurus"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(215, 89)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(220, 23)
        Me.Button14.TabIndex = 1
        Me.Button14.Text = "Search Thesaurus"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(215, 53)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(220, 20)
        Me.TextBox5.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button15)
        Me.TabPage4.Controls.Add(Me.TextBox6)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(653, 160)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Name Search"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(182, 89)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(284, 23)
        Me.Button15.TabIndex = 1
        Me.Button15.Text = "Search Names"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(182, 53)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(284, 20)
        Me.TextBox6.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.ListBox21)
        Me.TabPage3.Controls.Add(Me.ListBox22)
        Me.TabPage3.Controls.Add(Me.ListBox23)
        Me.TabPage3.Controls.Add(Me.ListBox24)
        Me.TabPage3.Controls.Add(Me.ListBox25)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(653, 160)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "False Doctrines"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(571, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 13)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "U - Z"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(436, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 13)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = "P - T"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(306, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(31, 13)
        Me.Label24.TabIndex = 58
        Me.Label24.Text = "K - O"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(185, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 13)
        Me.Label25.TabIndex = 57
        Me.Label25.Text = "F - J"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(55, 4)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 56
        Me.Label26.Text = "A - E"
        '
        'ListBox21
        '
        Me.ListBox21.FormattingEnabled = True
        Me.ListBox21.Location = New System.Drawing.Point(518, 20)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.Size = New System.Drawing.Size(120, 121)
        Me.ListBox21.TabIndex = 50
        '
        'ListBox22
        '
        Me.ListBox22.FormattingEnabled = True
        Me.ListBox22.Location = New System.Drawing.Point(392, 20)
        Me.ListBox22.Name = "ListBox22"
        Me.ListBox22.Size = New System.Drawing.Size(120, 121)
        Me.ListBox22.TabIndex = 49
        '
        'ListBox23
        '
        Me.ListBox23.FormattingEnabled = True
        Me.ListBox23.Location = New System.Drawing.Point(266, 20)
        Me.ListBox23.Name = "ListBox23"
        Me.ListBox23.Size = New System.Drawing.Size(120, 121)
        Me.ListBox23.TabIndex = 48
        '
        'ListBox24
        '
        Me.ListBox24.FormattingEnabled = True
        Me.ListBox24.Location = New System.Drawing.Point(140, 20)
        Me.ListBox24.Name = "ListBox24"
        Me.ListBox24.Size = New System.Drawing.Size(120, 121)
        Me.ListBox24.TabIndex = 47
        '
        'ListBox25
        '
        Me.ListBox25.FormattingEnabled = True
        Me.ListBox25.Location = New System.Drawing.Point(14, 20)
        Me.ListBox25.Name = "ListBox25"
        Me.ListBox25.Size = New System.Drawing.Size(120, 121)
        Me.ListBox25.TabIndex = 46
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.TextBox8)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(653, 160)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Strong's #"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(328, 79)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(75, 23)
        Me.Button17.TabIndex = 3
        Me.Button17.Text = "Greek"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(328, 35)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(75, 23)
        Me.Button16.TabIndex = 2
        Me.Button16.Text = "Hebrew"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(146, 82)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(165, 20)
        Me.TextBox8.TabIndex = 1
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(146, 37)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(165, 20)
        Me.TextBox7.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.ListBox16)
        Me.TabPage1.Controls.Add(Me.ListBox17)
        Me.TabPage1.Controls.Add(Me.ListBox18)
        Me.TabPage1.Controls.Add(Me.ListBox19)
        Me.TabPage1.Controls.Add(Me.ListBox20)
        Me.TabPage1.Controls.Add(Me.TextBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(653, 160)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "More Results"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(415, 10)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(70, 13)
        Me.Label31.TabIndex = 50
        Me.Label31.Text = "Google Blogs"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(300, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 13)
        Me.Label30.TabIndex = 49
        Me.Label30.Text = "Google"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(551, 10)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(58, 13)
        Me.Label29.TabIndex = 48
        Me.Label29.Text = "Wordpress"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(158, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(77, 13)
        Me.Label28.TabIndex = 47
        Me.Label28.Text = "BlogTalkRadio"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(24, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(99, 13)
        Me.Label27.TabIndex = 46
        Me.Label27.Text = "Associated Content"
        '
        'ListBox16
        '
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.Location = New System.Drawing.Point(518, 26)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(120, 121)
        Me.ListBox16.TabIndex = 45
        '
        'ListBox17
        '
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.Location = New System.Drawing.Point(392, 26)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(120, 121)
        Me.ListBox17.TabIndex = 44
        '
        'ListBox18
        '
        Me.ListBox18.FormattingEnabled = True
        Me.ListBox18.Location = New System.Drawing.Point(266, 26)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.Size = New System.Drawing.Size(120, 121)
        Me.ListBox18.TabIndex = 43
        '
        'ListBox19
        '
        Me.ListBox19.FormattingEnabled = True
        Me.ListBox19.Location = New System.Drawing.Point(140, 26)
        Me.ListBox19.Name = "ListBox19"
        Me.ListBox19.Size = New System.Drawing.Size(120, 121)
        Me.ListBox19.TabIndex = 42
        '
        'ListBox20
        '
        Me.ListBox20.FormattingEnabled = True
        Me.ListBox20.Location = New System.Drawing.Point(14, 26)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.Size = New System.Drawing.Size(120, 121)
        Me.ListBox20.TabIndex = 41
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(6, 6)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(641, 148)
        Me.TextBox4.TabIndex = 40
        Me.TextBox4.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(431, 342)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(661, 186)
        Me.TabControl1.TabIndex = 49
        Me.TabControl1.Visible = False
        '
        'Form1
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1187, 579)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ListBox10)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.ListBox9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.ListBox8)
        Me.Controls.Add(Me.ListBox7)
        Me.Controls.Add(Me.ListBox6)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.WebBrowser3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prophecy Expert v3.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
