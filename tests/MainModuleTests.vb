''' <summary>
''' Runs Main end to end, answering the editor, its save dialog and the options window in turn.
''' </summary>
Public Class MainModuleTests

    <Fact>
    Public Sub MainRunsTheTaglistEditorThenAdvancedOptions()
        Dim saved = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The editor step runs on the editor window, and its Done click opens the save dialog,
        ' which the next step answers before Main shows the options window.
        DialogAnswers.Run(AddressOf MainModule.Main,
                          Sub(editor)
                              Dim tagList = CType(editor, FormTagList)
                              tagList.NameTextBox.Text = "F12"
                              tagList.AddButton.PerformClick()
                              tagList.DoneButton.PerformClick()
                          End Sub,
                          Sub(dialog) DialogAnswers.ChooseFile(dialog, saved),
                          Sub(options) CType(options, FormAdvTelem).DoneButton.PerformClick())
        Assert.Equal(CurDir(), MainModule.StudyPath)
        Assert.Equal({"c,75.0,1000,F12"}, File.ReadAllLines(saved))
        File.Delete(saved)
    End Sub
End Class
