''' <summary>
''' Each test starts from Form1 and the shipped settings file, and gets the file back afterwards;
''' the forms it opened are closed.
''' </summary>
Public MustInherit Class program_test
    Implements IDisposable

    Shared ReadOnly settings_path As String = IO.Path.Combine(Application.StartupPath, "sybevex.stt")
    ReadOnly kept_settings As Byte() = IO.File.ReadAllBytes(settings_path)
    Protected ReadOnly main As New Form1

    Protected Sub New()
        main.Show()
    End Sub

    Protected Shared Function open_form(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    Protected Function open_qoran() As qoran_form
        main.Button1.PerformClick()
        Return open_form(Of qoran_form)()
    End Function

    ''' <summary>Dawn, sunrise, noon and sunset as Form1 shows them.</summary>
    Protected Function shown_times() As String()
        Return {main.Label2.Text, main.Label3.Text, main.Label4.Text, main.Label5.Text}
    End Function

    ''' <summary>The page that data_loader wrote last.</summary>
    Protected Shared Function page() As String
        Return IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "1.htm"))
    End Function

    ''' <summary>A key pressed on the form, which sees it first (KeyPreview).</summary>
    Protected Shared Sub press(ByVal f As Form, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>
    ''' Runs open, which shows a modal window, and meanwhile the steps, one a timer tick, as a user
    ''' would act in that window; a step may open another modal window for the next.
    ''' </summary>
    Protected Sub answer_modal(ByVal open As Action, ByVal ParamArray steps() As Action)
        Dim t As New Timer With {.Interval = 300}
        Dim n As Integer = 0
        AddHandler t.Tick, Sub()
                               If n < steps.Length Then main.BeginInvoke(steps(n))
                               n += 1
                           End Sub
        t.Start()
        open()
        t.Stop()
        Assert.Equal(steps.Length, Math.Min(n, steps.Length))
    End Sub

    ''' <summary>Presses OK in the common dialog that is open.</summary>
    Protected Shared Sub dialog_ok()
        Dim d As Form = Application.OpenForms.Cast(Of Form)().Last()
        Dim buttons As New Stack(Of Control)(d.Controls.Cast(Of Control)())
        Do
            Dim c = buttons.Pop()
            If TypeOf c Is Button AndAlso c.Text = "OK" Then
                CType(c, Button).PerformClick()
                Return
            End If
            For Each inner As Control In c.Controls
                buttons.Push(inner)
            Next
        Loop
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        IO.File.WriteAllBytes(settings_path, kept_settings)
    End Sub
End Class
