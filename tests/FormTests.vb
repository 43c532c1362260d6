Imports System.Configuration
Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' These tests all write to the one settings object that Settings() returns, so a value set in one
''' test stays there for the next test unless it is overwritten.
''' </summary>
Public Class FormOptionsTests

    <Fact>
    Public Sub StartShowsTheSavedChoices()
        ' The values are set before the form is created, because the test expects the form to read
        ' them when it is shown.
        Settings()("ImageFilePath") = "picture.png"
        Settings()("FormOptionsLocation") = New Point(120, 130)
        Using options As New FormOptions
            options.Show()
            Dim font As Font = CType(Settings()("OverlayFont"), Font)
            Assert.Equal("Hidden Image Game", options.Text)
            Assert.Equal(New Point(120, 130), options.Location)
            Assert.Equal("picture.png", Find(Of TextBox)(options, "TextBoxImageFilePath").Text)
            ' The expected values are read back from the settings rather than written out, so the
            ' test still holds whatever the defaults are.
            Assert.Equal(Settings()("Columns"), Find(Of NumericUpDown)(options, "NumericUpDownColumns").Value)
            Assert.Equal(Settings()("OverlayBackgroundColor"), Find(Of Label)(options, "LabelBackgroundColor").BackColor)
            ' For example, a font of 9.75 points is expected to show as its Name, a comma, a space
            ' and then "9.75 pt".
            Assert.Equal(String.Format("{0}, {1} pt", font.Name, font.SizeInPoints), Find(Of Label)(options, "LabelFont").Text)
            Assert.Contains("Esc or Backspace", Find(Of TextBox)(options, "TextBox1").Text)
            Assert.NotNull(options.Icon)
        End Using
    End Sub

    ''' <summary>
    ''' Save is never called, so the test expects each change to reach the settings as soon as the
    ''' control changes.
    ''' </summary>
    <Fact>
    Public Sub PictureCountAndColoursAreStored()
        Using options As New FormOptions
            options.Show()
            Find(Of TextBox)(options, "TextBoxImageFilePath").Text = "other.png"
            Find(Of NumericUpDown)(options, "NumericUpDownColumns").Value = 6
            Find(Of NumericUpDown)(options, "NumericUpDownRows").Value = 3
            ' What the colour dialog's OK does.
            Find(Of Label)(options, "LabelForegroundColor").BackColor = Color.Red
            Assert.Equal("other.png", Settings()("ImageFilePath"))
            ' 6D is needed because the setting holds a boxed Decimal from NumericUpDown.Value, and
            ' a boxed Integer 6 would not be equal to it.
            Assert.Equal(6D, Settings()("Columns"))
            Assert.Equal(3D, Settings()("Rows"))
            Assert.Equal(Color.Red, Settings()("OverlayForegroundColor"))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingSavesThePlace()
        ' There is no Using here, because Close on a shown form that is not modal also disposes
        ' it.
        Dim options As New FormOptions
        options.Show()
        options.Location = New Point(150, 160)
        options.Close()
        Assert.Equal(New Point(150, 160), Settings()("FormOptionsLocation"))
    End Sub

    ''' <summary>
    ''' This checks the SettingsSaving handler: a value that was only read must still come back
    ''' after Save and a reload.
    ''' </summary>
    <Fact>
    Public Sub SavedChoicesComeBackAtTheNextStart()
        ' A new instance is used instead of Default, so that the second instance has to load what
        ' Save wrote.
        Dim before = CType(Activator.CreateInstance(SettingsType), ApplicationSettingsBase)
        Dim colour As Color = CType(before("OverlayBackgroundColor"), Color) ' read, never assigned
        before("Rows") = 7D
        before.Save()
        Dim after = CType(Activator.CreateInstance(SettingsType), ApplicationSettingsBase)
        Assert.Equal(7D, after("Rows"))
        ' Without this check, an empty default would let the next assertion pass with nothing
        ' stored.
        Assert.NotEqual(Color.Empty, colour)
        Assert.Equal(colour, after("OverlayBackgroundColor"))
    End Sub
End Class

Public Class FormGameTests

    <Fact>
    Public Sub TilesNumberedRowByRowCoverThePicture()
        Using game As FormGame = StartGame(5, 4)
            Dim box = Find(Of PictureBox)(game, "PictureBoxImage")
            Dim tiles = box.Controls.Cast(Of Label)().ToList()
            Assert.NotNull(box.Image)
            ' With 5 columns and 4 rows, 20 tiles are expected, numbered 1 to 20 in Controls
            ' order.
            Assert.Equal(Enumerable.Range(1, 20).Select(Function(n) n.ToString()), tiles.Select(Function(t) t.Text))
            ' Each row holds 5 tiles, so tiles(5) starts the second row at left 0 and top Height \
            ' 4.
            Assert.Equal(New Point(0, box.Height \ 4), tiles(5).Location)
            Assert.Equal(box.Width \ 5, tiles(0).Width)
            ' The last tile must end exactly at the box edges, so no gap is left when the width or
            ' height does not divide evenly.
            Assert.Equal(New Point(box.Width, box.Height), New Point(tiles(19).Right, tiles(19).Bottom))
            Assert.Equal(Settings()("OverlayBackgroundColor"), tiles(0).BackColor)
            Assert.Equal(Settings()("OverlayForegroundColor"), tiles(0).ForeColor)
            Assert.Equal(Settings()("OverlayFont"), tiles(0).Font)
        End Using
    End Sub

    <Fact>
    Public Sub ClickUncoversATile()
        Using game As FormGame = StartGame(2, 2)
            Dim tile = Find(Of PictureBox)(game, "PictureBoxImage").Controls(0)
            ' Calling the protected OnClick fires the Click handlers just as a real click would.
            Raise(tile, "OnClick", EventArgs.Empty)
            Assert.Equal(Color.Transparent, tile.BackColor)
            Assert.Equal("", tile.Text)
        End Using
    End Sub

    <Fact>
    Public Sub HoverHighlightsOnlyCoveredTiles()
        Using game As FormGame = StartGame(2, 2)
            Dim tile = Find(Of PictureBox)(game, "PictureBoxImage").Controls(0)
            Raise(tile, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(Settings()("OverlayForegroundColor"), tile.BackColor)
            Assert.Equal(Settings()("OverlayBackgroundColor"), tile.ForeColor)
            Raise(tile, "OnMouseLeave", EventArgs.Empty)
            Assert.Equal(Settings()("OverlayBackgroundColor"), tile.BackColor)
            Assert.Equal(Settings()("OverlayForegroundColor"), tile.ForeColor)

            ' Once a tile is uncovered, hovering over it must leave it transparent instead of
            ' highlighting it.
            Raise(tile, "OnClick", EventArgs.Empty)
            Raise(tile, "OnMouseEnter", EventArgs.Empty)
            Assert.Equal(Color.Transparent, tile.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub EnterRevealsThePictureAndEscapeLeaves()
        Using game As FormGame = StartGame(2, 2)
            Dim box = Find(Of PictureBox)(game, "PictureBoxImage")
            ' The key is raised on the form itself, not on a tile, so the form has to handle Enter
            ' and Escape.
            Raise(game, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.All(box.Controls.Cast(Of Control)(), Sub(tile) Assert.False(tile.Visible))
            Raise(game, "OnKeyDown", New KeyEventArgs(Keys.Escape))
            Assert.True(game.IsDisposed)
        End Using
    End Sub
End Class
