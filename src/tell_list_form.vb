''' <summary>
''' Loads the phone list from the database when the form opens, showing any error as a message.
''' </summary>
Public Class tell_list_form

    Private Sub tell_list_form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Tell_listTableAdapter.Fill(Me.Cyvoro1.tell_list)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
End Class
