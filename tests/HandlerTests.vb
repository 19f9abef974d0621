Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test hands its steps to UI.Run, which runs them on the shared message-loop thread against a
''' freshly shown default Form1. Controls are therefore driven and read on the thread that owns
''' them. The tests run one at a time because they share that window.
''' </summary>
Public Class HandlerTests

    ' What the dialog does once a name is confirmed, without waiting on the modal dialog.
    Private Shared Sub Confirm(ByVal dialog As FileDialog, ByVal file As String)
        ' FileName is set before the event is raised so that the form's FileOk handler, which the
        ' test expects to save to or load from this path, sees it.
        dialog.FileName = file
        ' OnFileOk is protected, so reflection with the NonPublic and Instance flags is needed to
        ' reach it. Invoking it raises FileOk with a new, uncancelled CancelEventArgs, as clicking
        ' OK would, without blocking on a modal window.
        GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New CancelEventArgs()})
    End Sub

    <Fact>
    Sub NotesAreSavedAndOpened()
        UI.Run(Sub(f)
                   ' GetTempFileName creates an empty file with a unique name, so each run works
                   ' on its own path.
                   Dim file = Path.GetTempFileName()
                   f.TextBox3.Text = "Daniel 9" & vbNewLine & "seventy weeks"
                   Confirm(f.SaveFileDialog1, file)
                   ' Saving must write the box's text exactly, newline included, with nothing
                   ' added.
                   Assert.Equal(f.TextBox3.Text, IO.File.ReadAllText(file))
                   ' Overwriting the file with different text proves that opening reads from disk
                   ' rather than leaving the saved text in the box.
                   IO.File.WriteAllText(file, "Revelation 13")
                   Confirm(f.OpenFileDialog1, file)
                   Assert.Equal("Revelation 13", f.TextBox3.Text)
                   ' Saving and opening are also expected to leave the notes box visible.
                   Assert.True(f.TextBox3.Visible)
                   IO.File.Delete(file)
               End Sub)
    End Sub

    <Fact>
    Sub TakeNotesAddsTheBoxAsALine()
        UI.Run(Sub(f)
                   f.TextBox2.Text = "Ezekiel 38"
                   ' Each click is expected to append the first box's text and a newline to the
                   ' notes box. Two clicks therefore give two lines in click order, with a
                   ' trailing newline.
                   f.Button3.PerformClick()
                   f.TextBox2.Text = "Ezekiel 39"
                   f.Button3.PerformClick()
                   Assert.Equal("Ezekiel 38" & vbNewLine & "Ezekiel 39" & vbNewLine, f.TextBox3.Text)
                   Assert.True(f.TextBox3.Visible)
                   ' Taking notes is also expected to set the browser's height to 280.
                   Assert.Equal(280, f.WebBrowser3.Height)
               End Sub)
    End Sub

    <Fact>
    Sub WriteAndRestoreKeepTheNotesInSettings()
        UI.Run(Sub(f)
                   ' A new GUID makes the text unique per run, so a value left in settings by an
                   ' earlier run cannot pass the check.
                   Dim notes = "kept " & Guid.NewGuid().ToString()
                   f.TextBox3.Text = notes
                   f.Button4.PerformClick()
                   ' Reload discards in-memory setting values and rereads the stored ones. The
                   ' restore below then proves that the write reached storage and was not only
                   ' held in memory.
                   prophecyexpert.My.Settings.Reload()
                   ' Clearing the box first means only the restore can bring the text back.
                   f.TextBox3.Clear()
                   f.Button5.PerformClick()
                   Assert.Equal(notes, f.TextBox3.Text)
                   Assert.True(f.TextBox3.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub OneThemeIsCheckedAndColoursTheWindow()
        UI.Run(Sub(f)
                   Dim themes As New Dictionary(Of ToolStripMenuItem, Color) From {
                       {f.AmericanToolStripMenuItem, Color.DarkRed}, {f.ChristmasToolStripMenuItem, Color.DarkGreen}, {f.BlackToolStripMenuItem, Color.Black},
                       {f.DefaultToolStripMenuItem, Color.SteelBlue}, {f.DefaultToolStripMenuItem1, Color.FromArgb(0, 0, 64)}}
                   For Each theme In themes
                       theme.Key.PerformClick()
                       ' The assertion compares sequences element by element, so it fails if no
                       ' item is checked or if a second item stays checked.
                       Assert.Equal({theme.Key}, themes.Keys.Where(Function(i) i.Checked))
                       Assert.Equal(theme.Value, f.BackColor)
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub CloseClosesTheWindow()
        UI.Run(Sub(f)
                   f.CloseToolStripMenuItem.PerformClick()
                   ' Closing a shown, non-modal form disposes it, so IsDisposed shows the window
                   ' was closed rather than hidden.
                   Assert.True(f.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub AboutAndHelpShowTheTitle()
        UI.Run(Sub(f)
                   f.AboutToolStripMenuItem.PerformClick()
                   Assert.Equal("Prophecy Expert v3.0", f.Label16.Text)
                   ' Blanking the label between the clicks proves that Help sets the title itself
                   ' rather than leaving About's text in place.
                   f.Label16.Text = ""
                   f.HelpToolStripMenuItem1.PerformClick()
                   Assert.Equal("Prophecy Expert v3.0", f.Label16.Text)
               End Sub)
    End Sub

    <Fact>
    Sub StrongsDialogOpensFromLexiconsAndSearchesInForm1()
        UI.Run(Sub(f)
                   f.HebrewToolStripMenuItem.PerformClick()
                   ' This is the default instance, the same object the menu click showed.
                   Dim dialog = prophecyexpert.My.Forms.Form2
                   Assert.True(dialog.Visible)
                   dialog.TextBox1.Text = "7225"
                   dialog.Button1.PerformClick()
                   ' The dialog's searches load into Form1's browser, with the typed number placed
                   ' in the address.
                   UI.AssertPage("http://strongsnumbers.com/hebrew/7225.htm", f)
                   dialog.TextBox2.Text = "746"
                   dialog.Button2.PerformClick()
                   UI.AssertPage("http://strongsnumbers.com/greek/746.htm", f)
                   dialog.Button3.PerformClick()
                   ' Button3 is expected to clear both number boxes.
                   Assert.Equal({"", ""}, {dialog.TextBox1.Text, dialog.TextBox2.Text})
                   ' Closing disposes the default instance, and My.Forms builds a new one on next
                   ' access, so no later test sees this dialog.
                   dialog.Close()
               End Sub)
    End Sub

    <Fact>
    Sub SocialButtonsOpenTheirSites()
        UI.Run(Sub(f)
                   ' Each assertion follows a fresh change of checked button, and every change is
                   ' expected to navigate the browser.
                   f.RadioButton3.Checked = True
                   UI.AssertPage("http://www.facebook.com", f)
                   f.RadioButton2.Checked = True
                   UI.AssertPage("http://www.twitter.com", f)
                   f.RadioButton1.Checked = True
                   UI.AssertPage("http://www.youtube.com", f)
               End Sub)
    End Sub

    <Fact>
    Sub SideListsOpenTheirItem()
        UI.Run(Sub(f)
                   ' The search is expected to add the term to ListBox7. Without it, IndexOf
                   ' returns -1 and Pick leaves nothing selected, so no page would load.
                   UI.Submit(f, "Nephilim")
                   UI.Pick(f.ListBox7, "Nephilim")
                   UI.AssertPage("http://images.google.com/images?q=Nephilim", f)
                   ' ListBox1 is picked first because the test then expects ListBox8 to hold the
                   ' same item.
                   UI.Pick(f.ListBox1, "1_samuel")
                   UI.Pick(f.ListBox8, "1_samuel")
                   UI.AssertPage("http://biblecommenter.com/1_samuel/1-1.htm", f)
                   UI.Pick(f.ListBox9, "jerusalem")
                   UI.AssertPage("http://bibleatlas.org/jerusalem.htm", f)
                   UI.Pick(f.ListBox10, "Fall of Man")
                   UI.AssertPage("http://www.blogtalkradio.com/search/Fall of Man", f)
               End Sub)
    End Sub

    <Fact>
    Sub MenuLinksOpenTheirAddresses()
        UI.Run(Sub(f)
                   Dim links As New Dictionary(Of ToolStripMenuItem, String) From {
                       {f.WorldNewsToolStripMenuItem1, "http://www.bbc.co.uk/news/world/"},
                       {f.SignUpToolStripMenuItem, "http://www.ministry.example/prophecyforums/index.php?action=refferals;refferedby=1"},
                       {f.WebsiteToolStripMenuItem, "http://www.author-site.example"},
                       {f.SerpentSeedDebunkedToolStripMenuItem, "http://www.amazon.com/s/ref=nb_sb_noss?url=search-alias%3Daps&field-keywords=Serpent Seed: Debunked"},
                       {f.JewishEncyclopediaToolStripMenuItem, "http://www.jewishencyclopedia.com/"},
                       {f.FoxsBookOfMartyrsToolStripMenuItem, "http://en.wikipedia.org/wiki/Foxe's_Book_of_Martyrs"},
                       {f.SermonsToolStripMenuItem, "http://www.sermonaudio.com/"},
                       {f.HalLindseyToolStripMenuItem, "http://www.youtube.com/results?search_query=Hal Lindsey"},
                       {f.ToolStripMenuItem5, "http://www.fmep.org/"},
                       {f.SuggestAFeatureToolStripMenuItem1, "http://www.ministry.example/prophecyforums/index.php"}}
                   ' Items are clicked in the dictionary's insertion order, and after each click
                   ' the browser's address must match that item's entry.
                   For Each link In links
                       link.Key.PerformClick()
                       UI.AssertPage(link.Value, f)
                   Next
                   f.HomePageToolStripMenuItem.PerformClick()
                   ' The home-page item must both set this message and navigate.
                   Assert.Equal("I am now returning you to the Prophecy Expert home page.", f.Label16.Text)
                   UI.AssertPage("http://www.homepage.example", f)
               End Sub)
    End Sub
End Class
