''' <summary>
''' Launcher window: Button1 to Button3 open a new instance of qoran_form, cal_setting or doas on
''' every click, Button5 shows the default tell_list_form instance, and Button4 fills Label1 to
''' Label5 with the Taghvim text and four offset Azan times for day 1 of month 1.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim f As New qoran_form
        f.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim f As New cal_setting
        f.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim f As New doas
        f.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim f As New master
        f.monasebat(1, 1, Label1, Label2, Label3, Label4, Label5)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        tell_list_form.Show()
    End Sub
End Class
