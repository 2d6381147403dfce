''' <summary>
''' Closes this form when Button1 is clicked, ignoring any exception.
''' </summary>
Public Class hForm

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
