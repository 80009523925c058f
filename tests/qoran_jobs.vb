''' <summary>
''' Drives the qoran form the way a user would and checks the labels and the rendered page. Choosing
''' a surah from the list or by typing a name fills both. Translation and display choices are saved
''' in numbered setting records and restored when the form is reopened. The recitation player
''' responds to auto play and to tab changes, and the search tab counts its hits and steps through
''' them. answer_modal replies to each modal dialog in the order it appears.
''' </summary>
Public Class qoran_jobs
    Inherits program_test

    Const basmala As String = "بِسْمِ اللّهِ الرَّحْمَنِ الرَّحِيمِ"

    <Fact>
    Sub typing_the_start_of_a_name_picks_the_surah_and_surah_9_has_no_basmala()
        Dim q = open_qoran()
        Assert.Equal(114, q.ListBox1.Items.Count)
        Assert.Equal(-1, q.ListBox1.SelectedIndex)
        q.ComboBox2.SelectedIndex = 4
        ' With ComboBox2 at index 4, a two-letter prefix in TextBox1 selects surah 9, and that
        ' surah's page omits the basmala.
        q.TextBox1.Text = "تو"
        Assert.Equal({"توبه", "2", "9"}, {q.selected_soorah.Text, q.ayah_count.Text, q.Label5.Text})
        Assert.Contains("بَرَاءَةٌ مِنَ اللَّهِ", page())
        Assert.DoesNotContain(basmala, page())
    End Sub

    <Fact>
    Sub a_surah_is_rendered_in_the_chosen_translation_or_without_one_as_saved()
        Dim q = open_qoran()
        q.ListBox1.SelectedIndex = 0
        Assert.Equal({"فاتحه", "7", "1"}, {q.selected_soorah.Text, q.ayah_count.Text, q.Label5.Text})
        Assert.Contains(basmala, page())
        Assert.Contains("به نام خدای بخشنده و مهربان", page())
        Assert.Contains("<div id=""a7""", page())
        q.ComboBox1.SelectedIndex = 2
        Assert.Contains("آغاز به نام خدای رحمان رحیم", page())
        Assert.Equal("2", major.sett_reader2(23))
        major.sett_writer2(12, "15pt")
        ' Unchecking CheckBox1 re-renders the page without the translation or verse ids, and the
        ' 15pt in record 12 comes out as font size=5.
        q.CheckBox1.Checked = False
        Assert.Contains("<font size=5 face=", page())
        Assert.Contains("صِرَاطَ الَّذِينَ أَنْعَمْتَ", page())
        Assert.DoesNotContain("آغاز به نام خدای رحمان رحیم", page())
        Assert.DoesNotContain("id=""a1""", page())
        q.Close()
        q = open_qoran()
        ' Reopening restores the unchecked box and translation index 2 from the saved records.
        Assert.False(q.CheckBox1.Checked)
        q.ListBox1.SelectedIndex = 0
        Assert.Equal(2, q.ComboBox1.SelectedIndex)
        Dim page_path = IO.Path.Combine(Application.StartupPath, "1.htm")
        IO.File.Delete(page_path)
        ' A directory sitting at 1.htm makes the page write fail, and the two expected dialogs are
        ' each answered with OK. Finally removes the directory so later page writes succeed.
        IO.Directory.CreateDirectory(page_path)
        Try
            answer_modal(Sub() q.ListBox1.SelectedIndex = 1, AddressOf dialog_ok, AddressOf dialog_ok)
        Finally
            IO.Directory.Delete(page_path)
        End Try
    End Sub

    <Fact>
    Sub the_recitation_plays_with_auto_play_and_stops_off_the_reading_tab()
        Dim q = open_qoran()
        Dim changes As Integer = 0
        AddHandler q.AxWindowsMediaPlayer1.StatusChange, Sub() changes += 1
        q.ListBox1.SelectedIndex = 0
        Assert.EndsWith("\data\sound\qoran\1.wma", q.AxWindowsMediaPlayer1.URL)
        ' Selecting a surah only sets the URL. Ticking auto play stores 1 in record 9 and fires
        ' one status change.
        Assert.Equal(0, changes)
        q.auto_playCheckBox1.Checked = True
        Assert.Equal("1", major.sett_reader2(9))
        Assert.Equal(1, changes)
        ' Tab index 2 hides the player and fires a second status change, and tab 0 shows it again.
        q.TabControl2.SelectedTabIndex = 2
        Assert.False(q.AxWindowsMediaPlayer1.Visible)
        Assert.Equal(2, changes)
        q.TabControl2.SelectedTabIndex = 0
        Assert.True(q.AxWindowsMediaPlayer1.Visible)
    End Sub

    <Fact>
    Sub the_search_finds_a_word_anywhere_or_at_the_start_of_a_verse()
        Dim q = open_qoran()
        q.ListBox1.SelectedIndex = 0
        q.TabControl2.SelectedTabIndex = 2
        Assert.Equal(0, q.Hadi1.quran_se.Rows.Count)
        q.TextBox2.Text = "الله"
        q.Button1.PerformClick()
        Assert.Equal("3", q.Label8.Text)
        Assert.Equal(3, q.DataGridViewX1.Rows.Count)
        Assert.Equal({"فاتحه", "1"}, {q.DataGridViewX1.Rows(0).Cells(0).Value, q.DataGridViewX1.Rows(0).Cells(1).Value})
        Assert.Equal("بسم الله الرحمن الرحیم", q.RichTextBox2.Text)
        Assert.Equal("به نام خدای بخشنده و مهربان", q.RichTextBox3.Text)
        ' With exact_CheckBox3 cleared, only verses that begin with the word match, so this search
        ' finds one.
        q.exact_CheckBox3.Checked = False
        q.TextBox2.Text = "الرحمن"
        q.Button1.PerformClick()
        Assert.Equal("1", q.Label8.Text)
        Assert.Equal("الرحمن الرحیم", q.RichTextBox2.Text)
    End Sub

    <Fact>
    Sub enter_and_auto_search_run_the_search_and_up_and_down_step_through_the_hits()
        Dim q = open_qoran()
        q.TabControl2.SelectedTabIndex = 2
        q.TextBox2.Text = "الله"
        press(q, Keys.Enter)
        Assert.Equal("3", q.Label8.Text)
        ' Activation, focus and DoEvents come first so the arrow keys reach TextBox2 and move
        ' between hits.
        q.Activate()
        q.TextBox2.Focus()
        Application.DoEvents()
        press(q, Keys.Down)
        Assert.Equal({"توبه", "1"}, {q.Label11.Text, q.Label9.Text})
        Assert.Equal("این اعلام بیزاری از سوی خدا و پیامبرش است به مشرکانی که با آنان پیمان بستید", q.RichTextBox3.Text)
        press(q, Keys.Up)
        Assert.Equal("فاتحه", q.Label11.Text)
        ' With auto_CheckBox2 ticked, editing the text runs the search without Enter.
        q.auto_CheckBox2.Checked = True
        q.TextBox2.Text = "الرحمن"
        Assert.Equal("2", q.Label8.Text)
    End Sub

    <Fact>
    Sub the_settings_dialog_sets_the_fonts_and_colours_of_the_next_page()
        Dim q = open_qoran()
        ' The first action opens the settings form. Each later action handles the next modal
        ' window in turn: the font dialog, then two colour dialogs, then close.
        answer_modal(Sub() q.NetButton2.PerformClick(),
                     Sub() open_form(Of qoran_setting)().verse_font_Button.PerformClick(),
                     Sub()
                         open_form(Of qoran_setting)().FontDialog1.Font = New Font("DejaVu Serif", 24, FontStyle.Bold)
                         dialog_ok()
                     End Sub,
                     Sub() open_form(Of qoran_setting)().trans_color_Button.PerformClick(),
                     Sub()
                         open_form(Of qoran_setting)().ColorDialog1.Color = Color.Green
                         dialog_ok()
                     End Sub,
                     Sub() open_form(Of qoran_setting)().page_color_Button.PerformClick(),
                     Sub()
                         open_form(Of qoran_setting)().ColorDialog1.Color = Color.Yellow
                         dialog_ok()
                     End Sub,
                     Sub() open_form(Of qoran_setting)().close_Button.PerformClick())
        ' 24pt bold gives size=8 with b tags, yellow becomes bgcolor rgb(255,255,0), green colours
        ' the translation, and the verse colour stays black.
        q.ListBox1.SelectedIndex = 0
        Assert.Contains("<body  bgcolor=""rgb(255,255,0)""", page())
        Assert.Contains("<font size=8 face=""DejaVu Serif"" color=""rgb(0,0,0)""><b>بِسْمِ اللَّهِ", page())
        Assert.Contains("color=""rgb(0,128,0)"">به نام خدای بخشنده و مهربان", page())
    End Sub
End Class
