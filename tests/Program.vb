Imports System.Configuration
Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms

''' <summary>
''' Reaches the program's Friend settings and the forms' Friend controls and Private handlers.
''' </summary>
Friend Module Program
    Friend ReadOnly SettingsType As Type = GetType(HiddenImage.FormOptions).Assembly.GetType("HiddenImage.My.MySettings")

    ' My.Settings of the program.
    Function Settings() As ApplicationSettingsBase
        Return CType(SettingsType.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
    End Function

    Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ' Raises an event of a control as Windows Forms does, through its protected On... method.
    Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {e})
    End Sub

    ' Opens the game window on a small picture with Columns x Rows tiles.
    Function StartGame(ByVal columns As Decimal, ByVal rows As Decimal) As FormGame
        Dim file As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "HiddenImage.Tests.png")
        Using picture As New Bitmap(40, 30)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Settings()("ImageFilePath") = file
        Settings()("Columns") = columns
        Settings()("Rows") = rows
        Dim game As New FormGame
        game.Show()
        Return game
    End Function
End Module
