''' <summary>
''' Keeps four list boxes row-aligned, so choosing an entry in ListBox1 selects the same index in
''' the other three; Button1 closes the form.
''' </summary>
Public Class MaterialThermalConductivity

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' If another list has fewer rows, SetSelected raises an out-of-range error, which this
        ' skips.
        On Error Resume Next
        ' An index of -1 means nothing is selected, so there is no row to mirror.
        If ListBox1.SelectedIndex = -1 Then
            Exit Sub
        Else
            ListBox2.SetSelected(ListBox1.SelectedIndex, True)
            ListBox3.SetSelected(ListBox1.SelectedIndex, True)
            ListBox4.SetSelected(ListBox1.SelectedIndex, True)
        End If
    End Sub

    Private Sub MaterialThermalConductivity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
