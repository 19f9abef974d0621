Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test works the form's controls through PerformClick, typed text and list picks, then checks
''' Label16's message, the items in its list boxes, its layout or the page address expected for that
''' step.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Start of every expected keyword-search address; the tests append the term and then the query
    ''' options, whose version1 value follows the checked Bible version.
    ''' </summary>
    Const Keyword As String = "http://bibleresources.bible.com/keywordsearchresults.php?keyword="
    ''' <summary>
    ''' Start of the expected shop-search address; the term is appended as the last parameter, with
    ''' nothing after it.
    ''' </summary>
    Const Amazon As String = "http://www.amazon.com/s/ref=nb_sb_noss?url=search-alias%3Daps&field-keywords="

    <Fact>
    Sub StartShowsWelcomeListsAndStartPage()
        ' These are checked before any input: the welcome text, KJV and Default as the checked
        ' items, and the start page.
        UI.Run(Sub(f)
                   Assert.Equal("Welcome To Prophecy Expert v3.0: Your personal research assistant.", f.Label16.Text)
                   Assert.True(f.KJVToolStripMenuItem.Checked)
                   Assert.True(f.DefaultToolStripMenuItem2.Checked)
                   ' Item counts expected in nine lists filled at startup, in the order of the
                   ' array below, so ListBox1 must hold 66 entries and ListBox27 must hold 2.
                   Assert.Equal({66, 38, 22, 7, 66, 66, 66, 2, 2},
                                {f.ListBox1, f.ListBox6, f.ListBox9, f.ListBox10, f.ListBox11, f.ListBox12, f.ListBox13, f.ListBox27, f.ListBox30}.Select(Function(l) l.Items.Count))
                   UI.AssertPage("http://www.study-portal.example", f)
               End Sub)
    End Sub

    <Fact>
    Sub SubmitSearchesAndKeepsHistory()
        UI.Run(Sub(f)
                   ' One submitted term has three effects, checked below: the processed message, a
                   ' keyword search with whole-word matching and version1=9, and the term added to
                   ' ten lists.
                   UI.Submit(f, "Rapture")
                   Assert.Equal("Your request for Rapture has been processed and automated searches completed.", f.Label16.Text)
                   UI.AssertPage(Keyword & "Rapture&multiplemethod=all&matchwholewords=1&version1=9&numpageresults=25&sortorder=bookorder", f)
                   ' Each of these ten lists must hold only "Rapture", so a submit adds the term
                   ' once and the lists start out empty.
                   For Each l In {f.ListBox2, f.ListBox3, f.ListBox4, f.ListBox5, f.ListBox7, f.ListBox16, f.ListBox17, f.ListBox18, f.ListBox19, f.ListBox20}
                       Assert.Equal({"Rapture"}, l.Items.Cast(Of String))
                   Next
                   ' Form4 is read through the My.Forms default instance; the term must be the
                   ' last item in each of its four lists, so newer terms go at the end.
                   Dim history = prophecyexpert.My.Forms.Form4
                   For Each l In {history.ListBox1, history.ListBox2, history.ListBox3, history.ListBox4}
                       Assert.Equal("Rapture", l.Items(l.Items.Count - 1))
                   Next
               End Sub)
    End Sub

    ' The last Navigate wins: typed address over the keyword search, passage over address,
    ' and a checked version over both.
    <Theory>
    <InlineData("", "www.example.com", "http://www.example.com")>
    <InlineData("", "John 3:16", "http://bibleresources.bible.com/passagesearchresults.php?passage1=John 3:16&version1=9")>
    <InlineData("", "see example.org 1:1", "http://bibleresources.bible.com/passagesearchresults.php?passage1=see example.org 1:1&version1=9")>
    <InlineData("NASB", "www.example.com", "http://bibleresources.bible.com/keywordsearchresults.php?multiplemethod=all&numpageresults=25&select=searchBible&keyword=www.example.com&Submit.x=0&Submit.y=0&version=49")>
    <InlineData("Young's", "faith", Keyword & "faith&multiplemethod=all&version1=15&numpageresults=25&sortorder=bookorder")>
    <InlineData("Young's", "Ruth 1:16", "http://bibleresources.bible.com/passagesearchresults.php?passage1=Ruth 1:16&version1=15")>
    Sub SubmitPicksThePageByTextAndVersion(ByVal version As String, ByVal text As String, ByVal page As String)
        UI.Run(Sub(f)
                   ' The version is chosen before the submit, so it is in force when the page
                   ' address is built; with neither click, the default version applies.
                   If version = "NASB" Then f.Button12.PerformClick()
                   If version = "Young's" Then f.YoungsLiteralTranslationToolStripMenuItem.PerformClick()
                   UI.Submit(f, text)
                   ' A typed address opens as http. Text with a chapter:verse pattern opens a
                   ' passage search even when it also looks like a domain. NASB turns even an
                   ' address into its own keyword-search format with version=49. Young's puts
                   ' version1=15 where the default puts 9.
                   UI.AssertPage(page, f)
               End Sub)
    End Sub

    ''' <summary>
    ''' The author message depends on the book name in the text. Lowercase "genesis" names Genesis,
    ''' text naming two books gets the message for Exodus, and all-capital "GENESIS" gets only the
    ''' general processed message.
    ''' </summary>
    <Theory>
    <InlineData("genesis 1", "The book of Genesis was written by Moses")>
    <InlineData("genesis and exodus", "The book of Exodus was written by Moses")>
    <InlineData("GENESIS", "Your request for GENESIS has been processed and automated searches completed.")>
    Sub SubmitNamesTheAuthorOfTheBook(ByVal text As String, ByVal message As String)
        UI.Run(Sub(f)
                   UI.Submit(f, text)
                   Assert.Equal(message, f.Label16.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ClearEmptiesBoxesAndHistory()
        UI.Run(Sub(f)
                   ' A submit, a book pick and the four typed boxes give every control checked
                   ' below some content to lose.
                   UI.Submit(f, "Rapture")
                   UI.Pick(f.ListBox1, "daniel")
                   f.TextBox2.Text = "a"
                   f.TextBox5.Text = "b"
                   f.TextBox7.Text = "c"
                   f.TextBox8.Text = "d"
                   f.Button2.PerformClick()
                   ' Button2 must empty these five text boxes, including TextBox1, which held the
                   ' submitted term.
                   Assert.All({f.TextBox1, f.TextBox2, f.TextBox5, f.TextBox7, f.TextBox8}, Sub(t) Assert.Equal("", t.Text))
                   Dim history = prophecyexpert.My.Forms.Form4
                   ' Clearing also reaches Form4: its four history lists must be empty along with
                   ' the eleven lists on this form.
                   Assert.All({f.ListBox2, f.ListBox3, f.ListBox4, f.ListBox5, f.ListBox7, f.ListBox8, f.ListBox16, f.ListBox17, f.ListBox18, f.ListBox19, f.ListBox20,
                               history.ListBox1, history.ListBox2, history.ListBox3, history.ListBox4}, Sub(l) Assert.Empty(l.Items))
               End Sub)
    End Sub

    <Fact>
    Sub HistoryListsLookUpTheirItem()
        UI.Run(Sub(f)
                   UI.Submit(f, "Daniel")
                   ' Each pick of "Daniel" in a history list sets its own message and page:
                   ' ListBox5 a video search, ListBox2 a dictionary entry, ListBox3 an
                   ' encyclopedia article, and ListBox4 the Amazon prefix followed by the term.
                   UI.Pick(f.ListBox5, "Daniel")
                   Assert.Equal("Videos for Daniel have been retrieved.", f.Label16.Text)
                   UI.AssertPage("http://www.youtube.com/results?search_query=Daniel", f)
                   UI.Pick(f.ListBox2, "Daniel")
                   Assert.Equal("Definitions for Daniel have been retrieved.", f.Label16.Text)
                   UI.AssertPage("http://dictionary.reference.com/browse/Daniel", f)
                   UI.Pick(f.ListBox3, "Daniel")
                   Assert.Equal("Wikipedia entry for Daniel has been retrieved.", f.Label16.Text)
                   UI.AssertPage("http://en.wikipedia.org/wiki/Daniel", f)
                   UI.Pick(f.ListBox4, "Daniel")
                   Assert.Equal("Now displaying Amazon results for Daniel.", f.Label16.Text)
                   UI.AssertPage(Amazon & "Daniel", f)
               End Sub)
    End Sub

    <Theory>
    <InlineData("Default", "http://kjvs.scripturetext.com/daniel/1.htm")>
    <InlineData("Lexicon", "http://biblelexicon.org/daniel/1-1.htm")>
    <InlineData("Cross Reference", "http://bibletab.com/daniel/1-1.htm")>
    <InlineData("Multi Language", "http://mlbible.com/daniel/1-1.htm")>
    Sub BookPickOpensThePageOfTheStudyMode(ByVal mode As String, ByVal page As String)
        UI.Run(Sub(f)
                   ' The study mode is found by its menu text under StudyModeToolStripMenuItem, so
                   ' renaming an item breaks this lookup.
                   Dim item = f.StudyModeToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).First(Function(i) i.Text = mode)
                   item.PerformClick()
                   UI.Pick(f.ListBox1, "daniel")
                   ' Default opens a whole-chapter page ending in 1.htm, while the other three
                   ' modes open verse 1-1 on their own sites; the book name stays lowercase, as
                   ' picked.
                   UI.AssertPage(page, f)
                   ' A book pick adds the book once to these six lists, whatever the mode.
                   Assert.All({f.ListBox2, f.ListBox3, f.ListBox4, f.ListBox5, f.ListBox7, f.ListBox8}, Sub(l) Assert.Equal({"daniel"}, l.Items.Cast(Of String)))
                   ' Only the Cross Reference mode has its message checked here.
                   If mode = "Cross Reference" Then Assert.Equal("Your cross reference results for daniel have been retrieved.", f.Label16.Text)
               End Sub)
    End Sub

    <Fact>
    Sub GlossaryPickSearchesWhateverTheVersion()
        UI.Run(Sub(f)
                   ' Button11 switches the version to ESV, as OneBibleVersionStaysChecked shows.
                   ' Yet the expected address still carries version1=9 and whole-word matching, so
                   ' a glossary pick ignores the checked version.
                   f.Button11.PerformClick()
                   UI.Pick(f.ListBox6, "Man of Sin")
                   UI.AssertPage(Keyword & "Man of Sin&multiplemethod=all&matchwholewords=1&version1=9&numpageresults=25&sortorder=bookorder", f)
                   ' The glossary term is added once to five lists; ListBox8 is not among them.
                   Assert.All({f.ListBox2, f.ListBox3, f.ListBox4, f.ListBox5, f.ListBox7}, Sub(l) Assert.Equal({"Man of Sin"}, l.Items.Cast(Of String)))
               End Sub)
    End Sub

    <Fact>
    Sub MoreResultsPicksSearchTheirSites()
        UI.Run(Sub(f)
                   UI.Submit(f, "Rapture")
                   ' Button18 sets the Expert layout, in which TabControl1 is visible, and
                   ' TabPage1 is selected before picking from ListBox16 onward.
                   f.Button18.PerformClick()
                   f.TabControl1.SelectedTab = f.TabPage1
                   ' ListBox16, 17, 19 and 20 each turn the same term into a search on a different
                   ' site; ListBox18 is filled by the submit but not picked here.
                   UI.Pick(f.ListBox16, "Rapture")
                   UI.AssertPage("http://en.search.wordpress.com/?q=Rapture", f)
                   UI.Pick(f.ListBox17, "Rapture")
                   UI.AssertPage("http://www.google.com/search?tbm=blg&hl=en&source=hp&biw=&bih=&q=Rapture&btnG=Search", f)
                   UI.Pick(f.ListBox19, "Rapture")
                   UI.AssertPage("http://www.blogtalkradio.com/search/Rapture", f)
                   UI.Pick(f.ListBox20, "Rapture")
                   UI.AssertPage("http://www.associatedcontent.com/search.html?content_type=article&q=Rapture&search=Search", f)
               End Sub)
    End Sub

    <Fact>
    Sub AudioBiblesPlayTheBook()
        UI.Run(Sub(f)
                   ' ListBox11, 12 and 13 each give a different recording set and translation path
                   ' for the same book.
                   UI.Pick(f.ListBox11, "Song of Solomon")
                   UI.AssertPage("http://www.biblegateway.com/audio/dramatized/kjv/Song.1-Song.8", f)
                   UI.Pick(f.ListBox12, "Song of Solomon")
                   UI.AssertPage("http://www.biblegateway.com/audio/dramatized/niv/Song.1-Song.8", f)
                   UI.Pick(f.ListBox13, "Song of Solomon")
                   UI.AssertPage("http://www.biblegateway.com/audio/mcconachie/nasb/Song.1-Song.8", f)
                   ' A book of several chapters plays as a range from chapter 1 to its last, as in
                   ' Song.1-Song.8, while a one-chapter book such as Jude gives only Jude.1.
                   UI.Pick(f.ListBox11, "Jude")
                   UI.AssertPage("http://www.biblegateway.com/audio/dramatized/kjv/Jude.1", f)
               End Sub)
    End Sub

    <Fact>
    Sub TabButtonsLookUpTheirBox()
        UI.Run(Sub(f)
                   ' The Expert layout comes first so the tabs holding these boxes are visible,
                   ' and each tab is selected before its text is typed.
                   f.Button18.PerformClick()
                   f.TabControl1.SelectedTab = f.TabPage5
                   f.TextBox5.Text = "faith"
                   ' Each button reads only its own text box: Button14 uses TextBox5 for the
                   ' thesaurus, Button15 uses TextBox6 for a name meaning, and Button16 and
                   ' Button17 on TabPage2 use TextBox7 as a Hebrew number and TextBox8 as a Greek
                   ' number.
                   f.Button14.PerformClick()
                   UI.AssertPage("http://thesaurus.com/browse/faith", f)
                   f.TabControl1.SelectedTab = f.TabPage4
                   f.TextBox6.Text = "Nathan"
                   f.Button15.PerformClick()
                   UI.AssertPage("http://www.behindthename.com/name/Nathan", f)
                   f.TabControl1.SelectedTab = f.TabPage2
                   f.TextBox7.Text = "430"
                   f.Button16.PerformClick()
                   UI.AssertPage("http://strongsnumbers.com/hebrew/430.htm", f)
                   f.TextBox8.Text = "26"
                   f.Button17.PerformClick()
                   UI.AssertPage("http://strongsnumbers.com/greek/26.htm", f)
               End Sub)
    End Sub

    <Fact>
    Sub BrowserButtonsMoveThroughHistory()
        UI.Run(Sub(f)
                   ' The expected addresses trace a two-entry history. At the start only the start
                   ' page is in it, so Button6 leaves it in place; Button8 adds the home page;
                   ' Button6 then returns to the start page, and Button7 moves forward to the home
                   ' page again.
                   f.Button6.PerformClick()
                   UI.AssertPage("http://www.study-portal.example", f)
                   f.Button8.PerformClick()
                   Assert.Equal("I am now returning you to the Prophecy Expert home page.", f.Label16.Text)
                   UI.AssertPage("http://www.homepage.example", f)
                   f.Button6.PerformClick()
                   UI.AssertPage("http://www.study-portal.example", f)
                   f.Button7.PerformClick()
                   UI.AssertPage("http://www.homepage.example", f)
                   ' loads counts only the Navigated events raised after this point, so the
                   ' earlier steps are not included.
                   Dim loads = 0
                   AddHandler f.WebBrowser3.Navigated, Sub() loads += 1
                   f.Button9.PerformClick()
                   ' Button9 must raise Navigated exactly once and keep the home page as the
                   ' address.
                   Assert.Equal(1, loads)
                   UI.AssertPage("http://www.homepage.example", f)
               End Sub)
    End Sub

    <Fact>
    Sub OneBibleVersionStaysChecked()
        UI.Run(Sub(f)
                   Dim versions = {f.KJVToolStripMenuItem, f.AmplifiedToolStripMenuItem, f.DouayRheimsToolStripMenuItem, f.ESVToolStripMenuItem, f.NASBToolStripMenuItem, f.MSGToolStripMenuItem, f.YoungsLiteralTranslationToolStripMenuItem}
                   ' Clicking any version item leaves it as the only checked one, so these
                   ' separate menu items act as a single choice.
                   For Each v In versions
                       v.PerformClick()
                       Assert.Equal({v}, versions.Where(Function(i) i.Checked))
                   Next
                   ' Each button maps to the menu item it must check; its message quotes the
                   ' button's own Text, while the two menu items below are quoted by their full
                   ' names.
                   Dim buttons As New Dictionary(Of Button, ToolStripMenuItem) From {
                       {f.Button10, f.KJVToolStripMenuItem}, {f.Button11, f.ESVToolStripMenuItem}, {f.Button12, f.NASBToolStripMenuItem}, {f.Button13, f.AmplifiedToolStripMenuItem}}
                   For Each b In buttons
                       b.Key.PerformClick()
                       Assert.Equal("Your Bible version preference has been updated to " & b.Key.Text & ".", f.Label16.Text)
                       Assert.Equal({b.Value}, versions.Where(Function(i) i.Checked))
                   Next
                   f.DouayRheimsToolStripMenuItem.PerformClick()
                   Assert.Equal("Your Bible version preference has been updated to Douay-Rheims 1899.", f.Label16.Text)
                   f.YoungsLiteralTranslationToolStripMenuItem.PerformClick()
                   Assert.Equal("Your Bible version preference has been updated to Young's Literal Translation.", f.Label16.Text)
               End Sub)
    End Sub

    <Fact>
    Sub TheMessageSearchesWhenClickedAgain()
        UI.Run(Sub(f)
                   f.TextBox1.Text = "grace"
                   ' The first click only sets the preference and leaves the start page in place,
                   ' even with "grace" typed.
                   f.MSGToolStripMenuItem.PerformClick()
                   Assert.Equal("Your Bible version preference has been updated to The Message.", f.Label16.Text)
                   UI.AssertPage("http://www.study-portal.example", f)
                   ' A second click on the item already chosen runs a keyword search for
                   ' TextBox1's text, with version1=65 and no whole-word option.
                   f.MSGToolStripMenuItem.PerformClick()
                   UI.AssertPage(Keyword & "grace&multiplemethod=all&version1=65&numpageresults=25&sortorder=bookorder", f)
               End Sub)
    End Sub

    <Fact>
    Sub LayoutsResizeTheBrowserAndPanels()
        UI.Run(Sub(f)
                   ' The Expert menu item and Button18 are run in turn, and Default is applied at
                   ' the end of each pass, so the second pass starts from the Default layout
                   ' again.
                   For Each expert As Action In {Sub() f.ExpertToolStripMenuItem.PerformClick(), Sub() f.Button18.PerformClick()}
                       expert()
                       Assert.Equal("Your layout is now set to Expert.", f.Label16.Text)
                       ' Expert shrinks WebBrowser3 to 280 to make room for TabControl1 at 183 by
                       ' 660, shows TextBox3 and keeps TextBox4 hidden.
                       Assert.Equal(280, f.WebBrowser3.Height)
                       Assert.True(f.TextBox3.Visible AndAlso f.TabControl1.Visible AndAlso Not f.TextBox4.Visible)
                       Assert.Equal({183, 660}, {f.TabControl1.Height, f.TabControl1.Width})
                       Assert.True(f.ExpertToolStripMenuItem.Checked AndAlso Not f.DefaultToolStripMenuItem2.Checked)
                       f.DefaultToolStripMenuItem2.PerformClick()
                       ' Default restores the browser height of 473 and hides TextBox3,
                       ' TabControl1 and TextBox4.
                       Assert.Equal(473, f.WebBrowser3.Height)
                       Assert.False(f.TextBox3.Visible OrElse f.TabControl1.Visible OrElse f.TextBox4.Visible)
                       ' Expert and Default work as a pair: after each change, one is checked and
                       ' the other is not.
                       Assert.True(f.DefaultToolStripMenuItem2.Checked AndAlso Not f.ExpertToolStripMenuItem.Checked)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub LinksOpenTheirAddresses()
        UI.Run(Sub(f)
                   ' Each menu item maps to the exact address its click must open, and the items
                   ' are checked one at a time.
                   Dim links As New Dictionary(Of ToolStripMenuItem, String) From {
                       {f.BBCWorldNewsToolStripMenuItem, "http://www.bbc.co.uk/news/world/"},
                       {f.MSNBCToolStripMenuItem, "http://www.msnbc.msn.com/id/3032507/ns/world_news/"},
                       {f.JerusalemPostToolStripMenuItem, "http://www.jpost.com/"},
                       {f.AlJazeeraToolStripMenuItem, "http://english.aljazeera.net/"},
                       {f.DailyDevotionalToolStripMenuItem, "http://www.odb.org/"},
                       {f.TheOmegaHourRadioToolStripMenuItem, "http://www.blogtalkradio.com/radiohost"},
                       {f.RegisterToolStripMenuItem, "http://www.ministry.example/prophecyforums/index.php?action=refferals;refferedby=1"},
                       {f.IntroduceYourselfToolStripMenuItem, "http://www.ministry.example/prophecyforums/index.php?board=1.0"},
                       {f.WeeklyBibleStudyToolStripMenuItem, "http://www.ministry.example/prophecyforums/index.php?board=3.0"},
                       {f.WordsOfInspirationToolStripMenuItem, "http://www.ministry.example/prophecyforums/index.php?board=4.0"},
                       {f.PrayerRequestsToolStripMenuItem, "http://www.ministry.example/prophecyforums/index.php?board=5.0"},
                       {f.ReportAProblemToolStripMenuItem, "http://www.ministry.example/prophecyforums/index.php?board=7.0"},
                       {f.DavidRuffinoToolStripMenuItem, "http://www.speaker-one.example/"},
                       {f.JimWilhelmsenToolStripMenuItem, "http://www.speaker-two.example/"},
                       {f.ConnieHuftToolStripMenuItem, "http://speaker-three.example/"},
                       {f.Video1ToolStripMenuItem, "http://www.youtube.com/watch?v=MwOO5OYcGSM"},
                       {f.Video2ToolStripMenuItem, "http://www.youtube.com/watch?v=qy24bydkNXo"},
                       {f.UpdateToolStripMenuItem, "https://www.downloads.example/prophecyexpert/setup.exe"}}
                   For Each link In links
                       link.Key.PerformClick()
                       UI.AssertPage(link.Value, f)
                   Next
                   ' The radio buttons navigate when their Checked property is set, with no click,
                   ' each to its own address.
                   f.RadioButton4.Checked = True
                   UI.AssertPage("http://www.linkedin.com", f)
                   f.RadioButton5.Checked = True
                   UI.AssertPage("http://www.digg.com", f)
               End Sub)
    End Sub
End Class
