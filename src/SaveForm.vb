Imports System.IO

''' <summary>
''' Counterpart of LoadForm: lists the projects in Saved_Cases and takes a name for the project.
''' Saving is a limitation of this demo version.
''' </summary>
Public Class SaveForm

    Private Sub SaveForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A missing Saved_Cases folder leaves the list empty, as in LoadForm.
        On Error Resume Next

        projectsListBox.Items.Clear()
        Dim projectsFolderInfo As New DirectoryInfo(Application.StartupPath & "\Saved_Cases\")
        For Each projectFile As FileInfo In projectsFolderInfo.GetFiles("*.krd")
            projectsListBox.Items.Add(projectFile.Name)
        Next
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Try
            MsgBox("This feature is disabled in this demo version", vbInformation, "Demo version limitations")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Close()
        Catch ex As Exception

        End Try
    End Sub

End Class
