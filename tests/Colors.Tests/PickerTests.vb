''' <summary>
''' Exercises the colour picker form FrmPrincipale through its own controls and events: the
''' named-colour list, the colour dialog, opening a picture and sampling its pixels. Each test gets
''' a new form, shown in the constructor and disposed afterwards. OpenImage writes a PNG to a temp
''' file and opens it through Open. Open clicks the open button under Ui.Modal and answers the file
''' dialog by typing the path into its private file-name box and pressing its private open button,
''' both reached through Part by reflection. MoveOver feeds positions straight to the picture's
''' OnMouseMove, and Shown reads what the shape container draws.
''' </summary>
Public Class PickerTests
    Implements IDisposable

    Private ReadOnly Picker As New FrmPrincipale()
    Private ReadOnly ImagePath As String = IO.Path.Combine(IO.Path.GetTempPath(), "picker.test.png")

    Public Sub New()
        Picker.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Picker.Dispose()
    End Sub

    ''' <summary>Opens a 1000x200 picture through the open button; its pixel (3, 4) is (12, 34, 56).</summary>
    Private Sub OpenImage()
        Using b As New Bitmap(1000, 200)
            ' Every other pixel of a new bitmap stays A=0, R=0, G=0, B=0, which is what sampling
            ' (0, 0) later reads.
            b.SetPixel(3, 4, Color.FromArgb(12, 34, 56))
            b.Save(ImagePath, Imaging.ImageFormat.Png)
        End Using
        Open(ImagePath)
    End Sub

    ''' <summary>Opens a file through the open button; returns the texts of the message boxes shown.</summary>
    Private Function Open(ByVal path As String) As List(Of String)
        Picker.OpenFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(path)
        Return Ui.Modal(Sub() Picker.ApriFile.PerformClick(),
                        Sub(dialog)
                            Part(GetType(FileDialog), Picker.OpenFileDialog1, "fileNameComboBox").Text = path
                            CType(Part(GetType(FileDialog), Picker.OpenFileDialog1, "openSaveButton"), Button).PerformClick()
                        End Sub)
    End Function

    ''' <summary>A control of the colour or file dialog's own window.</summary>
    Private Shared Function Part(ByVal type As Type, ByVal dialog As CommonDialog, ByVal name As String) As Control
        ' The field is looked up on the given declaring type, because GetField on a derived dialog
        ' type does not return private fields of its base class. A wrong name makes GetValue fail
        ' on Nothing.
        Return type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
    End Function

    Private Sub MoveOver(ByVal x As Integer, ByVal y As Integer)
        Ui.Raise(Picker.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
    End Sub

    Private Function Shown(ByVal x As Integer, ByVal y As Integer) As Color
        Using b As New Bitmap(Picker.ShapeContainer1.Width, Picker.ShapeContainer1.Height)
            Picker.ShapeContainer1.DrawToBitmap(b, New Rectangle(Point.Empty, b.Size))
            Return b.GetPixel(x, y)
        End Using
    End Function

    <Fact>
    Public Sub StartListsTheNamedColours()
        Dim names = Picker.ListBoxColori.Items.Cast(Of String)().ToList()
        ' The list box must hold the names from GetColors in the same order, and each must be a
        ' known colour name.
        Assert.Equal(Picker.GetColors(), names)
        Assert.Equal(141, names.Count)
        Assert.All(names, Sub(n) Assert.True(Color.FromName(n).IsKnownColor, n))
        Assert.Contains("Red", names)
    End Sub

    <Fact>
    Public Sub PickingANameFillsTheRectangle()
        Picker.ListBoxColori.SelectedItem = "Red"
        Assert.Equal(Color.Red, Picker.RectangleShapeColore.FillColor)
        Assert.Equal(Color.Red.ToArgb(), Shown(20, 56).ToArgb())
        Picker.ListBoxColori.SelectedIndex = -1
        ' Clearing the selection leaves the last fill colour in place.
        Assert.Equal(Color.Red, Picker.RectangleShapeColore.FillColor)
    End Sub

    <Fact>
    Public Sub ColourButtonFillsTheRectangleWithTheChosenColour()
        Dim chosen = Color.FromArgb(10, 200, 30)
        Picker.ColorDialog1.Color = chosen
        Ui.Modal(Sub() Ui.Click(Picker.PictureBoxPulsante), Sub(dialog) CType(Part(GetType(ColorDialog), Picker.ColorDialog1, "okButton"), Button).PerformClick())
        Assert.Equal(chosen.ToArgb(), Picker.RectangleShapeColore.FillColor.ToArgb())

        Picker.ColorDialog1.Color = Color.Blue
        ' Cancelling keeps the earlier fill even though the dialog's colour was set to blue.
        Ui.Modal(Sub() Ui.Click(Picker.PictureBoxPulsante), Sub(dialog) CType(Part(GetType(ColorDialog), Picker.ColorDialog1, "cancelButton"), Button).PerformClick())
        Assert.Equal(chosen.ToArgb(), Picker.RectangleShapeColore.FillColor.ToArgb())
    End Sub

    <Fact>
    Public Sub OpeningAnImageShowsItAndStartsSampling()
        Assert.False(Picker.PictureBoxContagoggie.Enabled)
        OpenImage()
        Assert.Equal(ImagePath, Picker.Label3.Text)
        Assert.Equal(New Size(1000, 200), Picker.PictureBox1.Image.Size)
        ' The window is the 1000x200 image plus 50 in each direction.
        Assert.Equal(1050, Picker.Width)
        Assert.Equal(250, Picker.Height)
        Assert.True(Picker.PictureBoxContagoggie.Enabled)
        MoveOver(0, 0)
        Assert.Equal("A=0, R=0, G=0, B=0]", Picker.Label4.Text)

        Dim text = IO.Path.Combine(IO.Path.GetTempPath(), "picker.test.txt")
        IO.File.WriteAllText(text, "not a picture")
        ' A file that is not an image shows one message and leaves the earlier path and image in
        ' place.
        Assert.Equal({"Not an image: " & text}, Open(text))
        Assert.Equal(ImagePath, Picker.Label3.Text)
        Assert.Equal(New Size(1000, 200), Picker.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub SamplingShowsThePixelUnderTheMouse()
        OpenImage()
        MoveOver(3, 4)
        Assert.Equal("Colors : Color [A=255, R=12, G=34, B=56]", Picker.Text)
        ' The title is "Colors : " followed by Color.ToString, and Label4 keeps the part after the
        ' opening bracket.
        Assert.Equal("A=255, R=12, G=34, B=56]", Picker.Label4.Text)
    End Sub

    <Fact>
    Public Sub ClickingTheImageTakesThePixelAndStopsSampling()
        OpenImage()
        MoveOver(3, 4)
        Ui.Click(Picker.PictureBox1)
        Assert.Equal({"255", "12", "34", "56"}, {Picker.TextBox1, Picker.TextBox2, Picker.TextBox3, Picker.TextBox4}.Select(Function(t) t.Text.Trim()))
        Assert.Equal(Color.FromArgb(255, 12, 34, 56), Picker.RectangleShapeColore.FillColor)
        ' label2 shows the ARGB value in hex: 255, 12, 34 and 56 give ff, 0c, 22 and 38.
        Assert.Equal("ff0c2238", Picker.label2.Text)
        MoveOver(0, 0)
        ' After the click, mouse moves no longer update Label4 until PictureBoxContagoggie is
        ' clicked.
        Assert.Equal("A=255, R=12, G=34, B=56]", Picker.Label4.Text)

        Ui.Click(Picker.PictureBoxContagoggie)
        MoveOver(0, 0)
        Assert.Equal("A=0, R=0, G=0, B=0]", Picker.Label4.Text)
    End Sub

    <Theory>
    <InlineData("A=255, R=1, G=22, B=3]", 255, 1, 22, 3)>
    <InlineData("A=7, R=200, G=5, B=40]", 7, 200, 5, 40)>
    <InlineData("A=255, R=255, G=255, B=255", 255, 255, 255, 255)>
    Public Sub TheEyedropperReadsOneToThreeDigits(ByVal text As String, ByVal a As Integer, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
        Picker.Label4.Text = text
        ' The click takes its colour from Label4's text, not from an image. So numbers of one to
        ' three digits, and a missing closing bracket, must both parse.
        Ui.Click(Picker.PictureBox1)
        Assert.Equal(Color.FromArgb(a, r, g, b), Picker.RectangleShapeColore.FillColor)
    End Sub

    <Fact>
    Public Sub ExitPictureClosesTheWindow()
        Ui.Click(Picker.PictureBox2)
        ' Closing a shown form that is not modal also disposes it, which is what IsDisposed
        ' checks.
        Assert.True(Picker.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExtensionIsTheTextAfterTheFirstDot()
        Assert.Equal("b.png", Picker.estrai_estensione("/tmp/a.b.png"))
        ' The extension starts after the first dot of the whole path, and a path without a dot
        ' gives an empty string.
        Assert.Equal("", Picker.estrai_estensione("/tmp/a"))
    End Sub

    <Fact>
    Public Sub KnownColourNameElseItsText()
        ' FromArgb(255, 0, 0) is not itself a known colour, so the name must be found by matching
        ' its value. An unmatched value falls back to its text.
        Assert.Equal("Red", Picker.KColorName(Color.FromArgb(255, 0, 0)))
        Assert.Equal("Color [A=255, R=12, G=34, B=56]", Picker.KColorName(Color.FromArgb(12, 34, 56)))
    End Sub
End Class
