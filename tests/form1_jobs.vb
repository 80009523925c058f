''' <summary>
''' Drives the program through Form1's buttons and checks what the forms then show. It covers the
''' occasion and prayer times of a day, how a saved city shifts those times, picking a supplication,
''' and reopening the phone list after it was closed. Each test starts from a fresh Form1 and
''' settings file that program_test provides.
''' </summary>
Public Class form1_jobs
    Inherits program_test

    <Fact>
    Sub the_program_starts_with_its_main_window()
        Dim p = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("mono", "belvivel.exe") With {.WorkingDirectory = Application.StartupPath, .UseShellExecute = False})
        Try
            ' Passes only if the process is still running after five seconds, that is, it started
            ' and did not exit; it is then killed.
            Assert.False(p.WaitForExit(5000))
        Finally
            If Not p.HasExited Then p.Kill()
        End Try
    End Sub

    <Fact>
    Sub button4_shows_the_solar_occasion_and_prayer_times_of_day_1_of_month_1()
        main.Button4.PerformClick()
        Assert.Equal("عید نوروز", main.Label1.Text)
        Assert.Equal({"04:42", "06:04", "12:08", "18:13"}, shown_times())
    End Sub

    <Fact>
    Sub button2_saves_the_city_by_whose_minutes_button4_shifts_the_times()
        main.Button2.PerformClick()
        Dim c = open_form(Of cal_setting)()
        Assert.Equal("تهران", c.Label2.Text)
        Assert.Equal(5, c.ListBox1.Items.Count)
        ' Index 1 is the second city. After saving it, every time Button4 shows is 23 minutes
        ' earlier, e.g. 04:42 becomes 04:19 and 18:13 becomes 17:50.
        c.ListBox1.SelectedIndex = 1
        c.Button1.PerformClick()
        Assert.Equal("مشهد", c.Label2.Text)
        main.Button4.PerformClick()
        Assert.Equal({"04:19", "05:41", "11:45", "17:50"}, shown_times())
    End Sub

    <Fact>
    Sub button3_lists_the_supplications_and_shows_the_one_picked()
        main.Button3.PerformClick()
        Dim d = open_form(Of doas)()
        Assert.Equal(3, d.ListBox1.Items.Count)
        d.ListBox1.SelectedIndex = 2
        Assert.Equal("اللَّهُمَّ صَلِّ عَلَىٰ مُحَمَّدٍ وَآلِ مُحَمَّدٍ", d.RichTextBox1.Text)
    End Sub

    <Fact>
    Sub button5_shows_the_phone_list_again_after_it_was_closed()
        main.Button5.PerformClick()
        Dim first = open_form(Of tell_list_form)()
        first.Close()
        main.Button5.PerformClick()
        Dim again = open_form(Of tell_list_form)()
        ' Checks that Button5 opened a new form and not the one closed before.
        Assert.NotSame(first, again)
        Assert.Equal(5, again.DataGridView1.Rows.Count)
        Assert.Equal("110", again.DataGridView1.Rows(0).Cells(1).Value)
    End Sub
End Class
