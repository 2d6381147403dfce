''' <summary>
''' Exit asks for Yes/No confirmation before ending the application. Activate passes the typed code
''' to DemoModule.acv, then shows Mainform and closes this form only if DemoModule.dDateGood(90)
''' returns True. Any exception is silently ignored.
''' </summary>
Public Class Dmo

    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        If MsgBox("Are you sure you want to exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exit") = MsgBoxResult.Yes Then
            Application.Exit()
        End If
    End Sub

    Private Sub ActivateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivateButton.Click
        Try

            Call DemoModule.acv(Me.activationcodeTextBox.Text)
            If DemoModule.dDateGood(90) Then
                Call My.Forms.Mainform.Show()
                Me.Close()
            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
