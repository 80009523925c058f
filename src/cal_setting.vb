''' <summary>
''' Lets the user pick the city whose minute difference shifts the shown prayer times, saving the
''' pick as setting 2.
''' </summary>
Public Class cal_setting

    Private Sub cal_setting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.C_DeferentOghatTableAdapter.Fill(Me.Cyvoro1.c_DeferentOghat)
            ' Preselects the city saved before; any load failure is shown as a message, not
            ' thrown.
            Me.ListBox1.SelectedValue = major.sett_reader2(2)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        Me.Label2.Text = major.city_name_local
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' master.monasebat shifts the prayer times by the minutes of the city in setting 2.
        major.sett_writer2(2, Me.ListBox1.SelectedValue)
        ' Read again after saving so the label follows the new pick.
        Me.Label2.Text = major.city_name_local
    End Sub
End Class
