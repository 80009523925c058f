''' <summary>
''' Exercises members of major one call at a time: setting storage, prayer-time arithmetic, clearing
''' the day's labels, and opening and closing the progress window.
''' </summary>
Public Class master_rules
    Inherits program_test

    <Fact>
    Sub a_setting_is_kept_in_its_record_and_a_value_of_200_characters_or_more_is_not_written()
        major.sett_writer2(5, "abc")
        Assert.Equal("abc", major.sett_reader2(5))
        Assert.True(major.sett_reader2(6) = "")
        ' A 200-character value is not stored, so record 5 still reads abc from the first write.
        major.sett_writer2(5, New String("x"c, 200))
        Assert.Equal("abc", major.sett_reader2(5))
    End Sub

    <Fact>
    Sub prayer_times_are_shifted_across_hours_and_padded()
        Assert.Equal("05:40", major.oqat_shari_diff_calc("5:30", 10))
        Assert.Equal("13:05", major.oqat_shari_diff_calc("12:55", 10))
        ' Taking 23 minutes from 4:42 borrows an hour and gives 04:19, padded to two digits like
        ' the other results.
        Assert.Equal("04:19", major.oqat_shari_diff_calc("4:42", -23))
        Assert.Equal(0, major.oqat_shari_hour("123:45"))
        Assert.Equal({"00", "07", "10"}, {major.zero_remover(0), major.zero_remover(7), major.zero_remover(10)})
    End Sub

    <Fact>
    Sub a_day_without_an_occasion_or_prayer_times_clears_the_labels()
        main.Button4.PerformClick()
        major.monasebat(30, 12, main.Label1, main.Label2, main.Label3, main.Label4, main.Label5)
        Assert.Equal({"", "", "", "", ""}, {main.Label1.Text, main.Label2.Text, main.Label3.Text, main.Label4.Text, main.Label5.Text})
    End Sub

    <Fact>
    Sub the_progress_window_opens_and_every_one_closes()
        major.show_hide_progress(1)
        ' A second call with 1 opens another progress window instead of reusing the first, and one
        ' call with 2 closes both.
        major.show_hide_progress(1)
        Assert.Equal(2, Application.OpenForms.OfType(Of progress)().Count())
        major.show_hide_progress(2)
        Assert.Empty(Application.OpenForms.OfType(Of progress)())
    End Sub
End Class
