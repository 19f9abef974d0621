' Turns typed text and picks from seeded lists into web addresses and loads them into the embedded
' browser WebBrowser3, with Label16 reporting what was done. Form1_Load fills the pick lists and
' sets the default menu checks; Button1_Click then reads TextBox1 and runs a chain of tests in
' which each later Navigate call replaces the page chosen by an earlier one, so statement order
' sets precedence. Each search is also appended to history lists on this form and on Form4.
' Selecting one of those entries in ListBox2, ListBox3, ListBox4 or ListBox5 looks the term up on
' a dictionary site, Wikipedia, Amazon or YouTube, while ListBox1 and ListBox6 open a book page or
' a topic search and feed the same lists. The only shared state is the controls themselves: the
' menu items' Checked flags are read at the moment of each click or selection, and Button2_Click
' empties the text boxes and the history lists.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub WebBrowser3_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser3.DocumentCompleted

    End Sub

    ''' <summary>
    ''' Builds the status message and the page to load from TextBox1 in a fixed order: a default
    ''' message, then book-name overrides, a default keyword search, then address and passage
    ''' overrides, the history lists, and finally the translation-specific searches. Because later
    ''' Navigate calls supersede earlier ones, the last matching line decides the page. For example,
    ''' with ESVToolStripMenuItem checked, "John 3:16" passes through the default keyword search,
    ''' the plain passage search, and the ESV keyword search, and ends on the ESV passage search
    ''' near the end.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click



        ' This is the fallback message; it stays only when none of the book-name tests below
        ' match.
        Label16.Text = "Your request for " & TextBox1.Text & " has been processed and automated searches completed."





        ' String.Contains is case-sensitive, so each book is tested in both its lowercase and
        ' capitalized form, and other casings match neither. If the text names several books, the
        ' last matching line's message is the one shown. These tests change only the label, never
        ' the page loaded.
        If TextBox1.Text.Contains("genesis") = True Then Label16.Text = "The book of Genesis was written by Moses"
        If TextBox1.Text.Contains("Genesis") = True Then Label16.Text = "The book of Genesis was written by Moses"
        If TextBox1.Text.Contains("exodus") = True Then Label16.Text = "The book of Exodus was written by Moses"
        If TextBox1.Text.Contains("Exodus") = True Then Label16.Text = "The book of Exodus was written by Moses"
        If TextBox1.Text.Contains("Leviticus") = True Then Label16.Text = "The book of Leviticus was written by Moses"
        If TextBox1.Text.Contains("leviticus") = True Then Label16.Text = "The book of Leviticus was written by Moses"
        If TextBox1.Text.Contains("numbers") = True Then Label16.Text = "The book of Numbers was written by Moses"
        If TextBox1.Text.Contains("Numbers") = True Then Label16.Text = "The book of Numbers was written by Moses"
        If TextBox1.Text.Contains("Deuteronomy") = True Then Label16.Text = "The book of Deuteronomy was written by Moses"
        If TextBox1.Text.Contains("deuteronomy") = True Then Label16.Text = "The book of deuteronomy was written by Moses"



        ' The default keyword search with whole-word matching. It is what loads when the text has
        ' no address suffix or colon and none of the six translation menu items below is checked.
        WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?keyword=" & TextBox1.Text & "&multiplemethod=all&matchwholewords=1&version1=9&numpageresults=25&sortorder=bookorder")


        ' Any text containing one of these suffixes anywhere is treated as an address and handed
        ' to Navigate as typed, replacing the keyword search. A checked translation item later in
        ' this method still replaces it again.
        If TextBox1.Text.Contains(".com") = True Then WebBrowser3.Navigate(TextBox1.Text)
        If TextBox1.Text.Contains(".net") = True Then WebBrowser3.Navigate(TextBox1.Text)
        If TextBox1.Text.Contains(".gov") = True Then WebBrowser3.Navigate(TextBox1.Text)
        If TextBox1.Text.Contains(".edu") = True Then WebBrowser3.Navigate(TextBox1.Text)
        If TextBox1.Text.Contains(".org") = True Then WebBrowser3.Navigate(TextBox1.Text)
        ' A colon marks a chapter-and-verse reference, for example "John 3:16", which is sent to
        ' the passage search instead. Because this test comes after the suffix tests, text holding
        ' both a suffix and a colon ends up here.
        If TextBox1.Text.Contains(":") = True Then WebBrowser3.Navigate("http://bibleresources.bible.com/passagesearchresults.php?passage1=" & TextBox1.Text & "&version1=9")

        ' Every click appends the raw text to each history list, even when it is empty or already
        ' present; nothing is deduplicated. ListBox2 through ListBox5 are the lists whose
        ' selection handlers below run dictionary, Wikipedia, Amazon and video searches on the
        ' chosen entry.
        ListBox2.Items.Add(TextBox1.Text)
        ListBox3.Items.Add(TextBox1.Text)
        ListBox4.Items.Add(TextBox1.Text)
        ListBox5.Items.Add(TextBox1.Text)
        ListBox7.Items.Add(TextBox1.Text)
        ListBox16.Items.Add(TextBox1.Text)
        ListBox17.Items.Add(TextBox1.Text)
        ListBox18.Items.Add(TextBox1.Text)
        ListBox19.Items.Add(TextBox1.Text)
        ListBox20.Items.Add(TextBox1.Text)

        ' Form4 is reached through its default instance, so these four lists are filled even if
        ' that form has not been shown.
        Form4.ListBox1.Items.Add(TextBox1.Text)
        Form4.ListBox2.Items.Add(TextBox1.Text)
        Form4.ListBox3.Items.Add(TextBox1.Text)
        Form4.ListBox4.Items.Add(TextBox1.Text)

        ' Each translation menu item maps to its own version number in the query string and
        ' replaces every page chosen above. If several items are checked at once, the last checked
        ' line in this group wins. None of the six matches KJVToolStripMenuItem, so with only that
        ' item checked the default searches above stand.
        If NASBToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?multiplemethod=all&numpageresults=25&select=searchBible&keyword=" & TextBox1.Text & "&Submit.x=0&Submit.y=0&version=49")
        If MSGToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?keyword=" & TextBox1.Text & "&multiplemethod=all&version1=65&numpageresults=25&sortorder=bookorder")
        If ESVToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?multiplemethod=all&numpageresults=25&select=searchBible&keyword=" & TextBox1.Text & "&Submit.x=32&Submit.y=14&version=47")
        If AmplifiedToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?keyword=" & TextBox1.Text & "&multiplemethod=all&version1=45&numpageresults=25&sortorder=bookorder")
        If DouayRheimsToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?keyword=" & TextBox1.Text & "&multiplemethod=all&version1=63&numpageresults=25&sortorder=bookorder")
        If YoungsLiteralTranslationToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?keyword=" & TextBox1.Text & "&multiplemethod=all&version1=15&numpageresults=25&sortorder=bookorder")


        'passage search navigadors
        If MSGToolStripMenuItem.Checked = True And TextBox1.Text.Contains(":") Then WebBrowser3.Navigate("http://bibleresources.bible.com/passagesearchresults.php?passage1=" & TextBox1.Text & "&version1=65")
        ' These six lines repeat the passage search with each translation's version number, but
        ' only for text containing a colon. Since they run after the keyword overrides above, a
        ' reference such as "Romans 8:28" under a checked translation ends on that translation's
        ' passage page rather than its keyword results.
        If YoungsLiteralTranslationToolStripMenuItem.Checked = True And TextBox1.Text.Contains(":") Then WebBrowser3.Navigate("http://bibleresources.bible.com/passagesearchresults.php?passage1=" & TextBox1.Text & "&version1=15")
        If NASBToolStripMenuItem.Checked = True And TextBox1.Text.Contains(":") Then WebBrowser3.Navigate("http://bibleresources.bible.com/passagesearchresults.php?passage1=" & TextBox1.Text & "&version1=49")
        If AmplifiedToolStripMenuItem.Checked = True And TextBox1.Text.Contains(":") Then WebBrowser3.Navigate("http://bibleresources.bible.com/passagesearchresults.php?passage1=" & TextBox1.Text & "&version1=45")
        If ESVToolStripMenuItem.Checked = True And TextBox1.Text.Contains(":") Then WebBrowser3.Navigate("http://bibleresources.bible.com/passagesearchresults.php?passage1=" & TextBox1.Text & "&version1=47")
        If DouayRheimsToolStripMenuItem.Checked = True And TextBox1.Text.Contains(":") Then WebBrowser3.Navigate("http://bibleresources.bible.com/passagesearchresults.php?passage1=" & TextBox1.Text & "&version1=63")

    End Sub


    ''' <summary>
    ''' Runs a video search for the selected history entry.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        ' Focus() tries to move input focus to the list and returns True only if that succeeds, so
        ' the search runs only when the list can take focus. The call also leaves the focus on
        ' this list.
        If ListBox5.Focus = True Then
            WebBrowser3.Navigate("http://www.youtube.com/results?search_query=" & ListBox5.Text)
        End If

        ' The message is set whether or not the navigation ran, using whatever text the list
        ' currently reports.
        Label16.Text = "Videos for " & ListBox5.Text & " have been retrieved."
    End Sub

    ''' <summary>
    ''' Resets the search state by emptying the text boxes and every history list that
    ''' Button1_Click, ListBox1_SelectedIndexChanged and ListBox6_SelectedIndexChanged append to.
    ''' The seeded lists filled in Form1_Load are left intact.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        TextBox1.Clear()
        TextBox2.Clear()

        TextBox5.Clear()
        TextBox7.Clear()
        TextBox8.Clear()

        ListBox5.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        ListBox2.Items.Clear()
        ListBox7.Items.Clear()
        ' ListBox8 is cleared here although Button1_Click never adds to it; its entries come from
        ' book selections in ListBox1_SelectedIndexChanged.
        ListBox8.Items.Clear()
        ListBox16.Items.Clear()
        ListBox17.Items.Clear()
        ListBox18.Items.Clear()
        ListBox19.Items.Clear()
        ListBox20.Items.Clear()

        ' Form4's four history lists are emptied alongside this form's, so both forms stay in step
        ' with the same history.
        Form4.ListBox1.Items.Clear()
        Form4.ListBox2.Items.Clear()
        Form4.ListBox3.Items.Clear()
        Form4.ListBox4.Items.Clear()
    End Sub

    ''' <summary>
    ''' Copies the current search text into Label3.
    ''' </summary>
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Label3.Text = TextBox1.Text
    End Sub


    ''' <summary>
    ''' Opens the Wikipedia article whose title is the selected entry, appended to the wiki path as
    ''' typed.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged

        ' The status is set before the focus test, so it changes even when no page is loaded.
        Label16.Text = "Wikipedia entry for " & ListBox3.Text & " has been retrieved."
        If ListBox3.Focus = True Then
            WebBrowser3.Navigate("http://en.wikipedia.org/wiki/" & ListBox3.Text)
        End If

    End Sub

    ''' <summary>
    ''' Process.Start with an address hands it to the system's default browser, outside WebBrowser3.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.author-site.example")
    End Sub

    ''' <summary>
    ''' Runs an Amazon keyword search for the selected entry, with the status set before the focus
    ''' test as in ListBox3_SelectedIndexChanged.
    ''' </summary>
    Private Sub ListBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox4.SelectedIndexChanged
        Label16.Text = "Now displaying Amazon results for " & ListBox4.Text & "."
        If ListBox4.Focus = True Then
            WebBrowser3.Navigate("http://www.amazon.com/s/ref=nb_sb_noss?url=search-alias%3Daps&field-keywords=" & ListBox4.Text)
        End If
    End Sub

    ''' <summary>
    ''' Seeds the fixed pick lists and the default menu state once, when the form loads. The history
    ''' lists start empty and fill only through searches and selections.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label16.Text = "Welcome To Prophecy Expert v3.0: Your personal research assistant."
        ' These checks are the starting defaults that Button1_Click and
        ' ListBox1_SelectedIndexChanged read; no translation or study branch in those handlers is
        ' active until the user checks another item.
        KJVToolStripMenuItem.Checked = True
        DefaultToolStripMenuItem2.Checked = True

        ' Book names are stored lowercase with underscores instead of spaces, such as "1_samuel",
        ' because ListBox1_SelectedIndexChanged puts the item text straight into a page path. A
        ' selected "1_samuel" therefore opens the page at "1_samuel/1.htm" on the scripture site.
        ListBox1.Items.Add("genesis")
        ListBox1.Items.Add("exodus")
        ListBox1.Items.Add("leviticus")
        ListBox1.Items.Add("numbers")
        ListBox1.Items.Add("deuteronomy")
        ListBox1.Items.Add("joshua")
        ListBox1.Items.Add("judges")
        ListBox1.Items.Add("ruth")
        ListBox1.Items.Add("1_samuel")
        ListBox1.Items.Add("2_samuel")
        ListBox1.Items.Add("1_kings")
        ListBox1.Items.Add("2_kings")
        ListBox1.Items.Add("1_chronicles")
        ListBox1.Items.Add("2_chronicles")
        ListBox1.Items.Add("ezra")
        ListBox1.Items.Add("nehemiah")
        ListBox1.Items.Add("esther")
        ListBox1.Items.Add("job")
        ListBox1.Items.Add("psalms")
        ListBox1.Items.Add("proverbs")
        ListBox1.Items.Add("ecclesiastes")
        ListBox1.Items.Add("songs")
        ListBox1.Items.Add("isaiah")
        ListBox1.Items.Add("jeremiah")
        ListBox1.Items.Add("lamentations")
        ListBox1.Items.Add("ezekiel")
        ListBox1.Items.Add("daniel")
        ListBox1.Items.Add("hosea")
        ListBox1.Items.Add("joel")
        ListBox1.Items.Add("amos")
        ListBox1.Items.Add("obadiah")
        ListBox1.Items.Add("jonah")
        ListBox1.Items.Add("micah")
        ListBox1.Items.Add("nahum")
        ListBox1.Items.Add("habakkuk")
        ListBox1.Items.Add("zephaniah")
        ListBox1.Items.Add("haggai")
        ListBox1.Items.Add("zechariah")
        ListBox1.Items.Add("malachi")
        ListBox1.Items.Add("matthew")
        ListBox1.Items.Add("mark")
        ListBox1.Items.Add("luke")
        ListBox1.Items.Add("john")
        ListBox1.Items.Add("acts")
        ListBox1.Items.Add("romans")
        ListBox1.Items.Add("1_corinthians")
        ListBox1.Items.Add("2_corinthians")
        ListBox1.Items.Add("galatians")
        ListBox1.Items.Add("ephesians")
        ListBox1.Items.Add("philippians")
        ListBox1.Items.Add("colossians")
        ListBox1.Items.Add("1_thessalonians")
        ListBox1.Items.Add("2_thessalonians")
        ListBox1.Items.Add("1_timothy")
        ListBox1.Items.Add("2_timothy")
        ListBox1.Items.Add("titus")
        ListBox1.Items.Add("philemon")
        ListBox1.Items.Add("hebrews")
        ListBox1.Items.Add("james")
        ListBox1.Items.Add("1_peter")
        ListBox1.Items.Add("2_peter")
        ListBox1.Items.Add("1_john")
        ListBox1.Items.Add("2_john")
        ListBox1.Items.Add("3_john")
        ListBox1.Items.Add("jude")
        ListBox1.Items.Add("revelation")


        ' Topic terms are kept in display case with spaces; ListBox6_SelectedIndexChanged passes
        ' them as keywords to the search and copies them into the history lists.
        ListBox6.Items.Add("Angel")
        ListBox6.Items.Add("Angel of The Lord")
        ListBox6.Items.Add("Antichrist")
        ListBox6.Items.Add("Archangel")
        ListBox6.Items.Add("Caught Up")
        ListBox6.Items.Add("Cherub")
        ListBox6.Items.Add("Devil")
        ListBox6.Items.Add("Feast")
        ListBox6.Items.Add("Giants")
        ListBox6.Items.Add("Great Tribulation")
        ListBox6.Items.Add("Jubilee")
        ListBox6.Items.Add("Lion Men")
        ListBox6.Items.Add("Living Creatures")
        ListBox6.Items.Add("Lucifer")
        ListBox6.Items.Add("Man of Sin")
        ListBox6.Items.Add("Mighty Men")
        ListBox6.Items.Add("Miracle")
        ListBox6.Items.Add("Nephilim")
        ListBox6.Items.Add("Prophet")
        ListBox6.Items.Add("Prophecy")
        ListBox6.Items.Add("Rapture")
        ListBox6.Items.Add("Sabbath")
        ListBox6.Items.Add("Satan")
        ListBox6.Items.Add("Second Coming")
        ListBox6.Items.Add("Seraphim")
        ListBox6.Items.Add("Serpent Seed")
        ListBox6.Items.Add("Sign")
        ListBox6.Items.Add("Sons of God")
        ListBox6.Items.Add("Sorcerer")
        ListBox6.Items.Add("Spirit")
        ListBox6.Items.Add("Tabernacle")
        ListBox6.Items.Add("Temple")
        ListBox6.Items.Add("Tribulation")
        ListBox6.Items.Add("Virgin Birth")
        ListBox6.Items.Add("Watchers")
        ListBox6.Items.Add("Witch")
        ListBox6.Items.Add("Wizard")
        ListBox6.Items.Add("Wrath of God")

        ' Place names are lowercase like the ListBox1 entries, as they become bibleatlas.org page
        ' names in ListBox9_SelectedIndexChanged.
        ListBox9.Items.Add("bethel")
        ListBox9.Items.Add("canaan")
        ListBox9.Items.Add("corinth")
        ListBox9.Items.Add("edom")
        ListBox9.Items.Add("emmaus")
        ListBox9.Items.Add("ephesus")
        ListBox9.Items.Add("gath")
        ListBox9.Items.Add("gomorrah")
        ListBox9.Items.Add("hebron")
        ListBox9.Items.Add("israel")
        ListBox9.Items.Add("jerusalem")
        ListBox9.Items.Add("judah")
        ListBox9.Items.Add("judea")
        ListBox9.Items.Add("moab")
        ListBox9.Items.Add("salem")
        ListBox9.Items.Add("sardis")
        ListBox9.Items.Add("sidon")
        ListBox9.Items.Add("sinai")
        ListBox9.Items.Add("smyrna")
        ListBox9.Items.Add("sodom")
        ListBox9.Items.Add("tyre")
        ListBox9.Items.Add("zoar")

        ' A short fixed list of subject titles.
        ListBox10.Items.Add("Antichrist")
        ListBox10.Items.Add("Christmas")
        ListBox10.Items.Add("Fall of Man")
        ListBox10.Items.Add("Fall of Satan")
        ListBox10.Items.Add("Nephilim")
        ListBox10.Items.Add("Rapture")
        ListBox10.Items.Add("Stem Cells")

        ' ListBox11, ListBox12 and ListBox13 receive the same 66 book names in display form, with
        ' capitals and spaces, unlike the path-ready form used in ListBox1.
        ListBox11.Items.Add("Genesis")
        ListBox11.Items.Add("Exodus")
        ListBox11.Items.Add("Leviticus")
        ListBox11.Items.Add("Numbers")
        ListBox11.Items.Add("Deuteronomy")
        ListBox11.Items.Add("Joshua")
        ListBox11.Items.Add("Judges")
        ListBox11.Items.Add("Ruth")
        ListBox11.Items.Add("1 Samuel")
        ListBox11.Items.Add("2 Samuel")
        ListBox11.Items.Add("1 Kings")
        ListBox11.Items.Add("2 Kings")
        ListBox11.Items.Add("1 Chronicles")
        ListBox11.Items.Add("2 Chronicles")
        ListBox11.Items.Add("Ezra")
        ListBox11.Items.Add("Nehemiah")
        ListBox11.Items.Add("Esther")
        ListBox11.Items.Add("Job")
        ListBox11.Items.Add("Psalms")
        ListBox11.Items.Add("Proverbs")
        ListBox11.Items.Add("Ecclesiastes")
        ListBox11.Items.Add("Song of Solomon")
        ListBox11.Items.Add("Isaiah")
        ListBox11.Items.Add("Jeremiah")
        ListBox11.Items.Add("Lamentations")
        ListBox11.Items.Add("Ezekiel")
        ListBox11.Items.Add("Daniel")
        ListBox11.Items.Add("Hosea")
        ListBox11.Items.Add("Joel")
        ListBox11.Items.Add("Amos")
        ListBox11.Items.Add("Obadiah")
        ListBox11.Items.Add("Jonah")
        ListBox11.Items.Add("Micah")
        ListBox11.Items.Add("Nahum")
        ListBox11.Items.Add("Habakkuk")
        ListBox11.Items.Add("Zephaniah")
        ListBox11.Items.Add("Haggai")
        ListBox11.Items.Add("Zechariah")
        ListBox11.Items.Add("Malachi")
        ListBox11.Items.Add("Matthew")
        ListBox11.Items.Add("Mark")
        ListBox11.Items.Add("Luke")
        ListBox11.Items.Add("John")
        ListBox11.Items.Add("Acts")
        ListBox11.Items.Add("Romans")
        ListBox11.Items.Add("1 Corinthians")
        ListBox11.Items.Add("2 Corinthians")
        ListBox11.Items.Add("Galatians")
        ListBox11.Items.Add("Ephesians")
        ListBox11.Items.Add("Philippians")
        ListBox11.Items.Add("Colossians")
        ListBox11.Items.Add("1 Thessalonians")
        ListBox11.Items.Add("2 Thessalonians")
        ListBox11.Items.Add("1 Timothy")
        ListBox11.Items.Add("2 Timothy")
        ListBox11.Items.Add("Titus")
        ListBox11.Items.Add("Philemon")
        ListBox11.Items.Add("Hebrews")
        ListBox11.Items.Add("James")
        ListBox11.Items.Add("1 Peter")
        ListBox11.Items.Add("2 Peter")
        ListBox11.Items.Add("1 John")
        ListBox11.Items.Add("2 John")
        ListBox11.Items.Add("3 John")
        ListBox11.Items.Add("Jude")
        ListBox11.Items.Add("Revelation")

        ListBox12.Items.Add("Genesis")
        ListBox12.Items.Add("Exodus")
        ListBox12.Items.Add("Leviticus")
        ListBox12.Items.Add("Numbers")
        ListBox12.Items.Add("Deuteronomy")
        ListBox12.Items.Add("Joshua")
        ListBox12.Items.Add("Judges")
        ListBox12.Items.Add("Ruth")
        ListBox12.Items.Add("1 Samuel")
        ListBox12.Items.Add("2 Samuel")
        ListBox12.Items.Add("1 Kings")
        ListBox12.Items.Add("2 Kings")
        ListBox12.Items.Add("1 Chronicles")
        ListBox12.Items.Add("2 Chronicles")
        ListBox12.Items.Add("Ezra")
        ListBox12.Items.Add("Nehemiah")
        ListBox12.Items.Add("Esther")
        ListBox12.Items.Add("Job")
        ListBox12.Items.Add("Psalms")
        ListBox12.Items.Add("Proverbs")
        ListBox12.Items.Add("Ecclesiastes")
        ListBox12.Items.Add("Song of Solomon")
        ListBox12.Items.Add("Isaiah")
        ListBox12.Items.Add("Jeremiah")
        ListBox12.Items.Add("Lamentations")
        ListBox12.Items.Add("Ezekiel")
        ListBox12.Items.Add("Daniel")
        ListBox12.Items.Add("Hosea")
        ListBox12.Items.Add("Joel")
        ListBox12.Items.Add("Amos")
        ListBox12.Items.Add("Obadiah")
        ListBox12.Items.Add("Jonah")
        ListBox12.Items.Add("Micah")
        ListBox12.Items.Add("Nahum")
        ListBox12.Items.Add("Habakkuk")
        ListBox12.Items.Add("Zephaniah")
        ListBox12.Items.Add("Haggai")
        ListBox12.Items.Add("Zechariah")
        ListBox12.Items.Add("Malachi")
        ListBox12.Items.Add("Matthew")
        ListBox12.Items.Add("Mark")
        ListBox12.Items.Add("Luke")
        ListBox12.Items.Add("John")
        ListBox12.Items.Add("Acts")
        ListBox12.Items.Add("Romans")
        ListBox12.Items.Add("1 Corinthians")
        ListBox12.Items.Add("2 Corinthians")
        ListBox12.Items.Add("Galatians")
        ListBox12.Items.Add("Ephesians")
        ListBox12.Items.Add("Philippians")
        ListBox12.Items.Add("Colossians")
        ListBox12.Items.Add("1 Thessalonians")
        ListBox12.Items.Add("2 Thessalonians")
        ListBox12.Items.Add("1 Timothy")
        ListBox12.Items.Add("2 Timothy")
        ListBox12.Items.Add("Titus")
        ListBox12.Items.Add("Philemon")
        ListBox12.Items.Add("Hebrews")
        ListBox12.Items.Add("James")
        ListBox12.Items.Add("1 Peter")
        ListBox12.Items.Add("2 Peter")
        ListBox12.Items.Add("1 John")
        ListBox12.Items.Add("2 John")
        ListBox12.Items.Add("3 John")
        ListBox12.Items.Add("Jude")
        ListBox12.Items.Add("Revelation")


        ListBox13.Items.Add("Genesis")
        ListBox13.Items.Add("Exodus")
        ListBox13.Items.Add("Leviticus")
        ListBox13.Items.Add("Numbers")
        ListBox13.Items.Add("Deuteronomy")
        ListBox13.Items.Add("Joshua")
        ListBox13.Items.Add("Judges")
        ListBox13.Items.Add("Ruth")
        ListBox13.Items.Add("1 Samuel")
        ListBox13.Items.Add("2 Samuel")
        ListBox13.Items.Add("1 Kings")
        ListBox13.Items.Add("2 Kings")
        ListBox13.Items.Add("1 Chronicles")
        ListBox13.Items.Add("2 Chronicles")
        ListBox13.Items.Add("Ezra")
        ListBox13.Items.Add("Nehemiah")
        ListBox13.Items.Add("Esther")
        ListBox13.Items.Add("Job")
        ListBox13.Items.Add("Psalms")
        ListBox13.Items.Add("Proverbs")
        ListBox13.Items.Add("Ecclesiastes")
        ListBox13.Items.Add("Song of Solomon")
        ListBox13.Items.Add("Isaiah")
        ListBox13.Items.Add("Jeremiah")
        ListBox13.Items.Add("Lamentations")
        ListBox13.Items.Add("Ezekiel")
        ListBox13.Items.Add("Daniel")
        ListBox13.Items.Add("Hosea")
        ListBox13.Items.Add("Joel")
        ListBox13.Items.Add("Amos")
        ListBox13.Items.Add("Obadiah")
        ListBox13.Items.Add("Jonah")
        ListBox13.Items.Add("Micah")
        ListBox13.Items.Add("Nahum")
        ListBox13.Items.Add("Habakkuk")
        ListBox13.Items.Add("Zephaniah")
        ListBox13.Items.Add("Haggai")
        ListBox13.Items.Add("Zechariah")
        ListBox13.Items.Add("Malachi")
        ListBox13.Items.Add("Matthew")
        ListBox13.Items.Add("Mark")
        ListBox13.Items.Add("Luke")
        ListBox13.Items.Add("John")
        ListBox13.Items.Add("Acts")
        ListBox13.Items.Add("Romans")
        ListBox13.Items.Add("1 Corinthians")
        ListBox13.Items.Add("2 Corinthians")
        ListBox13.Items.Add("Galatians")
        ListBox13.Items.Add("Ephesians")
        ListBox13.Items.Add("Philippians")
        ListBox13.Items.Add("Colossians")
        ListBox13.Items.Add("1 Thessalonians")
        ListBox13.Items.Add("2 Thessalonians")
        ListBox13.Items.Add("1 Timothy")
        ListBox13.Items.Add("2 Timothy")
        ListBox13.Items.Add("Titus")
        ListBox13.Items.Add("Philemon")
        ListBox13.Items.Add("Hebrews")
        ListBox13.Items.Add("James")
        ListBox13.Items.Add("1 Peter")
        ListBox13.Items.Add("2 Peter")
        ListBox13.Items.Add("1 John")
        ListBox13.Items.Add("2 John")
        ListBox13.Items.Add("3 John")
        ListBox13.Items.Add("Jude")
        ListBox13.Items.Add("Revelation")

        ' ListBox27 and ListBox30 are each seeded with two titles.
        ListBox27.Items.Add("Religion and Relationship")
        ListBox27.Items.Add("Serpent Seed: Debunked")

        ListBox30.Items.Add("Ancient Myths and The Bible")
        ListBox30.Items.Add("As The Days of Noah Were")


    End Sub

    ''' <summary>
    ''' Runs the default keyword search for the chosen topic and copies it into five history lists,
    ''' so the dictionary, Wikipedia, Amazon and video handlers can look the topic up next.
    ''' </summary>
    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        If ListBox6.Focus = True Then
            WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?keyword=" & ListBox6.Text & "&multiplemethod=all&matchwholewords=1&version1=9&numpageresults=25&sortorder=bookorder")
        End If
        ' Each test calls Focus() again, so every addition depends on that call succeeding at that
        ' point. Repeat selections add duplicate entries.
        If ListBox6.Focus = True Then
            ListBox2.Items.Add(ListBox6.Text)
        End If
        If ListBox6.Focus = True Then
            ListBox3.Items.Add(ListBox6.Text)
        End If
        If ListBox6.Focus = True Then
            ListBox4.Items.Add(ListBox6.Text)
        End If
        If ListBox6.Focus = True Then
            ListBox5.Items.Add(ListBox6.Text)
        End If
        If ListBox6.Focus = True Then
            ListBox7.Items.Add(ListBox6.Text)
        End If

    End Sub

    ''' <summary>
    ''' Opens the first chapter of the selected book and records the book in six history lists. The
    ''' last three lines then switch to the lexicon, cross-reference or multi-language page when
    ''' their menu item is checked.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' The status changes only in cross-reference mode; in every other mode this handler leaves
        ' Label16 as it was.
        If CrossReferenceToolStripMenuItem.Checked = True And ListBox1.Focus = True Then
            Label16.Text = "Your cross reference results for " & ListBox1.Text & " have been retrieved."
        End If
        If ListBox1.Focus = True Then
            ' The item text becomes a path segment, so "genesis" loads "genesis/1.htm". This is
            ' why the ListBox1 entries must stay lowercase and underscored.
            WebBrowser3.Navigate("http://kjvs.scripturetext.com/" & ListBox1.Text & "/1.htm")
        End If
        ' ListBox8 receives the book here too, which Button1_Click does not do; Button2_Click
        ' clears it with the others.
        If ListBox1.Focus = True Then
            ListBox2.Items.Add(ListBox1.Text)
        End If
        If ListBox1.Focus = True Then
            ListBox3.Items.Add(ListBox1.Text)
        End If
        If ListBox1.Focus = True Then
            ListBox4.Items.Add(ListBox1.Text)
        End If
        If ListBox1.Focus = True Then
            ListBox5.Items.Add(ListBox1.Text)
        End If
        If ListBox1.Focus = True Then
            ListBox7.Items.Add(ListBox1.Text)
        End If
        If ListBox1.Focus = True Then
            ListBox8.Items.Add(ListBox1.Text)
        End If
        ' These three overrides have no focus test, so they run on every selection change,
        ' replacing the chapter page with the "1-1.htm" page of the chosen study site. If more
        ' than one is checked, the multi-language line runs last and wins.
        If LexiconToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://biblelexicon.org/" & ListBox1.Text & "/1-1.htm")
        If CrossReferenceToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://bibletab.com/" & ListBox1.Text & "/1-1.htm")
        If MultiLanguageToolStripMenuItem.Checked = True Then WebBrowser3.Navigate("http://mlbible.com/" & ListBox1.Text & "/1-1.htm")

    End Sub


    ''' <summary>
    ''' Looks up the selected history entry on the dictionary site, appending the text to the browse
    ''' path as it stands.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If ListBox2.Focus = True Then
            WebBrowser3.Navigate("http://dictionary.reference.com/browse/" & ListBox2.Text)
        End If

        ' The status is set whether or not the focus test let the navigation run.
        Label16.Text = "Definitions for " & ListBox2.Text & " have been retrieved."
    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged


    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub
End Class
