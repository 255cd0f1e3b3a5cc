''' <summary>
''' A form of numeric up-down controls for telemetry timing values, closed by its Done button; code
''' in this class neither reads, checks nor stores the values those controls hold.
''' </summary>
Public Class FormAdvTelem
    Private Sub DoneButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoneButton.Click
        ' Closing is the only step Done takes, so the up-down values stay as the user left them,
        ' without any range check or cross-check between the minimum and maximum controls.
        Me.Close()
    End Sub

    Private Sub MinTelemPIUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinTelemPIUpDown.ValueChanged

    End Sub

    Private Sub MaxTelemPIUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxTelemPIUpDown.ValueChanged

    End Sub

    Private Sub HoursSinceIDUpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HoursSinceIDUpDown.ValueChanged

    End Sub

    Private Sub PI_div_2UpDown_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PI_div_2UpDown.ValueChanged

    End Sub
End Class
