' Builds web addresses from what the user picks or types and loads them into the one embedded
' browser, WebBrowser3, so each navigation replaces the page it showed before. A button looks up a
' Greek lexicon page from a text box, a list box maps book names to whole-book audio ranges, two
' radio buttons open fixed social sites, and several list boxes run the selected item as a search
' on various sites. One button switches the form to its Expert layout by resizing and showing or
' hiding controls and updating the menu checks. No handler depends on another having run first.
' Several handlers are empty and have no effect.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The raw text of TextBox8 becomes the page name with ".htm" appended, so entering 26
        ' loads page 26.htm under the Greek path. An empty box yields a page named just ".htm".
        WebBrowser3.Navigate("http://strongsnumbers.com/greek/" & TextBox8.Text & ".htm")
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Label16 doubles as a status line, so this message stays until another handler overwrites
        ' it.
        Label16.Text = "Your layout is now set to Expert."
        ' The Default and Expert menu items only stay mutually exclusive because this handler sets
        ' both checks together; any other path into Expert mode has to do the same.
        DefaultToolStripMenuItem2.Checked = False
        ExpertToolStripMenuItem.Checked = True
        ' Expert layout sizes: the browser is 280 tall, and TextBox3 and TabControl1 share a
        ' height of 183. TabControl1's width of 660 is twice TextBox3's 330.
        WebBrowser3.Height = 280
        TextBox3.Visible = True
        TextBox3.Width = 330
        TextBox3.Height = 183
        ' TabControl1 is shown before it is resized, so it may briefly appear at its previous
        ' size.
        TabControl1.Show()
        TabControl1.Width = 660
        TabControl1.Height = 183
        ' TextBox4 is hidden rather than resized, so it takes no part in the Expert arrangement.
        TextBox4.Hide()
    End Sub

    ''' <summary>
    ''' The selected item's full text is compared against each book name in turn with separate If
    ''' blocks, not ElseIf. Because the names are distinct, at most one block navigates. A selection
    ''' whose text matches none of them, or an empty selection, leaves the browser where it was.
    ''' Each address names the book's abbreviation with chapter 1 and its last chapter, so renaming
    ''' a list item means changing the matching string here too.
    ''' </summary>
    Private Sub ListBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox12.SelectedIndexChanged
        If ListBox12.Text = "Genesis" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Gen.1-Gen.50")
        End If
        If ListBox12.Text = "Exodus" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Exod.1-Exod.40")
        End If
        If ListBox12.Text = "Leviticus" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Lev.1-Lev.27")
        End If
        If ListBox12.Text = "Numbers" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Num.1-Num.36")
        End If
        If ListBox12.Text = "Deuteronomy" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Deut.1-Deut.34")
        End If
        If ListBox12.Text = "Joshua" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Josh.1-Josh.24")
        End If
        If ListBox12.Text = "Judges" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Judg.1-Judg.21")
        End If
        If ListBox12.Text = "Ruth" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Ruth.1-Ruth.4")
        End If
        If ListBox12.Text = "1 Samuel" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1sam.1-1sam.31")
        End If
        If ListBox12.Text = "2 Samuel" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2sam.1-2sam.24")
        End If
        If ListBox12.Text = "1 Kings" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1kgs.1-1kgs.22")
        End If
        If ListBox12.Text = "2 Kings" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2kgs.1-2kgs.25")
        End If
        If ListBox12.Text = "1 Chronicles" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1chro.1-1chro.29")
        End If
        If ListBox12.Text = "2 Chronicles" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2chro.1-2chro.36")
        End If
        If ListBox12.Text = "Ezra" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Ezra.1-Ezra.10")
        End If
        If ListBox12.Text = "Nehemiah" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Neh.1-Neh.13")
        End If
        If ListBox12.Text = "Esther" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Esth.1-Esth.10")
        End If
        If ListBox12.Text = "Job" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Job.1-Job.42")
        End If
        If ListBox12.Text = "Psalms" Then
            ' Example: selecting "Psalms" gives the range Psa.1-Psa.150, covering all 150 chapters
            ' in one address.
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Psa.1-Psa.150")
        End If
        If ListBox12.Text = "Proverbs" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Prov.1-Prov.31")
        End If
        If ListBox12.Text = "Ecclesiastes" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Ecc.1-Ecc.12")
        End If
        If ListBox12.Text = "Song of Solomon" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Song.1-Song.8")
        End If
        If ListBox12.Text = "Isaiah" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Isa.1-Isa.66")
        End If
        If ListBox12.Text = "Jeremiah" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Jer.1-Jer.52")
        End If
        If ListBox12.Text = "Lamentations" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Lam.1-Lam.5")
        End If
        If ListBox12.Text = "Ezekiel" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Ezek.1-Ezek.48")
        End If
        If ListBox12.Text = "Daniel" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Dan.1-Dan.12")
        End If
        If ListBox12.Text = "Hosea" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Hosea.1-Hosea.14")
        End If
        If ListBox12.Text = "Joel" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Joel.1-Joel.3")
        End If
        If ListBox12.Text = "Amos" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Amos.1-Amos.9")
        End If
        If ListBox12.Text = "Obadiah" Then
            ' Single-chapter books use only ".1" with no range, and the same form appears for
            ' Philemon, 2 John, 3 John and Jude.
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Obad.1")
        End If
        If ListBox12.Text = "Jonah" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Jonah.1-Jonah.4")
        End If
        If ListBox12.Text = "Micah" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Micah.1-Micah.7")
        End If
        If ListBox12.Text = "Nahum" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Nahum.1-Nahum.3")
        End If
        If ListBox12.Text = "Habakkuk" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Hab.1-Hab.3")
        End If
        If ListBox12.Text = "Zephaniah" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Zeph.1-Zeph.3")
        End If
        If ListBox12.Text = "Haggai" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Hag.1-Hag.2")
        End If
        If ListBox12.Text = "Zechariah" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Zech.1-Zech.14")
        End If
        If ListBox12.Text = "Malachi" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Mal.1-Mal.4")
        End If
        If ListBox12.Text = "Matthew" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Matt.1-Matt.28")
        End If
        If ListBox12.Text = "Mark" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Mark.1-Mark.16")
        End If
        If ListBox12.Text = "Luke" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Luke.1-Luke.24")
        End If
        If ListBox12.Text = "John" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/John.1-John.21")
        End If
        If ListBox12.Text = "Acts" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Acts.1-Acts.28")
        End If
        If ListBox12.Text = "Romans" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Rom.1-Rom.16")
        End If
        If ListBox12.Text = "1 Corinthians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1cor.1-1cor.16")
        End If
        If ListBox12.Text = "2 Corinthians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2cor.1-2cor.13")
        End If
        If ListBox12.Text = "Galatians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Gal.1-Gal.6")
        End If
        If ListBox12.Text = "Ephesians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Eph.1-Eph.6")
        End If
        If ListBox12.Text = "Philippians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Phil.1-Phil.4")
        End If
        If ListBox12.Text = "Colossians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Col.1-Col.4")
        End If
        If ListBox12.Text = "1 Thessalonians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1thes.1-1thes.5")
        End If
        If ListBox12.Text = "2 Thessalonians" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2thes.1-2thes.3")
        End If
        If ListBox12.Text = "1 Timothy" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1tim.1-1tim.6")
        End If
        If ListBox12.Text = "2 Timothy" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2tim.1-2tim.4")
        End If
        If ListBox12.Text = "Titus" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Tit.1-Tit.3")
        End If
        If ListBox12.Text = "Philemon" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Phile.1")
        End If
        If ListBox12.Text = "Hebrews" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Heb.1-Heb.13")
        End If
        If ListBox12.Text = "James" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Jas.1-Jas.5")
        End If
        If ListBox12.Text = "1 Peter" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1pet.1-1pet.5")
        End If
        If ListBox12.Text = "2 Peter" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2pet.1-2pet.3")
        End If
        If ListBox12.Text = "1 John" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/1john.1-1john.5")
        End If
        If ListBox12.Text = "2 John" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/2john.1")
        End If
        If ListBox12.Text = "3 John" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/3john.1")
        End If
        If ListBox12.Text = "Jude" Then
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Jude.1")
        End If
        If ListBox12.Text = "Revelation" Then
            ' Revelation is the last comparison. Items later added to ListBox12 need their own
            ' block, or selecting them does nothing.
            WebBrowser3.Navigate("http://www.biblegateway.com/audio/dramatized/niv/Rev.1-Rev.22")
        End If
    End Sub

    ''' <summary>
    ''' The handler never reads Checked, so it navigates whenever the button's state changes in
    ''' either direction, including when it becomes unchecked.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        WebBrowser3.Navigate("http://www.linkedin.com")
    End Sub

    ''' <summary>
    ''' Like RadioButton4, this runs on both checking and unchecking and always loads the same fixed
    ''' site.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        WebBrowser3.Navigate("http://www.digg.com")
    End Sub


    ''' <summary>
    ''' Empty handler; clicking the status label has no effect.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click

    End Sub

    Private Sub ListBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox20.SelectedIndexChanged
        ' Calling Focus moves input focus to the list and returns whether that succeeded.
        ' Navigation therefore happens only when the list can take focus, for example while it is
        ' visible and enabled, and the call itself leaves focus on the list.
        If ListBox20.Focus = True Then
            ' The selected item's text is spliced into the query unchanged, so selecting "faith"
            ' sends q=faith.
            WebBrowser3.Navigate("http://www.associatedcontent.com/search.html?content_type=article&q=" & ListBox20.Text & "&search=Search")
        End If
    End Sub

    Private Sub ListBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox17.SelectedIndexChanged
        If ListBox17.Focus = True Then
            ' Same Focus gate as the other search lists. The query term is placed between fixed
            ' parameters, two of which are sent with empty values.
            WebBrowser3.Navigate("http://www.google.com/search?tbm=blg&hl=en&source=hp&biw=&bih=&q=" & ListBox17.Text & "&btnG=Search")
        End If
    End Sub

    Private Sub ListBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox16.SelectedIndexChanged
        If ListBox16.Focus = True Then
            ' The selected text is appended as the only query parameter, so it must be the last
            ' part of the address.
            WebBrowser3.Navigate("http://en.search.wordpress.com/?q=" & ListBox16.Text)
        End If
    End Sub

    Private Sub ListBox19_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox19.SelectedIndexChanged
        If ListBox19.Focus = True Then
            ' Here the selected text becomes a path segment after /search/ rather than a query
            ' value.
            WebBrowser3.Navigate("http://www.blogtalkradio.com/search/" & ListBox19.Text)
        End If
    End Sub

    ''' <summary>
    ''' Empty handler; changing the selection in ListBox30 does not navigate.
    ''' </summary>
    Private Sub ListBox30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox30.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Empty handler; ListBox27 selections have no effect.
    ''' </summary>
    Private Sub ListBox27_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox27.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Empty handler; clicking the tab page itself does nothing.
    ''' </summary>
    Private Sub TabPage8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.Click

    End Sub

End Class
