using System.Drawing;

namespace Colors2
{
    partial class Form1
    {
        #region Variables
        static Color _red = Color.Red;
        static Color _green = Color.Lime;
        static Color _blue = Color.Blue;
        static Color _cyan = Color.Cyan;
        static Color _magenta = Color.Magenta;
        static Color _yellow = Color.Yellow;
        static Color _black = Color.Black;
        static Color _white = Color.White;
        static Color _gray = Color.Gray;
        static string _hex = "0123456789ABCDEF";
        #endregion

        #region Include
        private System.Windows.Forms.Panel panelColor;
        private System.Windows.Forms.Panel ColorPanel;
        private System.Windows.Forms.Label labelGreen;
        private System.Windows.Forms.Panel GreenBar;
        private System.Windows.Forms.TrackBar trackBarGreen;
        private System.Windows.Forms.Label labelBlue;
        private System.Windows.Forms.Panel BlueBar;
        private System.Windows.Forms.TrackBar trackBarBlue;
        private System.Windows.Forms.Label labelCyan;
        private System.Windows.Forms.Panel CyanBar;
        private System.Windows.Forms.TrackBar trackBarCyan;
        private System.Windows.Forms.Label HexLabel;
        private System.Windows.Forms.Label HexValue;
        private System.Windows.Forms.Label labelYellow;
        private System.Windows.Forms.Panel YellowBar;
        private System.Windows.Forms.TrackBar trackBarYellow;
        private System.Windows.Forms.Label labelMagenta;
        private System.Windows.Forms.Panel MagentaBar;
        private System.Windows.Forms.TrackBar trackBarMagenta;

        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Panel BlackBar;
        private System.Windows.Forms.TrackBar trackBarBlack;

        private System.Windows.Forms.TabControl ColorTabControl;
        private System.Windows.Forms.TabPage RGB;
        private System.Windows.Forms.TabPage CMYK;
        private System.Windows.Forms.Label IntLabel;
        private System.Windows.Forms.Label IntValue;

        private System.Windows.Forms.TabPage HSL;
        private System.Windows.Forms.Panel SaturationBar;
        private System.Windows.Forms.TrackBar trackBarSaturation;
        private System.Windows.Forms.Label Saturation;
        private System.Windows.Forms.Panel HueBar;
        private System.Windows.Forms.TrackBar trackBarHue;
        private System.Windows.Forms.Label Hue;
        private System.Windows.Forms.Panel LightnessBar;
        private System.Windows.Forms.TrackBar trackBarLightness;
        private System.Windows.Forms.Label Lightness;

        private System.Windows.Forms.Label hslValue;
        private System.Windows.Forms.Label hslLabel;
        private System.Windows.Forms.Label rgbLabel;
        private System.Windows.Forms.Label rgbValue;
        private System.Windows.Forms.Label cmykValue;
        private System.Windows.Forms.Label cmykLabel;
        private System.Windows.Forms.TableLayoutPanel ColorTLP;
        private System.Windows.Forms.Panel RedBar;
        private System.Windows.Forms.TrackBar trackBarRed;
        private System.Windows.Forms.Label labelRed;
        private System.Windows.Forms.NumericUpDown ValueRed;
        private System.Windows.Forms.NumericUpDown ValueBlue;
        private System.Windows.Forms.NumericUpDown ValueGreen;
        private System.Windows.Forms.NumericUpDown ValueBlack;
        private System.Windows.Forms.NumericUpDown ValueYellow;
        private System.Windows.Forms.NumericUpDown ValueMagenta;
        private System.Windows.Forms.NumericUpDown ValueCyan;
        private System.Windows.Forms.NumericUpDown ValueLightness;
        private System.Windows.Forms.NumericUpDown ValueSaturation;
        private System.Windows.Forms.NumericUpDown ValueHue;
        private System.Windows.Forms.TabPage Input;
        private System.Windows.Forms.Label TypeColor;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.TextBox InputColor;
        private System.Windows.Forms.NumericUpDown ValueAlpha;
        private System.Windows.Forms.Panel AlphaBar;
        private System.Windows.Forms.TrackBar trackBarAlpha;
        private System.Windows.Forms.Label labelAlpha;
        private System.Windows.Forms.Label HexaValue;
        private System.Windows.Forms.Label HexaLabel;
        private System.Windows.Forms.Label argbValue;
        private System.Windows.Forms.Label argbLabel;

        /// <summary>
        /// Requis pour la prise en charge du concepteur
        /// </summary>
        private System.ComponentModel.IContainer components = null;
        private System.Windows.Forms.Label ClipboardLabel;
        private System.Windows.Forms.Label ClipboardValue;

        /// <summary>
        /// Nettoyage des ressources utilisées.
        /// </summary>
        /// <param name="disposing">true si les ressources managées doivent être supprimées ; sinon, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Code généré par le Concepteur Windows Form

        /// <summary>
        /// Méthode requise pour la prise en charge du concepteur - ne modifiez pas
        /// le contenu de cette méthode avec l'éditeur de code.
        /// </summary>
        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.panelColor = new System.Windows.Forms.Panel();
            this.ValueAlpha = new System.Windows.Forms.NumericUpDown();
            this.AlphaBar = new System.Windows.Forms.Panel();
            this.trackBarAlpha = new System.Windows.Forms.TrackBar();
            this.labelAlpha = new System.Windows.Forms.Label();
            this.ColorTabControl = new System.Windows.Forms.TabControl();
            this.RGB = new System.Windows.Forms.TabPage();
            this.ValueBlue = new System.Windows.Forms.NumericUpDown();
            this.ValueGreen = new System.Windows.Forms.NumericUpDown();
            this.ValueRed = new System.Windows.Forms.NumericUpDown();
            this.RedBar = new System.Windows.Forms.Panel();
            this.GreenBar = new System.Windows.Forms.Panel();
            this.BlueBar = new System.Windows.Forms.Panel();
            this.trackBarGreen = new System.Windows.Forms.TrackBar();
            this.trackBarBlue = new System.Windows.Forms.TrackBar();
            this.trackBarRed = new System.Windows.Forms.TrackBar();
            this.labelRed = new System.Windows.Forms.Label();
            this.labelGreen = new System.Windows.Forms.Label();
            this.labelBlue = new System.Windows.Forms.Label();
            this.CMYK = new System.Windows.Forms.TabPage();
            this.ValueBlack = new System.Windows.Forms.NumericUpDown();
            this.ValueYellow = new System.Windows.Forms.NumericUpDown();
            this.ValueMagenta = new System.Windows.Forms.NumericUpDown();
            this.ValueCyan = new System.Windows.Forms.NumericUpDown();
            this.MagentaBar = new System.Windows.Forms.Panel();
            this.CyanBar = new System.Windows.Forms.Panel();
            this.trackBarCyan = new System.Windows.Forms.TrackBar();
            this.label2 = new System.Windows.Forms.Label();
            this.labelCyan = new System.Windows.Forms.Label();
            this.BlackBar = new System.Windows.Forms.Panel();
            this.trackBarBlack = new System.Windows.Forms.TrackBar();
            this.trackBarMagenta = new System.Windows.Forms.TrackBar();
            this.labelYellow = new System.Windows.Forms.Label();
            this.labelMagenta = new System.Windows.Forms.Label();
            this.YellowBar = new System.Windows.Forms.Panel();
            this.trackBarYellow = new System.Windows.Forms.TrackBar();
            this.HSL = new System.Windows.Forms.TabPage();
            this.ValueLightness = new System.Windows.Forms.NumericUpDown();
            this.ValueSaturation = new System.Windows.Forms.NumericUpDown();
            this.ValueHue = new System.Windows.Forms.NumericUpDown();
            this.LightnessBar = new System.Windows.Forms.Panel();
            this.trackBarLightness = new System.Windows.Forms.TrackBar();
            this.Lightness = new System.Windows.Forms.Label();
            this.SaturationBar = new System.Windows.Forms.Panel();
            this.trackBarSaturation = new System.Windows.Forms.TrackBar();
            this.Saturation = new System.Windows.Forms.Label();
            this.HueBar = new System.Windows.Forms.Panel();
            this.trackBarHue = new System.Windows.Forms.TrackBar();
            this.Hue = new System.Windows.Forms.Label();
            this.Input = new System.Windows.Forms.TabPage();
            this.TypeColor = new System.Windows.Forms.Label();
            this.label1 = new System.Windows.Forms.Label();
            this.InputColor = new System.Windows.Forms.TextBox();
            this.ColorPanel = new System.Windows.Forms.Panel();
            this.ColorTLP = new System.Windows.Forms.TableLayoutPanel();
            this.ClipboardLabel = new System.Windows.Forms.Label();

