''' <summary>
''' Exercises the tag list editor through its controls, giving each test a new random temp folder as
''' the study path and a shown form. Dispose closes the form and deletes the folder with everything
''' in it. Modal message boxes and file dialogs that a click opens are answered in order by
''' DialogAnswers.Run. Each listed record reads as the type letter, the frequency with one decimal,
''' 1000 and the id, and depth tags add the full scale.
''' </summary>
Public Class FormTagListTests
    Implements IDisposable

    ''' <summary>
    ''' A random name keeps one test's files apart from another's, and Dispose removes the folder
    ''' recursively.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New FormTagList

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' The form is shown only after the study path points at this folder.
        MainModule.StudyPath = folder
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' The type button is checked before Add because the record's letter comes from whichever
    ''' button is checked at that moment.
    ''' </summary>
    Private Sub AddTag(id As String, typeButton As RadioButton)
        typeButton.Checked = True
        form.NameTextBox.Text = id
        form.AddButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Each item is one record line, in the same form that Open reads and Done writes.
    ''' </summary>
    Private Function ListedTags() As String()
        Return form.ListBox1.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub AddBuildsARecordForEachTagTypeAndDepthAloneTakesFullScale()
        ' 75.5 appears as "75.5" in every record, while tests that leave the default get "75.0".
        form.FreqNumericUpDown.Value = 75.5D
        AddTag("F12", form.CodedRadioButton)
        AddTag("T1", form.TemperatureRadioButton)
        Assert.False(form.FullScNumericUpDown.Enabled)
        form.DepthRadioButton.Checked = True
        Assert.True(form.FullScNumericUpDown.Enabled)
        form.FullScNumericUpDown.Value = 100.5D
        AddTag("D1", form.DepthRadioButton)
        form.CodedRadioButton.Checked = True
        Assert.False(form.FullScNumericUpDown.Enabled)

        ' Coded gives c, temperature gives t and depth gives p, and only the depth record carries
        ' the full scale, here 100.5.
        Assert.Equal({"c,75.5,1000,F12", "t,75.5,1000,T1", "p,75.5,1000,D1,100.5"}, ListedTags())
        Assert.Equal("3", form.TagCountLabel.Text)
    End Sub

    <Fact>
    Public Sub AddRefusesAnIdOverSixCharacters()
        AddTag("ABCDEF", form.CodedRadioButton)
        ' "ABCDEFG" has seven characters, so Add shows an error that is accepted and the list
        ' keeps only the six-character tag.
        DialogAnswers.Run(Sub() AddTag("ABCDEFG", form.CodedRadioButton), AddressOf DialogAnswers.Accept)
        Assert.Equal({"c,75.0,1000,ABCDEF"}, ListedTags())
        Assert.Equal("1", form.TagCountLabel.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedTag()
        AddTag("A1", form.CodedRadioButton)
        AddTag("B2", form.CodedRadioButton)
        form.ListBox1.SelectedIndex = 0
        form.DelButton.PerformClick()
        Assert.Equal({"c,75.0,1000,B2"}, ListedTags())
        Assert.Equal("1", form.TagCountLabel.Text)
    End Sub

    <Fact>
    Public Sub DeleteWithNothingSelectedShowsTheErrorAndKeepsTheCount()
        AddTag("A1", form.CodedRadioButton)
        ' With no selection, Delete shows a message that must be answered, and neither the list
        ' nor the count changes.
        DialogAnswers.Run(AddressOf form.DelButton.PerformClick, AddressOf DialogAnswers.Accept)
        Assert.Equal(1, form.ListBox1.Items.Count)
        Assert.Equal("1", form.TagCountLabel.Text)
    End Sub

    <Fact>
    Public Sub OpenListsAndCountsOnlyTheLongerLines()
        Dim taglist = Path.Combine(folder, "edit.lst")
        ' "xx" is shorter than the records and is skipped, and the earlier "OLD" tag is replaced
        ' rather than kept.
        File.WriteAllLines(taglist, {"c,75.0,1000,F12", "xx", "t,75.0,1000,T1"})
        AddTag("OLD", form.CodedRadioButton)
        DialogAnswers.Run(AddressOf form.OpenListMenuItem.PerformClick,
                          Sub(dialog) DialogAnswers.ChooseFile(dialog, taglist))
        Assert.Equal({"c,75.0,1000,F12", "t,75.0,1000,T1"}, ListedTags())
        Assert.Equal("2", form.TagCountLabel.Text)
        ' Open also sets the shared tag count and the opened file name in the main module.
        Assert.Equal(2, MainModule.number_of_tags)
        Assert.Equal(taglist, MainModule.OpenFileName2)
    End Sub

    <Fact>
    Public Sub DoneSavesEveryListedLineOfAnOpenedListAndCloses()
        Dim opened = Path.Combine(folder, "old.lst")
        Dim saved = Path.Combine(folder, "new.lst")
        File.WriteAllLines(opened, {"c,75.0,1000,F12"})
        ' One Run covers both clicks, so the open dialog takes the first file step and the save
        ' dialog takes the second.
        DialogAnswers.Run(Sub()
                              form.OpenListMenuItem.PerformClick()
                              AddTag("T1", form.TemperatureRadioButton)
                              form.DoneButton.PerformClick()
                          End Sub,
                          Sub(dialog) DialogAnswers.ChooseFile(dialog, opened),
                          Sub(dialog) DialogAnswers.ChooseFile(dialog, saved))
        Assert.Equal({"c,75.0,1000,F12", "t,75.0,1000,T1"}, File.ReadAllLines(saved))
        Assert.Equal(saved, MainModule.SaveFileName)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub DoneKeepsTheFormAndItsListWhenTheFileCannotBeWritten()
        Dim saved = Path.Combine(folder, "new.lst")
        AddTag("A1", form.CodedRadioButton)
        ' The "missing" folder does not exist, so the write fails, the error box is accepted and
        ' the form stays up for a retry.
        DialogAnswers.Run(AddressOf form.DoneButton.PerformClick,
                          Sub(dialog) DialogAnswers.ChooseFile(dialog, Path.Combine(folder, "missing", "new.lst")),
                          AddressOf DialogAnswers.Accept)
        Assert.True(form.Visible)
        DialogAnswers.Run(AddressOf form.DoneButton.PerformClick, Sub(dialog) DialogAnswers.ChooseFile(dialog, saved))
        Assert.Equal({"c,75.0,1000,A1"}, File.ReadAllLines(saved))
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub SaveAndCloseFromTheMenuKeepsTheFormOpenWhenCancelled()
        AddTag("A1", form.CodedRadioButton)
        ' Closing the save dialog without a choice cancels, so no file is written and the list is
        ' unchanged.
        DialogAnswers.Run(AddressOf form.MenuItem2.PerformClick, Sub(dialog) dialog.Close())
        Assert.True(form.Visible)
        Assert.Equal({"c,75.0,1000,A1"}, ListedTags())
        Assert.Empty(Directory.GetFiles(folder))
    End Sub
End Class
