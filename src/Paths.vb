''' <summary>
''' Lets the user choose an executable path and saves it as the only line of dblocation.txt in the
''' application's startup folder. Loading the form reads that line back into the text box, so a
''' saved choice shows up again later. Button2 and both radio buttons each overwrite the file with
''' the current text box contents.
''' </summary>
Public Class Paths

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Errors in the dialog setup are skipped silently, and cancelling the dialog leaves the
        ' text box unchanged.
        On Error Resume Next
        OpenFileDialog1.Filter = "Executable EXE File (*.EXE)|*.EXE|All Files (*.*)|*.*"
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' Set database path
        PathTextBox.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' If the file cannot be opened or written, the error is shown instead of "Saved!".
        On Error GoTo SaveFailed
        ' This StreamWriter constructor creates the file or empties an existing one, so only the
        ' latest path is kept.
        Dim tw As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath + "\dblocation.txt")
        tw.WriteLine(PathTextBox.Text)
        tw.Close()
        MsgBox("Saved!", MsgBoxStyle.Information)
        Exit Sub
SaveFailed:
        MsgBox("An error has occurred: " & Err.Description)
    End Sub

    Private Sub Paths_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If the file is missing or unreadable, the error is ignored and the text box stays empty;
        ' only the first line is used.
        On Error Resume Next
        Dim tr As System.IO.StreamReader = New System.IO.StreamReader(Application.StartupPath + "\dblocation.txt")
        PathTextBox.Text = tr.ReadLine()
        tr.Close()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            ' This handler runs whenever Checked changes in either direction, not only when this
            ' button becomes selected, and each run rewrites the file.
            PathTextBox.Text = "C:\Program Files\garretor\DB\Property database.exe"
            Dim tw As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath + "\dblocation.txt")
            tw.WriteLine(PathTextBox.Text)
            tw.Close()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            ' Same as RadioButton1, but with the x86 Program Files folder.
            PathTextBox.Text = "C:\Program Files (x86)\garretor\DB\Property database.exe"
            Dim tw As System.IO.StreamWriter = New System.IO.StreamWriter(Application.StartupPath + "\dblocation.txt")
            tw.WriteLine(PathTextBox.Text)
            tw.Close()
        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            ' Only this form is closed, and any exception is ignored.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
