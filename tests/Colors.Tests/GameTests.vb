<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets its own Form1, because xUnit makes a new instance per test, and the form is
''' disposed afterwards. The assembly attribute runs the tests one at a time, since they share the
''' screen and the open forms that Ui.Modal scans.
''' </summary>
Public Class GameTests
    Implements IDisposable

    Private ReadOnly Game As New Form1()

    Private Function Tiles() As PictureBox()
        ' Index i holds tile i + 1. The flip table below treats tiles 1 to 9 as a 3 by 3 grid,
        ' read row by row, so tile 5 is the centre.
        Return {Game.p1, Game.p2, Game.p3, Game.p4, Game.p5, Game.p6, Game.p7, Game.p8, Game.p9}
    End Function

    Private Function Numbers() As Label()
        Return {Game.Label3, Game.Label4, Game.Label5, Game.Label6, Game.Label7, Game.Label8, Game.Label9, Game.Label10, Game.Label11}
    End Function

    Private Function Board() As String
        Return String.Join(",", Tiles().Select(Function(p) p.Tag))
    End Function

    ''' <summary>Sets the tiles' colours: "R" or "Y" for each of the nine.</summary>
    Private Sub SetBoard(ByVal colours As String)
        For i = 0 To 8
            ' Only the Tags change here: the images and the Reds and Yellows counters keep the
            ' dealt board until a click. Any letter but R gives Yellow.
            Tiles()(i).Tag = If(colours(i) = "R"c, "Red", "Yellow")
        Next
    End Sub

    Private Sub AssertNewBoard()
        Dim reds = Tiles().Count(Function(p) p.Tag = "Red")
        ' A count of 1 to 8 red means the board is not already all one colour. Assert.Same
        ' requires each tile to show the very Image object of the red or yellow sample.
        Assert.InRange(reds, 1, 8)
        Assert.All(Tiles(), Sub(p) Assert.Same(If(p.Tag = "Red", Game.Red.Image, Game.Yellow.Image), p.Image))
        Assert.All(Tiles(), Sub(p) Assert.True(p.Enabled))
        Assert.Equal("0", Game.Clicks.Text)
        Assert.Equal(CStr(reds), Game.Reds.Text)
        Assert.Equal(CStr(9 - reds), Game.Yellows.Text)
    End Sub

    Public Sub New()
        Game.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Game.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsANewRandomBoard()
        AssertNewBoard()
        Assert.Equal(Color.FromArgb(255, 0, 0), CType(Game.Red.Image, Bitmap).GetPixel(30, 30))
        Assert.Equal(Color.FromArgb(255, 255, 0), CType(Game.Yellow.Image, Bitmap).GetPixel(30, 30))
        ' The screen shows each whole tile, not only the part behind its number.
        Application.DoEvents()
        ' After DoEvents lets pending paints run, pixel (3, 3) of each tile's image must match the
        ' real screen pixel at that point, read through OnScreen.
        Assert.All(Tiles(), Sub(p) Assert.Equal(CType(p.Image, Bitmap).GetPixel(3, 3), OnScreen(p.PointToScreen(New Point(3, 3)))))
    End Sub

    Private Shared Function OnScreen(ByVal at As Point) As Color
        Using b As New Bitmap(1, 1)
            Using g = Graphics.FromImage(b)
                g.CopyFromScreen(at, Point.Empty, b.Size)
            End Using
            Return b.GetPixel(0, 0)
        End Using
    End Function

    <Fact>
    Public Sub ClickingTileFiveFlipsItsCrossAndCountsTheMove()
        SetBoard("RRRRRRRRY")
        ' Tile 5 flips itself and tiles 2, 4, 6 and 8, so RRRRRRRRY becomes R,Y,R,Y,Y,Y,R,Y,Y.
        ' That leaves 3 red tiles (1, 3 and 7) and 6 yellow, and no message box appears.
        Assert.Empty(Ui.Modal(Sub() Ui.Click(Game.p5)))
        Assert.Equal("Red,Yellow,Red,Yellow,Yellow,Yellow,Red,Yellow,Yellow", Board())
        Assert.Same(Game.Yellow.Image, Game.p5.Image)
        Assert.Equal("1", Game.Clicks.Text)
        Assert.Equal("3", Game.Reds.Text)
        Assert.Equal("6", Game.Yellows.Text)
    End Sub

    <Fact>
    Public Sub EachTileAndItsNumberFlipTheTileAndItsNeighbours()
        ' Entry i lists the 1-based tiles that clicking tile i + 1 flips: the tile itself and its
        ' row and column neighbours.
        Dim flips = {"124", "1235", "236", "1457", "24568", "3569", "478", "5789", "689"}
        For i = 0 To 8
            For Each target As Control In {Tiles()(i), Numbers()(i)}
                Dim clicked = target
                SetBoard("RRRRRRRRY")
                Ui.Modal(Sub() Ui.Click(clicked))
                Dim flipped = flips(i)
                ' Tile 9 starts yellow, so it ends yellow only when it is not flipped. For
                ' example, clicking tile 9 (689) gives Yellow on tiles 6 and 8 alone.
                Dim expected = String.Join(",", Enumerable.Range(1, 9).Select(
                    Function(n) If(flipped.Contains(CStr(n)) Xor n = 9, "Yellow", "Red")))
                Assert.Equal(expected, Board())
            Next
        Next
        ' Nine tiles, each clicked once on the tile and once on its number label, give 18 moves,
        ' because SetBoard never resets the counter.
        Assert.Equal("18", Game.Clicks.Text)
    End Sub

    <Fact>
    Public Sub AllOneColourWinsAndDisablesTheTiles()
        SetBoard("RYRYYYRYR")
        ' Flipping tiles 2, 4, 5, 6 and 8 of RYRYYYRYR makes all nine red, so the win text is the
        ' one message shown.
        Assert.Equal({"برنده!"}, Ui.Modal(Sub() Ui.Click(Game.p5)))
        Assert.Equal("9", Game.Reds.Text)
        Assert.All(Tiles(), Sub(p) Assert.False(p.Enabled))
    End Sub

    <Fact>
    Public Sub OnlyAUniformBoardWins()
        SetBoard("YYYYYRYRR")
        ' Tile 9 flips tiles 6, 8 and 9, which turns YYYYYRYRR all yellow, also a win, with 0 red.
        Assert.Equal({"برنده!"}, Ui.Modal(Sub() Ui.Click(Game.p9)))
        Assert.Equal("0", Game.Reds.Text)
        ' After a restart, a click that leaves Y,R,R,Y,R,R,R,R,R with 7 red must show no message
        ' and keep the tiles enabled.
        Game.Button3.PerformClick()
        SetBoard("RYRRRRRRR")
        Assert.Empty(Ui.Modal(Sub() Ui.Click(Game.p1)))
        Assert.Equal("Yellow,Red,Red,Yellow,Red,Red,Red,Red,Red", Board())
        Assert.All(Tiles(), Sub(p) Assert.True(p.Enabled))
    End Sub

    <Fact>
    Public Sub RestartDealsANewBoardAndEnablesTheTiles()
        SetBoard("RYRYYYRYR")
        Ui.Modal(Sub() Ui.Click(Game.p5))
        Game.Button3.PerformClick()
        AssertNewBoard()
    End Sub

    <Fact>
    Public Sub ANewBoardIsNeverAllOneColour()
        Dim shown = Ui.Modal(Sub()
                                 For i = 1 To 1500
                                     Game.Button3.PerformClick()
                                     Assert.InRange(Tiles().Count(Function(p) p.Tag = "Red"), 1, 8)
                                 Next
                             End Sub)
        Assert.Empty(shown)
    End Sub

    <Fact>
    Public Sub NumbersBoxShowsAndHidesTheTileNumbers()
        Game.CheckBox1.Checked = False
        Assert.All(Numbers(), Sub(l) Assert.False(l.Visible))
        Game.CheckBox1.Checked = True
        Assert.All(Numbers(), Sub(l) Assert.True(l.Visible))
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutText()
        Assert.Contains("معکوس رنگ‌ها", Game.Label12.Text)
        Assert.Equal({Game.Label12.Text}, Ui.Modal(Sub() Game.Button2.PerformClick()))
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        ' The exit button ends the whole process, so the built App.exe is run under mono as a
        ' separate process.
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.exe")
        Using app = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' Clicks the exit button, found by its text, until the game has shown it and ended.
            For i = 1 To 50
                ' xwininfo -root -tree prints one line per window, with its id first and its name
                ' in quotes. The line holding the button's text gives the window id to click.
                Dim button = Run("xwininfo", "-root -tree").Split(vbLf).Where(Function(l) l.Contains("""خروج""")).
                    Select(Function(l) l.Trim().Split(" "c)(0)).FirstOrDefault()
                If button IsNot Nothing Then Run("xdotool", "mousemove --window " & button & " 5 5 click 1")
                If app.WaitForExit(300) Then Exit For
            Next
            If Not app.HasExited Then app.Kill()
            Assert.Equal(0, app.ExitCode)
        End Using
    End Sub

    Private Shared Function Run(ByVal program As String, ByVal args As String) As String
        ' Output is read as UTF-8 so the button's non-Latin text can match. It is read to the end
        ' before WaitForExit, so a full pipe cannot stall the child process.
        Dim start As New ProcessStartInfo(program, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        Using p = Process.Start(start)
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function
End Class
