' Holds the event handlers that drive the form's embedded browser, WebBrowser3, along with the
' menu checkmarks that act as radio groups. Menu items and buttons either load a fixed page or
' build an address by appending a text box's contents to a fixed prefix. The ListBox11 handler
' maps a selected book name to an audio page by exact text comparison. Layout handlers resize
' WebBrowser3 and show or hide TextBox3, TextBox4 and TabControl1, so which panels are visible
' depends on the handler that ran last rather than on any stored mode. The Bible-version and
' study-mode groups keep one item checked by having each handler clear every other item in its
' group, and Label16 serves as a shared status line that several handlers overwrite.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two menu items are listed in Handles, so both open the same world-news page; adding another
    ''' entry point means extending this Handles list rather than writing a new handler.
    ''' </summary>
    Private Sub BBCWorldNewsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBCWorldNewsToolStripMenuItem.Click, WorldNewsToolStripMenuItem1.Click
        WebBrowser3.Navigate("http://www.bbc.co.uk/news/world/")
    End Sub

    ''' <summary>
    ''' Like the other news and link handlers here, this only calls Navigate; WebBrowser3 loads the
    ''' page asynchronously, so the call returns before the page has arrived and nothing else on the
    ''' form changes.
    ''' </summary>
    Private Sub MSNBCToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSNBCToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.msnbc.msn.com/id/3032507/ns/world_news/")
    End Sub

    Private Sub JerusalemPostToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JerusalemPostToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.jpost.com/")
    End Sub

    Private Sub DailyDevotionalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DailyDevotionalToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.odb.org/")
    End Sub

    Private Sub AlJazeeraToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlJazeeraToolStripMenuItem.Click
        WebBrowser3.Navigate("http://english.aljazeera.net/")
    End Sub

    Private Sub TheOmegaHourRadioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheOmegaHourRadioToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.blogtalkradio.com/radiohost")
    End Sub

    ''' <summary>
    ''' Register and SignUp share this handler, so both menu entries open the same forum page with
    ''' its referral query parameters unchanged.
    ''' </summary>
    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click, SignUpToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.ministry.example/prophecyforums/index.php?action=refferals;refferedby=1")
    End Sub

    ''' <summary>
    ''' This and the forum-board handlers below differ only in the board number in the query string;
    ''' each opens one board of the same forum in WebBrowser3.
    ''' </summary>
    Private Sub PrayerRequestsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrayerRequestsToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.ministry.example/prophecyforums/index.php?board=5.0")
    End Sub

    Private Sub ReportAProblemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportAProblemToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.ministry.example/prophecyforums/index.php?board=7.0")
    End Sub

    Private Sub WordsOfInspirationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WordsOfInspirationToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.ministry.example/prophecyforums/index.php?board=4.0")
    End Sub

    Private Sub IntroduceYourselfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntroduceYourselfToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.ministry.example/prophecyforums/index.php?board=1.0")
    End Sub

    Private Sub WeeklyBibleStudyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WeeklyBibleStudyToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.ministry.example/prophecyforums/index.php?board=3.0")
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Console.WriteLine(Date.Now.ToString("MMM ddd d HH:mm yyyy"))
    End Sub

    ''' <summary>
    ''' Both video handlers load a fixed video page into WebBrowser3 rather than an external player,
    ''' so Back and Forward on Button6 and Button7 can return from it.
    ''' </summary>
    Private Sub Video1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Video1ToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.youtube.com/watch?v=MwOO5OYcGSM")
    End Sub

    ''' <summary>
    ''' These three handlers each load one fixed site; none touches Label16 or the layout.
    ''' </summary>
    Private Sub DavidRuffinoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DavidRuffinoToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.speaker-one.example/")
    End Sub

    Private Sub JimWilhelmsenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JimWilhelmsenToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.speaker-two.example/")
    End Sub

    Private Sub ConnieHuftToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConnieHuftToolStripMenuItem.Click
        WebBrowser3.Navigate("http://speaker-three.example/")
    End Sub

    Private Sub Video2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Video2ToolStripMenuItem.Click
        WebBrowser3.Navigate("http://www.youtube.com/watch?v=qy24bydkNXo")
    End Sub

    ''' <summary>
    ''' Only navigates WebBrowser3 to the installer address; any download prompt comes from the
    ''' browser control, and nothing in this handler saves or runs the file.
    ''' </summary>
    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        WebBrowser3.Navigate("https://www.downloads.example/prophecyexpert/setup.exe")
    End Sub

    ''' <summary>
    ''' Default layout: flips the Default/Expert checkmark pair and gives WebBrowser3 the tallest
    ''' height set anywhere in this file.
    ''' </summary>
    Private Sub DefaultToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultToolStripMenuItem2.Click

        DefaultToolStripMenuItem2.Checked = True
        ExpertToolStripMenuItem.Checked = False

        ' 473 compares with 280 in Expert and Study and 300 after an import, so WebBrowser3 takes
        ' the space the hidden panels would otherwise use.
        WebBrowser3.Height = 473

        ' All three side panels are hidden; TextBox3 via Visible and the other two via Hide, which
        ' have the same effect, so only the browser remains in this area.
        TextBox3.Visible = False
        TextBox4.Hide()
        TabControl1.Hide()

    End Sub

    ''' <summary>
    ''' Expert layout: shows the notes box TextBox3 and TabControl1 beneath a shortened WebBrowser3,
    ''' and keeps TextBox4 hidden.
    ''' </summary>
    Private Sub ExpertToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExpertToolStripMenuItem.Click


        ' The status line is set before the layout changes, so it reads as the confirmation for
        ' this handler even if a later step fails.
        Label16.Text = "Your layout is now set to Expert."

        ' Persists My.Settings as it currently stands; nothing in this handler assigns a setting
        ' before the call, so what gets written is whatever earlier code left there.
        My.Settings.Save()


        ' The two layout items are kept mutually exclusive by hand, mirroring the Default handler.
        DefaultToolStripMenuItem2.Checked = False
        ExpertToolStripMenuItem.Checked = True

        ' 280 matches the Study layout height, leaving room below the browser for the 183-tall
        ' panels.
        WebBrowser3.Height = 280
        ' TextBox3 is made visible and sized to 330 wide, half of TabControl1's 660, with both set
        ' to the same 183 height.
        TextBox3.Visible = True
        TextBox3.Width = 330
        TextBox3.Height = 183

        ' TabControl1 is shown before it is resized; the order does not matter for the final
        ' layout because both width and height are set explicitly.
        TabControl1.Show()
        TabControl1.Width = 660
        TabControl1.Height = 183
        ' Hidden again so that switching from the Study or import layout to Expert does not leave
        ' the list box showing.
        TextBox4.Hide()


    End Sub

    ''' <summary>
    ''' FileOk fires only after the user confirms a name in SaveFileDialog2, so FileName is set by
    ''' the time this runs; cancelling never reaches this handler.
    ''' </summary>
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk

        Dim myfile As System.IO.StreamWriter
        ' The StreamWriter(String) constructor replaces an existing file rather than appending,
        ' and writes UTF-8 text.
        myfile = New System.IO.StreamWriter(SaveFileDialog2.FileName)
        myfile.Write(TextBox4.Text)
        ' Close flushes the buffered text to disk and releases the file; without it the file could
        ' be left empty or locked.
        myfile.Close()

    End Sub

    ''' <summary>
    ''' Only opens the dialog; the actual write happens in SaveFileDialog2_FileOk once the user
    ''' confirms, so the two handlers must stay paired.
    ''' </summary>
    Private Sub ExportStudyListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        SaveFileDialog2.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs after the user confirms a file in OpenFileDialog2 and switches to the list layout:
    ''' TextBox4 shown full width, WebBrowser3 at 300 and TextBox3 hidden; TabControl1 is left in
    ''' whatever state it was.
    ''' </summary>
    Private Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk

        TextBox4.Show()
        TextBox4.Width = 660
        WebBrowser3.Height = 300

        TextBox3.Visible = False


    End Sub

    ''' <summary>
    ''' Only opens the dialog; everything after confirmation is in OpenFileDialog2_FileOk.
    ''' </summary>
    Private Sub ImportStudyListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        OpenFileDialog2.ShowDialog()

    End Sub

    Private Sub ListBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ExpertToolStripMenuItem.Checked = False
        DefaultToolStripMenuItem2.Checked = False

    End Sub

    ''' <summary>
    ''' Study layout: TextBox4 replaces TextBox3 and TabControl1 below a 280-tall browser, and both
    ''' layout checkmarks are cleared so neither Default nor Expert appears selected.
    ''' </summary>
    Private Sub StudyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        TextBox3.Hide()

        WebBrowser3.Height = 280

        ExpertToolStripMenuItem.Checked = False
        DefaultToolStripMenuItem2.Checked = False

        ' Width is set before Show; TextBox4 spans 660, the same width TabControl1 gets in Expert.
        TextBox4.Width = 660
        TextBox4.Show()
        TabControl1.Hide()

    End Sub

    ''' <summary>
    ''' Bible-version group of seven items: each handler checks its own item and clears the other
    ''' six, which is the only thing keeping exactly one version checked.
    ''' </summary>
    Private Sub NASBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NASBToolStripMenuItem.Click

        NASBToolStripMenuItem.Checked = True
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Same checkmark pattern as Button10; the button also writes a status message, this menu
    ''' handler does not.
    ''' </summary>
    Private Sub KJVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KJVToolStripMenuItem.Click

        NASBToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = True
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Sets the status line first, then may run a keyword search, then updates the checkmarks.
    ''' </summary>
    Private Sub MSGToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSGToolStripMenuItem.Click

        Label16.Text = "Your Bible version preference has been updated to The Message."

        ' Checked is tested before it is set True below, so the search runs only when the item was
        ' already checked on entry; on a first pick from another version the test is False and no
        ' navigation happens.
        If MSGToolStripMenuItem.Checked = True Then

            ' TextBox1's text is inserted as typed into the keyword parameter; the remaining query
            ' parameters are fixed, including the page size of 25 results.
            WebBrowser3.Navigate("http://bibleresources.bible.com/keywordsearchresults.php?keyword=" & TextBox1.Text & "&multiplemethod=all&version1=65&numpageresults=25&sortorder=bookorder")

        End If

        ' Checkmarks are updated after the search, so the If above sees the state from before this
        ' click.
        NASBToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = True
        ESVToolStripMenuItem.Checked = False
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False


    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
    End Sub

    ''' <summary>
    ''' Mirrors Button11 without the status message; adding an eighth version means adding a line to
    ''' every handler in this group.
    ''' </summary>
    Private Sub ESVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ESVToolStripMenuItem.Click

        ESVToolStripMenuItem.Checked = True
        NASBToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Same pattern as Button13 but without a Label16 update; the clearing order differs from the
    ''' other handlers, which has no effect since all six are set False.
    ''' </summary>
    Private Sub AmplifiedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AmplifiedToolStripMenuItem.Click
        AmplifiedToolStripMenuItem.Checked = True
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        NASBToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Unlike the NASB, KJV, ESV and Amplified menu handlers, this one also reports the change on
    ''' Label16.
    ''' </summary>
    Private Sub DouayRheimsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DouayRheimsToolStripMenuItem.Click

        Label16.Text = "Your Bible version preference has been updated to Douay-Rheims 1899."

        DouayRheimsToolStripMenuItem.Checked = True
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False
        NASBToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Also reports on Label16; the clearing list covers all six other version items.
    ''' </summary>
    Private Sub YoungsLiteralTranslationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YoungsLiteralTranslationToolStripMenuItem.Click

        Label16.Text = "Your Bible version preference has been updated to Young's Literal Translation."

        YoungsLiteralTranslationToolStripMenuItem.Checked = True
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False
        NASBToolStripMenuItem.Checked = False
    End Sub

    Private Sub VerseSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Study-mode group of four items (Default, Lexicon, Cross Reference, Multi-Language): each
    ''' handler checks its own item and clears the other three; these handlers change only
    ''' checkmarks.
    ''' </summary>
    Private Sub DefaultToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultToolStripMenuItem3.Click
        LexiconToolStripMenuItem.Checked = False
        DefaultToolStripMenuItem3.Checked = True
        CrossReferenceToolStripMenuItem.Checked = False
        MultiLanguageToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Same four-item exclusivity as the Default handler; nothing here navigates or changes the
    ''' layout.
    ''' </summary>
    Private Sub LexiconToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LexiconToolStripMenuItem.Click
        DefaultToolStripMenuItem3.Checked = False
        LexiconToolStripMenuItem.Checked = True
        CrossReferenceToolStripMenuItem.Checked = False
        MultiLanguageToolStripMenuItem.Checked = False
    End Sub

    Private Sub CrossReferenceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CrossReferenceToolStripMenuItem.Click
        CrossReferenceToolStripMenuItem.Checked = True
        LexiconToolStripMenuItem.Checked = False
        DefaultToolStripMenuItem3.Checked = False
        MultiLanguageToolStripMenuItem.Checked = False
    End Sub

    Private Sub MultiLanguageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiLanguageToolStripMenuItem.Click
        MultiLanguageToolStripMenuItem.Checked = True
        CrossReferenceToolStripMenuItem.Checked = False
        LexiconToolStripMenuItem.Checked = False
        DefaultToolStripMenuItem3.Checked = False
    End Sub

    ''' <summary>
    ''' WebBrowser.GoBack returns False and does nothing when there is no earlier page; the return
    ''' value is ignored here.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        WebBrowser3.GoBack()

    End Sub

    ''' <summary>
    ''' GoForward likewise returns False without effect when there is no forward history.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        WebBrowser3.GoForward()

    End Sub

    ''' <summary>
    ''' Shared by Button8 and the HomePage menu item, so both write the same status message before
    ''' loading the home page.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, HomePageToolStripMenuItem.Click
        Label16.Text = "I am now returning you to the Prophecy Expert home page."
        WebBrowser3.Navigate("http://www.homepage.example")

    End Sub

    ''' <summary>
    ''' Reloads the page currently shown in WebBrowser3; if nothing has been loaded yet there is
    ''' nothing to reload.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        WebBrowser3.Refresh()

    End Sub

    ''' <summary>
    ''' Button counterparts of the version menu: Button10 to Button13 set KJV, ESV, NASB and
    ''' Amplified respectively, each with a Label16 message.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click


        Label16.Text = "Your Bible version preference has been updated to KJV."

        NASBToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = True
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Same seven-item clearing as ESVToolStripMenuItem_Click, plus the status message.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Label16.Text = "Your Bible version preference has been updated to ESV."

        ESVToolStripMenuItem.Checked = True
        NASBToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Same as NASBToolStripMenuItem_Click plus the status message.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click


        Label16.Text = "Your Bible version preference has been updated to NASB."

        NASBToolStripMenuItem.Checked = True
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        AmplifiedToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' Same as AmplifiedToolStripMenuItem_Click plus the status message; the message uses the
    ''' abbreviation AMP.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Label16.Text = "Your Bible version preference has been updated to AMP."

        AmplifiedToolStripMenuItem.Checked = True
        YoungsLiteralTranslationToolStripMenuItem.Checked = False
        DouayRheimsToolStripMenuItem.Checked = False
        KJVToolStripMenuItem.Checked = False
        MSGToolStripMenuItem.Checked = False
        ESVToolStripMenuItem.Checked = False
        NASBToolStripMenuItem.Checked = False

    End Sub

    ''' <summary>
    ''' Maps the selected book name to a dramatized-audio page by a chain of independent If tests on
    ''' ListBox11.Text; the names are distinct, so at most one test matches and at most one
    ''' navigation happens per change.
    ''' </summary>
    Private Sub ListBox11_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox11.SelectedIndexChanged

        ' Comparisons are against the item's exact text; a list entry spelled differently, or a
        ' cleared selection, matches no branch and the browser stays where it is.
        If ListBox11.Text = "Genesis" Then

            ' Each address carries the book's full chapter range, for example Genesis runs from
            ' chapter 1 to 50; a new book needs its own branch with its own range.
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Gen.1-Gen.50")

        End If

        If ListBox11.Text = "Exodus" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Exod.1-Exod.40")
        End If

        If ListBox11.Text = "Leviticus" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Lev.1-Lev.27")

        End If

        If ListBox11.Text = "Numbers" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Num.1-Num.36")
        End If

        If ListBox11.Text = "Deuteronomy" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Deut.1-Deut.34")
        End If

        If ListBox11.Text = "Joshua" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Josh.1-Josh.24")
        End If

        If ListBox11.Text = "Judges" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Judg.1-Judg.21")
        End If

        If ListBox11.Text = "Ruth" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Ruth.1-Ruth.4")
        End If

        If ListBox11.Text = "1 Samuel" Then

            ' Books with a leading number use a lowercase abbreviation with the digit first in the
            ' path, unlike the capitalised names elsewhere.
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1sam.1-1sam.31")
        End If

        If ListBox11.Text = "2 Samuel" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2sam.1-2sam.24")
        End If

        If ListBox11.Text = "1 Kings" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1kgs.1-1kgs.22")
        End If

        If ListBox11.Text = "2 Kings" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2kgs.1-2kgs.25")
        End If

        If ListBox11.Text = "1 Chronicles" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1chro.1-1chro.29")
        End If

        If ListBox11.Text = "2 Chronicles" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2chro.1-2chro.36")
        End If

        If ListBox11.Text = "Ezra" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Ezra.1-Ezra.10")
        End If

        If ListBox11.Text = "Nehemiah" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Neh.1-Neh.13")
        End If

        If ListBox11.Text = "Esther" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Esth.1-Esth.10")
        End If

        If ListBox11.Text = "Job" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Job.1-Job.42")
        End If

        If ListBox11.Text = "Psalms" Then

            ' Psalms is the longest range in the chain, chapters 1 to 150.
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Psa.1-Psa.150")
        End If

        If ListBox11.Text = "Proverbs" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Prov.1-Prov.31")
        End If

        If ListBox11.Text = "Ecclesiastes" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Ecc.1-Ecc.12")
        End If

        ' The list item must read "Song of Solomon" exactly for this branch to fire.
        If ListBox11.Text = "Song of Solomon" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Song.1-Song.8")
        End If

        If ListBox11.Text = "Isaiah" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Isa.1-Isa.66")
        End If

        If ListBox11.Text = "Jeremiah" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Jer.1-Jer.52")
        End If

        If ListBox11.Text = "Lamentations" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Lam.1-Lam.5")
        End If

        If ListBox11.Text = "Ezekiel" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Ezek.1-Ezek.48")
        End If

        If ListBox11.Text = "Daniel" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Dan.1-Dan.12")
        End If

        If ListBox11.Text = "Hosea" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Hosea.1-Hosea.14")
        End If

        If ListBox11.Text = "Joel" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Joel.1-Joel.3")
        End If

        If ListBox11.Text = "Amos" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Amos.1-Amos.9")
        End If

        If ListBox11.Text = "Obadiah" Then

            ' Obadiah is given a single chapter rather than a range; Philemon, 2 John, 3 John and
            ' Jude below follow the same form.
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Obad.1")
        End If

        If ListBox11.Text = "Jonah" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Jonah.1-Jonah.4")
        End If

        If ListBox11.Text = "Micah" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Micah.1-Micah.7")
        End If

        If ListBox11.Text = "Nahum" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Nahum.1-Nahum.3")
        End If

        If ListBox11.Text = "Habakkuk" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Hab.1-Hab.3")
        End If

        If ListBox11.Text = "Zephaniah" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Zeph.1-Zeph.3")
        End If

        If ListBox11.Text = "Haggai" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Hag.1-Hag.2")
        End If

        If ListBox11.Text = "Zechariah" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Zech.1-Zech.14")
        End If

        If ListBox11.Text = "Malachi" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Mal.1-Mal.4")
        End If

        ' The list continues past Malachi into the New Testament with the same pattern, so the
        ' chain's order matches the list order but matching does not depend on it.
        If ListBox11.Text = "Matthew" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Matt.1-Matt.28")
        End If

        If ListBox11.Text = "Mark" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Mark.1-Mark.16")
        End If

        If ListBox11.Text = "Luke" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Luke.1-Luke.24")
        End If

        If ListBox11.Text = "John" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/John.1-John.21")
        End If

        If ListBox11.Text = "Acts" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Acts.1-Acts.28")
        End If

        If ListBox11.Text = "Romans" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Rom.1-Rom.16")
        End If

        If ListBox11.Text = "1 Corinthians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1cor.1-1cor.16")
        End If

        If ListBox11.Text = "2 Corinthians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2cor.1-2cor.13")
        End If

        If ListBox11.Text = "Galatians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Gal.1-Gal.6")
        End If

        If ListBox11.Text = "Ephesians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Eph.1-Eph.6")
        End If

        If ListBox11.Text = "Philippians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Phil.1-Phil.4")
        End If

        If ListBox11.Text = "Colossians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Col.1-Col.4")
        End If

        If ListBox11.Text = "1 Thessalonians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1thes.1-1thes.5")
        End If

        If ListBox11.Text = "2 Thessalonians" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2thes.1-2thes.3")
        End If

        If ListBox11.Text = "1 Timothy" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1tim.1-1tim.6")
        End If

        If ListBox11.Text = "2 Timothy" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2tim.1-2tim.4")
        End If

        If ListBox11.Text = "Titus" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Tit.1-Tit.3")
        End If

        If ListBox11.Text = "Philemon" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Phile.1")
        End If

        If ListBox11.Text = "Hebrews" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Heb.1-Heb.13")
        End If

        If ListBox11.Text = "James" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Jas.1-Jas.5")
        End If

        If ListBox11.Text = "1 Peter" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1pet.1-1pet.5")
        End If

        If ListBox11.Text = "2 Peter" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2pet.1-2pet.3")
        End If

        If ListBox11.Text = "1 John" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/1john.1-1john.5")
        End If

        If ListBox11.Text = "2 John" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/2john.1")
        End If

        If ListBox11.Text = "3 John" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/3john.1")
        End If

        If ListBox11.Text = "Jude" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Jude.1")
        End If

        ' Last branch; no Else follows, so any unmatched text simply ends the handler without
        ' feedback.
        If ListBox11.Text = "Revelation" Then

            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/kjv/Rev.1-Rev.22")
        End If

    End Sub

    ''' <summary>
    ''' Appends TextBox5's text as typed to the lookup path; an empty box loads the bare browse
    ''' path.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        WebBrowser3.Navigate("http://thesaurus.com/browse/" & TextBox5.Text)
    End Sub

    ''' <summary>
    ''' Same append pattern as Button14, using TextBox6 for the name lookup.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        WebBrowser3.Navigate("http://www.behindthename.com/name/" & TextBox6.Text)
    End Sub

    ''' <summary>
    ''' Wraps TextBox7's text between the path and a .htm suffix, so an entry of 430 yields a path
    ''' ending in 430.htm; whatever is typed, including spaces or letters, goes in unchanged.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        WebBrowser3.Navigate("http://strongsnumbers.com/hebrew/" & TextBox7.Text & ".htm")
    End Sub
End Class
