''' <summary>
''' The display settings that qoran_form's data_loader reads. Each font button's Tag is the record
''' of its font name, followed by the size and the style (the verse number keeps no style); each
''' colour button's Tag is the record of its colour.
''' </summary>
Public Class qoran_setting

    ''' <summary>
    ''' The samples show the stored settings as soon as the window opens.
    ''' </summary>
    Private Sub qoran_setting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        show_samples()
    End Sub

    ''' <summary>
    ''' Reads the name at first and the size at first + 1. Except for record 17, it also reads the
    ''' style at first + 2; record 17 stays Regular.
    ''' </summary>
    Function stored_font(ByVal first As Integer) As Font
        Dim style As FontStyle = FontStyle.Regular
        ' Enum.Parse also takes the comma form that FontStyle.ToString writes for combined styles,
        ' e.g. "Bold, Italic".
        If first <> 17 Then style = [Enum].Parse(GetType(FontStyle), major.sett_reader2(first + 2))
        Return New Font(major.sett_reader2(first), CSng(major.sett_reader2(first + 1)), style)
    End Function

    Function stored_color(ByVal record As Integer) As Color
        ' Val turns the stored ARGB text back into a number; text that is not numeric gives 0, a
        ' fully transparent black.
        Return Color.FromArgb(Val(major.sett_reader2(record)))
    End Function

    Sub show_samples()
        For Each l As Label In New Label() {Me.verse_Label, Me.trans_Label, Me.num_Label}
            ' Each label's Tag is the first record of its font. All three labels share the page
            ' colour of record 24.
            l.Font = stored_font(l.Tag)
            l.BackColor = stored_color(24)
        Next
        Me.verse_Label.ForeColor = stored_color(20)
        Me.trans_Label.ForeColor = stored_color(21)
        Me.num_Label.ForeColor = stored_color(22)
    End Sub

    Private Sub font_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verse_font_Button.Click, trans_font_Button.Click, num_font_Button.Click
        Dim first As Integer = sender.Tag
        Me.FontDialog1.Font = stored_font(first)
        If Me.FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            major.sett_writer2(first, Me.FontDialog1.Font.Name)
            ' The size is stored rounded to whole points: 13.5 becomes 14, and 12.5 becomes 12,
            ' since Math.Round rounds halves to even.
            major.sett_writer2(first + 1, Math.Round(Me.FontDialog1.Font.SizeInPoints).ToString)
            If first <> 17 Then major.sett_writer2(first + 2, Me.FontDialog1.Font.Style.ToString)
            show_samples()
        End If
    End Sub

    Private Sub color_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles verse_color_Button.Click, trans_color_Button.Click, num_color_Button.Click, page_color_Button.Click
        Me.ColorDialog1.Color = stored_color(sender.Tag)
        If Me.ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Stores ToArgb as decimal text, which stored_color reads back with Val.
            major.sett_writer2(sender.Tag, Me.ColorDialog1.Color.ToArgb.ToString)
            show_samples()
        End If
    End Sub

    Private Sub close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles close_Button.Click
        Me.Close()
    End Sub
End Class
