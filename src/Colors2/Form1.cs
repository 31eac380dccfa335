/*
 * A color picker form that keeps one current color as a packed 24-bit RGB integer, with a separate
 * alpha value, and shows it in several notations. Three sources change that state: the sliders and
 * number boxes on the RGB, CMYK and HSL tabs, and text typed on the input tab. Each change ends in
 * UpdateColorText, which first rebuilds the packed value from the selected tab's sliders. It then
 * repaints the preview panel and rewrites the hex, hex+alpha, integer, RGB, ARGB, CMYK and HSL
 * labels. Switching tabs pushes the packed value back onto that tab's sliders, and clicking a
 * value label copies its text to the clipboard.
 */
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Linq;
using System.Windows.Forms;

namespace Colors2
{
    public partial class Form1 : Form
    {
        /// <summary>
        /// Packed color R*65536 + G*256 + B, in the range 0..16777215, with no alpha in it; for
        /// example (255, 128, 0) is 16744448.
        /// </summary>
        private int _color;
        /// <summary>
        /// Static so that the static helpers IntToColor and GetHEXA can read it; it holds 0..255
        /// and is combined with the packed color only when a Color or the hex+alpha text is built.
        /// </summary>
        private static int _alpha;

        #region Public Operations

        public Form1()
        {
            // Must run before UpdateColorText, because that method reads and writes the controls
            // created here.
            InitializeComponent();
            _color = 0;
            _alpha = 255;

            // The RGB tab is selected first and every slider starts at 0, so UpdateColor leaves
            // the color at 0 and the labels show opaque black.
            UpdateColorText();
        }

        private void HexValue_Click(object sender, EventArgs e)
        {
            // Each value label copies its own text to the clipboard and echoes it in the clipboard
            // row at the bottom of the table.
            Clipboard.SetText(HexValue.Text);
            ClipboardValue.Text = HexValue.Text;
        }

        private void HexaValue_Click(object sender, EventArgs e)
        {
            Clipboard.SetText(HexaValue.Text);
            ClipboardValue.Text = HexaValue.Text;
        }

        private void IntValue_Click(object sender, EventArgs e)
        {
            Clipboard.SetText(IntValue.Text);
            ClipboardValue.Text = IntValue.Text;
        }

        private void RGBValue_Click(object sender, EventArgs e)
        {
            // The label holds only "(r, g, b)", so the prefix turns the copy into "rgb(r, g, b)",
            // a form that InputColor_TextChanged recognises when pasted back; the argb, cmyk and
            // hsl handlers below follow the same scheme.
            Clipboard.SetText("rgb" + rgbValue.Text);
            ClipboardValue.Text = "rgb" + rgbValue.Text;
        }

        private void ArgbValue_Click(object sender, EventArgs e)
        {
            Clipboard.SetText("argb" + argbValue.Text);
            ClipboardValue.Text = "argb" + argbValue.Text;
        }

        private void CMYKValue_Click(object sender, EventArgs e)
        {
            Clipboard.SetText("cmyk" + cmykValue.Text);
            ClipboardValue.Text = "cmyk" + cmykValue.Text;
        }

        private void HSLValue_Click(object sender, EventArgs e)
        {
            Clipboard.SetText("hsl" + hslValue.Text);
            ClipboardValue.Text = "hsl" + hslValue.Text;
        }
        #endregion

        #region Events Tracks and Numbers

        private void RedBar_Paint(object sender, PaintEventArgs e)
        {
            // RGB bars run from black to the full channel color, so the left end matches a channel
            // value of 0.
            PaintGradientBar(sender, e, RedBar, _black, _red);
        }

        private void GreenBar_Paint(object sender, PaintEventArgs e)
        {
            PaintGradientBar(sender, e, GreenBar, _black, _green);
        }

        private void BlueBar_Paint(object sender, PaintEventArgs e)
        {
            PaintGradientBar(sender, e, BlueBar, _black, _blue);
        }

        private void CyanBar_Paint(object sender, PaintEventArgs e)
        {
            // CMYK bars run from white to the ink color, so the left end matches 0 percent of that
            // ink.
            PaintGradientBar(sender, e, CyanBar, _white, _cyan);
        }

        private void MagentaBar_Paint(object sender, PaintEventArgs e)
        {
            PaintGradientBar(sender, e, MagentaBar, _white, _magenta);
        }

        private void YellowBar_Paint(object sender, PaintEventArgs e)
        {
            PaintGradientBar(sender, e, YellowBar, _white, _yellow);
        }

        private void BlackBar_Paint(object sender, PaintEventArgs e)
        {
            PaintGradientBar(sender, e, BlackBar, _white, _black);
        }

        private void HueBar_Paint(object sender, PaintEventArgs e)
        {
            // Seven stops give six equal segments; red sits at both ends because hues 0 and 360
            // are the same color.
            PaintCustomGradientBar(e, HueBar, new[] { _red, _yellow, _green, _cyan, _blue, _magenta, _red });
        }

        private void SaturationBar_Paint(object sender, PaintEventArgs e)
        {
            // Runs from gray to the fully saturated color at the current hue. The segments are
            // sized from HueBar, which has the same 494x20 size, while drawing goes to this
            // panel's Graphics.
            PaintCustomGradientBar(e, HueBar, new[] { _gray, ColorFromHSL((int)ValueHue.Value, 100, 50) });
        }

