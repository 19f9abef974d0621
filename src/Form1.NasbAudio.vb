Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Maps the selected book name to its audio reading address. Every If block is tested on each
	''' change. The names are distinct, so at most one navigates. Text that matches none, including
	''' the empty text after the selection is cleared, leaves the browser on its current page.
	''' </summary>
	Private Sub ListBox13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox13.SelectedIndexChanged
		' Each compared string must equal the list item's text. Renaming an item in the list
		' without changing it here stops that book from playing, with no error shown.
		If ListBox13.Text = "Genesis" Then
			' The path runs from the book's first chapter to its last, as abbreviation.chapter.
			' For example, Gen.1-Gen.50 spans all 50 chapters of Genesis. Navigate returns before
			' the page loads, so a quick second selection replaces this one.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Gen.1-Gen.50")
		End If
		If ListBox13.Text = "Exodus" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Exod.1-Exod.40")
		End If
		If ListBox13.Text = "Leviticus" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Lev.1-Lev.27")
		End If
		If ListBox13.Text = "Numbers" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Num.1-Num.36")
		End If
		' Deuteronomy's 34 chapters give Deut.34 as the range end, and nothing here checks that
		' any end number matches the book's real chapter count.
		If ListBox13.Text = "Deuteronomy" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Deut.1-Deut.34")
		End If
		' The abbreviation before each dot is written out for each book and is not derived from
		' the list text: "Exodus" becomes Exod, while "Ruth" and "Ezra" keep their full names. A
		' book added to the list needs its own If block with its abbreviation spelled out.
		If ListBox13.Text = "Joshua" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Josh.1-Josh.24")
		End If
		If ListBox13.Text = "Judges" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Judg.1-Judg.21")
		End If
		If ListBox13.Text = "Ruth" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Ruth.1-Ruth.4")
		End If
		If ListBox13.Text = "1 Samuel" Then
			' Numbered books put the digit before a lowercase abbreviation, as in 1sam.1-1sam.31
			' for 31 chapters.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1sam.1-1sam.31")
		End If
		If ListBox13.Text = "2 Samuel" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2sam.1-2sam.24")
		End If
		If ListBox13.Text = "1 Kings" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1kgs.1-1kgs.22")
		End If
		If ListBox13.Text = "2 Kings" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2kgs.1-2kgs.25")
		End If
		If ListBox13.Text = "1 Chronicles" Then
			' Abbreviation lengths differ between numbered books: 1chro keeps four letters of the
			' name, 1kgs and 1sam three, so the pattern cannot be produced by trimming the name to
			' a fixed length.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1chro.1-1chro.29")
		End If
		If ListBox13.Text = "2 Chronicles" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2chro.1-2chro.36")
		End If
		If ListBox13.Text = "Ezra" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Ezra.1-Ezra.10")
		End If
		If ListBox13.Text = "Nehemiah" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Neh.1-Neh.13")
		End If
		If ListBox13.Text = "Esther" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Esth.1-Esth.10")
		End If
		If ListBox13.Text = "Job" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Job.1-Job.42")
		End If
		If ListBox13.Text = "Psalms" Then
			' Psalms has the largest range here, Psa.1 to Psa.150. The address is a plain string,
			' so the three-digit end needs no special handling.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Psa.1-Psa.150")
		End If
		If ListBox13.Text = "Proverbs" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Prov.1-Prov.31")
		End If
		If ListBox13.Text = "Ecclesiastes" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Ecc.1-Ecc.12")
		End If
		' This branch runs only for the exact text "Song of Solomon", so the list item must read
		' the same.
		If ListBox13.Text = "Song of Solomon" Then
			' The address segment is Song while the list text is "Song of Solomon", so the longer
			' name exists only on the list side of this pairing.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Song.1-Song.8")
		End If
		If ListBox13.Text = "Isaiah" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Isa.1-Isa.66")
		End If
		If ListBox13.Text = "Jeremiah" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Jer.1-Jer.52")
		End If
		If ListBox13.Text = "Lamentations" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Lam.1-Lam.5")
		End If
		If ListBox13.Text = "Ezekiel" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Ezek.1-Ezek.48")
		End If
		If ListBox13.Text = "Daniel" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Dan.1-Dan.12")
		End If
		If ListBox13.Text = "Hosea" Then
			' Hosea, Jonah, Micah and Nahum use the whole book name as the abbreviation, while
			' neighbours such as Hab and Zeph are shortened. This is another reason each address
			' has to be copied exactly rather than generated.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Hosea.1-Hosea.14")
		End If
		If ListBox13.Text = "Joel" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Joel.1-Joel.3")
		End If
		If ListBox13.Text = "Amos" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Amos.1-Amos.9")
		End If
		If ListBox13.Text = "Obadiah" Then
			' A book with a single chapter gives only Obad.1, with no range. Philemon, 2 John, 3
			' John and Jude take the same form.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Obad.1")
		End If
		If ListBox13.Text = "Jonah" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Jonah.1-Jonah.4")
		End If
		If ListBox13.Text = "Micah" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Micah.1-Micah.7")
		End If
		If ListBox13.Text = "Nahum" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Nahum.1-Nahum.3")
		End If
		If ListBox13.Text = "Habakkuk" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Hab.1-Hab.3")
		End If
		If ListBox13.Text = "Zephaniah" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Zeph.1-Zeph.3")
		End If
		If ListBox13.Text = "Haggai" Then
			' Haggai's two chapters still use the range form Hag.1-Hag.2. Only one-chapter books
			' drop the range.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Hag.1-Hag.2")
		End If
		If ListBox13.Text = "Zechariah" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Zech.1-Zech.14")
		End If
		If ListBox13.Text = "Malachi" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Mal.1-Mal.4")
		End If
		' The order of the list does not matter here, because each branch tests the item's text
		' and not its index.
		If ListBox13.Text = "Matthew" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Matt.1-Matt.28")
		End If
		If ListBox13.Text = "Mark" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Mark.1-Mark.16")
		End If
		If ListBox13.Text = "Luke" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Luke.1-Luke.24")
		End If
		' Equality is tested, not containment. So "John" matches only this branch and never the "1
		' John", "2 John" or "3 John" entries further down, even though those texts contain it.
		If ListBox13.Text = "John" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/John.1-John.21")
		End If
		If ListBox13.Text = "Acts" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Acts.1-Acts.28")
		End If
		If ListBox13.Text = "Romans" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Rom.1-Rom.16")
		End If
		If ListBox13.Text = "1 Corinthians" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1cor.1-1cor.16")
		End If
		If ListBox13.Text = "2 Corinthians" Then
			' 1cor and 2cor differ only in the leading digit. When a block is copied, the text
			' test and both digits in the address must all change, or one book will open the
			' other's chapters.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2cor.1-2cor.13")
		End If
		If ListBox13.Text = "Galatians" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Gal.1-Gal.6")
		End If
		If ListBox13.Text = "Ephesians" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Eph.1-Eph.6")
		End If
		If ListBox13.Text = "Philippians" Then
			' Philippians uses Phil while Philemon below uses Phile. Swapping the two would send
			' each selection to the other book's audio.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Phil.1-Phil.4")
		End If
		If ListBox13.Text = "Colossians" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Col.1-Col.4")
		End If
		If ListBox13.Text = "1 Thessalonians" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1thes.1-1thes.5")
		End If
		If ListBox13.Text = "2 Thessalonians" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2thes.1-2thes.3")
		End If
		If ListBox13.Text = "1 Timothy" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1tim.1-1tim.6")
		End If
		If ListBox13.Text = "2 Timothy" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2tim.1-2tim.4")
		End If
		If ListBox13.Text = "Titus" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Tit.1-Tit.3")
		End If
		If ListBox13.Text = "Philemon" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Phile.1")
		End If
		If ListBox13.Text = "Hebrews" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Heb.1-Heb.13")
		End If
		If ListBox13.Text = "James" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Jas.1-Jas.5")
		End If
		If ListBox13.Text = "1 Peter" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1pet.1-1pet.5")
		End If
		If ListBox13.Text = "2 Peter" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2pet.1-2pet.3")
		End If
		If ListBox13.Text = "1 John" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/1john.1-1john.5")
		End If
		If ListBox13.Text = "2 John" Then
			' 2john.1 combines the numbered-book form with the single-chapter form: a lowercase
			' abbreviation after the digit and no range.
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/2john.1")
		End If
		If ListBox13.Text = "3 John" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/3john.1")
		End If
		If ListBox13.Text = "Jude" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Jude.1")
		End If
		' Revelation is the last of 66 If blocks, matching the 66 entries Form1_Load adds to
		' ListBox13. ListBox12_SelectedIndexChanged builds the same book paths under
		' dramatized/niv instead of mcconachie/nasb, so a corrected book path here has to be
		' changed there as well to keep the two lists in step.
		If ListBox13.Text = "Revelation" Then
			WebBrowser3.Navigate("http://www.biblegateway.com/audio/mcconachie/nasb/Rev.1-Rev.22")
		End If
	End Sub
End Class
