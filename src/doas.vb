''' <summary>
''' Loads the supplications from the database when opened; a failure shows as a message.
''' </summary>
Public Class doas

    Private Sub doas_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.DoaTableAdapter.Fill(Me.Hadi1.doa)
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
    End Sub
End Class
