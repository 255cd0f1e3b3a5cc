''' <summary>
''' Builds, loads and saves a list of tag records, one comma-separated line each, shown in ListBox1
''' with TagCount and TagCountLabel kept in step with it. Add appends a record built from the radio
''' buttons and numeric fields, Delete removes the selected record, and opening a file replaces the
''' whole list. Done and MenuItem2 both write the list out through Save_and_Close, which closes the
''' form only after a successful write. Open and save share file number 1 and StudyPath, and set
''' OpenFileName2, number_of_tags and SaveFileName, which are not fields of this class.
''' </summary>
Public Class FormTagList

    Public fish_array As Array
    Public TagCount As Integer
    Public mode As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub AddButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton.Click
        If NameTextBox.Text = "" Then Exit Sub
        ' An empty name is ignored without a message, while a name longer than six characters is
        ' refused with one.
        If Len(NameTextBox.Text) > 6 Then
            MsgBox("Fish name must not exceed 6 characters")
            Exit Sub
        End If
        TagCount = TagCount + 1
        ' "c" is the default type code. Temperature is tested last, so it would win if both
        ' buttons were checked.
        Dim fish_type As String = "c"
        If DepthRadioButton.Checked = True Then fish_type = "p"
        If TemperatureRadioButton.Checked = True Then fish_type = "t"

        ' LTrim removes the leading space that Str gives positive numbers, so frequency 150, PI 5
        ' and name ab give "c,150,5,ab". A depth tag with full scale 50 becomes "p,150,5,ab,50".
        Dim fish_record As String = fish_type & "," & LTrim(Str(FreqNumericUpDown.Value)) & "," & LTrim(Str(PINumericUpDown.Value)) & "," & NameTextBox.Text
        If fish_type = "p" Then fish_record = fish_record & "," & LTrim(Str(FullScNumericUpDown.Value))
        ListBox1.Items.Add(fish_record)
        TagCountLabel.Text = TagCount
        Refresh()
    End Sub

   
    Private Sub DoneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneButton.Click
       Save_and_Close()

    End Sub

    Private Sub DelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelButton.Click
        Try
            ' With nothing selected, SelectedIndex is -1 and RemoveAt throws. The count update is
            ' then skipped and the message is shown.
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            If TagCount > 0 Then TagCount = TagCount - 1
            TagCountLabel.Text = TagCount
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
     End Sub

    Private Sub OpenListMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenListMenuItem.Click

        Dim dlgOpen As New OpenFileDialog()
        Dim strFilter As String = "Taglist files (*.LST)|*.LST|Taglist files (*.lst)|*.lst |All files (*.*)|*.*"
        Dim dlgResult As DialogResult
        Dim line As String
        dlgOpen.Filter = strFilter
        dlgOpen.DefaultExt = ".lst"
        dlgOpen.InitialDirectory = StudyPath
        dlgResult = dlgOpen.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            Try

                OpenFileName2 = dlgOpen.FileName
                ' An empty name exits before the current list is cleared.
                If OpenFileName2 = "" Then
                    Exit Sub
                End If
                ListBox1.Items.Clear()
                FileOpen(1, OpenFileName2, OpenMode.Input)
            Catch exc As Exception
                MessageBox.Show(exc.Message)
                Exit Sub
            End Try

            TagCount = 0
            While Not EOF(1)
                ' Lines of two characters or fewer, such as blank ones, are neither listed nor counted.
                line = LineInput(1)
                If Len(line) > 2 Then
                    ListBox1.Items.Add(line)
                    TagCount = TagCount + 1
                End If
            End While
            ' number_of_tags is updated only by loading a file, not by Add or Delete.
            number_of_tags = TagCount
            TagCountLabel.Text = TagCount
            FileClose(1)
        End If


    End Sub

    Private Sub DepthRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DepthRadioButton.CheckedChanged
        ' CheckedChanged fires both when Depth becomes checked and when it becomes unchecked.
        ' Flipping Enabled therefore keeps full scale enabled exactly while Depth is checked,
        ' provided the two start in step.
        FullScNumericUpDown.Enabled = Not FullScNumericUpDown.Enabled
    End Sub


    Private Sub FormTagList_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Call Save_and_Close()

    End Sub

    Private Sub Save_and_Close()
        ' This clears any earlier "Taglist Complete!" before a new save is tried.
        BottomLabel.Text = ""
        BottomLabel.Refresh()
        Dim i As Integer
        Dim dlgSave As New SaveFileDialog()
        Dim strFilter As String = "Taglist Files (*.lst)|*.lst"
        Dim dlgResult As DialogResult
        dlgSave.Filter = strFilter
        dlgSave.DefaultExt = ".lst"
        dlgSave.FileName = ""
        dlgSave.InitialDirectory = StudyPath
        dlgResult = dlgSave.ShowDialog()
        If dlgResult = Windows.Forms.DialogResult.OK Then
            SaveFileName = dlgSave.FileName
            If SaveFileName = "" Then
                Exit Sub
            End If
            Try
                ' OpenMode.Output replaces any existing file. Each list item is then written as
                ' one line, the same form that opening a list reads back.
                FileOpen(1, SaveFileName, OpenMode.Output)
                For i = 0 To ListBox1.Items.Count - 1
                    PrintLine(1, ListBox1.Items(i))
                Next
                BottomLabel.Text = "Taglist Complete!"
                FileClose(1)
            Catch exc As Exception
                ' Closing here frees file number 1 so that a later open or save can use it again.
                FileClose(1)
                MessageBox.Show(exc.Message)
                ' A write error keeps the form open with its list, as a cancelled dialog does.
                Exit Sub
            End Try
            Me.Close()
        End If
    End Sub

    Private Sub PINumericUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PINumericUpDown.ValueChanged

    End Sub

    Private Sub FormTagList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
