' Lists the saved case files (*.krd) in the Saved_Cases folder under the application's startup
' path, and lets the user delete one after a yes/no confirmation, then rebuilds the list. Two
' radio buttons switch between two sets of enabled controls: the list with its load and delete
' buttons, or Button1 alone. Both load buttons only show an information message. The form-load
' handler and the delete handler scan the same folder with the same pattern, so a change to either
' must be made in both.
Option Explicit On
Option Strict On
Option Infer Off

Imports System.IO

Public Class LoadForm

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Try
            Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error, such as a missing folder, is skipped instead of shown, so the list can be
        ' left empty without notice.
        On Error Resume Next

        projectsListBox.Items.Clear()
        Dim projectsFolderInfo As New DirectoryInfo(Application.StartupPath & "\Saved_Cases\")
        Dim projectFiles As FileInfo()

        ' Only bare file names go into the list; the delete handler rebuilds the full path from
        ' the name.
        projectFiles = projectsFolderInfo.GetFiles("*.krd")
        Dim projectFile As FileInfo
        For Each projectFile In projectFiles
            projectsListBox.Items.Add(projectFile.Name)
        Next projectFile
    End Sub

    Private Sub LoadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        Try
            MsgBox("This feature is disabled in this demo version", vbInformation, "Demo version limitations")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DeleteProjectButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteProjectButton.Click
        Try
            ' SelectedIndex is -1 when no item is selected.
            If projectsListBox.SelectedIndex = -1 Then

                MsgBox("Please select a project to delete", vbCritical)

            Else

                Dim ProjectPath As String
                ' A selected item "a.krd" becomes the path StartupPath\Saved_Cases\a.krd.
                ProjectPath = CStr(projectsListBox.SelectedItem)

                Dim msgResult As MsgBoxResult
                msgResult = MsgBox("Are you sure you want to delete the selected project?", vbQuestion Or vbYesNo)

                If msgResult = MsgBoxResult.Yes Then
                    ' If deletion throws, the Catch below shows the error, skips the refresh and the
                    ' list keeps its old entries.
                    File.Delete(Application.StartupPath & "\Saved_Cases\" & ProjectPath)

                    ' This repeats the scan in LoadForm_Load so the deleted file drops out of the
                    ' list.
                    projectsListBox.Items.Clear()
                    Dim projectsFolderInfo As New DirectoryInfo(Application.StartupPath & "\Saved_Cases\")
                    Dim projectFiles As FileInfo()

                    projectFiles = projectsFolderInfo.GetFiles("*.krd")
                    Dim projectFile As FileInfo
                    For Each projectFile In projectFiles
                        projectsListBox.Items.Add(projectFile.Name)
                    Next projectFile

                Else
                    ' Answering No leaves both the file and the list unchanged.
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            MsgBox("This feature is disabled in this demo version", vbInformation, "Demo version limitations")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Loadfile2RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loadfile2RadioButton.CheckedChanged
        Try
            ' CheckedChanged fires for the button losing its check as well, so only the newly
            ' checked button applies its state.
            If Loadfile2RadioButton.Checked Then
                Button1.Enabled = True
                LoadButton.Enabled = False
                DeleteProjectButton.Enabled = False
                projectsListBox.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Loadfile1RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loadfile1RadioButton.CheckedChanged
        Try
            ' This sets the opposite state to the Loadfile2 handler: the list, load and delete
            ' controls on, and Button1 off.
            If Loadfile1RadioButton.Checked Then
                Button1.Enabled = False
                LoadButton.Enabled = True
                DeleteProjectButton.Enabled = True
                projectsListBox.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
