''' <summary>
''' Shared helpers reached through the module-level master instances. Settings live in a
''' random-access file named after soft_title in the startup folder, with 300-byte records, and
''' setting l sits at record l*2. monasebat reads setting 2 as a city index, fetches that city's
''' minute offset and shifts the four times from the Azan table by it. The oqat_shari functions
''' split "H:MM" or "HH:MM" strings and oqat_shari_diff_calc rebuilds them, with zero_remover
''' padding both those results and the Taghvim lookup key. Other members show or close the progress
''' form, switch the keyboard layout and report errors in message boxes.
''' </summary>
Public Class master
    Public Function sett_reader2(ByVal l As Integer) As String
        Dim value As String = ""
        Dim botenFilenumber As Integer
        Dim path As String
        Try
            ' If opening fails, the message box appears, FileClose below still runs with this
            ' number, and the empty default is returned.
            botenFilenumber = FreeFile()
            path = Application.StartupPath & "\" & soft_title & ".stt"
            FileOpen(botenFilenumber, path, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)
            ' Setting l is record l*2, so setting 2 reads record 4; value stays "" when reading
            ' fails.
            FileGet(botenFilenumber, value, l * 2)
        Catch ex As Exception
            MsgBox(" بروز خطا " & ex.ToString)
        End Try
        FileClose(botenFilenumber)
        Return value
    End Function

    Public Function sett_writer2(ByVal l As Integer, ByVal va As String) As String
        Dim value As String = ""
        Dim botenFilenumber As Integer
        Dim path As String
        Try
            botenFilenumber = FreeFile()
            path = Application.StartupPath & "\" & soft_title & ".stt"
            FileOpen(botenFilenumber, path, OpenMode.Random, OpenAccess.ReadWrite, OpenShare.Shared, 300)
            ' A Nothing value becomes "", so it writes an empty string instead of failing on
            ' Length.
            If va = Nothing Then va = ""
            ' Values of 200 characters or more and any l below 1 are skipped without notice; the
            ' return value is always "".
            If va.Length < 200 Then
                If l > 0 Then
                    FilePut(botenFilenumber, va, l * 2)
                End If
            End If
        Catch ex As Exception
            MsgBox(" بروز خطا " & ex.ToString)
        End Try
        FileClose(botenFilenumber)
        Return value
    End Function

    Public Function show_hide_progress(stage As Integer) As String
        ' A new progress form is created on every call but shown only for stage 1; stage 2 closes
        ' by Name, so it reaches forms shown by earlier calls.
        Dim f As New progress
        Try
            If stage = 1 Then
                f.Show()
                ' DoEvents lets the form paint before the caller goes on with work on the UI
                ' thread.
                Application.DoEvents()
            End If

            If stage = 2 Then
                ' OpenForms is copied first because closing a form removes it from OpenForms while
                ' the loop runs.
                For Each a As Form In New ArrayList(System.Windows.Forms.Application.OpenForms)
                    If a.Name = "progress" Then a.Close()
                Next
            End If
        Catch ex As Exception

        End Try
        Return Nothing
    End Function

    Public Function pathh(a As String) As String
        ' No separator is added, so a must begin with a backslash, e.g. "\data" gives the program
        ' folder followed by "\data".
        Return My.Application.Info.DirectoryPath & a
    End Function
    Function msg(ByVal err As String) As String
        MsgBox("بروز خطا!لطفا مجدادا تلاش کنید", MsgBoxStyle.Critical, "اخطار")
        MsgBox(err, MsgBoxStyle.Critical, "اخطار")
        Return ""
    End Function

    Public Function lang_changer_selectable(ByVal lang As String) As Long
        Dim I As System.Windows.Forms.InputLanguage
        Try
            ' Stops at the first installed layout that matches; for EN and FA only the first
            ' letter of the layout name is compared, with both cases listed.
            For Each I In InputLanguage.InstalledInputLanguages
                Dim corrent_lang_layout = Left(I.LayoutName, 1)
                Select Case lang
                    Case "EN"
                        If corrent_lang_layout = "E" Or corrent_lang_layout = "e" Or corrent_lang_layout = "u" Or corrent_lang_layout = "U" Then
                            Application.CurrentInputLanguage = I
                            Exit For
                        End If
                    Case "FA"
                        If corrent_lang_layout = "F" Or corrent_lang_layout = "f" Or corrent_lang_layout = "P" Or corrent_lang_layout = "p" Then
                            Application.CurrentInputLanguage = I
                            Exit For
                        End If
                    ' These two codes match a layout whose handle, as a decimal string, equals
                    ' lang.
                    Case "67699721"
                        If I.Handle.ToString = lang Then
                            Application.CurrentInputLanguage = I
                            Exit For
                        End If
                    Case "69796905"

                        If I.Handle.ToString = lang Then
                            Application.CurrentInputLanguage = I
                            Exit For
                        End If

                End Select
            Next
            FileClose(1)
        Catch ex As Exception

        End Try
        Return I.Handle.ToInt64
    End Function


    Public Function city_name_local() As String
        Dim d As New cyvoro1TableAdapters.c_DeferentOghatTableAdapter
        Dim city_name As String = "تهران"
        Try
            ' Setting 2 is the city index; Val gives 0 for non-numeric text, and any lookup error
            ' keeps the preset name.
            city_name = d.city_name(Val(major.sett_reader2(2)))
        Catch ex As Exception

        End Try
        Return city_name
    End Function

    Public Function oqat_shari_minutee(ByVal a As String) As Integer
        ' The last two characters are the minutes, e.g. "5:30" gives 30.
        Dim q As String = Microsoft.VisualBasic.Right(a, 2)
        Return Val(q)
    End Function

    Public Function oqat_shari_hour(ByVal a As String) As Integer
        Dim length1 As Integer = a.Length
        Dim q As String
        ' The hour width follows from the total length: "5:30" gives 5, "12:30" gives 12; any
        ' other length falls through and returns 0.
        Select Case length1 - 4
            Case 0
                q = Microsoft.VisualBasic.Left(a, 1)
                Return Val(q)
            Case 1
                q = Microsoft.VisualBasic.Left(a, 2)
                Return Val(q)
        End Select
    End Function
    Public Function oqat_shari_diff_calc(ByVal timee As String, ByVal diff As Integer) As String
        Dim minutee As Integer = oqat_shari_minutee(timee)
        Dim houre As Integer = oqat_shari_hour(timee)
        ' Works in minutes since midnight, e.g. "5:30" with diff 15 gives 345, then 5 and 45, so
        ' "05:45".
        Dim r As Integer = houre * 60 + minutee + diff
        Return zero_remover(r \ 60) & ":" & zero_remover(r Mod 60)
    End Function
    Public Function monasebat(ByVal day_num As Integer, ByVal month_num As Integer, ByVal monasebt As Windows.Forms.Control, ByVal sobh As Windows.Forms.Control, ByVal toloo As Windows.Forms.Control, ByVal zohr As Windows.Forms.Control, ByVal maqreb As Windows.Forms.Control) As String
        Dim pc As New System.Globalization.PersianCalendar
        Dim mm = month_num
        Dim m As String = major.zero_remover(mm)
        Dim dd As Integer
        Dim d As String
        ' A day_num of -1 means today's day of the Persian month; month_num is always used as
        ' given.
        If day_num = -1 Then
            dd = pc.GetDayOfMonth(Now.Date)
        Else
            dd = day_num
        End If
        d = major.zero_remover(dd)
        ' The key is the padded month then the padded day, e.g. month 1 day 1 gives "0101", month
        ' 12 day 5 gives "1205".
        m = m & d
        Dim monasebat_adpater As New belvivel.cyvoro1TableAdapters.TaghvimTableAdapter
        Dim monasebat_datatable As New cyvoro1.TaghvimDataTable
        monasebat_adpater.fillby_name_date(monasebat_datatable, m, "sh")

        If monasebat_datatable.Rows.Count > 0 Then
            ' Only column 2 of the first matching row is shown; no match clears the control.
            monasebt.Text = monasebat_datatable.Rows(0).Item(2)
        Else
            monasebt.Text = ""
        End If

        mm = month_num
        m = mm.ToString
        If day_num = -1 Then
            dd = pc.GetDayOfMonth(Now.Date)
        Else
            dd = day_num
        End If
        d = dd.ToString

        Dim azan_adapter As New belvivel.cyvoro1TableAdapters.AzanTableAdapter
        Dim azan_databable As New cyvoro1.AzanDataTable
        ' Here day and month are unpadded strings passed day first, e.g. "5" and "12".
        azan_adapter.Fillby_m_d(azan_databable, d, m)
        Dim ci As Integer = Val(major.sett_reader2(2))
        Dim R_me As New belvivel.cyvoro1TableAdapters.c_DeferentOghatTableAdapter
        Dim diff = R_me.diffrent(ci)

        If azan_databable.Rows.Count > 0 Then
            ' Columns 1 to 4 of the first row fill the four time controls in this order, each
            ' shifted by the same city offset.
            sobh.Text = oqat_shari_diff_calc(azan_databable.Rows(0).Item(1), diff)
            toloo.Text = oqat_shari_diff_calc(azan_databable.Rows(0).Item(2), diff)
            zohr.Text = oqat_shari_diff_calc(azan_databable.Rows(0).Item(3), diff)
            maqreb.Text = oqat_shari_diff_calc(azan_databable.Rows(0).Item(4), diff)
        Else
            sobh.Text = ""
            toloo.Text = ""
            zohr.Text = ""
            maqreb.Text = ""
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Pads 0 to 9 to two digits. Other values come back unpadded.
    ''' </summary>
    Public Function zero_remover(ByVal i As Integer) As String
        Dim ii As String = ""
        Select Case i
            Case 0
                ii = "00"
            Case 1
                ii = "01"
            Case 2
                ii = "02"
            Case 3
                ii = "03"
            Case 4
                ii = "04"
            Case 5
                ii = "05"
            Case 6
                ii = "06"
            Case 7
                ii = "07"
            Case 8
                ii = "08"
            Case 9
                ii = "09"
            Case Else
                ' Implicit conversion to String, so 10 gives "10" and 125 gives "125".
                ii = i
        End Select
        Return ii
    End Function
End Class
