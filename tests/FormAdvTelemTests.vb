''' <summary>
''' Checks that typed PI limits outside their ranges settle on the nearest bound when read, and that
''' Done hides the form.
''' </summary>
Public Class FormAdvTelemTests

    <Fact>
    Public Sub PILimitsKeepToTheirRangeAndDoneCloses()
        Using form As New FormAdvTelem
            form.Show()
            form.MinTelemPIUpDown.Text = "900"
            form.MaxTelemPIUpDown.Text = "100"
            ' Reading Value commits the typed text, so 900 comes back as 860 and 100 as 540.
            Assert.Equal(860D, form.MinTelemPIUpDown.Value)
            Assert.Equal(540D, form.MaxTelemPIUpDown.Value)
            form.DoneButton.PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub
End Class