            this.HexaValue = new System.Windows.Forms.Label();
            this.HexaLabel = new System.Windows.Forms.Label();
            this.argbValue = new System.Windows.Forms.Label();
            this.HexValue = new System.Windows.Forms.Label();
            this.IntValue = new System.Windows.Forms.Label();
            this.rgbValue = new System.Windows.Forms.Label();
            this.cmykValue = new System.Windows.Forms.Label();
            this.hslValue = new System.Windows.Forms.Label();
            this.HexLabel = new System.Windows.Forms.Label();
            this.hslLabel = new System.Windows.Forms.Label();
            this.rgbLabel = new System.Windows.Forms.Label();
            this.IntLabel = new System.Windows.Forms.Label();
            this.cmykLabel = new System.Windows.Forms.Label();
            this.argbLabel = new System.Windows.Forms.Label();
            this.ClipboardValue = new System.Windows.Forms.Label();
            this.panelColor.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueAlpha)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarAlpha)).BeginInit();
            this.ColorTabControl.SuspendLayout();
            this.RGB.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueBlue)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueGreen)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueRed)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarGreen)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarBlue)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarRed)).BeginInit();
            this.CMYK.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueBlack)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueYellow)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueMagenta)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueCyan)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarCyan)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarBlack)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarMagenta)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarYellow)).BeginInit();
            this.HSL.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueLightness)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueSaturation)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueHue)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarLightness)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarSaturation)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarHue)).BeginInit();
            this.Input.SuspendLayout();
            this.ColorPanel.SuspendLayout();
            this.ColorTLP.SuspendLayout();
            this.SuspendLayout();
            // 
            // panelColor
            // 
            this.panelColor.BackColor = System.Drawing.Color.Black;
            this.panelColor.Controls.Add(this.ValueAlpha);
            this.panelColor.Controls.Add(this.AlphaBar);
            this.panelColor.Controls.Add(this.trackBarAlpha);
            this.panelColor.Controls.Add(this.labelAlpha);
            this.panelColor.Controls.Add(this.ColorTabControl);
            this.panelColor.Dock = System.Windows.Forms.DockStyle.Fill;
            this.panelColor.ForeColor = System.Drawing.SystemColors.ControlText;
            this.panelColor.Location = new System.Drawing.Point(0, 0);
            this.panelColor.Name = "panelColor";
            this.panelColor.Size = new System.Drawing.Size(904, 431);
            this.panelColor.TabIndex = 0;
            // 
            // ValueAlpha
            // 
            this.ValueAlpha.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.ValueAlpha.BackColor = System.Drawing.Color.Black;
            this.ValueAlpha.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueAlpha.ForeColor = System.Drawing.Color.White;
            this.ValueAlpha.Location = new System.Drawing.Point(260, 351);
            this.ValueAlpha.Maximum = new decimal(new int[] {
            255,
            0,
            0,
            0});
            this.ValueAlpha.Name = "ValueAlpha";
            this.ValueAlpha.Size = new System.Drawing.Size(260, 25);
            this.ValueAlpha.TabIndex = 33;
            this.ValueAlpha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueAlpha.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueAlpha.Value = new decimal(new int[] {
            255,
            0,
            0,
            0});
            this.ValueAlpha.ValueChanged += new System.EventHandler(this.ValueAlpha_ValueChanged);
            // 
            // AlphaBar
            // 
            this.AlphaBar.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.AlphaBar.Location = new System.Drawing.Point(12, 401);
            this.AlphaBar.Margin = new System.Windows.Forms.Padding(0);
            this.AlphaBar.Name = "AlphaBar";
            this.AlphaBar.Size = new System.Drawing.Size(494, 20);
            this.AlphaBar.TabIndex = 32;
            // 
            // trackBarAlpha
            // 
            this.trackBarAlpha.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.trackBarAlpha.Location = new System.Drawing.Point(4, 376);
            this.trackBarAlpha.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarAlpha.Maximum = 255;
            this.trackBarAlpha.MaximumSize = new System.Drawing.Size(511, 20);
            this.trackBarAlpha.MinimumSize = new System.Drawing.Size(511, 20);
            this.trackBarAlpha.Name = "trackBarAlpha";
            this.trackBarAlpha.Size = new System.Drawing.Size(511, 45);
            this.trackBarAlpha.TabIndex = 31;
            this.trackBarAlpha.Value = 255;
            this.trackBarAlpha.Scroll += new System.EventHandler(this.TrackBarAlpha_Scroll);
            // 
            // labelAlpha
            // 
            this.labelAlpha.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.labelAlpha.BackColor = System.Drawing.Color.White;
            this.labelAlpha.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelAlpha.ForeColor = System.Drawing.Color.Black;
            this.labelAlpha.Location = new System.Drawing.Point(0, 351);
            this.labelAlpha.Margin = new System.Windows.Forms.Padding(0);
            this.labelAlpha.Name = "labelAlpha";
            this.labelAlpha.Size = new System.Drawing.Size(260, 25);
            this.labelAlpha.TabIndex = 30;
            this.labelAlpha.Text = "Alpha";
            // 
            // ColorTabControl
            // 
            this.ColorTabControl.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left)));
            this.ColorTabControl.Controls.Add(this.RGB);
            this.ColorTabControl.Controls.Add(this.CMYK);
            this.ColorTabControl.Controls.Add(this.HSL);
            this.ColorTabControl.Controls.Add(this.Input);
            this.ColorTabControl.Location = new System.Drawing.Point(0, 0);
            this.ColorTabControl.Margin = new System.Windows.Forms.Padding(0);
            this.ColorTabControl.Name = "ColorTabControl";
            this.ColorTabControl.Padding = new System.Drawing.Point(0, 0);
            this.ColorTabControl.SelectedIndex = 0;
            this.ColorTabControl.Size = new System.Drawing.Size(520, 351);
            this.ColorTabControl.TabIndex = 1;
            this.ColorTabControl.SelectedIndexChanged += new System.EventHandler(this.ColorTabControl_SelectedIndexChanged);
            // 
            // RGB
            // 
            this.RGB.BackColor = System.Drawing.Color.Black;
            this.RGB.Controls.Add(this.ValueBlue);
            this.RGB.Controls.Add(this.ValueGreen);
            this.RGB.Controls.Add(this.ValueRed);
            this.RGB.Controls.Add(this.RedBar);
            this.RGB.Controls.Add(this.GreenBar);
            this.RGB.Controls.Add(this.BlueBar);
            this.RGB.Controls.Add(this.trackBarGreen);
            this.RGB.Controls.Add(this.trackBarBlue);
            this.RGB.Controls.Add(this.trackBarRed);
            this.RGB.Controls.Add(this.labelRed);
            this.RGB.Controls.Add(this.labelGreen);
            this.RGB.Controls.Add(this.labelBlue);
            this.RGB.ForeColor = System.Drawing.Color.White;
            this.RGB.Location = new System.Drawing.Point(4, 22);
            this.RGB.Margin = new System.Windows.Forms.Padding(0);
            this.RGB.Name = "RGB";
            this.RGB.Size = new System.Drawing.Size(512, 325);
            this.RGB.TabIndex = 0;
            this.RGB.Text = "RGB";
            // 
            // ValueBlue
            // 
            this.ValueBlue.BackColor = System.Drawing.Color.Black;
            this.ValueBlue.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueBlue.ForeColor = System.Drawing.Color.White;
            this.ValueBlue.Location = new System.Drawing.Point(256, 160);
            this.ValueBlue.Maximum = new decimal(new int[] {
            255,
            0,
            0,
            0});
            this.ValueBlue.Name = "ValueBlue";
            this.ValueBlue.Size = new System.Drawing.Size(256, 25);
            this.ValueBlue.TabIndex = 15;
            this.ValueBlue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueBlue.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueBlue.ValueChanged += new System.EventHandler(this.ValueBlue_ValueChanged);
            // 
            // ValueGreen
            // 
            this.ValueGreen.BackColor = System.Drawing.Color.Black;
            this.ValueGreen.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueGreen.ForeColor = System.Drawing.Color.White;
            this.ValueGreen.Location = new System.Drawing.Point(255, 80);
            this.ValueGreen.Maximum = new decimal(new int[] {
            255,
            0,
            0,
            0});
            this.ValueGreen.Name = "ValueGreen";
            this.ValueGreen.Size = new System.Drawing.Size(256, 25);
            this.ValueGreen.TabIndex = 14;
            this.ValueGreen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueGreen.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueGreen.ValueChanged += new System.EventHandler(this.ValueGreen_ValueChanged);
            // 
            // ValueRed
            // 
            this.ValueRed.BackColor = System.Drawing.Color.Black;
            this.ValueRed.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueRed.ForeColor = System.Drawing.Color.White;
            this.ValueRed.Location = new System.Drawing.Point(256, 0);
            this.ValueRed.Maximum = new decimal(new int[] {
            255,
            0,
            0,
            0});
            this.ValueRed.Name = "ValueRed";
            this.ValueRed.Size = new System.Drawing.Size(256, 25);
            this.ValueRed.TabIndex = 13;
            this.ValueRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueRed.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueRed.ValueChanged += new System.EventHandler(this.ValueRed_ValueChanged);
            // 
            // RedBar
            // 
            this.RedBar.Location = new System.Drawing.Point(8, 50);
            this.RedBar.Margin = new System.Windows.Forms.Padding(0);
            this.RedBar.Name = "RedBar";
            this.RedBar.Size = new System.Drawing.Size(494, 20);
            this.RedBar.TabIndex = 2;
            this.RedBar.Paint += new System.Windows.Forms.PaintEventHandler(this.RedBar_Paint);
            // 
            // GreenBar
            // 
            this.GreenBar.Location = new System.Drawing.Point(8, 130);
            this.GreenBar.Margin = new System.Windows.Forms.Padding(0);
            this.GreenBar.Name = "GreenBar";
            this.GreenBar.Size = new System.Drawing.Size(494, 20);
            this.GreenBar.TabIndex = 5;
            this.GreenBar.Paint += new System.Windows.Forms.PaintEventHandler(this.GreenBar_Paint);
            // 
            // BlueBar
            // 
            this.BlueBar.Location = new System.Drawing.Point(8, 210);
            this.BlueBar.Margin = new System.Windows.Forms.Padding(0);
            this.BlueBar.Name = "BlueBar";
            this.BlueBar.Size = new System.Drawing.Size(494, 20);
            this.BlueBar.TabIndex = 8;
            this.BlueBar.Paint += new System.Windows.Forms.PaintEventHandler(this.BlueBar_Paint);
            // 
            // trackBarGreen
            // 
            this.trackBarGreen.Location = new System.Drawing.Point(0, 105);
            this.trackBarGreen.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarGreen.Maximum = 255;
            this.trackBarGreen.MaximumSize = new System.Drawing.Size(511, 20);
            this.trackBarGreen.MinimumSize = new System.Drawing.Size(511, 20);
            this.trackBarGreen.Name = "trackBarGreen";
            this.trackBarGreen.Size = new System.Drawing.Size(511, 45);
            this.trackBarGreen.TabIndex = 4;
            this.trackBarGreen.Scroll += new System.EventHandler(this.TrackBarGreen_Scroll);
            // 
            // trackBarBlue
            // 
            this.trackBarBlue.Location = new System.Drawing.Point(0, 185);
            this.trackBarBlue.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarBlue.Maximum = 255;
            this.trackBarBlue.MaximumSize = new System.Drawing.Size(511, 20);
            this.trackBarBlue.MinimumSize = new System.Drawing.Size(511, 20);
            this.trackBarBlue.Name = "trackBarBlue";
            this.trackBarBlue.Size = new System.Drawing.Size(511, 45);
            this.trackBarBlue.TabIndex = 7;
            this.trackBarBlue.Scroll += new System.EventHandler(this.TrackBarBlue_Scroll);
            // 
            // trackBarRed
            // 
            this.trackBarRed.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.trackBarRed.Location = new System.Drawing.Point(0, 25);
            this.trackBarRed.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarRed.Maximum = 255;
            this.trackBarRed.MaximumSize = new System.Drawing.Size(511, 20);
            this.trackBarRed.MinimumSize = new System.Drawing.Size(511, 20);
            this.trackBarRed.Name = "trackBarRed";
            this.trackBarRed.Size = new System.Drawing.Size(511, 45);
            this.trackBarRed.TabIndex = 1;
            this.trackBarRed.Scroll += new System.EventHandler(this.TrackBarRed_Scroll);
            // 
            // labelRed
            // 
            this.labelRed.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.labelRed.BackColor = System.Drawing.Color.White;
            this.labelRed.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelRed.ForeColor = System.Drawing.Color.Red;
            this.labelRed.Location = new System.Drawing.Point(0, 0);
            this.labelRed.Margin = new System.Windows.Forms.Padding(0);
            this.labelRed.Name = "labelRed";
            this.labelRed.Size = new System.Drawing.Size(256, 25);
            this.labelRed.TabIndex = 0;
            this.labelRed.Text = "Red";
            // 
            // labelGreen
            // 
            this.labelGreen.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.labelGreen.BackColor = System.Drawing.Color.White;
            this.labelGreen.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelGreen.ForeColor = System.Drawing.Color.Lime;
            this.labelGreen.Location = new System.Drawing.Point(0, 80);
            this.labelGreen.Margin = new System.Windows.Forms.Padding(0);
            this.labelGreen.Name = "labelGreen";
            this.labelGreen.Size = new System.Drawing.Size(256, 25);
            this.labelGreen.TabIndex = 3;
            this.labelGreen.Text = "Green";
            // 
            // labelBlue
            // 
            this.labelBlue.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.labelBlue.BackColor = System.Drawing.Color.White;
            this.labelBlue.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelBlue.ForeColor = System.Drawing.Color.Blue;
            this.labelBlue.Location = new System.Drawing.Point(0, 160);
            this.labelBlue.Margin = new System.Windows.Forms.Padding(0);
            this.labelBlue.Name = "labelBlue";
            this.labelBlue.Size = new System.Drawing.Size(256, 25);
            this.labelBlue.TabIndex = 6;
            this.labelBlue.Text = "Blue";
            // 
            // CMYK
            // 
            this.CMYK.BackColor = System.Drawing.Color.White;
            this.CMYK.Controls.Add(this.ValueBlack);
            this.CMYK.Controls.Add(this.ValueYellow);
            this.CMYK.Controls.Add(this.ValueMagenta);
            this.CMYK.Controls.Add(this.ValueCyan);
            this.CMYK.Controls.Add(this.MagentaBar);
            this.CMYK.Controls.Add(this.CyanBar);
            this.CMYK.Controls.Add(this.trackBarCyan);
            this.CMYK.Controls.Add(this.label2);
            this.CMYK.Controls.Add(this.labelCyan);
            this.CMYK.Controls.Add(this.BlackBar);
            this.CMYK.Controls.Add(this.trackBarBlack);
            this.CMYK.Controls.Add(this.trackBarMagenta);
            this.CMYK.Controls.Add(this.labelYellow);
            this.CMYK.Controls.Add(this.labelMagenta);
            this.CMYK.Controls.Add(this.YellowBar);
            this.CMYK.Controls.Add(this.trackBarYellow);
            this.CMYK.ForeColor = System.Drawing.Color.Black;
            this.CMYK.Location = new System.Drawing.Point(4, 22);
            this.CMYK.Margin = new System.Windows.Forms.Padding(0);
            this.CMYK.Name = "CMYK";
            this.CMYK.Size = new System.Drawing.Size(512, 325);
            this.CMYK.TabIndex = 1;
            this.CMYK.Text = "CMYK";
            // 
            // ValueBlack
            // 
            this.ValueBlack.BackColor = System.Drawing.Color.White;
            this.ValueBlack.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueBlack.ForeColor = System.Drawing.Color.Black;
            this.ValueBlack.Location = new System.Drawing.Point(256, 240);
            this.ValueBlack.Name = "ValueBlack";
            this.ValueBlack.Size = new System.Drawing.Size(256, 25);
            this.ValueBlack.TabIndex = 31;
            this.ValueBlack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueBlack.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueBlack.ValueChanged += new System.EventHandler(this.ValueBlack_ValueChanged);
            // 
            // ValueYellow
            // 
            this.ValueYellow.BackColor = System.Drawing.Color.White;
            this.ValueYellow.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueYellow.ForeColor = System.Drawing.Color.Black;
            this.ValueYellow.Location = new System.Drawing.Point(256, 160);
            this.ValueYellow.Name = "ValueYellow";
            this.ValueYellow.Size = new System.Drawing.Size(256, 25);
            this.ValueYellow.TabIndex = 30;
            this.ValueYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueYellow.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueYellow.ValueChanged += new System.EventHandler(this.ValueYellow_ValueChanged);
            // 
            // ValueMagenta
            // 
            this.ValueMagenta.BackColor = System.Drawing.Color.White;
            this.ValueMagenta.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueMagenta.ForeColor = System.Drawing.Color.Black;
            this.ValueMagenta.Location = new System.Drawing.Point(256, 80);
            this.ValueMagenta.Name = "ValueMagenta";
            this.ValueMagenta.Size = new System.Drawing.Size(256, 25);
            this.ValueMagenta.TabIndex = 29;
            this.ValueMagenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueMagenta.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueMagenta.ValueChanged += new System.EventHandler(this.ValueMagenta_ValueChanged);
            // 
            // ValueCyan
            // 
            this.ValueCyan.BackColor = System.Drawing.Color.White;
            this.ValueCyan.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueCyan.ForeColor = System.Drawing.Color.Black;
            this.ValueCyan.Location = new System.Drawing.Point(256, 0);
            this.ValueCyan.Name = "ValueCyan";
            this.ValueCyan.Size = new System.Drawing.Size(256, 25);
            this.ValueCyan.TabIndex = 28;
            this.ValueCyan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueCyan.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueCyan.ValueChanged += new System.EventHandler(this.ValueCyan_ValueChanged);
            // 
            // MagentaBar
            // 
            this.MagentaBar.Location = new System.Drawing.Point(8, 130);
            this.MagentaBar.Margin = new System.Windows.Forms.Padding(0);
            this.MagentaBar.Name = "MagentaBar";
            this.MagentaBar.Size = new System.Drawing.Size(494, 20);
            this.MagentaBar.TabIndex = 18;
            this.MagentaBar.Paint += new System.Windows.Forms.PaintEventHandler(this.MagentaBar_Paint);
            // 
            // CyanBar
            // 
            this.CyanBar.Location = new System.Drawing.Point(8, 50);
            this.CyanBar.Margin = new System.Windows.Forms.Padding(0);
            this.CyanBar.Name = "CyanBar";
            this.CyanBar.Size = new System.Drawing.Size(494, 20);
            this.CyanBar.TabIndex = 14;
            this.CyanBar.Paint += new System.Windows.Forms.PaintEventHandler(this.CyanBar_Paint);
            // 
            // trackBarCyan
            // 
            this.trackBarCyan.Location = new System.Drawing.Point(0, 25);
            this.trackBarCyan.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarCyan.Maximum = 100;
            this.trackBarCyan.MaximumSize = new System.Drawing.Size(512, 20);
            this.trackBarCyan.MinimumSize = new System.Drawing.Size(512, 20);
            this.trackBarCyan.Name = "trackBarCyan";
            this.trackBarCyan.Size = new System.Drawing.Size(512, 45);
            this.trackBarCyan.TabIndex = 13;
            this.trackBarCyan.Scroll += new System.EventHandler(this.TrackBarCyan_Scroll);
            // 
            // label2
            // 
            this.label2.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.label2.BackColor = System.Drawing.Color.White;
            this.label2.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label2.ForeColor = System.Drawing.Color.Black;
            this.label2.Location = new System.Drawing.Point(0, 240);
            this.label2.Margin = new System.Windows.Forms.Padding(0);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(256, 25);
            this.label2.TabIndex = 24;
            this.label2.Text = "Black";
            // 
            // labelCyan
            // 
            this.labelCyan.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.labelCyan.BackColor = System.Drawing.Color.Black;
            this.labelCyan.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelCyan.ForeColor = System.Drawing.Color.Cyan;
            this.labelCyan.Location = new System.Drawing.Point(0, 0);
            this.labelCyan.Margin = new System.Windows.Forms.Padding(0);
            this.labelCyan.Name = "labelCyan";
            this.labelCyan.Size = new System.Drawing.Size(256, 25);
            this.labelCyan.TabIndex = 12;
            this.labelCyan.Text = "Cyan";
            // 
            // BlackBar
            // 
            this.BlackBar.Location = new System.Drawing.Point(8, 290);
            this.BlackBar.Margin = new System.Windows.Forms.Padding(0);
            this.BlackBar.Name = "BlackBar";
            this.BlackBar.Size = new System.Drawing.Size(494, 20);
            this.BlackBar.TabIndex = 26;
            this.BlackBar.Paint += new System.Windows.Forms.PaintEventHandler(this.BlackBar_Paint);
            // 
            // trackBarBlack
            // 
            this.trackBarBlack.Location = new System.Drawing.Point(0, 265);
            this.trackBarBlack.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarBlack.Maximum = 100;
            this.trackBarBlack.MaximumSize = new System.Drawing.Size(512, 20);
            this.trackBarBlack.MinimumSize = new System.Drawing.Size(512, 20);
            this.trackBarBlack.Name = "trackBarBlack";
            this.trackBarBlack.Size = new System.Drawing.Size(512, 45);
            this.trackBarBlack.TabIndex = 25;
            this.trackBarBlack.Scroll += new System.EventHandler(this.TrackBarBlack_Scroll);
            // 
            // trackBarMagenta
            // 
            this.trackBarMagenta.Location = new System.Drawing.Point(0, 105);
            this.trackBarMagenta.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarMagenta.Maximum = 100;
            this.trackBarMagenta.MaximumSize = new System.Drawing.Size(512, 20);
            this.trackBarMagenta.MinimumSize = new System.Drawing.Size(512, 20);
            this.trackBarMagenta.Name = "trackBarMagenta";
            this.trackBarMagenta.Size = new System.Drawing.Size(512, 45);
            this.trackBarMagenta.TabIndex = 17;
            this.trackBarMagenta.Scroll += new System.EventHandler(this.TrackBarMagenta_Scroll);
            // 
            // labelYellow
            // 
            this.labelYellow.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.labelYellow.BackColor = System.Drawing.Color.Black;
            this.labelYellow.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelYellow.ForeColor = System.Drawing.Color.Yellow;
            this.labelYellow.Location = new System.Drawing.Point(0, 160);
            this.labelYellow.Margin = new System.Windows.Forms.Padding(0);
            this.labelYellow.Name = "labelYellow";
            this.labelYellow.Size = new System.Drawing.Size(256, 25);
            this.labelYellow.TabIndex = 20;
            this.labelYellow.Text = "Yellow";
            // 
            // labelMagenta
            // 
            this.labelMagenta.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.labelMagenta.BackColor = System.Drawing.Color.Black;
            this.labelMagenta.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelMagenta.ForeColor = System.Drawing.Color.Magenta;
            this.labelMagenta.Location = new System.Drawing.Point(0, 80);
            this.labelMagenta.Margin = new System.Windows.Forms.Padding(0);
            this.labelMagenta.Name = "labelMagenta";
            this.labelMagenta.Size = new System.Drawing.Size(256, 25);
            this.labelMagenta.TabIndex = 16;
            this.labelMagenta.Text = "Magenta";
            // 
            // YellowBar
            // 
            this.YellowBar.Location = new System.Drawing.Point(8, 210);
            this.YellowBar.Margin = new System.Windows.Forms.Padding(0);
            this.YellowBar.Name = "YellowBar";
            this.YellowBar.Size = new System.Drawing.Size(494, 20);
            this.YellowBar.TabIndex = 22;
            this.YellowBar.Paint += new System.Windows.Forms.PaintEventHandler(this.YellowBar_Paint);
            // 
            // trackBarYellow
            // 
            this.trackBarYellow.Location = new System.Drawing.Point(0, 185);
            this.trackBarYellow.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarYellow.Maximum = 100;
            this.trackBarYellow.MaximumSize = new System.Drawing.Size(512, 20);
            this.trackBarYellow.MinimumSize = new System.Drawing.Size(512, 20);
            this.trackBarYellow.Name = "trackBarYellow";
            this.trackBarYellow.Size = new System.Drawing.Size(512, 45);
            this.trackBarYellow.TabIndex = 21;
            this.trackBarYellow.Scroll += new System.EventHandler(this.TrackBarYellow_Scroll);
            // 
            // HSL
            // 
            this.HSL.BackColor = System.Drawing.SystemColors.ButtonShadow;
            this.HSL.Controls.Add(this.ValueLightness);
            this.HSL.Controls.Add(this.ValueSaturation);
            this.HSL.Controls.Add(this.ValueHue);
            this.HSL.Controls.Add(this.LightnessBar);
            this.HSL.Controls.Add(this.trackBarLightness);
            this.HSL.Controls.Add(this.Lightness);
            this.HSL.Controls.Add(this.SaturationBar);
            this.HSL.Controls.Add(this.trackBarSaturation);
            this.HSL.Controls.Add(this.Saturation);
            this.HSL.Controls.Add(this.HueBar);
            this.HSL.Controls.Add(this.trackBarHue);
            this.HSL.Controls.Add(this.Hue);
            this.HSL.ForeColor = System.Drawing.Color.White;
            this.HSL.Location = new System.Drawing.Point(4, 22);
            this.HSL.Margin = new System.Windows.Forms.Padding(0);
            this.HSL.Name = "HSL";
            this.HSL.Size = new System.Drawing.Size(512, 325);
            this.HSL.TabIndex = 2;
            this.HSL.Text = "HSL";
            // 
            // ValueLightness
            // 
            this.ValueLightness.BackColor = System.Drawing.Color.Black;
            this.ValueLightness.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueLightness.ForeColor = System.Drawing.Color.Gray;
            this.ValueLightness.Location = new System.Drawing.Point(256, 160);
            this.ValueLightness.Name = "ValueLightness";
            this.ValueLightness.Size = new System.Drawing.Size(256, 25);
            this.ValueLightness.TabIndex = 31;
            this.ValueLightness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueLightness.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueLightness.ValueChanged += new System.EventHandler(this.ValueLightness_ValueChanged);
            // 
            // ValueSaturation
            // 
            this.ValueSaturation.BackColor = System.Drawing.Color.Black;
            this.ValueSaturation.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueSaturation.ForeColor = System.Drawing.Color.White;
            this.ValueSaturation.Location = new System.Drawing.Point(256, 80);
            this.ValueSaturation.Name = "ValueSaturation";
            this.ValueSaturation.Size = new System.Drawing.Size(256, 25);
            this.ValueSaturation.TabIndex = 30;
            this.ValueSaturation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueSaturation.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueSaturation.ValueChanged += new System.EventHandler(this.ValueSaturation_ValueChanged);
            // 
            // ValueHue
            // 
            this.ValueHue.BackColor = System.Drawing.Color.Red;
            this.ValueHue.Font = new System.Drawing.Font("Microsoft Sans Serif", 11.5F);
            this.ValueHue.ForeColor = System.Drawing.Color.White;
            this.ValueHue.Location = new System.Drawing.Point(256, 0);
            this.ValueHue.Maximum = new decimal(new int[] {
            360,
            0,
            0,
            0});
            this.ValueHue.Name = "ValueHue";
            this.ValueHue.Size = new System.Drawing.Size(256, 25);
            this.ValueHue.TabIndex = 29;
            this.ValueHue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
            this.ValueHue.UpDownAlign = System.Windows.Forms.LeftRightAlignment.Left;
            this.ValueHue.ValueChanged += new System.EventHandler(this.ValueHue_ValueChanged);
            // 
            // LightnessBar
            // 
            this.LightnessBar.Location = new System.Drawing.Point(8, 210);
            this.LightnessBar.Margin = new System.Windows.Forms.Padding(0);
            this.LightnessBar.Name = "LightnessBar";
            this.LightnessBar.Size = new System.Drawing.Size(494, 20);
            this.LightnessBar.TabIndex = 26;
            this.LightnessBar.Paint += new System.Windows.Forms.PaintEventHandler(this.LightnessBar_Paint);
            // 
            // trackBarLightness
            // 
            this.trackBarLightness.Location = new System.Drawing.Point(0, 185);
            this.trackBarLightness.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarLightness.Maximum = 100;
            this.trackBarLightness.MaximumSize = new System.Drawing.Size(511, 20);
            this.trackBarLightness.MinimumSize = new System.Drawing.Size(511, 20);
            this.trackBarLightness.Name = "trackBarLightness";
            this.trackBarLightness.Size = new System.Drawing.Size(511, 45);
            this.trackBarLightness.TabIndex = 25;
            this.trackBarLightness.Scroll += new System.EventHandler(this.TrackBarLightness_Scroll);
            // 
            // Lightness
            // 
            this.Lightness.BackColor = System.Drawing.Color.Black;
            this.Lightness.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Lightness.ForeColor = System.Drawing.Color.White;
            this.Lightness.Location = new System.Drawing.Point(0, 160);
            this.Lightness.Margin = new System.Windows.Forms.Padding(0);
            this.Lightness.Name = "Lightness";
            this.Lightness.Size = new System.Drawing.Size(256, 25);
            this.Lightness.TabIndex = 24;
            this.Lightness.Text = "Lightness";
            // 
            // SaturationBar
            // 
            this.SaturationBar.Location = new System.Drawing.Point(8, 130);
            this.SaturationBar.Margin = new System.Windows.Forms.Padding(0);
            this.SaturationBar.Name = "SaturationBar";
            this.SaturationBar.Size = new System.Drawing.Size(494, 20);
            this.SaturationBar.TabIndex = 22;
            this.SaturationBar.Paint += new System.Windows.Forms.PaintEventHandler(this.SaturationBar_Paint);
            // 
            // trackBarSaturation
            // 
            this.trackBarSaturation.Location = new System.Drawing.Point(0, 105);
            this.trackBarSaturation.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarSaturation.Maximum = 100;
            this.trackBarSaturation.MaximumSize = new System.Drawing.Size(511, 20);
            this.trackBarSaturation.MinimumSize = new System.Drawing.Size(511, 20);
            this.trackBarSaturation.Name = "trackBarSaturation";
            this.trackBarSaturation.Size = new System.Drawing.Size(511, 45);
            this.trackBarSaturation.TabIndex = 21;
            this.trackBarSaturation.Scroll += new System.EventHandler(this.TrackBarSaturation_Scroll);
            // 
            // Saturation
            // 
            this.Saturation.BackColor = System.Drawing.Color.Black;
            this.Saturation.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Saturation.ForeColor = System.Drawing.Color.White;
            this.Saturation.Location = new System.Drawing.Point(0, 80);
            this.Saturation.Margin = new System.Windows.Forms.Padding(0);
            this.Saturation.Name = "Saturation";
            this.Saturation.Size = new System.Drawing.Size(256, 25);
            this.Saturation.TabIndex = 20;
            this.Saturation.Text = "Saturation";
            // 
            // HueBar
            // 
            this.HueBar.Location = new System.Drawing.Point(8, 50);
            this.HueBar.Margin = new System.Windows.Forms.Padding(0);
            this.HueBar.Name = "HueBar";
            this.HueBar.Size = new System.Drawing.Size(494, 20);
            this.HueBar.TabIndex = 18;
            this.HueBar.Paint += new System.Windows.Forms.PaintEventHandler(this.HueBar_Paint);
            // 
            // trackBarHue
            // 
            this.trackBarHue.Location = new System.Drawing.Point(0, 25);
            this.trackBarHue.Margin = new System.Windows.Forms.Padding(0);
            this.trackBarHue.Maximum = 360;
            this.trackBarHue.MaximumSize = new System.Drawing.Size(511, 20);
            this.trackBarHue.MinimumSize = new System.Drawing.Size(511, 20);
            this.trackBarHue.Name = "trackBarHue";
            this.trackBarHue.Size = new System.Drawing.Size(511, 45);
            this.trackBarHue.TabIndex = 17;
            this.trackBarHue.Scroll += new System.EventHandler(this.TrackBarHue_Scroll);
            // 
            // Hue
            // 
            this.Hue.BackColor = System.Drawing.Color.Black;
            this.Hue.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Hue.ForeColor = System.Drawing.Color.White;
            this.Hue.Location = new System.Drawing.Point(0, 0);
            this.Hue.Margin = new System.Windows.Forms.Padding(0);
            this.Hue.Name = "Hue";
            this.Hue.Size = new System.Drawing.Size(256, 25);
            this.Hue.TabIndex = 16;
            this.Hue.Text = "Hue";
            // 
            // Input
            // 
            this.Input.BackColor = System.Drawing.Color.Black;
            this.Input.Controls.Add(this.TypeColor);
            this.Input.Controls.Add(this.label1);
            this.Input.Controls.Add(this.InputColor);
            this.Input.Location = new System.Drawing.Point(4, 22);
            this.Input.Name = "Input";
            this.Input.Size = new System.Drawing.Size(512, 325);
            this.Input.TabIndex = 3;
            this.Input.Text = "Your color";
            // 
            // TypeColor
            // 
            this.TypeColor.Font = new System.Drawing.Font("Microsoft Sans Serif", 16.5F);
            this.TypeColor.ForeColor = System.Drawing.Color.White;
            this.TypeColor.Location = new System.Drawing.Point(0, 60);
            this.TypeColor.Name = "TypeColor";
            this.TypeColor.Size = new System.Drawing.Size(514, 265);
            this.TypeColor.TabIndex = 2;
            this.TypeColor.Text = "Type :";
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.ForeColor = System.Drawing.Color.White;
            this.label1.Location = new System.Drawing.Point(-1, 0);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(211, 13);
            this.label1.TabIndex = 1;
            this.label1.Text = "Tapez votre couleur (n\'importe quel format):";
            // 
            // InputColor
            // 
            this.InputColor.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.InputColor.Font = new System.Drawing.Font("Microsoft Sans Serif", 16.5F);
            this.InputColor.Location = new System.Drawing.Point(0, 25);
            this.InputColor.Name = "InputColor";
            this.InputColor.Size = new System.Drawing.Size(512, 32);
            this.InputColor.TabIndex = 0;
            this.InputColor.TextChanged += new System.EventHandler(this.InputColor_TextChanged);
            // 
            // ColorPanel
            // 
            this.ColorPanel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ColorPanel.BackColor = System.Drawing.Color.Black;
            this.ColorPanel.BackgroundImage = global::Colors.Properties.Resources.background_transparent;
            this.ColorPanel.Controls.Add(this.ColorTLP);
            this.ColorPanel.ForeColor = System.Drawing.SystemColors.ControlText;
            this.ColorPanel.Location = new System.Drawing.Point(521, 0);
            this.ColorPanel.Name = "ColorPanel";
            this.ColorPanel.Size = new System.Drawing.Size(383, 431);
            this.ColorPanel.TabIndex = 3;
            this.ColorPanel.Paint += new System.Windows.Forms.PaintEventHandler(this.ColorPanel_Paint);
            // 
            // ColorTLP
            // 
            this.ColorTLP.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.ColorTLP.ColumnCount = 2;
            this.ColorTLP.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30F));
            this.ColorTLP.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70F));
            this.ColorTLP.Controls.Add(this.ClipboardLabel, 0, 8);
            this.ColorTLP.Controls.Add(this.HexaValue, 1, 1);
            this.ColorTLP.Controls.Add(this.HexaLabel, 0, 1);
            this.ColorTLP.Controls.Add(this.argbValue, 1, 4);
            this.ColorTLP.Controls.Add(this.HexValue, 1, 0);
            this.ColorTLP.Controls.Add(this.IntValue, 1, 2);
            this.ColorTLP.Controls.Add(this.rgbValue, 1, 3);
            this.ColorTLP.Controls.Add(this.cmykValue, 1, 5);
            this.ColorTLP.Controls.Add(this.hslValue, 1, 6);
            this.ColorTLP.Controls.Add(this.HexLabel, 0, 0);
            this.ColorTLP.Controls.Add(this.hslLabel, 0, 6);
            this.ColorTLP.Controls.Add(this.rgbLabel, 0, 3);
            this.ColorTLP.Controls.Add(this.IntLabel, 0, 2);
            this.ColorTLP.Controls.Add(this.cmykLabel, 0, 5);
            this.ColorTLP.Controls.Add(this.argbLabel, 0, 4);
            this.ColorTLP.Controls.Add(this.ClipboardValue, 1, 8);
            this.ColorTLP.Location = new System.Drawing.Point(0, 0);
            this.ColorTLP.Margin = new System.Windows.Forms.Padding(0);
            this.ColorTLP.MinimumSize = new System.Drawing.Size(240, 150);
            this.ColorTLP.Name = "ColorTLP";
            this.ColorTLP.RowCount = 9;
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30F));
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle());
            this.ColorTLP.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20F));
            this.ColorTLP.Size = new System.Drawing.Size(383, 431);
            this.ColorTLP.TabIndex = 10;
            // 
            // ClipboardLabel
            // 
            this.ClipboardLabel.AutoSize = true;
            this.ClipboardLabel.BackColor = System.Drawing.Color.Transparent;
            this.ClipboardLabel.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.ClipboardLabel.Location = new System.Drawing.Point(3, 418);
            this.ClipboardLabel.Name = "ClipboardLabel";
            this.ClipboardLabel.Size = new System.Drawing.Size(108, 13);
            this.ClipboardLabel.TabIndex = 11;
            this.ClipboardLabel.Text = "Clipboard :";
            this.ClipboardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // HexaValue
            // 
            this.HexaValue.BackColor = System.Drawing.Color.Transparent;
            this.HexaValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.HexaValue.Font = new System.Drawing.Font("Verdana", 15.75F, ((System.Drawing.FontStyle)((System.Drawing.FontStyle.Bold))));
            this.HexaValue.Location = new System.Drawing.Point(114, 30);
            this.HexaValue.Margin = new System.Windows.Forms.Padding(0);
            this.HexaValue.MinimumSize = new System.Drawing.Size(175, 30);
            this.HexaValue.Name = "HexaValue";
            this.HexaValue.Size = new System.Drawing.Size(269, 30);
            this.HexaValue.TabIndex = 4;
            this.HexaValue.Text = "#00000000";
            this.HexaValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.HexaValue.Click += new System.EventHandler(this.HexaValue_Click);
            // 
            // HexaLabel
            // 
            this.HexaLabel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.HexaLabel.BackColor = System.Drawing.Color.Transparent;
            this.HexaLabel.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.HexaLabel.Location = new System.Drawing.Point(0, 30);
            this.HexaLabel.Margin = new System.Windows.Forms.Padding(0);
            this.HexaLabel.MinimumSize = new System.Drawing.Size(100, 30);
            this.HexaLabel.Name = "HexaLabel";
            this.HexaLabel.Size = new System.Drawing.Size(114, 30);
            this.HexaLabel.TabIndex = 3;
            this.HexaLabel.Text = "Hex+A : ";
            this.HexaLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // argbValue
            // 
            this.argbValue.BackColor = System.Drawing.Color.Transparent;
            this.argbValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.argbValue.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.argbValue.Location = new System.Drawing.Point(114, 120);
            this.argbValue.Margin = new System.Windows.Forms.Padding(0);
            this.argbValue.MinimumSize = new System.Drawing.Size(175, 30);
            this.argbValue.Name = "argbValue";
            this.argbValue.RightToLeft = System.Windows.Forms.RightToLeft.No;
            this.argbValue.Size = new System.Drawing.Size(269, 30);
            this.argbValue.TabIndex = 10;
            this.argbValue.Text = "(255, 0, 0, 0)";
            this.argbValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.argbValue.Click += new System.EventHandler(this.ArgbValue_Click);
            // 
            // HexValue
            // 
            this.HexValue.BackColor = System.Drawing.Color.Transparent;
            this.HexValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.HexValue.Font = new System.Drawing.Font("Verdana", 15.75F, ((System.Drawing.FontStyle)((System.Drawing.FontStyle.Bold))));
            this.HexValue.Location = new System.Drawing.Point(114, 0);
            this.HexValue.Margin = new System.Windows.Forms.Padding(0);
            this.HexValue.MinimumSize = new System.Drawing.Size(175, 30);
            this.HexValue.Name = "HexValue";
            this.HexValue.Size = new System.Drawing.Size(269, 30);
            this.HexValue.TabIndex = 2;
            this.HexValue.Text = "#000000";
            this.HexValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.HexValue.Click += new System.EventHandler(this.HexValue_Click);
            // 
            // IntValue
            // 
            this.IntValue.BackColor = System.Drawing.Color.Transparent;
            this.IntValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.IntValue.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.IntValue.Location = new System.Drawing.Point(114, 60);
            this.IntValue.Margin = new System.Windows.Forms.Padding(0);
            this.IntValue.MinimumSize = new System.Drawing.Size(175, 30);
            this.IntValue.Name = "IntValue";
            this.IntValue.Size = new System.Drawing.Size(269, 30);
            this.IntValue.TabIndex = 6;
            this.IntValue.Text = "0";
            this.IntValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.IntValue.Click += new System.EventHandler(this.IntValue_Click);
            // 
            // rgbValue
            // 
            this.rgbValue.BackColor = System.Drawing.Color.Transparent;
            this.rgbValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.rgbValue.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.rgbValue.Location = new System.Drawing.Point(114, 90);
            this.rgbValue.Margin = new System.Windows.Forms.Padding(0);
            this.rgbValue.MinimumSize = new System.Drawing.Size(175, 30);
            this.rgbValue.Name = "rgbValue";
            this.rgbValue.Size = new System.Drawing.Size(269, 30);
            this.rgbValue.TabIndex = 8;
            this.rgbValue.Text = "(0, 0, 0)";
            this.rgbValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.rgbValue.Click += new System.EventHandler(this.RGBValue_Click);
            // 
            // cmykValue
            // 
            this.cmykValue.BackColor = System.Drawing.Color.Transparent;
            this.cmykValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.cmykValue.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.cmykValue.Location = new System.Drawing.Point(114, 150);
            this.cmykValue.Margin = new System.Windows.Forms.Padding(0);
            this.cmykValue.MinimumSize = new System.Drawing.Size(175, 30);
            this.cmykValue.Name = "cmykValue";
            this.cmykValue.Size = new System.Drawing.Size(269, 30);
            this.cmykValue.TabIndex = 12;
            this.cmykValue.Text = "(0, 0, 0, 100)";
            this.cmykValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.cmykValue.Click += new System.EventHandler(this.CMYKValue_Click);
            // 
            // hslValue
            // 
            this.hslValue.BackColor = System.Drawing.Color.Transparent;
            this.hslValue.Dock = System.Windows.Forms.DockStyle.Fill;
            this.hslValue.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.hslValue.Location = new System.Drawing.Point(114, 180);
            this.hslValue.Margin = new System.Windows.Forms.Padding(0);
            this.hslValue.MinimumSize = new System.Drawing.Size(175, 30);
            this.hslValue.Name = "hslValue";
            this.hslValue.Size = new System.Drawing.Size(269, 30);
            this.hslValue.TabIndex = 14;
            this.hslValue.Text = "(0, 0, 0)";
            this.hslValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            this.hslValue.Click += new System.EventHandler(this.HSLValue_Click);
            // 
            // HexLabel
            // 
            this.HexLabel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.HexLabel.BackColor = System.Drawing.Color.Transparent;
            this.HexLabel.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.HexLabel.Location = new System.Drawing.Point(0, 0);
            this.HexLabel.Margin = new System.Windows.Forms.Padding(0);
            this.HexLabel.MinimumSize = new System.Drawing.Size(100, 30);
            this.HexLabel.Name = "HexLabel";
            this.HexLabel.Size = new System.Drawing.Size(114, 30);
            this.HexLabel.TabIndex = 1;
            this.HexLabel.Text = "Hex : ";
            this.HexLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // hslLabel
            // 
            this.hslLabel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.hslLabel.BackColor = System.Drawing.Color.Transparent;
            this.hslLabel.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.hslLabel.Location = new System.Drawing.Point(0, 180);
            this.hslLabel.Margin = new System.Windows.Forms.Padding(0);
            this.hslLabel.MinimumSize = new System.Drawing.Size(100, 30);
            this.hslLabel.Name = "hslLabel";
            this.hslLabel.Size = new System.Drawing.Size(114, 30);
            this.hslLabel.TabIndex = 13;
            this.hslLabel.Text = "HSL : ";
            this.hslLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // rgbLabel
            // 
            this.rgbLabel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.rgbLabel.BackColor = System.Drawing.Color.Transparent;
            this.rgbLabel.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.rgbLabel.Location = new System.Drawing.Point(0, 90);
            this.rgbLabel.Margin = new System.Windows.Forms.Padding(0);
            this.rgbLabel.MinimumSize = new System.Drawing.Size(100, 30);
            this.rgbLabel.Name = "rgbLabel";
            this.rgbLabel.Size = new System.Drawing.Size(114, 30);
            this.rgbLabel.TabIndex = 7;
            this.rgbLabel.Text = "RGB : ";
            this.rgbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // IntLabel
            // 
            this.IntLabel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.IntLabel.BackColor = System.Drawing.Color.Transparent;
            this.IntLabel.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.IntLabel.Location = new System.Drawing.Point(0, 60);
            this.IntLabel.Margin = new System.Windows.Forms.Padding(0);
            this.IntLabel.MinimumSize = new System.Drawing.Size(100, 30);
            this.IntLabel.Name = "IntLabel";
            this.IntLabel.Size = new System.Drawing.Size(114, 30);
            this.IntLabel.TabIndex = 5;
            this.IntLabel.Text = "Int : ";
            this.IntLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // cmykLabel
            // 
            this.cmykLabel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.cmykLabel.BackColor = System.Drawing.Color.Transparent;
            this.cmykLabel.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.cmykLabel.Location = new System.Drawing.Point(0, 150);
            this.cmykLabel.Margin = new System.Windows.Forms.Padding(0);
            this.cmykLabel.MinimumSize = new System.Drawing.Size(100, 30);
            this.cmykLabel.Name = "cmykLabel";
            this.cmykLabel.Size = new System.Drawing.Size(114, 30);
            this.cmykLabel.TabIndex = 11;
            this.cmykLabel.Text = "CMYK : ";
            this.cmykLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // argbLabel
            // 
            this.argbLabel.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.argbLabel.BackColor = System.Drawing.Color.Transparent;
            this.argbLabel.Font = new System.Drawing.Font("Verdana", 15.75F, System.Drawing.FontStyle.Bold);
            this.argbLabel.Location = new System.Drawing.Point(0, 120);
            this.argbLabel.Margin = new System.Windows.Forms.Padding(0);
            this.argbLabel.MinimumSize = new System.Drawing.Size(100, 30);
            this.argbLabel.Name = "argbLabel";
            this.argbLabel.Size = new System.Drawing.Size(114, 30);
            this.argbLabel.TabIndex = 9;
            this.argbLabel.Text = "ARGB : ";
            this.argbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight;
            // 
            // ClipboardValue
            // 
            this.ClipboardValue.BackColor = System.Drawing.Color.Transparent;
            this.ClipboardValue.Dock = System.Windows.Forms.DockStyle.Bottom;
            this.ClipboardValue.Location = new System.Drawing.Point(117, 418);
            this.ClipboardValue.Name = "ClipboardValue";
            this.ClipboardValue.Size = new System.Drawing.Size(263, 13);
            this.ClipboardValue.TabIndex = 12;
            this.ClipboardValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(904, 431);
            this.Controls.Add(this.ColorPanel);
            this.Controls.Add(this.panelColor);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MinimumSize = new System.Drawing.Size(920, 470);
            this.Name = "Form1";
            this.Text = "Color";
            this.panelColor.ResumeLayout(false);
            this.panelColor.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueAlpha)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarAlpha)).EndInit();
            this.ColorTabControl.ResumeLayout(false);
            this.RGB.ResumeLayout(false);
            this.RGB.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueBlue)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueGreen)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueRed)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarGreen)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarBlue)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarRed)).EndInit();
            this.CMYK.ResumeLayout(false);
            this.CMYK.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueBlack)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueYellow)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueMagenta)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueCyan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarCyan)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarBlack)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarMagenta)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarYellow)).EndInit();
            this.HSL.ResumeLayout(false);
            this.HSL.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.ValueLightness)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueSaturation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.ValueHue)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarLightness)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarSaturation)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.trackBarHue)).EndInit();
            this.Input.ResumeLayout(false);
            this.Input.PerformLayout();
            this.ColorPanel.ResumeLayout(false);
            this.ColorTLP.ResumeLayout(false);
            this.ColorTLP.PerformLayout();
            this.ResumeLayout(false);

        }
        #endregion
        #endregion
    }
}
