/*
 * Drives a real Form1 through controls it finds by name and checks the texts of the result labels.
 * Tests move sliders and then raise their Scroll handlers, set numeric boxes, switch tabs and type
 * into the input box. Each test gets a new shown form, and Dispose closes it afterwards. Values
 * joins the seven result labels into one string so that a whole colour is compared at once.
 * Painted renders a gradient panel to a bitmap, and AssertNear compares its colour with some
 * tolerance.
 */
using System;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Colors2;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

public class ConverterTests : IDisposable
{
    readonly Form1 converter = new Form1();

    public ConverterTests()
    {
        // Showing the form creates its window and control handles before any test drives it.
        converter.Show();
    }

    public void Dispose()
    {
        converter.Dispose();
    }

    T Get<T>(string name) where T : Control
    {
        // The search goes into nested controls such as tab pages. Single throws if the name is
        // missing or occurs twice.
        return (T)converter.Controls.Find(name, true).Single();
    }

    static void Raise(Control c, string method)
    {
        // Calls the protected On* method so that attached handlers run as for a user action. A
        // wrong name gives null, and the Invoke call then throws.
        c.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.NonPublic).Invoke(c, new object[] { EventArgs.Empty });
    }

    /// <summary>Moves a slider as the mouse does.</summary>
    void Slide(string bar, int value)
    {
        Get<TrackBar>(bar).Value = value;
        // Setting Value alone raises ValueChanged but not Scroll, so Scroll is raised here.
        Raise(Get<TrackBar>(bar), "OnScroll");
    }

    string Values()
    {
        return string.Join(" ", new[] { "HexValue", "HexaValue", "IntValue", "rgbValue", "argbValue", "cmykValue", "hslValue" }.Select(n => Get<Label>(n).Text));
    }

    void Show(string tab)
    {
        Get<TabControl>("ColorTabControl").SelectedTab = Get<TabPage>(tab);
    }

    void Type(string input)
    {
        Show("Input");
        Get<TextBox>("InputColor").Text = input;
    }

    /// <summary>The colour that a gradient bar paints at a fraction of its width.</summary>
    Color Painted(string bar, double at)
    {
        Panel panel = Get<Panel>(bar);
        using (Bitmap b = new Bitmap(panel.Width, panel.Height))
        {
            panel.DrawToBitmap(b, new Rectangle(Point.Empty, b.Size));
            // Maps 0 to the leftmost pixel and 1 to the rightmost. On a 200-wide panel, 0.5 gives
            // x = (int)(0.5 * 199) = 99 on the middle row.
            return b.GetPixel((int)(at * (panel.Width - 1)), panel.Height / 2);
        }
    }

    static void AssertNear(Color expected, Color actual)
    {
        // Sums the absolute RGB differences and ignores alpha. Expected Lime (0,255,0) against
        // (10,240,5) gives 10+15+5 = 30, which passes.
        Assert.True(Math.Abs(expected.R - actual.R) + Math.Abs(expected.G - actual.G) + Math.Abs(expected.B - actual.B) < 48, actual.ToString());
    }

    /// <summary>
    /// In Values order: hex, hex with alpha, integer, RGB, ARGB, CMYK percents and HSL.
    /// </summary>
    const string Red = "#FF0000 #FFFF0000 16711680 (255, 0, 0) (255, 255, 0, 0) (0, 100, 100, 0) (0, 100, 50)";

    [Fact]
    public void StartShowsBlack()
    {
        Assert.Equal("#000000 #FF000000 0 (0, 0, 0) (255, 0, 0, 0) (0, 0, 0, 100) (0, 0, 0)", Values());
        Assert.Equal(Color.Black.ToArgb(), Get<Panel>("ColorPanel").BackColor.ToArgb());
    }

    [Fact]
    public void RgbSlidersAndBoxesSetTheColour()
    {
        Slide("trackBarRed", 255);
        Assert.Equal(Red, Values());
        Assert.Equal(Color.Red.ToArgb(), Get<Panel>("ColorPanel").BackColor.ToArgb());
        Assert.Equal(255, Get<NumericUpDown>("ValueRed").Value);
        // Stepping the box up from 255 must leave the slider at 255.
        Get<NumericUpDown>("ValueRed").UpButton();
        Assert.Equal(255, Get<TrackBar>("trackBarRed").Value);

        Get<NumericUpDown>("ValueBlue").Value = 255;
        Assert.Equal("#FF00FF", Get<Label>("HexValue").Text);
        Assert.Equal(255, Get<TrackBar>("trackBarBlue").Value);
        // The green bar is expected to run from black to lime, even though red and blue are both
        // 255.
        AssertNear(Color.Black, Painted("GreenBar", 0));
        AssertNear(Color.Lime, Painted("GreenBar", 1));
    }

    [Fact]
    public void CmykTabTakesTheColourAndSetsIt()
    {
        Slide("trackBarRed", 255);
        Show("CMYK");
        // Opening the CMYK tab loads the current colour into its sliders, so red gives C0 M100
        // Y100 K0.
        Assert.Equal(new[] { 0, 100, 100, 0 }, new[] { "Cyan", "Magenta", "Yellow", "Black" }.Select(n => Get<TrackBar>("trackBar" + n).Value));
        Assert.Equal(Red, Values());

        Slide("trackBarMagenta", 0);
        Assert.Equal("#FFFF00", Get<Label>("HexValue").Text);
        Get<NumericUpDown>("ValueBlack").Value = 100;
        Assert.Equal("#000000", Get<Label>("HexValue").Text);
        // At C0 M0 Y100 K100 the cyan bar's left end is still expected to be near white.
        AssertNear(Color.White, Painted("CyanBar", 0));
    }

    [Fact]
    public void HslTabTakesTheColourAndSetsIt()
    {
        Slide("trackBarRed", 255);
        Show("HSL");
        Assert.Equal(new[] { 0, 100, 50 }, new[] { "Hue", "Saturation", "Lightness" }.Select(n => Get<TrackBar>("trackBar" + n).Value));

        Slide("trackBarHue", 120);
        // Hue 120 with S100 L50 is pure green, and 65280 is 0xFF00.
        Assert.Equal("#00FF00 #FF00FF00 65280 (0, 255, 0) (255, 0, 255, 0) (100, 0, 100, 0) (120, 100, 50)", Values());
        Assert.Equal(120, Get<NumericUpDown>("ValueHue").Value);
        AssertNear(Color.Lime, Painted("SaturationBar", 1));
        AssertNear(Color.Lime, Painted("LightnessBar", 0.5));

        Get<NumericUpDown>("ValueLightness").Value = 100;
        Assert.Equal("#FFFFFF", Get<Label>("HexValue").Text);
    }

    [Fact]
    public void AlphaSliderAndBoxSetTheAlpha()
    {
        // Alpha shows only in the hex-with-alpha, ARGB and panel values. The six-digit hex is
        // unchanged.
        Slide("trackBarAlpha", 128);
        Assert.Equal("#80000000", Get<Label>("HexaValue").Text);
        Assert.Equal("(128, 0, 0, 0)", Get<Label>("argbValue").Text);
        Assert.Equal(128, Get<Panel>("ColorPanel").BackColor.A);
        Assert.Equal("#000000", Get<Label>("HexValue").Text);

        Get<NumericUpDown>("ValueAlpha").Value = 64;
        Assert.Equal("#40000000", Get<Label>("HexaValue").Text);
        Assert.Equal(64, Get<TrackBar>("trackBarAlpha").Value);
    }

    [Fact]
    public void TypedColoursSetTheColour()
    {
        Type("rgb(255, 128, 0)");
        Assert.Equal("Type: RGB", Get<Label>("TypeColor").Text);
        // 128 gives magenta 1 - 128/255 ≈ 0.498, shown as 50. Hue is 60 * 128/255 ≈ 30.1, shown as
        // 30, and lightness is (255 + 0) / 2 / 255 = 50%.
        Assert.Equal("#FF8000 #FFFF8000 16744448 (255, 128, 0) (255, 255, 128, 0) (0, 50, 100, 0) (30, 100, 50)", Values());
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), Get<Panel>("ColorPanel").BackColor.ToArgb());

        Type("argb(128, 0, 0, 255)");
        Assert.Equal("#800000FF", Get<Label>("HexaValue").Text);
        Assert.Equal(128, Get<TrackBar>("trackBarAlpha").Value);
        Assert.Equal(128, Get<NumericUpDown>("ValueAlpha").Value);

        Type("cmyk(0, 100, 100, 0)");
        Assert.Equal("Type: CMYK", Get<Label>("TypeColor").Text);
        Assert.Equal(Red, Values());

        Type("hsl(120, 100, 50)");
        Assert.Equal("#00FF00", Get<Label>("HexValue").Text);

        // A bare integer is read as a packed RGB value: 65280 is (0, 255, 0).
        Type("65280");
        Assert.Equal("(0, 255, 0)", Get<Label>("rgbValue").Text);
    }

    [Fact]
    public void WrongInputsSayWhatIsWrong()
    {
        Type("rgb(255, 128, 0)");
        // Hue out of range, too few parts, five hex digits, non-hex digits and 0xFFFFFF + 1 must
        // each report Wrong and keep the previous colour.
        foreach (string wrong in new[] { "hsl(400, 0, 0)", "hsl(1, 2)", "#12345", "#xyz", "16777216" })
        {
            Type(wrong);
            Assert.Contains("Wrong", Get<Label>("TypeColor").Text);
            Assert.Equal("#FF8000", Get<Label>("HexValue").Text);
        }
    }

    [Fact]
    public void ClickedValuesGoToTheClipboardAndTypeBack()
    {
        // Every clicked label copies its text to the clipboard and to ClipboardValue. Typing white
        // first makes each typed-back value visibly change the colour.
        Type("argb(200, 0, 255, 255)");
        foreach (string value in new[] { "rgbValue", "argbValue", "cmykValue", "hslValue", "HexValue", "HexaValue", "IntValue" })
        {
            Raise(Get<Label>(value), "OnClick");
            string copied = Get<Label>("ClipboardValue").Text;
            Assert.Equal(copied, Clipboard.GetText());
            Type("#FFFFFF");
            Type(copied);
            Assert.Equal("#00FFFF", Get<Label>("HexValue").Text);
        }
        // IntValue is clicked last: 0x00FFFF is 65535, with the alpha dropped.
        Assert.Equal("65535", Get<Label>("ClipboardValue").Text);
    }

    [Fact]
    public void RgbBecomesCmykAndHsl()
    {
        // For #FF0080, yellow is 1 - 128/255 ≈ 0.498, shown as 50. Hue is 60 * (0 - 0.502) =
        // -30.1, plus 360 gives 330.
        var cases = new[]
        {
            new[] { "#FF0080", "(0, 100, 50, 0)", "(330, 100, 50)" },
            new[] { "#000080", "(100, 100, 0, 50)", "(240, 100, 25)" },
            new[] { "#808080", "(0, 0, 0, 50)", "(0, 0, 50)" },
            new[] { "#FFFFFF", "(0, 0, 0, 0)", "(0, 0, 100)" },
        };
        foreach (string[] c in cases)
        {
            Type(c[0]);
            Assert.Equal(c[1] + " " + c[2], Get<Label>("cmykValue").Text + " " + Get<Label>("hslValue").Text);
        }
    }

    [Fact]
    public void HslBecomesRgb()
    {
        // hsl(60, 100, 75) has chroma (1 - |1.5 - 1|) * 1 = 0.5, so max = 1 and min = 0.5. The
        // minimum is 127.5, which gives 0x80.
        foreach (string[] c in new[] { new[] { "hsl(240, 100, 25)", "#000080" }, new[] { "hsl(60, 100, 75)", "#FFFF80" }, new[] { "hsl(0, 0, 50)", "#808080" } })
        {
            Type(c[0]);
            Assert.Equal(c[1], Get<Label>("HexValue").Text);
        }
    }

    [Fact]
    public void HexAndHexWithAlpha()
    {
        // Three digits are doubled and given alpha FF. Four digits put alpha first, so #8f80 has
        // alpha 0x88.
        foreach (string[] c in new[] { new[] { "#f80", "#FFFF8800" }, new[] { "#8f80", "#88FF8800" }, new[] { "#123456", "#FF123456" }, new[] { "#12345678", "#12345678" } })
        {
            Type(c[0]);
            Assert.Equal(c[1], Get<Label>("HexaValue").Text);
            Assert.Equal(Convert.ToInt32(c[1].Substring(1, 2), 16), Get<TrackBar>("trackBarAlpha").Value);
        }
    }

    [Fact]
    public void CmykSlidersGiveTheirColour()
    {
        Show("CMYK");
        Slide("trackBarCyan", 50);
        Slide("trackBarMagenta", 0);
        Slide("trackBarYellow", 0);
        Slide("trackBarBlack", 50);
        // Red is 255 * 0.5 * 0.5 = 63.75, shown as 63, and green is 127.5, shown as 127. Both
        // results are truncated, not rounded.
        Assert.Equal("(63, 127, 127)", Get<Label>("rgbValue").Text);
    }
}
