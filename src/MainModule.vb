''' <summary>
''' Records the working folder as the study path, then shows the tag list editor and, after it
''' closes, the advanced options window, each as a modal dialog.
''' </summary>
Module MainModule

    Public StudyPath As String
    Public OpenFileName2 As String
    Public SaveFileName As String
    Public number_of_tags As Integer

    Public Sub Main()
        StudyPath = CurDir()
        Dim TagListForm As New FormTagList
        TagListForm.ShowDialog()
        Dim AdvTelemForm As New FormAdvTelem
        AdvTelemForm.ShowDialog()
    End Sub

End Module