        private void LightnessBar_Paint(object sender, PaintEventArgs e)
        {
            // Black, the pure hue at 50 percent lightness, then white, following lightness from 0
            // to 100 percent.
            PaintCustomGradientBar(e, HueBar, new[] { _black, ColorFromHSL((int)ValueHue.Value, 100, 50), _white });
        }

        private void TrackBarRed_Scroll(object sender, EventArgs e)
        {
            // After the labels are updated, UpdateNumber copies the slider value into the number
            // box. That raises the box's ValueChanged handler, which sets the slider to the same
            // value and runs UpdateColorText a second time. The box's back color shows the channel
            // alone; red 128 gives (128, 0, 0).
            UpdateColorText();
            UpdateNumber(ValueRed, trackBarRed, Color.FromArgb(trackBarRed.Value, 0, 0));
        }

        private void TrackBarGreen_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            UpdateNumber(ValueGreen, trackBarGreen, Color.FromArgb(0, trackBarGreen.Value, 0));
        }

        private void TrackBarBlue_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            UpdateNumber(ValueBlue, trackBarBlue, Color.FromArgb(0, 0, trackBarBlue.Value));
        }

        private void TrackBarCyan_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            // The tint keeps green and blue at 255 and lowers red as cyan rises; cyan 40 gives
            // (100-40)*255/100 = 153, so the tint is (153, 255, 255).
            UpdateNumber(ValueCyan, trackBarCyan, Color.FromArgb((100 - trackBarCyan.Value) * 255 / 100, 255, 255));
        }

        private void TrackBarMagenta_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            UpdateNumber(ValueMagenta, trackBarMagenta, Color.FromArgb(255, (100 - trackBarMagenta.Value) * 255 / 100, 255));
        }

        private void TrackBarYellow_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            UpdateNumber(ValueYellow, trackBarYellow, Color.FromArgb(255, 255, (100 - trackBarYellow.Value) * 255 / 100));
        }

        private void TrackBarBlack_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            // The tint is a gray that darkens as black rises; black 25 gives 75*255/100 = 191 on
            // all three channels.
            UpdateNumber(ValueBlack, trackBarBlack, Color.FromArgb((100 - trackBarBlack.Value) * 255 / 100, (100 - trackBarBlack.Value) * 255 / 100, (100 - trackBarBlack.Value) * 255 / 100));
        }

        private void TrackBarHue_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            // The hue box is tinted with the pure hue at full saturation and half lightness; hue
            // 120 gives pure green.
            UpdateNumber(ValueHue, trackBarHue, ColorFromHSL(trackBarHue.Value, 100, 50));

            // The saturation and lightness gradients read ValueHue.Value. They are invalidated
            // after UpdateNumber has stored the new hue, so that their repaint uses it.
            SaturationBar.Invalidate();
            LightnessBar.Invalidate();
        }

        private void TrackBarSaturation_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            // The tint is fixed at hue 0, so it shows how saturated a red would be, not the
            // current hue.
            UpdateNumber(ValueSaturation, trackBarSaturation, ColorFromHSL(0, trackBarSaturation.Value, 50));
        }

        private void TrackBarLightness_Scroll(object sender, EventArgs e)
        {
            UpdateColorText();
            UpdateNumber(ValueLightness, trackBarLightness, ColorFromHSL(0, 100, trackBarLightness.Value));
        }

        private void ValueRed_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueRed.Value;
            // Clamps to the channel range; the number boxes already cap at 255, so this mainly
            // keeps the tint argument in range. UpdateTrackBar then copies the box value to the
            // slider. A slider set from code raises no Scroll event, so the two handlers do not
            // call each other in a loop.
            val = val < 0 ? 0 : (val > 255 ? 255 : val);

            UpdateTrackBar(ValueRed, trackBarRed, Color.FromArgb(val, 0, 0));
            UpdateColorText();
        }

        private void ValueGreen_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueGreen.Value;
            val = val < 0 ? 0 : (val > 255 ? 255 : val);

            UpdateTrackBar(ValueGreen, trackBarGreen, Color.FromArgb(0, val, 0));
            UpdateColorText();
        }

        private void ValueBlue_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueBlue.Value;
            val = val < 0 ? 0 : (val > 255 ? 255 : val);

            UpdateTrackBar(ValueBlue, trackBarBlue, Color.FromArgb(0, 0, val));
            UpdateColorText();
        }

        private void ValueCyan_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueCyan.Value;
            // CMYK boxes have no Maximum set in the designer, so the NumericUpDown default of 100
            // applies; the clamp uses the same 0..100 percent range.
            val = val < 0 ? 0 : (val > 100 ? 100 : val);

            UpdateTrackBar(ValueCyan, trackBarCyan, Color.FromArgb((100 - val) * 255 / 100, 255, 255));
            UpdateColorText();
        }

        private void ValueMagenta_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueMagenta.Value;
            val = val < 0 ? 0 : (val > 100 ? 100 : val);

            UpdateTrackBar(ValueMagenta, trackBarMagenta, Color.FromArgb(255, (100 - val) * 255 / 100, 255));
            UpdateColorText();
        }

        private void ValueYellow_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueYellow.Value;
            val = val < 0 ? 0 : (val > 100 ? 100 : val);

            UpdateTrackBar(ValueYellow, trackBarYellow, Color.FromArgb(255, 255, (100 - val) * 255 / 100));
            UpdateColorText();
        }

        private void ValueBlack_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueBlack.Value;
            val = val < 0 ? 0 : (val > 100 ? 100 : val);

            UpdateTrackBar(ValueBlack, trackBarBlack, Color.FromArgb((100 - val) * 255 / 100, (100 - val) * 255 / 100, (100 - val) * 255 / 100));
            UpdateColorText();
        }

        private void ValueHue_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueHue.Value;
            // Hue is in degrees, and both the box and the slider allow 0..360.
            val = val < 0 ? 0 : (val > 360 ? 360 : val);

            UpdateTrackBar(ValueHue, trackBarHue, ColorFromHSL(val, 100, 50));
            UpdateColorText();
        }

        private void ValueSaturation_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueSaturation.Value;
            val = val < 0 ? 0 : (val > 100 ? 100 : val);

            UpdateTrackBar(ValueSaturation, trackBarSaturation, ColorFromHSL(0, val, 50));
            UpdateColorText();
        }

        private void ValueLightness_ValueChanged(object sender, EventArgs e)
        {
            int val = (int)ValueLightness.Value;
            val = val < 0 ? 0 : (val > 100 ? 100 : val);

            UpdateTrackBar(ValueLightness, trackBarLightness, ColorFromHSL(0, 100, val));
            UpdateColorText();
        }
        #endregion

        #region Events Alpha

        private void TrackBarAlpha_Scroll(object sender, EventArgs e)
        {
            // Alpha is stored before UpdateColorText so that the preview, the hex+alpha text and
            // the ARGB text all use the new value; the alpha box keeps a black back color.
            _alpha = trackBarAlpha.Value;

            UpdateColorText();
            UpdateNumber(ValueAlpha, trackBarAlpha, _black);
        }

        private void ValueAlpha_ValueChanged(object sender, EventArgs e)
        {
            _alpha = (int)ValueAlpha.Value;
            // The box caps at 255 and defaults to a minimum of 0, so the clamp leaves a value from
            // the box unchanged.
            _alpha = _alpha < 0 ? 0 : (_alpha > 255 ? 255 : _alpha);

            UpdateColorText();
            UpdateTrackBar(ValueAlpha, trackBarAlpha, _black);
        }
        #endregion

        #region Control System
        private void PaintCustomGradientBar(PaintEventArgs e, Panel Bar, Color[] colors)
        {
            // Splits the width into colors.Length - 1 segments, and segment i starts at
            // i*Width/(n-1). For HueBar, width 494 and seven colors, the starts are 0, 82, 164,
            // 247, 329 and 411. Each rectangle is a few pixels wider than the step, so a later
            // segment paints over the seam left by the one before.
            for (int i = 0; i < colors.Length - 1; i++)
            {
                Rectangle rect = new Rectangle(i * Bar.Width / (colors.Length - 1), 0, i + Bar.Width / (colors.Length - 1) + 3, Bar.Height);

                // The brush is created for each segment and disposed by the using block before the
                // next one.
                using (LinearGradientBrush grBrush = new LinearGradientBrush(rect, colors[i], colors[i + 1], LinearGradientMode.Horizontal))
                {
                    e.Graphics.FillRectangle(grBrush, rect);
                }
            }
        }

        private void PaintGradientBar(object sender, PaintEventArgs e, Panel Bar, Color colorI, Color colorF)
        {
            Rectangle rect = new Rectangle(0, 0, Bar.Width, Bar.Height);

            // One two-stop horizontal gradient fills the whole panel.
            using (LinearGradientBrush grBrush = new LinearGradientBrush(rect, colorI, colorF, LinearGradientMode.Horizontal))
            {
                e.Graphics.FillRectangle(grBrush, rect);
            }
        }

        private void UpdateColor()
        {
            // The source of the color is chosen by the selected tab's Text, so these strings must
            // match the TabPage captions set in the designer. The "Your color" tab leaves the
            // packed value as InputColor_TextChanged set it.
            switch (ColorTabControl.SelectedTab.Text)
            {
                case "CMYK":
                    // Sliders hold percentages 0..100; all zero with black 100 gives 0, and all
                    // zero with black 0 gives white, 16777215.
                    _color = CMYKToInt(trackBarCyan.Value, trackBarMagenta.Value, trackBarYellow.Value, trackBarBlack.Value);

                    break;
                case "RGB":
                    // Packs 0..255 channels; (255, 128, 0) becomes 255*65536 + 128*256 + 0 =
                    // 16744448.
                    _color = trackBarRed.Value * 256 * 256 + trackBarGreen.Value * 256 + trackBarBlue.Value;

                    break;
                case "HSL":
                    // Converts hue in degrees and saturation and lightness in percent to RGB, then
                    // packs the result; the alpha of the HSL color is dropped.
                    _color = ColorToInt(ColorFromHSL(trackBarHue.Value, trackBarSaturation.Value, trackBarLightness.Value));

                    break;
                case "Your color":
                    break;
            }
        }

        private void UpdateColorText()
        {
            // Must come first: every line below reads the packed value that this call may replace.
            UpdateColor();

            // The preview uses the current alpha, so a translucent color lets the panel's
            // background image show through.
            ColorPanel.BackColor = IntToColor(_color);
            HexValue.Text = GetHEX(_color);
            HexaValue.Text = GetHEXA(_color);
            IntValue.Text = _color.ToString();

            Tuple<int, int, int> rgb = GetRGB(_color);
            rgbValue.Text = "(" + rgb.Item1 + ", " + rgb.Item2 + ", " + rgb.Item3 + ")";
            argbValue.Text = "(" + _alpha + ", " + rgb.Item1 + ", " + rgb.Item2 + ", " + rgb.Item3 + ")";

            Tuple<int, int, int, int> cmyk = GetCMYK(_color);
            cmykValue.Text = "(" + cmyk.Item1 + ", " + cmyk.Item2 + ", " + cmyk.Item3 + ", " + cmyk.Item4 + ")";

            Tuple<int, int, int> hsl = GetHSL(_color);
            hslValue.Text = "(" + hsl.Item1 + ", " + hsl.Item2 + ", " + hsl.Item3 + ")";

            // Picks a readable text color for the value table. Below half alpha the background
            // image dominates, so black is used. Strongly saturated colors get their RGB inverse,
            // and pure red, HSL (0, 100, 50), gets cyan text. Other colors get white on dark and
            // black on light, split at 50 percent lightness.
            if (_alpha < 128)
            {
                ColorTLP.ForeColor = Color.Black;
            }
            else
            {
                if (hsl.Item2 > 50)
                {
                    ColorTLP.ForeColor = GetInverseColor(_color);
                }
                else
                {
                    if (hsl.Item3 < 50)
                    {
                        ColorTLP.ForeColor = Color.White;
                    }
                    else
                    {
                        ColorTLP.ForeColor = Color.Black;
                    }
                }
            }

            // The black box's back color darkens as K rises, so its text switches to white from K
            // = 50 upward.
            if (cmyk.Item4 < 50)
            {
                ValueBlack.ForeColor = Color.Black;
            }
            else
            {
                ValueBlack.ForeColor = Color.White;
            }
        }

        private void UpdateNumber(NumericUpDown number, TrackBar bar, Color color)
        {
            // Assigning Value raises the box's ValueChanged event whenever the value actually
            // changes, and that handler in turn runs UpdateTrackBar and UpdateColorText.
            number.Value = bar.Value;
            number.BackColor = color;
        }

        private void UpdateTrackBar(NumericUpDown number, TrackBar bar, Color color)
        {
            // The box range matches the slider range for every pair, so the cast value always
            // fits.
            bar.Value = (int)number.Value;
            number.BackColor = color;
        }

        private void ColorTabControl_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Runs only on a tab change; it moves the current color onto the new tab's controls so
            // that UpdateColor reads the same color back from them.
            UpdateColorBar((sender as TabControl).SelectedTab.Text);
        }

        private void UpdateColorBar(string ColorMode)
        {
            // Any number box whose value changes while the sliders are updated runs its own
            // handler, and that handler refreshes the labels; the "Your color" tab has no sliders,
            // so nothing is done for it.
            switch (ColorMode)
            {
                case "RGB":
                    // GetRGB yields 0..255 for each channel, which fits the RGB slider range of
                    // 0..255.
                    Tuple<int, int, int> rgb = GetRGB(_color);
                    trackBarRed.Value = rgb.Item1;
                    trackBarGreen.Value = rgb.Item2;
                    trackBarBlue.Value = rgb.Item3;
                    UpdateNumber(ValueRed, trackBarRed, Color.FromArgb(trackBarRed.Value, 0, 0));
                    UpdateNumber(ValueGreen, trackBarGreen, Color.FromArgb(0, trackBarGreen.Value, 0));
                    UpdateNumber(ValueBlue, trackBarBlue, Color.FromArgb(0, 0, trackBarBlue.Value));

                    break;
                case "CMYK":
                    // GetCMYK yields percentages, matching the 0..100 CMYK sliders; black gives
                    // (0, 0, 0, 100).
                    Tuple<int, int, int, int> cmyk = GetCMYK(_color);
                    trackBarCyan.Value = cmyk.Item1;
                    trackBarMagenta.Value = cmyk.Item2;
                    trackBarYellow.Value = cmyk.Item3;
                    trackBarBlack.Value = cmyk.Item4;
                    UpdateNumber(ValueCyan, trackBarCyan, Color.FromArgb((100 - trackBarCyan.Value) * 255 / 100, 255, 255));
                    UpdateNumber(ValueMagenta, trackBarMagenta, Color.FromArgb(255, (100 - trackBarMagenta.Value) * 255 / 100, 255));
                    UpdateNumber(ValueYellow, trackBarYellow, Color.FromArgb(255, 255, (100 - trackBarYellow.Value) * 255 / 100));
                    UpdateNumber(ValueBlack, trackBarBlack, Color.FromArgb((100 - trackBarBlack.Value) * 255 / 100, (100 - trackBarBlack.Value) * 255 / 100, (100 - trackBarBlack.Value) * 255 / 100));

                    break;
                case "HSL":
                    // The result can differ slightly from the HSL values first chosen, because
                    // rounding happens both in the packed RGB value and here; 16744448 maps to
                    // (30, 100, 50).
                    Tuple<int, int, int> hsl = GetHSL(_color);
                    trackBarHue.Value = hsl.Item1;
                    trackBarSaturation.Value = hsl.Item2;
                    trackBarLightness.Value = hsl.Item3;
                    UpdateNumber(ValueHue, trackBarHue, ColorFromHSL(trackBarHue.Value, 100, 50));
                    UpdateNumber(ValueSaturation, trackBarSaturation, ColorFromHSL(0, trackBarSaturation.Value, 50));
                    UpdateNumber(ValueLightness, trackBarLightness, ColorFromHSL(0, 100, trackBarLightness.Value));

                    break;
            }
        }
        #endregion

        #region Color Functions

        /// <summary>
        /// CMYK percentages to the packed RGB value, 255*(1-C)*(1-K) per channel.
        /// </summary>
        private static int CMYKToInt(int c, int m, int y, int k)
        {
            // Each channel is truncated by Math.Floor. Cyan 0, magenta 50, yellow 100 and black 0
            // give R = 255, G = floor(127.5) = 127 and B = 0, which packs to 16744192.
            return
                (int)Math.Floor(255 * ((100 - c) / 100.0f) * ((100 - k) / 100.0f)) * 256 * 256 +
                (int)Math.Floor(255 * ((100 - m) / 100.0f) * ((100 - k) / 100.0f)) * 256 +
                (int)Math.Floor(255 * ((100 - y) / 100.0f) * ((100 - k) / 100.0f));
        }

        private static int ColorToInt(Color color)
        {
            // Packs the RGB channels only; the Color's alpha is ignored.
            return color.R * 256 * 256 + color.G * 256 + color.B;
        }

        private static Color IntToColor(int color)
        {
            // Unpacks the channels and adds the static alpha, so the returned Color carries
            // whatever alpha the form holds at the time of the call.
            Tuple<int, int, int> rgb = GetRGB(color);

            return Color.FromArgb(_alpha, rgb.Item1, rgb.Item2, rgb.Item3);
        }

        private static Color ColorFromHSL(int H, int S, int L)
        {
            // H is in degrees, S and L are percentages; dividing by 60 and then by 6 below gives a
            // hue fraction of H/360 between 0 and 1.
            double C = (H / 60.0f);
            double s = (S / 100.0f);
            double l = (L / 100.0f);

            byte R = 0;
            byte G = 0;
            byte B = 0;

            // With zero saturation every channel equals the lightness, so L = 50 gives
            // Math.Round(127.5) = 128 for each channel.
            if (s == 0)
            {
                R = (byte)Math.Round(l * 255);
                G = (byte)Math.Round(l * 255);
                B = (byte)Math.Round(l * 255);
            }
            else
            {
                double t2;

                double h = C / 6;

                // t2 is the upper bound of the channel ramp, and t1 = 2L - t2 is the lower bound.
                // For H = 0, S = 100 and L = 50, t2 = 1 and t1 = 0.
                if (l < 0.5)
                {
                    t2 = l * (1.0 + s);
                }
                else
                {
                    t2 = l + s - (l * s);
                }

                double t1 = 2.0 * l - t2;

                // The red, green and blue sample points are a third of the hue circle apart. For
                // hue 0 they are 1/3, 0 and -1/3, which ColorCalc wraps to 2/3, so the result is
                // (255, 0, 0).
                double tR = h + (1.0 / 3.0);
                double tG = h;
                double tB = h - (1.0 / 3.0);

                tR = ColorCalc(tR, t1, t2);
                tG = ColorCalc(tG, t1, t2);
                tB = ColorCalc(tB, t1, t2);

                R = (byte)Math.Round(tR * 255.0);
                G = (byte)Math.Round(tG * 255.0);
                B = (byte)Math.Round(tB * 255.0);
            }

            // The three-argument FromArgb returns an opaque color, so callers that read its A get
            // 255.
            return Color.FromArgb(R, G, B);
        }

        private static double ColorCalc(double c, double t1, double t2)
        {
            // Wraps the sample point into 0..1. The value then rises linearly from t1 to t2 in the
            // first sixth, stays at t2 up to one half, and falls back to t1 by two thirds. Beyond
            // two thirds it stays at t1.
            if (c < 0) c += 1;
            if (c > 1) c -= 1;
            if (6.0 * c < 1.0) return t1 + (t2 - t1) * 6.0 * c;
            if (2.0 * c < 1.0) return t2;
            if (3.0 * c < 2.0) return t1 + (t2 - t1) * (2.0 / 3.0 - c) * 6.0;

            return t1;
        }

        private static Color GetInverseColor(int color)
        {
            // The alpha taken from the static field is not used; the inverse is built from RGB
            // only and is opaque. White gives black, and (255, 128, 0) gives (0, 127, 255).
            Color colorBase = IntToColor(color);

            return Color.FromArgb(255 - colorBase.R, 255 - colorBase.G, 255 - colorBase.B);
        }

        private static string GetHEX(int color)
        {
            // Extracts six base-16 digits by dividing by powers of 16 and taking the remainder;
            // _hex turns each digit 0..15 into an uppercase character. 16744448 gives "#FF8000".
            int color5 = (int)(Math.Floor(color / Math.Pow(16, 5)) % 16.0f);
            int color4 = (int)(Math.Floor(color / Math.Pow(16, 4)) % 16.0f);
            int color3 = (int)(Math.Floor(color / Math.Pow(16, 3)) % 16.0f);
            int color2 = (int)(Math.Floor(color / Math.Pow(16, 2)) % 16.0f);
            int color1 = (int)(Math.Floor(color / Math.Pow(16, 1)) % 16.0f);
            int color0 = (int)(Math.Floor(color / Math.Pow(16, 0)) % 16.0f);

            return "#" + _hex[color5] + _hex[color4] + _hex[color3] + _hex[color2] + _hex[color1] + _hex[color0];
        }

        private static string GetHEXA(int color)
        {
            // Alpha becomes the two leading digits, giving AARRGGBB; alpha 128 gives "80", so
            // orange at half alpha reads "#80FF8000".
            int alpha1 = (int)Math.Floor(_alpha / 16.0) % 16;
            int alpha0 = _alpha % 16;

            int color5 = (int)(Math.Floor(color / Math.Pow(16, 5)) % 16.0f);
            int color4 = (int)(Math.Floor(color / Math.Pow(16, 4)) % 16.0f);
            int color3 = (int)(Math.Floor(color / Math.Pow(16, 3)) % 16.0f);
            int color2 = (int)(Math.Floor(color / Math.Pow(16, 2)) % 16.0f);
            int color1 = (int)(Math.Floor(color / Math.Pow(16, 1)) % 16.0f);
            int color0 = (int)(Math.Floor(color / Math.Pow(16, 0)) % 16.0f);

            return "#" + _hex[alpha1] + _hex[alpha0] + _hex[color5] + _hex[color4] + _hex[color3] + _hex[color2] + _hex[color1] + _hex[color0];
        }

        private static Color HexaToColor(string hexa8)
        {
            // Expects eight uppercase hex digits in AARRGGBB order. The caller uppercases each
            // character and checks it against _hex before calling, so IndexOf finds every one.
            int[] hexaInt = new int[8];

            for (int ind = 0; ind < hexa8.Length; ind++)
            {
                hexaInt[ind] = _hex.IndexOf(hexa8[ind]);
            }

            return Color.FromArgb(
                (hexaInt[0] * 16) + hexaInt[1],
                (hexaInt[2] * 16) + hexaInt[3],
                (hexaInt[4] * 16) + hexaInt[5],
                (hexaInt[6] * 16) + hexaInt[7]
            );
        }

        private static Tuple<int, int, int> GetRGB(int color)
        {
            // Reverses the packing: R = floor(c/65536) mod 256, G = floor(c/256) mod 256, B = c
            // mod 256. The mod on R also keeps it within 0..255 for packed values above 16777215.
            return new Tuple<int, int, int>
            (
                (int)Math.Round((Math.Floor(color / (256.0f * 256.0f)) % 256.0f)),
                (int)Math.Round((Math.Floor(color / 256.0f) % 256.0f)),
                (int)Math.Round((Math.Floor((color * 1.0f)) % 256.0f))
            );
        }

        private static Tuple<int, int, int, int> GetCMYK(int color)
        {
            Tuple<int, int, int> rgb = GetRGB(color);

            // Each ink is one minus the channel divided by 256, and K is the smallest of the
            // three. Pure red gives C = 1/256, M = Y = 1 and K = 1/256.
            float[] CMY = { 1 - rgb.Item1 / 256.0f, 1 - rgb.Item2 / 256.0f, 1 - rgb.Item3 / 256.0f };
            float[] CMYK = { 1 - rgb.Item1 / 256.0f, 1 - rgb.Item2 / 256.0f, 1 - rgb.Item3 / 256.0f, Math.Min(CMY[0], Math.Min(CMY[1], CMY[2])) };

            // K reaches 1 only when all channels are 0. That black case sets C, M and Y to 0
            // instead of dividing by 1 - K = 0, giving (0, 0, 0, 100).
            if (CMYK[3] != 1)
            {
                CMYK[0] = (CMYK[0] - CMYK[3]) / (1 - CMYK[3]);
                CMYK[1] = (CMYK[1] - CMYK[3]) / (1 - CMYK[3]);
                CMYK[2] = (CMYK[2] - CMYK[3]) / (1 - CMYK[3]);
            }
            else
            {
                CMYK[0] = 0;
                CMYK[1] = 0;
                CMYK[2] = 0;
            }

            // Each part is scaled to a percentage and rounded; for pure red, C rounds to 0, so the
            // result is (0, 100, 100, 0).
            return new Tuple<int, int, int, int>((int)Math.Round(100 * CMYK[0]), (int)Math.Round(100 * CMYK[1]), (int)Math.Round(100 * CMYK[2]), (int)Math.Round(100 * CMYK[3]));
        }

        private static Tuple<int, int, int> GetHSL(int color)
        {
            Tuple<int, int, int> rgb = GetRGB(color);
            float r = rgb.Item1 / 255.0f;
            float g = rgb.Item2 / 255.0f;
            float b = rgb.Item3 / 255.0f;

            float min = Math.Min(Math.Min(r, g), b);
            float max = Math.Max(Math.Max(r, g), b);

            // C is the chroma. When it is 0 the color is a gray: hue and saturation stay 0, and
            // only the lightness is set.
            float C = max - min;
            float H = 0;
            float S = 0;

            float L = (max + min) / 2;

            if (C != 0)
            {
                // Saturation divides the chroma by the distance to the nearer end of the lightness
                // range. For (255, 128, 0), max 1 and min 0 give L = 0.5 and S = 1.
                if (L < 0.5)
                {
                    S = C / (max + min);
                }
                else
                {
                    S = C / (2 - max - min);
                }

                // The hue sextant follows the largest channel; for (255, 128, 0), red is largest,
                // so H = (0.502 - 0)/1, which becomes 30 degrees.
                if (r == max)
                {
                    H = (g - b) / C;
                }
                else if (g == max)
                {
                    H = 2 + (b - r) / C;
                }
                else if (b == max)
                {
                    H = 4 + (r - g) / C;
                }

                // A negative value on the red-to-magenta side is moved onto 0..6; (255, 0, 128)
                // gives -0.502 + 6 = 5.498, or 330 degrees.
                H = (H < 0) ? H + 6 : H;
            }

            return new Tuple<int, int, int>((int)Math.Round(H * 60), (int)Math.Round(S * 100), (int)Math.Round(L * 100));
        }
        #endregion

        #region Special Operations

        private int[] ExtractInteger(string input)
        {
            // Removes whitespace and parentheses, then splits on commas. Tokens that are not Int32
            // are dropped without error, so " (1, 2,x,3)" yields [1, 2, 3]. Callers reject the
            // input by checking the count.
            string tmp = System.Text.RegularExpressions.Regex.Replace(input, @"\s+", "");
            tmp = System.Text.RegularExpressions.Regex.Replace(tmp, @"\(", "");
            tmp = System.Text.RegularExpressions.Regex.Replace(tmp, @"\)", "");
            string[] strArr = System.Text.RegularExpressions.Regex.Split(tmp, @",");

            var tmpIntArr = new System.Collections.Generic.List<int>();

            foreach (string str in strArr)
            {
                if (Int32.TryParse(str, out int num))
                {
                    tmpIntArr.Add(num);
                }
            }

            return tmpIntArr.ToArray();
        }

        private void InputColor_TextChanged(object sender, EventArgs e)
        {
            // Runs on every keystroke and picks the format from a case-sensitive prefix, testing
            // the prefixes in order. A partial or unparsable entry only updates the type line and
            // leaves the color unchanged.
            string input = InputColor.Text;
            string typeColor = "?";

            if (input.StartsWith("rgb("))
            {
                typeColor = "RGB";
                // Cutting the three-letter prefix leaves "(r, g, b)", whose parentheses
                // ExtractInteger removes.
                int[] mi_input = this.ExtractInteger(input.Substring(3));
                int count = mi_input.Count();

                if (count == 3)
                {
                    _color = ColorToInt(Color.FromArgb(mi_input[count - 3], mi_input[count - 2], mi_input[count - 1]));
                    _alpha = 255;
                    // A slider set from code raises no Scroll event. Setting the alpha box raises
                    // its ValueChanged handler only when the value changes.
                    trackBarAlpha.Value = _alpha;
                    ValueAlpha.Value = _alpha;
                    UpdateColorText();
                }
            }
            else if (input.StartsWith("argb("))
            {
                typeColor = "ARGB";
                int[] mi_input = this.ExtractInteger(input.Substring(4));
                int count = mi_input.Count();

                if (count == 4)
                {
                    // The last three numbers are the RGB channels and the first is alpha, so
                    // "argb(128, 255, 0, 0)" gives red at alpha 128.
                    _color = ColorToInt(Color.FromArgb(mi_input[count - 3], mi_input[count - 2], mi_input[count - 1]));
                    _alpha = mi_input[0];
                    trackBarAlpha.Value = _alpha;
                    ValueAlpha.Value = _alpha;
                    UpdateColorText();
                }
            }
            else if (input.StartsWith("hsl("))
            {
                typeColor = "HSL";
                int[] mi_input = this.ExtractInteger(input.Substring(3));
                if (mi_input.Count() == 3)
                {
                    // The range check runs before conversion, so hue must be 0..360 and the other
                    // two values 0..100; out-of-range input only adds a message to the type line.
                    if (((mi_input[0] >= 0) && (mi_input[0] <= 360)) && ((mi_input[1] >= 0) && (mi_input[1] <= 100)) && ((mi_input[2] >= 0) && (mi_input[2] <= 100)))
                    {
                        Color color = ColorFromHSL(mi_input[0], mi_input[1], mi_input[2]);
                        _color = ColorToInt(color);
                        // ColorFromHSL returns an opaque color, so HSL input always resets alpha
                        // to 255.
                        _alpha = color.A;
                        trackBarAlpha.Value = color.A;
                        ValueAlpha.Value = color.A;
                        this.UpdateColorText();
                    }
                    else
                    {
                        typeColor += Environment.NewLine + "Wrong, format is there: Hue between 0 and 360, Saturation between 0 and 100 and Lightness between 0 and 100.";
                    }
                }
                else
                {
                    typeColor += Environment.NewLine + "Wrong, 3 values accepted, first for Hue, second for Saturation and third for Lightness.";
                }
            }
            else if (input.StartsWith("cmyk("))
            {
                typeColor = "CMYK";
                int[] mi_input = this.ExtractInteger(input.Substring(4));

                if (mi_input.Count() == 4)
                {
                    _color = CMYKToInt(mi_input[0], mi_input[1], mi_input[2], mi_input[3]);
                    _alpha = 255;
                    trackBarAlpha.Value = _alpha;
                    ValueAlpha.Value = _alpha;
                    UpdateColorText();
                }
            }
            else if (input.StartsWith("#"))
            {
                typeColor = "Hexadecimal : ";
                string digits = input.Substring(1);
                // Every accepted length is widened to eight AARRGGBB digits. "F80" becomes
                // "FFFF8800", "8F80" becomes "88FF8800", and six digits get "FF" alpha in front.
                // Any other length leaves the array filled with null characters.
                char[] widened = new char[8];
                switch (digits.Count())
                {
                    case 3:
                        typeColor += "(simplyfied)";

                        widened[0] = 'F';
                        widened[1] = 'F';
                        widened[2] = digits[0];
                        widened[3] = digits[0];
                        widened[4] = digits[1];
                        widened[5] = digits[1];
                        widened[6] = digits[2];
                        widened[7] = digits[2];

                        break;
                    case 4:
                        typeColor += "(simplyfied, + alpha)";

                        widened[0] = digits[0];
                        widened[1] = digits[0];
                        widened[2] = digits[1];
                        widened[3] = digits[1];
                        widened[4] = digits[2];
                        widened[5] = digits[2];
                        widened[6] = digits[3];
                        widened[7] = digits[3];

                        break;
                    case 6:
                        widened[0] = 'F';
                        widened[1] = 'F';
                        widened[2] = digits[0];
                        widened[3] = digits[1];
                        widened[4] = digits[2];
                        widened[5] = digits[3];
                        widened[6] = digits[4];
                        widened[7] = digits[5];

                        break;
                    case 8:
                        typeColor += "(+ alpha)";

                        widened[0] = digits[0];
                        widened[1] = digits[1];
                        widened[2] = digits[2];
                        widened[3] = digits[3];
                        widened[4] = digits[4];
                        widened[5] = digits[5];
                        widened[6] = digits[6];
                        widened[7] = digits[7];

                        break;
                    default:
                        typeColor += "?";
                        break;
                }

                bool isHexa = true;
                string hexa = "";

                // Null characters from an unsupported length fail the _hex check like any non-hex
                // character, so no color is applied.
                foreach (char ch in widened)
                {
                    char up_ch = Char.ToUpper(ch);

                    if (!_hex.Contains(up_ch))
                    {
                        isHexa = false;
                    }
                    else
                    {
                        hexa += up_ch;
                    }
                }

                if (isHexa)
                {
                    // The first digit pair becomes the alpha, so the typed alpha is copied to the
                    // slider and the box.
                    Color color = HexaToColor(hexa);
                    _color = ColorToInt(color);
                    _alpha = color.A;
                    trackBarAlpha.Value = color.A;
                    ValueAlpha.Value = color.A;
                    UpdateColorText();
                }
                else
                {
                    typeColor += Environment.NewLine + "Wrong, lisible chars : 1234567890ABCDEFabcdef";
                }
            }
            else if (Double.TryParse(input, out double number))
            {
                typeColor = "Integer value ";
                // Double.TryParse also accepts forms such as "1.5e3"; the cast truncates toward
                // zero, and the result must fit in 0..16777215.
                int color = (int)number;
                if (color >= 0 && color < 16777216)
                {
                    this._color = color;
                    // The labels are refreshed before alpha is reset. The later assignment to the
                    // alpha box raises ValueAlpha_ValueChanged when the value changes, and that
                    // handler refreshes the labels again at alpha 255.
                    UpdateColorText();

                    _alpha = 255;
                    trackBarAlpha.Value = _alpha;
                    ValueAlpha.Value = _alpha;
                }
                else
                {
                    typeColor += Environment.NewLine + "Wrong, number between 0 and 16777216";
                }
            }

            // Shows the detected format and any error message; "?" means no prefix or number was
            // recognised.
            TypeColor.Text = "Type: " + typeColor;
        }

        private void ColorPanel_Paint(object sender, PaintEventArgs e)
        {
            // Reapplies the current color with the current alpha on every repaint of the preview
            // panel.
            ColorPanel.BackColor = IntToColor(_color);
        }
        #endregion
    }
}
