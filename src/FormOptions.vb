''' <summary>
''' Options window that remembers its own position and size in application settings, lets the user
''' pick an image path, two colors and an overlay font, and starts the game modally. The chosen
''' colors live only in the preview labels' BackColor. The chosen font is written straight to
''' My.Settings.OverlayFont and summarized in LabelFont.
''' </summary>
Public Class FormOptions
    Private Sub FormOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClientSize rather than Size is restored, matching what FormClosed saves, so border
        ' thickness does not enter the stored value.
        Me.Location = My.Settings.FormOptionsLocation
        Me.ClientSize = My.Settings.FormOptionsSize
        Me.LabelFont.Text = String.Format("{0}, {1} pt", My.Settings.OverlayFont.Name, My.Settings.OverlayFont.SizeInPoints)
    End Sub
    Private Sub FormOptions_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Bounds are saved only in the normal state, so a minimized or maximized window keeps the
        ' last normal bounds for the next Load.
        If Me.WindowState = FormWindowState.Normal Then
            My.Settings.FormOptionsLocation = Me.Location
            My.Settings.FormOptionsSize = Me.ClientSize
        End If
    End Sub

#Region "Buttons events"
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub

    Private Sub ButtonBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBrowse.Click
        ' Seeding FileName makes the dialog open at the current path, and Cancel leaves the text
        ' box unchanged.
        Me.OpenFileDialogImage.FileName = Me.TextBoxImageFilePath.Text
        If Me.OpenFileDialogImage.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Me.TextBoxImageFilePath.Text = Me.OpenFileDialogImage.FileName
        End If
    End Sub

    Private Sub ButtonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonStart.Click
        ' A form shown with ShowDialog is not disposed on close, so Using disposes each new game
        ' form once it returns.
        Using formGame As New FormGame
            formGame.ShowDialog(Me)
        End Using
    End Sub
#End Region

#Region "Color and font change buttons"
    Private Sub ButtonChangeForegroundColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeForegroundColor.Click
        ' The shared color dialog is seeded from the label so it opens on the current color.
        Me.ColorDialogChange.Color = Me.LabelForegroundColor.BackColor
        If Me.ColorDialogChange.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Me.LabelForegroundColor.BackColor = Me.ColorDialogChange.Color
        End If
    End Sub

    Private Sub ButtonChangeBackgroundColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonChangeBackgroundColor.Click
        Me.ColorDialogChange.Color = Me.LabelBackgroundColor.BackColor
        If Me.ColorDialogChange.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Me.LabelBackgroundColor.BackColor = Me.ColorDialogChange.Color
        End If
    End Sub

    Private Sub ButtonFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFont.Click
        ' The label reads like "Arial, 12 pt".
        Me.FontDialogChange.Font = My.Settings.OverlayFont
        If Me.FontDialogChange.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            My.Settings.OverlayFont = Me.FontDialogChange.Font
            Me.LabelFont.Text = String.Format("{0}, {1} pt", My.Settings.OverlayFont.Name, My.Settings.OverlayFont.SizeInPoints)
        End If
    End Sub
#End Region

End Class
