''' <summary>
''' Imports a property file of the physical properties database: XmlPropertyReader.Myxml_import
''' fills the lists, the unit labels and the SI/US choice of this window.
''' </summary>
Public Class xml_importer

    Private Function PropertyLists() As ListBox()
        Return New ListBox() {ComponentListBox, MolWtListBox, DenLListBox, CpListBox, ViscLListBox, KListBox, ViscVListBox, STListBox, GCpListBox, _
            KvListBox, HvListBox, PcListBox, TcListBox, VcListBox, KcListBox, AcListBox, BpListBox, MpListBox, VPListBox}
    End Function

    Private Sub OpenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenButton.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ImportFile(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>
    ''' The reader only appends, so the lists are cleared first. A file that is not a property
    ''' file adds nothing, and the lists get back what they held before.
    ''' </summary>
    Friend Sub ImportFile(ByVal path As String)
        Dim lists() As ListBox = PropertyLists()
        Dim before(lists.Length - 1)() As Object
        For i As Integer = 0 To lists.Length - 1
            before(i) = lists(i).Items.Cast(Of Object)().ToArray()
            lists(i).Items.Clear()
        Next

        Dim reader As New XmlPropertyReader
        reader.Myxml_import(path)

        If ComponentListBox.Items.Count = 0 Then
            For i As Integer = 0 To lists.Length - 1
                lists(i).Items.AddRange(before(i))
            Next
        Else
            FileTextBox.Text = path
        End If
    End Sub

    ''' <summary>
    ''' Each list holds one row per component, so the chosen component's row is selected in all.
    ''' </summary>
    Private Sub ComponentListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComponentListBox.SelectedIndexChanged
        For Each list As ListBox In PropertyLists()
            If ComponentListBox.SelectedIndex < list.Items.Count Then list.SelectedIndex = ComponentListBox.SelectedIndex
        Next
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

End Class
