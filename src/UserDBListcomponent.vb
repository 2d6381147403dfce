Imports System.IO

''' <summary>
''' Lists the user components that userdb saves in UserDB\Components, shows one in the userdb
''' window and removes one, as UserdatabaseReboilerspecs does for reboiler specs.
''' </summary>
Public Class UserDBListcomponent

    ''' <summary>
    ''' The list is filled here when the window loads, and mydbfiles runs again after each removal,
    ''' so the names always follow the folder's current contents.
    ''' </summary>
    Private Sub UserDBListcomponent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        mydbfiles()
    End Sub

    ''' <summary>
    ''' Fills ComponentsListBox with the file name of every saved component, extension included.
    ''' </summary>
    Private Sub mydbfiles()
        ' Any error while listing, such as a missing Components folder, is passed over without a
        ' message, and the list keeps whatever was added before the error.
        On Error Resume Next
        ' Clearing first means a refill after a removal shows each file once rather than adding
        ' the names again.
        ComponentsListBox.Items.Clear()
        Dim MyDir As New DirectoryInfo(Application.StartupPath & "\UserDB\Components\")
        ' fi.Name keeps the .usrdb extension, so View and Remove can rebuild the full path by
        ' plain concatenation with the folder.
        For Each fi As FileInfo In MyDir.GetFiles("*.usrdb")
            ComponentsListBox.Items.Add(fi.Name)
        Next
    End Sub

    ''' <summary>
    ''' Reads the record back one value a line, in the order userdb.AddButton_Click writes it.
    ''' </summary>
    Private Sub ViewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewButton.Click
        Try
            If ComponentsListBox.SelectedIndex = -1 Then
                MsgBox("Please select a component to view", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' ReadAllLines strips the line endings, so each element is one stored value exactly as
            ' it was written.
            Dim record() As String = File.ReadAllLines(Application.StartupPath & "\UserDB\Components\" & CStr(ComponentsListBox.SelectedItem))
            Dim fields() As Control = { _
                userdb.ComponentTextBox, userdb.UnitsComboBox, userdb.userdataspecificheatTextBox, _
                userdb.userdataspecificheatunitlbl, userdb.userdatathermalconductivityTextBox, _
                userdb.userdatathermalconductivityunitlbl, userdb.userdatadensityTextBox, _
                userdb.userdatadensityunitlbl, userdb.userdatviscocityTextBox, _
                userdb.userdatviscocityunitlbl, userdb.userdatafaulingfactorunitlbl, _
                userdb.userdatafaulingfactoTextBox, userdb.userdatacriticalpressureTextBox, _
                userdb.userdatacriticalpressurelunitLabel, userdb.userdataspecificgravityTextBox, _
                userdb.userdataspecificgravityunitLabel, userdb.userdatasurfacetensionTextBox, _
                userdb.userdatasurfacetensionunitlbl, userdb.userdataprandtlnumberTextBox, _
                userdb.userdatainlettemperatureTextBox, userdb.userdatainlettemperatureLabel, _
                userdb.userdataioutlettemperatureTextBox, _
                userdb.userdataioutlettemperatureunitLabel, userdb.userdatavapourdensityTextBox, _
                userdb.userdatavapourdensityunitLabel, userdb.userdataboilingpointTextBox, _
                userdb.userdataboilingpointunitLabel, userdb.userdatamaximumpressuredropTextBox, _
                userdb.userdatamaximumpressuredropunitLabel, userdb.userdatamassflowrateTextBox, _
                userdb.userdatamassflowrateunitLabel, userdb.userdatalatentheatofvapunitLabel, _
                userdb.userdatalatentheatofvaTextBox, _
                userdb.userdataenthalpyofliquidinlettempTextBox, _
                userdb.userdataenthalpyofliquidinlettempunitLabel, _
                userdb.userdataenthalpyofliquidoutlettempLabel, _
                userdb.userdataenthalpyofliquidoutlettempTextBox}
            For i As Integer = 0 To Math.Min(fields.Length, record.Length) - 1
                fields(i).Text = record(i)
            Next

            ' The window is shown only after every field is set, so it opens with the record
            ' already in place.
            userdb.Visible = True
            userdb.BringToFront()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub RemoveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveButton.Click
        Try
            If ComponentsListBox.SelectedIndex = -1 Then
                MsgBox("Please select a component to remove", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim NameFile As String = CStr(ComponentsListBox.SelectedItem)
            ' Only the No answer stops the removal; Yes goes on to delete.
            If MsgBox("Are you sure you want to delete this file?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                Exit Sub
            End If
            ' File.Delete raises no error if the file is already gone, so the message below also
            ' appears in that case.
            File.Delete(Application.StartupPath & "\UserDB\Components\" & NameFile)
            MsgBox("File " & NameFile & " " & "has been deleted", MsgBoxStyle.Information)
            ' Refilling removes the deleted name and leaves nothing selected, so a second Remove
            ' without a new choice stops at the selection check above.
            mydbfiles()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        ' Any error raised while closing is ignored.
        On Error Resume Next
        Me.Close()
    End Sub

End Class
