<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOptions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOptions))
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonBrowse = New System.Windows.Forms.Button
        Me.ButtonStart = New System.Windows.Forms.Button
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxImageFilePath = New System.Windows.Forms.TextBox
        Me.OpenFileDialogImage = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelFont = New System.Windows.Forms.Label
        Me.ButtonFont = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonChangeBackgroundColor = New System.Windows.Forms.Button
        Me.LabelBackgroundColor = New System.Windows.Forms.Label
        Me.NumericUpDownRows = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButtonChangeForegroundColor = New System.Windows.Forms.Button
        Me.LabelForegroundColor = New System.Windows.Forms.Label
        Me.NumericUpDownColumns = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.ColorDialogChange = New System.Windows.Forms.ColorDialog
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.FontDialogChange = New System.Windows.Forms.FontDialog
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDownRows, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "&Image file:"
        '
        'ButtonBrowse
        '
        Me.ButtonBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonBrowse.Location = New System.Drawing.Point(492, 17)
        Me.ButtonBrowse.Name = "ButtonBrowse"
        Me.ButtonBrowse.Size = New System.Drawing.Size(75, 23)
        Me.ButtonBrowse.TabIndex = 2
        Me.ButtonBrowse.Text = "Browse..."
        Me.ButtonBrowse.UseVisualStyleBackColor = True
        '
        'ButtonStart
        '
        Me.ButtonStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonStart.Location = New System.Drawing.Point(12, 335)
        Me.ButtonStart.Name = "ButtonStart"
        Me.ButtonStart.Size = New System.Drawing.Size(75, 23)
        Me.ButtonStart.TabIndex = 3
        Me.ButtonStart.Text = "Start"
        Me.ButtonStart.UseVisualStyleBackColor = True
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(93, 335)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 4
        Me.ButtonClose.Text = "Close"
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.TextBoxImageFilePath)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ButtonBrowse)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(573, 52)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Background picture"
        '
        'TextBoxImageFilePath
        '
        Me.TextBoxImageFilePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxImageFilePath.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.TextBoxImageFilePath.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.TextBoxImageFilePath.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ImageFilePath", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBoxImageFilePath.Location = New System.Drawing.Point(95, 19)
        Me.TextBoxImageFilePath.Name = "TextBoxImageFilePath"
        Me.TextBoxImageFilePath.Size = New System.Drawing.Size(391, 20)
        Me.TextBoxImageFilePath.TabIndex = 1
        Me.TextBoxImageFilePath.Text = My.MySettings.Default.ImageFilePath
        '
        'OpenFileDialogImage
        '
        Me.OpenFileDialogImage.Filter = "Images|*.jpg;*.bmp;*.gif;*.png;*.tif;*.tiff|All files|*.*"
        Me.OpenFileDialogImage.Title = "Select image"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.LabelFont)
        Me.GroupBox2.Controls.Add(Me.ButtonFont)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ButtonChangeBackgroundColor)
        Me.GroupBox2.Controls.Add(Me.LabelBackgroundColor)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownRows)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ButtonChangeForegroundColor)
        Me.GroupBox2.Controls.Add(Me.LabelForegroundColor)
        Me.GroupBox2.Controls.Add(Me.NumericUpDownColumns)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 71)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(573, 142)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Overlay buttons"
        '
        'LabelFont
        '
        Me.LabelFont.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFont.AutoEllipsis = True
        Me.LabelFont.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelFont.Location = New System.Drawing.Point(95, 108)
        Me.LabelFont.Name = "LabelFont"
        Me.LabelFont.Size = New System.Drawing.Size(391, 20)
        Me.LabelFont.TabIndex = 10
        Me.LabelFont.Text = "Label3"
        Me.LabelFont.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonFont
        '
        Me.ButtonFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFont.Location = New System.Drawing.Point(492, 107)
        Me.ButtonFont.Name = "ButtonFont"
        Me.ButtonFont.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFont.TabIndex = 11
        Me.ButtonFont.Text = "Change..."
        Me.ButtonFont.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "F&ont:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "&Count (C x R):"
        '
        'ButtonChangeBackgroundColor
        '
        Me.ButtonChangeBackgroundColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonChangeBackgroundColor.Location = New System.Drawing.Point(492, 77)
        Me.ButtonChangeBackgroundColor.Name = "ButtonChangeBackgroundColor"
        Me.ButtonChangeBackgroundColor.Size = New System.Drawing.Size(75, 23)
        Me.ButtonChangeBackgroundColor.TabIndex = 8
        Me.ButtonChangeBackgroundColor.Text = "Change..."
        Me.ButtonChangeBackgroundColor.UseVisualStyleBackColor = True
        '
        'LabelBackgroundColor
        '
        Me.LabelBackgroundColor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelBackgroundColor.BackColor = My.MySettings.Default.OverlayBackgroundColor
        Me.LabelBackgroundColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBackgroundColor.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "OverlayBackgroundColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelBackgroundColor.Location = New System.Drawing.Point(95, 78)
        Me.LabelBackgroundColor.Name = "LabelBackgroundColor"
        Me.LabelBackgroundColor.Size = New System.Drawing.Size(391, 20)
        Me.LabelBackgroundColor.TabIndex = 7
        '
        'NumericUpDownRows
        '
        Me.NumericUpDownRows.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Rows", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownRows.Location = New System.Drawing.Point(151, 20)
        Me.NumericUpDownRows.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownRows.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownRows.Name = "NumericUpDownRows"
        Me.NumericUpDownRows.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDownRows.TabIndex = 2
        Me.NumericUpDownRows.Value = My.MySettings.Default.Rows
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "&Background:"
        '
        'ButtonChangeForegroundColor
        '
        Me.ButtonChangeForegroundColor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonChangeForegroundColor.Location = New System.Drawing.Point(492, 48)
        Me.ButtonChangeForegroundColor.Name = "ButtonChangeForegroundColor"
        Me.ButtonChangeForegroundColor.Size = New System.Drawing.Size(75, 23)
        Me.ButtonChangeForegroundColor.TabIndex = 5
        Me.ButtonChangeForegroundColor.Text = "Change..."
        Me.ButtonChangeForegroundColor.UseVisualStyleBackColor = True
        '
        'LabelForegroundColor
        '
        Me.LabelForegroundColor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelForegroundColor.BackColor = My.MySettings.Default.OverlayForegroundColor
        Me.LabelForegroundColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelForegroundColor.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "OverlayForegroundColor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelForegroundColor.Location = New System.Drawing.Point(95, 49)
        Me.LabelForegroundColor.Name = "LabelForegroundColor"
        Me.LabelForegroundColor.Size = New System.Drawing.Size(391, 20)
        Me.LabelForegroundColor.TabIndex = 4
        '
        'NumericUpDownColumns
        '
        Me.NumericUpDownColumns.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "Columns", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDownColumns.Location = New System.Drawing.Point(95, 20)
        Me.NumericUpDownColumns.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDownColumns.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownColumns.Name = "NumericUpDownColumns"
        Me.NumericUpDownColumns.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDownColumns.TabIndex = 1
        Me.NumericUpDownColumns.Value = My.MySettings.Default.Columns
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "&Foreground:"
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(13, 220)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(573, 109)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'FontDialogChange
        '
        Me.FontDialogChange.AllowScriptChange = False
        Me.FontDialogChange.AllowVerticalFonts = False
        Me.FontDialogChange.Font = My.MySettings.Default.OverlayFont
        Me.FontDialogChange.FontMustExist = True
        Me.FontDialogChange.ScriptsOnly = True
        Me.FontDialogChange.ShowEffects = False
        '
        'FormOptions
        '
        Me.AcceptButton = Me.ButtonStart
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(598, 370)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.ButtonStart)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MinimumSize = New System.Drawing.Size(450, 350)
        Me.Name = "FormOptions"
        Me.Text = "Hidden Image Game"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDownRows, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxImageFilePath As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents NumericUpDownColumns As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownRows As System.Windows.Forms.NumericUpDown
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialogImage As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelForegroundColor As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeBackgroundColor As System.Windows.Forms.Button
    Friend WithEvents LabelBackgroundColor As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeForegroundColor As System.Windows.Forms.Button
    Friend WithEvents ColorDialogChange As System.Windows.Forms.ColorDialog
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelFont As System.Windows.Forms.Label
    Friend WithEvents ButtonFont As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FontDialogChange As System.Windows.Forms.FontDialog
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog

End Class
