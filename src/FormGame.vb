' Covers an image with a grid of numbered labels sized from the row and column settings, then
' loads the image underneath. Clicking a label makes it transparent and blank, which reveals that
' cell. Hovering swaps a label's colors only while it still covers the image, because transparency
' marks a revealed cell. Enter or Space hides every label at once, Escape or Backspace closes the
' form, and closing disposes the loaded image.
Imports System.Drawing
Imports System.Windows.Forms

Public Class FormGame

    Private Sub FormGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim width, height As Integer
        height = (PictureBoxImage.Height \ CInt(My.Settings.Rows))
        width = (PictureBoxImage.Width \ CInt(My.Settings.Columns))
        'Add labels to picture box
        For row As Integer = 1 To CInt(My.Settings.Rows)
            For column As Integer = 1 To CInt(My.Settings.Columns)
                Dim label As New Label 'Create new label
                PictureBoxImage.Controls.Add(label) 'Add to picture box
                label.Left = (column - 1) * width 'Place on left side of picture box
                label.Top = (row - 1) * height 'Place at top of picture box
                label.Width = IIf(column = My.Settings.Columns, PictureBoxImage.Width - label.Left, width)
                label.Height = IIf(row = My.Settings.Rows, PictureBoxImage.Height - label.Top, height)
                ' Numbers the cells row by row. With 3 columns, row 2 column 1 gets (1 * 3) + 1 =
                ' 4.
                label.Text = ((row - 1) * My.Settings.Columns) + column 'Set ID of label
                label.BackColor = My.Settings.OverlayBackgroundColor
                label.ForeColor = My.Settings.OverlayForegroundColor
                label.Font = My.Settings.OverlayFont
                label.TextAlign = ContentAlignment.MiddleCenter
                label.BorderStyle = BorderStyle.FixedSingle

                ' Every label shares these handlers, and each handler finds its label through
                ' sender.
                AddHandler label.Click, AddressOf ClickHandler
                AddHandler label.MouseEnter, AddressOf MouseEnterHandler
                AddHandler label.MouseLeave, AddressOf MouseLeaveHandler
            Next column
        Next row
        Try
            ' The image is loaded after the labels are added; if loading fails, the form closes
            ' instead of showing an uncovered grid.
            PictureBoxImage.Image = Image.FromFile(My.Settings.ImageFilePath) 'Load image into picture box
        Catch ex As Exception
            MsgBox("Error loading image: " & ex.Message, MsgBoxStyle.Exclamation)
            Me.Close() 'Close form
        End Try
    End Sub 'FormGame_Load
    Private Sub FormGame_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If PictureBoxImage.Image IsNot Nothing Then
            ' Image.FromFile keeps the file locked until the image is disposed.
            PictureBoxImage.Image.Dispose() 'Release the image file
        End If
    End Sub 'FormGame_FormClosed

    Private Sub ClickHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Label = CType(sender, Label)
        ' Transparent is the marker the hover handlers check to skip revealed cells.
        label.BackColor = Color.Transparent
        label.Text = ""
    End Sub 'ClickHandler
    Private Sub MouseEnterHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Label = CType(sender, Label)
        If label.BackColor = Color.Transparent Then
            Exit Sub 'Ignore mouse if label hidden
        End If
        ' Swaps the two overlay colors to highlight the label under the mouse.
        label.BackColor = My.Settings.OverlayForegroundColor
        label.ForeColor = My.Settings.OverlayBackgroundColor
    End Sub 'MouseEnterHandler
    Private Sub MouseLeaveHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As Label = CType(sender, Label)
        If label.BackColor = Color.Transparent Then
            Exit Sub 'Ignore mouse if label hidden
        End If
        ' Puts back the colors that were set in FormGame_Load.
        label.BackColor = My.Settings.OverlayBackgroundColor
        label.ForeColor = My.Settings.OverlayForegroundColor
    End Sub 'MouseLeaveHandler

    Private Sub FormGame_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' KeyData includes modifier keys, so a combination such as Shift+Enter matches no case.
        Select Case e.KeyData
            Case Windows.Forms.Keys.Escape, Windows.Forms.Keys.Back
                Me.Close()
            Case Windows.Forms.Keys.Enter, Windows.Forms.Keys.Space
                Dim Label As Control
                ' The picture box's only controls are the labels added in FormGame_Load.
                For Each Label In PictureBoxImage.Controls
                    Label.Hide() 'Make all labels invisible
                Next Label
        End Select
    End Sub 'FormGame_KeyDown

End Class
