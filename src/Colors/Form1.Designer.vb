Namespace Colors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.p1 = New System.Windows.Forms.PictureBox()
        Me.p2 = New System.Windows.Forms.PictureBox()
        Me.p3 = New System.Windows.Forms.PictureBox()
        Me.p4 = New System.Windows.Forms.PictureBox()
        Me.p5 = New System.Windows.Forms.PictureBox()
        Me.p6 = New System.Windows.Forms.PictureBox()
        Me.p7 = New System.Windows.Forms.PictureBox()
        Me.p8 = New System.Windows.Forms.PictureBox()
        Me.p9 = New System.Windows.Forms.PictureBox()
        Me.Red = New System.Windows.Forms.PictureBox()
        Me.Yellow = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Clc = New System.Windows.Forms.Label()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.List2 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Clicks = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Reds = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Yellows = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.p1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Yellow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'p1
        '
        Me.p1.Image = CType(resources.GetObject("p1.Image"), System.Drawing.Image)
        Me.p1.Location = New System.Drawing.Point(12, 12)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(63, 63)
        Me.p1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p1.TabIndex = 0
        Me.p1.TabStop = False
        Me.p1.Tag = "Red"
        '
        'p2
        '
        Me.p2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p2.Image = CType(resources.GetObject("p2.Image"), System.Drawing.Image)
        Me.p2.Location = New System.Drawing.Point(76, 12)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(63, 106)
        Me.p2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p2.TabIndex = 1
        Me.p2.TabStop = False
        Me.p2.Tag = "Red"
        '
        'p3
        '
        Me.p3.Image = CType(resources.GetObject("p3.Image"), System.Drawing.Image)
        Me.p3.Location = New System.Drawing.Point(140, 12)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(63, 63)
        Me.p3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p3.TabIndex = 2
        Me.p3.TabStop = False
        Me.p3.Tag = "Red"
        '
        'p4
        '
        Me.p4.Image = CType(resources.GetObject("p4.Image"), System.Drawing.Image)
        Me.p4.Location = New System.Drawing.Point(12, 76)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(63, 63)
        Me.p4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p4.TabIndex = 3
        Me.p4.TabStop = False
        Me.p4.Tag = "Red"
        '
        'p5
        '
        Me.p5.Image = CType(resources.GetObject("p5.Image"), System.Drawing.Image)
        Me.p5.Location = New System.Drawing.Point(76, 76)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(63, 63)
        Me.p5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p5.TabIndex = 4
        Me.p5.TabStop = False
        Me.p5.Tag = "Red"
        '
        'p6
        '
        Me.p6.Image = CType(resources.GetObject("p6.Image"), System.Drawing.Image)
        Me.p6.Location = New System.Drawing.Point(140, 76)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(63, 63)
        Me.p6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p6.TabIndex = 5
        Me.p6.TabStop = False
        Me.p6.Tag = "Red"
        '
        'p7
        '
        Me.p7.Image = CType(resources.GetObject("p7.Image"), System.Drawing.Image)
        Me.p7.Location = New System.Drawing.Point(12, 140)
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(63, 63)
        Me.p7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p7.TabIndex = 6
        Me.p7.TabStop = False
        Me.p7.Tag = "Red"
        '
        'p8
        '
        Me.p8.Image = CType(resources.GetObject("p8.Image"), System.Drawing.Image)
        Me.p8.Location = New System.Drawing.Point(76, 140)
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(63, 63)
        Me.p8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p8.TabIndex = 7
        Me.p8.TabStop = False
        Me.p8.Tag = "Red"
        '
        'p9
        '
        Me.p9.Image = CType(resources.GetObject("p9.Image"), System.Drawing.Image)
        Me.p9.Location = New System.Drawing.Point(140, 140)
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(63, 63)
        Me.p9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.p9.TabIndex = 8
        Me.p9.TabStop = False
        Me.p9.Tag = "Red"
        '
        'Red
        '
        Me.Red.Image = CType(resources.GetObject("Red.Image"), System.Drawing.Image)
        Me.Red.Location = New System.Drawing.Point(245, 30)
        Me.Red.Name = "Red"
        Me.Red.Size = New System.Drawing.Size(63, 63)
        Me.Red.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Red.TabIndex = 9
        Me.Red.TabStop = False
        Me.Red.Visible = False
        '
        'Yellow
        '
        Me.Yellow.Image = CType(resources.GetObject("Yellow.Image"), System.Drawing.Image)
        Me.Yellow.Location = New System.Drawing.Point(245, 30)
        Me.Yellow.Name = "Yellow"
        Me.Yellow.Size = New System.Drawing.Size(63, 63)
        Me.Yellow.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Yellow.TabIndex = 10
        Me.Yellow.TabStop = False
        Me.Yellow.Visible = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(12, 354)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(72, 23)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "خروج"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Clc
        '
        Me.Clc.Location = New System.Drawing.Point(77, 328)
        Me.Clc.Name = "Clc"
        Me.Clc.Size = New System.Drawing.Size(53, 16)
        Me.Clc.TabIndex = 12
        Me.Clc.Text = "Click"
        Me.Clc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Clc.Visible = False
        '
        'List1
        '
        Me.List1.FormattingEnabled = True
        Me.List1.Items.AddRange(New Object() {"Red", "Yellow"})
        Me.List1.Location = New System.Drawing.Point(173, 185)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(21, 30)
        Me.List1.TabIndex = 13
        Me.List1.Visible = False
        '
        'List2
        '
        Me.List2.FormattingEnabled = True
        Me.List2.Location = New System.Drawing.Point(173, 185)
        Me.List2.Name = "List2"
        Me.List2.Size = New System.Drawing.Size(38, 95)
        Me.List2.TabIndex = 14
        Me.List2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(113, 236)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "تعداد حرکات :"
        '
        'Clicks
        '
        Me.Clicks.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Clicks.Location = New System.Drawing.Point(27, 236)
        Me.Clicks.Name = "Clicks"
        Me.Clicks.Size = New System.Drawing.Size(80, 13)
        Me.Clicks.TabIndex = 16
        Me.Clicks.Text = "0"
        Me.Clicks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(125, 262)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "خانه قرمز :"
        '
        'Reds
        '
        Me.Reds.ForeColor = System.Drawing.Color.Red
        Me.Reds.Location = New System.Drawing.Point(27, 262)
        Me.Reds.Name = "Reds"
        Me.Reds.Size = New System.Drawing.Size(80, 13)
        Me.Reds.TabIndex = 18
        Me.Reds.Text = "0"
        Me.Reds.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label3.Location = New System.Drawing.Point(19, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 38)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label4.Location = New System.Drawing.Point(17, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 38)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label5.Location = New System.Drawing.Point(15, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 38)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label6.Location = New System.Drawing.Point(15, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 38)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "4"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label7.Location = New System.Drawing.Point(16, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 38)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "5"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label8.Location = New System.Drawing.Point(18, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 38)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "6"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label9.Location = New System.Drawing.Point(15, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 38)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "7"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label10.Location = New System.Drawing.Point(16, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 38)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "8"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("B Farnaz", 18.25!)
        Me.Label11.Location = New System.Drawing.Point(17, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 38)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "9"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Yellows
        '
        Me.Yellows.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Yellows.Location = New System.Drawing.Point(27, 283)
        Me.Yellows.Name = "Yellows"
        Me.Yellows.Size = New System.Drawing.Size(80, 13)
        Me.Yellows.TabIndex = 29
        Me.Yellows.Text = "0"
        Me.Yellows.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(133, 283)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "خانه زرد :"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(137, 317)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(67, 17)
        Me.CheckBox1.TabIndex = 30
        Me.CheckBox1.Text = "شماره‌ها"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(12, 313)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 23)
        Me.Button2.TabIndex = 31
        Me.Button2.Text = "درباره ..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(18, 121)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(10, 10)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Visible = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(132, 354)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(72, 23)
        Me.Button3.TabIndex = 33
        Me.Button3.Text = "دوباره"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(216, 389)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Yellows)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Reds)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Clicks)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.List2)
        Me.Controls.Add(Me.List1)
        Me.Controls.Add(Me.Clc)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Yellow)
        Me.Controls.Add(Me.Red)
        Me.Controls.Add(Me.p9)
        Me.Controls.Add(Me.p8)
        Me.Controls.Add(Me.p7)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label11)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "                        معکوس رنگ‌ها"
        CType(Me.p1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Yellow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents p2 As System.Windows.Forms.PictureBox
    Friend WithEvents p3 As System.Windows.Forms.PictureBox
    Friend WithEvents p4 As System.Windows.Forms.PictureBox
    Friend WithEvents p5 As System.Windows.Forms.PictureBox
    Friend WithEvents p6 As System.Windows.Forms.PictureBox
    Friend WithEvents p7 As System.Windows.Forms.PictureBox
    Friend WithEvents p8 As System.Windows.Forms.PictureBox
    Friend WithEvents p9 As System.Windows.Forms.PictureBox
    Friend WithEvents Red As System.Windows.Forms.PictureBox
    Friend WithEvents Yellow As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Clc As System.Windows.Forms.Label
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents List2 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Clicks As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Reds As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Yellows As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button

End Class
End Namespace
