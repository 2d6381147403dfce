Public Class ProbeTests
    <Fact>
    Public Sub MessageBoxIsAnswered()
        Dim seen = Answering(DialogResult.Yes, Sub() MsgBox("hello there", MsgBoxStyle.YesNo))
        Assert.Contains(seen, Function(s) s.Contains("hello there"))
    End Sub
    <Fact>
    Public Sub MainformStarts()
        Dim main = Forms.Mainform
        main.Show()
        Assert.Equal("O-Dichlorobenzene / Oil Reboiler", main.ProjectnameTextBox.Text)
    End Sub
End Class
