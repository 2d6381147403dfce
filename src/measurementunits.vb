''' <summary>
''' Chooses the session's units of measurement: SI (with 'C or 'K) or US. SetGlobalUnits reads
''' TempUnitsComboBox on every SI call, so the window is hidden, not closed, after a choice.
''' </summary>
Public Class measurementunits

    Private Sub measurementunits_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        SIRadioButton.Checked = SIUnits
        USRadioButton.Checked = USUnits
    End Sub

    Private Sub SIRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SIRadioButton.CheckedChanged
        TempUnitsComboBox.Enabled = SIRadioButton.Checked
    End Sub

    Private Sub ApplyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton.Click
        Try
            If SIRadioButton.Checked = False And USRadioButton.Checked = False Then
                MsgBox("Please choose SI or US units", MsgBoxStyle.Information)
                Exit Sub
            End If
            SIUnits = SIRadioButton.Checked
            USUnits = USRadioButton.Checked

            SetGlobalUnits()
            If Data1.Visible = True Then SetUnitsforDataForm()

            Me.Hide()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

End Class
