Imports KettleReboilerDemo.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Steps shared by the tests: the program's default form instances, the Start and Results
''' clicks of a demo example, and answers to the message boxes a step shows.
''' </summary>
Friend Module TestHelpers

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    ''' <summary>The main window as the program starts it, an example chosen and Start pressed.</summary>
    Friend Sub StartExample(ByVal example As String)
        Forms.Mainform.Show()
        Forms.Mainform.ExampleComboBox.Text = example
        Forms.Mainform.MainstartButton.PerformClick()
    End Sub

    ''' <summary>Results on Data1's last tab, as a user presses it.</summary>
    Friend Sub PressResults()
        Press(Forms.Data1.Data8NextButton)
    End Sub

    ''' <summary>Brings the button's tab forward, as a user does, and clicks it.</summary>
    Friend Sub Press(ByVal button As Button)
        Dim parent As Control = button.Parent
        Do While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
            parent = parent.Parent
        Loop
        button.PerformClick()
    End Sub

    ''' <summary>The sample files shipped in samples/, copied beside the tests.</summary>
    Friend Function Sample(ByVal name As String) As String
        Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "samples", name)
    End Function

    ''' <summary>
    ''' Runs a step, recording each message box it shows and closing it, or a file or folder
    ''' dialog, with the answer.
    ''' </summary>
    Friend Function Answering(ByVal answer As DialogResult, ByVal stepToRun As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           seen.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                           box.DialogResult = answer
                                       ElseIf box.GetType().Name = "DialogForm" Then
                                           box.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            stepToRun()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

End Module
