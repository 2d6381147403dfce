' Keeps reboiler specification records as plain-text files, named by the identifier plus ".usrdb",
' in the UserDB\Specs folder under the application's startup path, and lists those file names in
' ListBox1. The add handler writes eighteen lines in a fixed order: the units system, eleven field
' values, then six unit labels. The view handler reads them back in that same order, so the two
' must change together. Picking a unit system sets the shared SIUnits and USUnits flags, calls
' SetGlobalUnits and copies the resulting unit strings into the labels. Add and delete both
' rebuild the list by clearing it and calling mydbfiles.
Imports System.IO
Public Class UserdatabaseReboilerspecs
    Private Sub userdatareboilerspecsaddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userdatareboilerspecsaddButton.Click
        ' A file that cannot be created or written is reported instead of the added message.
        On Error GoTo AddFailed
        Dim path, IID As String
        Dim sw As StreamWriter

        path = Application.StartupPath
        IID = identifierTextBox.Text & ".usrdb"

        ' Cancel leaves the existing file untouched, while OK falls through to CreateText, which
        ' replaces the old contents.
        If File.Exists(path & "\UserDB\Specs\" & IID) Then
            If MsgBox("This Identifier exists, do you want to overwrite it?", MsgBoxStyle.OkCancel + MsgBoxStyle.Question) = MsgBoxResult.Cancel Then
                Exit Sub
            End If
        End If
        sw = File.CreateText(path & "\UserDB\Specs\" & IID)

        ' The line order written here is the record layout that the view handler reads back
        ' positionally.
        sw.WriteLine(UnitsComboBox.Text)
        sw.WriteLine(identifierTextBox.Text)
        sw.WriteLine(BDiameterTextBox.Text)
        sw.WriteLine(NotubesTextBox.Text)
        sw.WriteLine(TubePassesTextBox.Text)
        sw.WriteLine(tubeIDTextBox.Text)
        sw.WriteLine(tubeODTextBox.Text)
        sw.WriteLine(tubepitchTextBox.Text)
        sw.WriteLine(tubelengthTextBox.Text)
        sw.WriteLine(bwgTextBox.Text)
        sw.WriteLine(ThicknessTextBox.Text)
        sw.WriteLine(ArrangementComboBox.Text)

        sw.WriteLine(DiameterUnit1Label.Text)

        sw.WriteLine(DiameterUnit2Label.Text)
        sw.WriteLine(DiameterUnit3Label.Text)
        sw.WriteLine(PitchUnitLabel.Text)
        sw.WriteLine(ThicknessUnitLabel.Text)
        sw.WriteLine(LengthUnitLabel.Text)

        sw.Close()
        MsgBox(identifierTextBox.Text & " has been added!")
        ' The list is cleared first because mydbfiles only appends, so skipping this would list
        ' every file twice.
        ListBox1.Items.Clear()
        mydbfiles()
        Exit Sub
AddFailed:
        MsgBox(Err.Description, MsgBoxStyle.Critical)
    End Sub

    Private Sub userdatreboilerspecsloadspecsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userdatreboilerspecsloadspecsButton.Click
        On Error Resume Next
        MsgBox("This feature is disabled in this demo version", MsgBoxStyle.Information, "Demo version limitation")
    End Sub

    Private Sub UserdatabaseReboilerspecs_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        mydbfiles()
    End Sub
    ''' <summary>
    ''' Adds the name of each file in the specs folder to ListBox1 and always returns Nothing.
    ''' Errors, such as a missing folder, are suppressed rather than reported.
    ''' </summary>
    Private Function mydbfiles() As String()
        On Error Resume Next
        Dim MyDir As New IO.DirectoryInfo(Application.StartupPath & "\UserDB\Specs\")
        Dim aryFi() As System.IO.FileInfo
        Dim fi As System.IO.FileInfo
        aryFi = MyDir.GetFiles()
        For Each fi In aryFi
            ListBox1.Items.Add(fi.Name)
        Next
        Return Nothing

    End Function

    Private Sub UnitsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnitsComboBox.SelectedIndexChanged
        On Error Resume Next
        ' Any text other than "SI" or "US" leaves both flags as they were, but the labels are
        ' still refreshed from the current global units.
        If UnitsComboBox.Text = "SI" Then
            SIUnits = True
            USUnits = False
        ElseIf UnitsComboBox.Text = "US" Then
            SIUnits = False
            USUnits = True
        End If

        SetGlobalUnits()

        ' All three diameter labels take the same IDUnit string.
        DiameterUnit1Label.Text = IDUnit
        DiameterUnit2Label.Text = IDUnit
        DiameterUnit3Label.Text = IDUnit
        PitchUnitLabel.Text = TubePitchUnit
        LengthUnitLabel.Text = LengthUnit
        ThicknessUnitLabel.Text = Thicknessunit
    End Sub

    Private Sub userdatareboilerspecsdeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userdatareboilerspecsdeleteButton.Click
        ' As in the add handler, a failed delete is reported in a message box rather than
        ' ignored.
        Try
            Dim FileName As String
            Dim NameFiles As String
            ' The selected list entry is a bare file name, so it is joined to the same folder path
            ' that mydbfiles lists.
            FileName = Application.StartupPath & "\UserDB\Specs\" & ListBox1.Text
            Dim FileInfo As New System.IO.FileInfo(FileName)
            NameFiles = ListBox1.Text
            If MsgBox("Are you sure you want to delete this file?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.No Then
                Exit Sub
            Else
                FileInfo.Delete()
                MsgBox("File " & NameFiles & " " & "has been deleted", MsgBoxStyle.Information)
            End If
            ' Answering No exits above, so the list is rebuilt only after a confirmed delete.
            ListBox1.Items.Clear()
            mydbfiles()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub

    Private Sub userdatareboilerspecsviewButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userdatareboilerspecsviewButton.Click
        On Error Resume Next
        Dim path As String
        Dim sr As StreamReader

        path = Application.StartupPath
        ' Under Resume Next, a failed open leaves sr as Nothing, and the next line then exits
        ' without touching the form.
        sr = File.OpenText(path & "\UserDB\Specs\" & ListBox1.Text)
        If sr Is Nothing Then Exit Sub
        Dim input As String
        ' Each pass reads one eighteen-line record, so a file written by the add handler is
        ' consumed in a single pass. The first line sets the unit system only if it is exactly
        ' "SI" or "US".
        Do While sr.Peek <> -1
            input = sr.ReadLine
            If input = "SI" Then

                UnitsComboBox.Text = "SI"
                SIUnits = True
            ElseIf input = "US" Then
                USUnits = True
                UnitsComboBox.Text = "US"
            End If
            identifierTextBox.Text = sr.ReadLine()
            BDiameterTextBox.Text = sr.ReadLine()
            NotubesTextBox.Text = sr.ReadLine()
            TubePassesTextBox.Text = sr.ReadLine()
            tubeIDTextBox.Text = sr.ReadLine()
            tubeODTextBox.Text = sr.ReadLine()
            tubepitchTextBox.Text = sr.ReadLine()
            tubelengthTextBox.Text = sr.ReadLine()
            bwgTextBox.Text = sr.ReadLine()
            ThicknessTextBox.Text = sr.ReadLine()
            ArrangementComboBox.Text = sr.ReadLine()
            ' The unit labels are restored from the saved text rather than recomputed through
            ' SetGlobalUnits.
            DiameterUnit1Label.Text = sr.ReadLine()
            DiameterUnit2Label.Text = sr.ReadLine()
            DiameterUnit3Label.Text = sr.ReadLine()
            PitchUnitLabel.Text = sr.ReadLine()
            ThicknessUnitLabel.Text = sr.ReadLine()
            LengthUnitLabel.Text = sr.ReadLine()

        Loop
        sr.Close()

    End Sub

    Private Sub UserdatareboilerspecscloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserdatareboilerspecscloseButton.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
