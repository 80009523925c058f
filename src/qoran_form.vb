' Shows one surah of the Quran in a web browser control as generated HTML, plays its recitation
' audio, and searches verses. Picking a surah in ListBox1 fills the quran_se table for that surah.
' data_loader then turns those rows into an HTML page styled from numbered settings, and
' sound_loader loads the matching audio file. The search tab refills the same quran_se table, and
' its rows are shown through QuranseBindingSource, with matches highlighted in RichTextBox2. The
' handlers share the can_save flag: while it is false, control changes neither write settings nor
' load a surah.
Imports System.IO
Imports System.Runtime
Imports public_objects
Public Class qoran_form
    ''' <summary>
    ''' Starts True but is set False for the whole settings-restoring part of Load, so the
    ''' CheckedChanged and SelectedIndexChanged handlers fired by that code skip writing settings
    ''' and loading.
    ''' </summary>
    Dim can_save As Boolean = True
    Private Sub qoran_form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub qoran_form_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Tab index 2 is the search tab. There, Up and Down step through the search results only
        ' while the search box has focus, and Enter reruns the search.
        Select Case e.KeyCode
            Case Keys.Up
                If Me.TabControl2.SelectedTabIndex = 2 Then
                    If TextBox2.Focused Then
                        Me.QuranseBindingSource.MovePrevious()
                    End If
                End If
            Case Keys.Down
                If Me.TabControl2.SelectedTabIndex = 2 Then
                    If TextBox2.Focused Then
                        Me.QuranseBindingSource.MoveNext()
                    End If
                End If
            Case Keys.Enter
                If Me.TabControl2.SelectedTabIndex = 2 Then
                    enterButton1_Click(sender, e)
                End If
        End Select
    End Sub

    Private Sub qoran_form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' ComboBox2 holds verse numbers 1 to 150; choosing one scrolls the page to the element
        ' with id "a" plus that number.
        For i As Integer = 1 To 150
            Me.ComboBox2.Items.Add(i)
        Next

        ' CheckBox1_CheckedChanged still calls data_loader even while this flag is False; only its
        ' settings write is skipped.
        Me.can_save = False
        Try

            Softgroup.NetButton.License.LicenseKey = "NETBUTTON-LICENSE-KEY"
            Softgroup.NetButton.License.LicenseName = "LICENSE-NAME"
            Softgroup.NetButton.License.LicenseUser = "licensee@example.com"
            ' Fills the surah list behind ListBox1; elsewhere the selected index plus one is used
            ' as the surah number.
            Me.Sorah_listTableAdapter.Fill(Me.Hadi1.sorah_list)

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try


        Try
            ' Val turns the stored text into a number; any value other than 0 or 1 leaves the
            ' checkbox as it was, and read errors are ignored.
            Select Case Val(major.sett_reader2(9))
                Case 0
                    Me.auto_playCheckBox1.Checked = False
                Case 1
                    Me.auto_playCheckBox1.Checked = True
            End Select
        Catch ex As Exception

        End Try

        Try
            Select Case Val(major.sett_reader2(10))
                Case 0
                    Me.CheckBox1.Checked = False
                Case 1
                    Me.CheckBox1.Checked = True
            End Select
            ' Clearing the selection means no surah is loaded until the user picks one; can_save
            ' is still False here, so the change handler does nothing.
            Me.ListBox1.SelectedIndex = -1
        Catch ex As Exception

        End Try
        Me.can_save = True

        Try
            Me.Text = Me.Text + " - نسخه  " + My.Application.Info.Version.ToString
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Builds the full HTML page for the rows now in quran_se, writes it to disk and shows it. Each
    ''' verse takes two slots in ayat, or three when a translation is shown, while qoran_total
    ''' collects the markup. It always returns an empty string.
    ''' </summary>
    Function data_loader()
        'load quran
        Dim qoran_total As String
        Dim lng_total As Integer = Me.Hadi1.quran_se.Rows.Count
        Dim ayat(2000) As String
        Dim bold_check As String
        Dim translation_text As String
        Dim sneeder_ayat As String
        Dim show_makarem As Integer = Val(major.sett_reader2(21))

        Dim font_makarem, font_color_makarem As String
        ' Color.FromArgb unpacks the stored integer into channels; for example -65536 gives
        ' rgb(255,0,0). The leading quote closes the face attribute that font_makarem opens.
        font_color_makarem = Chr(34) + " color=" + Chr(34) + "rgb(" + Color.FromArgb(show_makarem).R.ToString + "," + Color.FromArgb(show_makarem).G.ToString + "," + Color.FromArgb(show_makarem).B.ToString + ")" + Chr(34) + ">"
        ' The stored size is integer-divided by 3 to give the HTML font size, so a stored 18 gives
        ' size=6.
        font_makarem = "<font size=" + (Val(major.sett_reader2(15)) \ 3).ToString + " face=" + Chr(34) + major.sett_reader2(14) + font_color_makarem


        Dim font_color_ayeh, font_ayeh As String
        Dim show_ayeh As Integer = Val(major.sett_reader2(20))
        font_color_ayeh = Chr(34) + " color=" + Chr(34) + "rgb(" + Color.FromArgb(show_ayeh).R.ToString + "," + Color.FromArgb(show_ayeh).G.ToString + "," + Color.FromArgb(show_ayeh).B.ToString + ")" + Chr(34) + ">"
        font_ayeh = "<font size=" + (Val(major.sett_reader2(12)) \ 3).ToString + " face=" + Chr(34) + major.sett_reader2(11) + font_color_ayeh

        Dim font_se, font_color_se As String

        Dim show_se As Integer = Val(major.sett_reader2(22))
        font_color_se = Chr(34) + " color=" + Chr(34) + "rgb(" + Color.FromArgb(show_se).R.ToString + "," + Color.FromArgb(show_se).G.ToString + "," + Color.FromArgb(show_se).B.ToString + ")" + Chr(34) + ">"
        font_se = "<font size=" + (Val(major.sett_reader2(18)) \ 3).ToString + " face=" + Chr(34) + major.sett_reader2(17) + font_color_se

        Dim font_color_body As String

        Dim ayeh_text As String
        Dim show_body_color As Integer = Val(major.sett_reader2(24))
        font_color_body = "<body  bgcolor=" + Chr(34) + "rgb(" + Color.FromArgb(show_body_color).R.ToString + "," + Color.FromArgb(show_body_color).G.ToString + "," + Color.FromArgb(show_body_color).B.ToString + ")" + Chr(34) + " > "
        ' The body tag is held in ayeh_text and put in front of the page on the first loop pass,
        ' after which ayeh_text is emptied.
        ayeh_text = font_color_body

        ' Only the exact text "Bold" or "bold" turns on bold verse text; any other value leaves it
        ' plain.
        Dim arabic_bold_check As String = major.sett_reader2(13)



        Dim pos As Integer


        ' Index 8 is the ninth surah, which opens without the Bismillah, so it gets no header.
        ' Every other surah gets the Arabic line, plus its Persian rendering when a translation is
        ' shown.
        If Me.CheckBox1.Checked Then
            If Me.ListBox1.SelectedIndex = 8 Then
                ayat(0) = ""
                ayat(1) = ""
                ayat(2) = ""
                qoran_total = ""
            Else
                ayat(0) = "بِسْمِ اللّهِ الرَّحْمَنِ الرَّحِيمِ"
                ayat(1) = "به نام خداوند بخشنده بخشايشگر"
                ayat(2) = ""
                qoran_total = "<div dir=" + Chr(34) + "rtl" + Chr(34) + " align=" + Chr(34) + "center" + Chr(34) + ">" + font_ayeh + "بِسْمِ اللّهِ الرَّحْمَنِ الرَّحِيمِ</font></div>" + "<div dir=" + Chr(34) + "rtl" + Chr(34) + "  align=" + Chr(34) + "center" + Chr(34) + " >" + font_makarem + "به نام خداوند بخشنده بخشايشگر</font></div>"
            End If
            ' pos is the next free slot in ayat: 3 after the translated header, 2 after the plain
            ' one.
            pos = 3
        Else
            If Me.ListBox1.SelectedIndex = 8 Then

                ayat(0) = ""
                ayat(1) = ""

            Else
                ayat(0) = "بِسْمِ اللّهِ الرَّحْمَنِ الرَّحِيمِ"
                ayat(1) = ""
                qoran_total = "<div dir=" + Chr(34) + "rtl" + Chr(34) + " align=" + Chr(34) + "center" + Chr(34) + ">" + font_ayeh + "بِسْمِ اللّهِ الرَّحْمَنِ الرَّحِيمِ</font></div>"
            End If

            pos = 2
        End If


        ' Each row adds its verse text from column 3 and, when the translation is on, the column
        ' chosen by trans_num. Only the translated layout gives each verse div an id, and that id
        ' is what ComboBox2 scrolls to.
        For i = 0 To lng_total - 1


            If CheckBox1.Checked Then
                ayat(pos) = Me.Hadi1.quran_se.Rows(i)(3)

                ayat(pos + 1) = Me.Hadi1.quran_se.Rows(i)(trans_num)
                ayat(pos + 2) = ""
                pos = pos + 3
                If (arabic_bold_check = "Bold" Or arabic_bold_check = "bold") Then
                    bold_check = "<b>" + ayat(pos - 3) + "</b>"

                Else
                    bold_check = ayat(pos - 3)

                End If

                translation_text = ayat(pos - 2)

                ' The verse number i + 1 goes between ornate brackets and is shown in the separate
                ' number font.
                sneeder_ayat = " ﴿" + (i + 1).ToString + "﴾"

                qoran_total = ayeh_text + qoran_total + "<div id=" + Chr(34) + "a" + (i + 1).ToString + Chr(34) + " dir=" + Chr(34) + "rtl" + Chr(34) + "><hr>" + font_ayeh + bold_check + "</font>" + font_se + sneeder_ayat + "</font></div><div dir=" + Chr(34) + "rtl" + Chr(34) + ">" + font_makarem + translation_text + "</font></div><div dir=" + Chr(34) + "rtl" + Chr(34) + ">"
                ayat(pos) = ayat(pos) + sneeder_ayat
                ayeh_text = ""
            Else

                ayat(pos) = Me.Hadi1.quran_se.Rows(i)(3)

                ayat(pos + 1) = ""

                pos = pos + 2
                If (arabic_bold_check = "Bold" Or arabic_bold_check = "bold") Then
                    bold_check = "<b>" + ayat(pos - 2) + "</b>"
                Else
                    bold_check = ayat(pos - 2)
                End If


                sneeder_ayat = " ﴿" + (i + 1).ToString + "﴾"

                qoran_total = ayeh_text + qoran_total + "<div dir=" + Chr(34) + "rtl" + Chr(34) + "><hr>" + font_ayeh + bold_check + "</font>" + font_se + sneeder_ayat + "</font></div>"

                ayat(pos) = ayat(pos) + sneeder_ayat
                ayeh_text = ""
            End If


        Next i
        qoran_total = qoran_total + "</body>"
        If CheckBox1.Checked = True Then

            ' Shrinks ayat to exactly the filled slots. For 7 verses with translation this is 3 ×
            ' 8 = 24, which is 3 header slots plus 21; without translation it is 2 × 8 = 16.
            Array.Resize(ayat, 3 * (lng_total + 1))
        Else
            Array.Resize(ayat, 2 * (lng_total + 1))
        End If
        Me.selected_soorah.Text = Me.ListBox1.Text
        Me.ayah_count.Text = lng_total.ToString
        ' Shows the one-based surah number.
        Me.Label5.Text = (Me.ListBox1.SelectedIndex + 1).ToString


        Try
            ' The page is rewritten to 1.htm in the startup folder on every load and then opened
            ' from disk. If writing fails, the error is shown and the browser keeps showing the
            ' previous page.
            System.IO.File.WriteAllText(Application.StartupPath + "\1.htm", qoran_total, System.Text.Encoding.UTF8)
            Me.WebBrowser1.Navigate(New Uri(Application.StartupPath + "\1.htm"))
            qoran_total = ""
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Return ""
    End Function
    ''' <summary>
    ''' Maps the translation choice to a quran_se column: index 0 gives 6, 1 gives 8, 2 gives 10,
    ''' and no selection or any other index falls back to 6.
    ''' </summary>
    Function trans_num() As Integer
        Dim trans_numb As Integer = 6
        Select Case ComboBox1.SelectedIndex
            Case 0
                trans_numb = 6
            Case 1
                trans_numb = 8
            Case 2
                trans_numb = 10
            Case Else
        End Select
        Return trans_numb

    End Function
    Function sound_loader()
        Try
            Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()

            ' The audio file is named after the one-based surah number; for example, the third
            ' entry loads 3.wma.
            Dim sou As String = major.pathh("\data\sound\qoran\" + (Me.ListBox1.SelectedIndex + 1).ToString + ".wma")
            If IO.File.Exists(sou) Then

            Else
                ' When the file is missing, the player stays stopped on whatever it had before.
                Exit Try
            End If
            Me.AxWindowsMediaPlayer1.URL = sou
            ' Plays straight away only when the auto-play setting is 1.
            If Val(major.sett_reader2(9)) = 1 Then
                Me.AxWindowsMediaPlayer1.Ctlcontrols.play()
            Else
                Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
            End If

        Catch ex As Exception
            major.msg(ex.ToString)
        End Try

        Return ""

    End Function

    ''' <summary>
    ''' The progress indicator is shown with 1 and hidden with 2 around the load.
    ''' </summary>
    Public Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        major.show_hide_progress(1)
        Try
            If Me.can_save And Me.ListBox1.SelectedIndex > -1 Then
                ' Restores the saved translation choice before the surah's verses are fetched and
                ' rendered.
                Me.ComboBox1.SelectedIndex = Val(major.sett_reader2(23))
                Me.Quran_seTableAdapter.FillBy_soorah_num(Me.Hadi1.quran_se, Me.ListBox1.SelectedIndex + 1)
                data_loader()
                sound_loader()
            End If
        Catch ex As Exception
            major.show_hide_progress(2)

            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2)


    End Sub


    ''' <summary>
    ''' Stores the checkbox as "1" or "0" in setting 9, then reloads the audio so the new auto-play
    ''' state applies at once.
    ''' </summary>
    Private Sub auto_playCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles auto_playCheckBox1.CheckedChanged
        major.show_hide_progress(1)

        Try
            If Me.can_save = True Then
                If Me.auto_playCheckBox1.Checked = True Then
                    major.sett_writer2(9, "1")
                End If
                If Me.auto_playCheckBox1.Checked = False Then
                    major.sett_writer2(9, "0")
                End If
                sound_loader()
            End If
        Catch ex As Exception

        End Try

        major.show_hide_progress(2)
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        major.show_hide_progress(1)
        Try
            If Me.can_save = True Then
                If Me.CheckBox1.Checked = True Then
                    major.sett_writer2(10, "1")
                End If
                If Me.CheckBox1.Checked = False Then
                    major.sett_writer2(10, "0")
                End If
            End If
        Catch ex As Exception

        End Try
        ' Rebuilds the page regardless of can_save, so the translation appears or disappears
        ' immediately.
        Try
            data_loader()
        Catch ex As Exception

        End Try

        major.show_hide_progress(2)
    End Sub

    ''' <summary>
    ''' The player is visible only on tab 0 and is stopped when hidden. Opening the search tab
    ''' empties quran_se so old surah rows are not shown as results.
    ''' </summary>
    Private Sub TabControl2_SelectedTabChanged(ByVal sender As Object, ByVal e As DevComponents.DotNetBar.TabStripTabChangedEventArgs) Handles TabControl2.SelectedTabChanged
        If Me.TabControl2.SelectedTabIndex = 0 Then
            Me.AxWindowsMediaPlayer1.Show()
        Else
            Me.AxWindowsMediaPlayer1.Hide()

            Me.AxWindowsMediaPlayer1.Ctlcontrols.stop()
        End If
        If Me.TabControl2.SelectedTabIndex = 2 Then
            Me.Hadi1.quran_se.Clear()
            major.lang_changer_selectable("69796905")
            Me.TextBox2.Focus()
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' FindString returns -1 when nothing matches, which clears the selection, and the
            ' change handler then skips loading.
            Me.ListBox1.SelectedIndex = Me.ListBox1.FindString(Me.TextBox1.Text)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        enterButton1_Click(sender, e)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        enterButton1_Click(sender, e)
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles auto_CheckBox2.CheckedChanged
        enterButton1_Click(sender, e)
    End Sub
    ''' <summary>
    ''' When exact_CheckBox3 is checked, the pattern has a leading % as well, so it matches the text
    ''' anywhere. For example, typing "نور" gives "%نور%" when checked and "نور%" when unchecked.
    ''' Nothing is searched while can_save is False or the box is empty.
    ''' </summary>
    Private Sub enterButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim exact_text As String = ""

        major.show_hide_progress(1)
        Try
            If Me.can_save = True Then
                If Me.TextBox2.Text <> "" Then

                    If Me.exact_CheckBox3.Checked = True Then ' exact

                        exact_text = "%"
                    Else

                        exact_text = ""

                    End If

                    Me.Quran_seTableAdapter.FillBy_search(Me.Hadi1.quran_se, exact_text + Me.TextBox2.Text + "%")

                End If
            End If

            ' The result count is updated even when no search ran, showing the rows already in the
            ' table.
            Me.Label8.Text = Me.Hadi1.quran_se.Rows.Count
        Catch ex As Exception

        End Try

        txt_color()
        major.show_hide_progress(2)


    End Sub

    ''' <summary>
    ''' Saves the chosen translation index as setting 23 and re-renders, but not while can_save is
    ''' False or nothing is selected.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        major.show_hide_progress(1)

        If Me.ComboBox1.SelectedIndex > -1 And Me.can_save Then
            major.sett_writer2(23, Me.ComboBox1.SelectedIndex.ToString)
            data_loader()
        End If

        major.show_hide_progress(2)


    End Sub

    ''' <summary>
    ''' Opens the settings dialog modally; page styling is read again on the next data_loader call.
    ''' </summary>
    Private Sub NetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetButton2.Click
        Dim qoo As New qoran_setting
        qoo.ShowDialog()
        qoo.Dispose()
    End Sub

    ''' <summary>
    ''' Colours every occurrence of the search text in RichTextBox2 red. Each Find selects its
    ''' match, so SelectionColor applies to that match. The loop stops when no further match is
    ''' found or the next start would pass the end of the text.
    ''' </summary>
    Function txt_color()
        Try
            Dim m As Integer
            Dim found As Integer
            ' Only the first search is case-sensitive; the later ones use RichTextBoxFinds.None.
            found = Me.RichTextBox2.Find(Me.TextBox2.Text, RichTextBoxFinds.MatchCase)
            For m = 0 To Me.RichTextBox2.Text.Length
                Me.RichTextBox2.SelectionColor = Color.Red
                found = Me.RichTextBox2.Find(Me.TextBox2.Text, found + 1, RichTextBoxFinds.None)
                If found = -1 Or found + 1 > Me.RichTextBox2.Text.Length Then
                    Exit For
                End If
            Next
        Catch ex As Exception

        End Try
        Return ""


    End Function
    Private Sub AxWindowsMediaPlayer1_StatusChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.StatusChange
        On Error Resume Next

    End Sub

    Private Sub AxWindowsMediaPlayer1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxWindowsMediaPlayer1.SizeChanged
        On Error Resume Next

    End Sub

    ''' <summary>
    ''' Switches the input language for typing the Persian search text.
    ''' </summary>
    Private Sub TextBox2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.GotFocus
        major.lang_changer_selectable("FA")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' Before a page is loaded there is no document, and without a translation no element has
        ' an id, so nothing scrolls.
        If Not Me.WebBrowser1.Document Is Nothing AndAlso Not Me.WebBrowser1.Document.GetElementById("a" + Me.ComboBox2.Text) Is Nothing Then
            Me.WebBrowser1.Document.GetElementById("a" + Me.ComboBox2.Text).ScrollIntoView(True)

        End If

    End Sub

    ''' <summary>
    ''' Live search runs only while auto_CheckBox2 is checked; otherwise the user must press Enter
    ''' or the button.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Me.auto_CheckBox2.Checked Then
            enterButton1_Click(sender, e)
        End If
    End Sub


    ''' <summary>
    ''' When the current result changes, Label14's text is copied into the rich text box and the
    ''' search term is highlighted again.
    ''' </summary>
    Private Sub QuranseBindingSource_CurrentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuranseBindingSource.CurrentChanged
        Me.RichTextBox2.Clear()
        Me.RichTextBox2.Text = Me.Label14.Text
        txt_color()
    End Sub

    ''' <summary>
    ''' Keeps the box in step when the result list is refilled, without re-highlighting.
    ''' </summary>
    Private Sub QuranseBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles QuranseBindingSource.ListChanged

        Me.RichTextBox2.Text = Me.Label14.Text
    End Sub

    Private Sub DataGridViewX1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewX1.DataError

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Prints the currently shown surah page through the browser's print preview.
        Me.WebBrowser1.ShowPrintPreviewDialog()
    End Sub
End Class
