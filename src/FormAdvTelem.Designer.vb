<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAdvTelem
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MinTelemPIUpDown = New System.Windows.Forms.NumericUpDown
        Me.MaxTelemPIUpDown = New System.Windows.Forms.NumericUpDown
        Me.HoursSinceIDUpDown = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.DoneButton = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.PI_div_2UpDown = New System.Windows.Forms.NumericUpDown
        Me.LatLonNSEW = New System.Windows.Forms.RadioButton
        Me.LatLonPM = New System.Windows.Forms.RadioButton
        CType(Me.MinTelemPIUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MaxTelemPIUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HoursSinceIDUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PI_div_2UpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MinTelemPIUpDown
        '
        Me.MinTelemPIUpDown.Location = New System.Drawing.Point(42, 30)
        Me.MinTelemPIUpDown.Maximum = New Decimal(New Integer() {860, 0, 0, 0})
        Me.MinTelemPIUpDown.Minimum = New Decimal(New Integer() {540, 0, 0, 0})
        Me.MinTelemPIUpDown.Name = "MinTelemPIUpDown"
        Me.MinTelemPIUpDown.Size = New System.Drawing.Size(65, 20)
        Me.MinTelemPIUpDown.TabIndex = 0
        Me.MinTelemPIUpDown.Value = New Decimal(New Integer() {549, 0, 0, 0})
        '
        'MaxTelemPIUpDown
        '
        Me.MaxTelemPIUpDown.Location = New System.Drawing.Point(42, 70)
        Me.MaxTelemPIUpDown.Maximum = New Decimal(New Integer() {860, 0, 0, 0})
        Me.MaxTelemPIUpDown.Minimum = New Decimal(New Integer() {540, 0, 0, 0})
        Me.MaxTelemPIUpDown.Name = "MaxTelemPIUpDown"
        Me.MaxTelemPIUpDown.Size = New System.Drawing.Size(65, 20)
        Me.MaxTelemPIUpDown.TabIndex = 1
        Me.MaxTelemPIUpDown.Value = New Decimal(New Integer() {851, 0, 0, 0})
        '
        'HoursSinceIDUpDown
        '
        Me.HoursSinceIDUpDown.Location = New System.Drawing.Point(42, 111)
        Me.HoursSinceIDUpDown.Name = "HoursSinceIDUpDown"
        Me.HoursSinceIDUpDown.Size = New System.Drawing.Size(65, 20)
        Me.HoursSinceIDUpDown.TabIndex = 2
        Me.HoursSinceIDUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(138, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Minimum Telemetry PI"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(138, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Maximum Telemetry PI"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(138, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(122, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Maximum hours since ID"
        '
        'DoneButton
        '
        Me.DoneButton.Location = New System.Drawing.Point(216, 264)
        Me.DoneButton.Name = "DoneButton"
        Me.DoneButton.Size = New System.Drawing.Size(56, 30)
        Me.DoneButton.TabIndex = 10
        Me.DoneButton.Text = "Done"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(138, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "PI div 2"
        '
        'PI_div_2UpDown
        '
        Me.PI_div_2UpDown.Location = New System.Drawing.Point(42, 169)
        Me.PI_div_2UpDown.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.PI_div_2UpDown.Name = "PI_div_2UpDown"
        Me.PI_div_2UpDown.Size = New System.Drawing.Size(65, 20)
        Me.PI_div_2UpDown.TabIndex = 11
        '
        'LatLonNSEW
        '
        Me.LatLonNSEW.AutoSize = True
        Me.LatLonNSEW.Checked = True
        Me.LatLonNSEW.Location = New System.Drawing.Point(42, 228)
        Me.LatLonNSEW.Name = "LatLonNSEW"
        Me.LatLonNSEW.Size = New System.Drawing.Size(124, 17)
        Me.LatLonNSEW.TabIndex = 13
        Me.LatLonNSEW.TabStop = True
        Me.LatLonNSEW.Text = "Lat,Lon as N/S,E/W"
        Me.LatLonNSEW.UseVisualStyleBackColor = True
        '
        'LatLonPM
        '
        Me.LatLonPM.AutoSize = True
        Me.LatLonPM.Location = New System.Drawing.Point(42, 264)
        Me.LatLonPM.Name = "LatLonPM"
        Me.LatLonPM.Size = New System.Drawing.Size(109, 17)
        Me.LatLonPM.TabIndex = 14
        Me.LatLonPM.Text = "Lat,Lon as +/-,+/-"
        Me.LatLonPM.UseVisualStyleBackColor = True
        '
        'FormAdvTelem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 315)
        Me.Controls.Add(Me.LatLonPM)
        Me.Controls.Add(Me.LatLonNSEW)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PI_div_2UpDown)
        Me.Controls.Add(Me.DoneButton)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HoursSinceIDUpDown)
        Me.Controls.Add(Me.MaxTelemPIUpDown)
        Me.Controls.Add(Me.MinTelemPIUpDown)
        Me.Name = "FormAdvTelem"
        Me.Text = "Advanced Options"
        CType(Me.MinTelemPIUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MaxTelemPIUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HoursSinceIDUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PI_div_2UpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MinTelemPIUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents MaxTelemPIUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents HoursSinceIDUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DoneButton As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PI_div_2UpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents LatLonNSEW As System.Windows.Forms.RadioButton
    Friend WithEvents LatLonPM As System.Windows.Forms.RadioButton
End Class
