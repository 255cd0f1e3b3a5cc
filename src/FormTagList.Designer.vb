<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTagList
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FullScNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents FreqNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TagCountLabel As System.Windows.Forms.Label
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents PINumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents DoneButton As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents BottomLabel As System.Windows.Forms.Label
    Friend WithEvents CodedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DepthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TemperatureRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DelButton As System.Windows.Forms.Button
    Friend WithEvents OpenListMenuItem As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.AddButton = New System.Windows.Forms.Button
        Me.DoneButton = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.OpenListMenuItem = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.BottomLabel = New System.Windows.Forms.Label
        Me.CodedRadioButton = New System.Windows.Forms.RadioButton
        Me.DepthRadioButton = New System.Windows.Forms.RadioButton
        Me.TemperatureRadioButton = New System.Windows.Forms.RadioButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.DelButton = New System.Windows.Forms.Button
        Me.FullScNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.PINumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.FreqNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.TagCountLabel = New System.Windows.Forms.Label
        CType(Me.FullScNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PINumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FreqNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(16, 40)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(80, 20)
        Me.NameTextBox.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Transmitter ID:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(200, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "Interval(ms):"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(116, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 22)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Frequency:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "Tag Type:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(169, 158)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Full Scale PSI:"
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(18, 344)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(64, 24)
        Me.AddButton.TabIndex = 7
        Me.AddButton.Text = "Add"
        '
        'DoneButton
        '
        Me.DoneButton.Location = New System.Drawing.Point(200, 341)
        Me.DoneButton.Name = "DoneButton"
        Me.DoneButton.Size = New System.Drawing.Size(56, 30)
        Me.DoneButton.TabIndex = 9
        Me.DoneButton.Text = "Done"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.OpenListMenuItem, Me.MenuItem2})
        Me.MenuItem1.Text = "&File"
        '
        'OpenListMenuItem
        '
        Me.OpenListMenuItem.Index = 0
        Me.OpenListMenuItem.Text = "&Open Taglist for Edit"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "&Save and Close"
        '
        'BottomLabel
        '
        Me.BottomLabel.Location = New System.Drawing.Point(24, 376)
        Me.BottomLabel.Name = "BottomLabel"
        Me.BottomLabel.Size = New System.Drawing.Size(105, 16)
        Me.BottomLabel.TabIndex = 70
        '
        'CodedRadioButton
        '
        Me.CodedRadioButton.Checked = True
        Me.CodedRadioButton.Location = New System.Drawing.Point(19, 120)
        Me.CodedRadioButton.Name = "CodedRadioButton"
        Me.CodedRadioButton.Size = New System.Drawing.Size(63, 24)
        Me.CodedRadioButton.TabIndex = 3
        Me.CodedRadioButton.TabStop = True
        Me.CodedRadioButton.Text = "Coded"
        '
        'DepthRadioButton
        '
        Me.DepthRadioButton.Location = New System.Drawing.Point(180, 120)
        Me.DepthRadioButton.Name = "DepthRadioButton"
        Me.DepthRadioButton.Size = New System.Drawing.Size(96, 24)
        Me.DepthRadioButton.TabIndex = 5
        Me.DepthRadioButton.Text = "Depth"
        '
        'TemperatureRadioButton
        '
        Me.TemperatureRadioButton.Location = New System.Drawing.Point(81, 120)
        Me.TemperatureRadioButton.Name = "TemperatureRadioButton"
        Me.TemperatureRadioButton.Size = New System.Drawing.Size(93, 24)
        Me.TemperatureRadioButton.TabIndex = 4
        Me.TemperatureRadioButton.Text = "Temperature"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(16, 224)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(232, 95)
        Me.ListBox1.TabIndex = 75
        '
        'DelButton
        '
        Me.DelButton.Location = New System.Drawing.Point(108, 344)
        Me.DelButton.Name = "DelButton"
        Me.DelButton.Size = New System.Drawing.Size(66, 24)
        Me.DelButton.TabIndex = 8
        Me.DelButton.Text = "Delete"
        '
        'FullScNumericUpDown
        '
        Me.FullScNumericUpDown.DecimalPlaces = 1
        Me.FullScNumericUpDown.Enabled = False
        Me.FullScNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.FullScNumericUpDown.Location = New System.Drawing.Point(172, 177)
        Me.FullScNumericUpDown.Maximum = New Decimal(New Integer() {2010, 0, 0, 65536})
        Me.FullScNumericUpDown.Minimum = New Decimal(New Integer() {410, 0, 0, 65536})
        Me.FullScNumericUpDown.Name = "FullScNumericUpDown"
        Me.FullScNumericUpDown.Size = New System.Drawing.Size(56, 20)
        Me.FullScNumericUpDown.TabIndex = 6
        Me.FullScNumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 65536})
        '
        'PINumericUpDown
        '
        Me.PINumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.PINumericUpDown.Location = New System.Drawing.Point(203, 41)
        Me.PINumericUpDown.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        Me.PINumericUpDown.Minimum = New Decimal(New Integer() {860, 0, 0, 0})
        Me.PINumericUpDown.Name = "PINumericUpDown"
        Me.PINumericUpDown.Size = New System.Drawing.Size(46, 20)
        Me.PINumericUpDown.TabIndex = 2
        Me.PINumericUpDown.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'FreqNumericUpDown
        '
        Me.FreqNumericUpDown.DecimalPlaces = 1
        Me.FreqNumericUpDown.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.FreqNumericUpDown.Location = New System.Drawing.Point(119, 41)
        Me.FreqNumericUpDown.Maximum = New Decimal(New Integer() {1500, 0, 0, 65536})
        Me.FreqNumericUpDown.Minimum = New Decimal(New Integer() {280, 0, 0, 65536})
        Me.FreqNumericUpDown.Name = "FreqNumericUpDown"
        Me.FreqNumericUpDown.Size = New System.Drawing.Size(46, 20)
        Me.FreqNumericUpDown.TabIndex = 1
        Me.FreqNumericUpDown.Value = New Decimal(New Integer() {750, 0, 0, 65536})
        '
        'TagCountLabel
        '
        Me.TagCountLabel.Location = New System.Drawing.Point(169, 376)
        Me.TagCountLabel.Name = "TagCountLabel"
        Me.TagCountLabel.Size = New System.Drawing.Size(87, 16)
        Me.TagCountLabel.TabIndex = 81
        '
        'FormTagList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(288, 405)
        Me.Controls.Add(Me.TagCountLabel)
        Me.Controls.Add(Me.FreqNumericUpDown)
        Me.Controls.Add(Me.PINumericUpDown)
        Me.Controls.Add(Me.FullScNumericUpDown)
        Me.Controls.Add(Me.DelButton)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TemperatureRadioButton)
        Me.Controls.Add(Me.DepthRadioButton)
        Me.Controls.Add(Me.CodedRadioButton)
        Me.Controls.Add(Me.BottomLabel)
        Me.Controls.Add(Me.DoneButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NameTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximumSize = New System.Drawing.Size(298, 512)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(298, 437)
        Me.Name = "FormTagList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create/Edit Taglist"
        CType(Me.FullScNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PINumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FreqNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
