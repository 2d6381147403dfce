' Handles three buttons on the import form: one only shows a message that loading to the tube side
' is disabled, and the other two move the tab control forward.
Partial Public Class excelimport
    Inherits System.Windows.Forms.Form

    Private Sub ImportloadtotubesideButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportloadtotubesideButton.Click
        On Error Resume Next
        MsgBox("This feature is disabled in this demo version", MsgBoxStyle.Information, "Demo version limitations")
    End Sub

    Private Sub Importtab1nextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Importtab1nextButton.Click
        On Error Resume Next
        ' SelectTab is zero-based, so 1 opens the second tab and 2 the third; if that page doesn't
        ' exist, On Error Resume Next swallows the error.
        TabControl1.SelectTab(1)
    End Sub

    Private Sub simportednexButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles simportednexButton.Click
        On Error Resume Next
        TabControl1.SelectTab(2)
    End Sub
End Class
