Namespace Colors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrincipale
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrincipale))
        Me.ListBoxColori = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.RectangleShapeColore = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ApriFile = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBoxContagoggie = New System.Windows.Forms.PictureBox()
        Me.PictureBoxPulsante = New System.Windows.Forms.PictureBox()
        Me.label2 = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxContagoggie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPulsante, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBoxColori
        '
        Me.ListBoxColori.FormattingEnabled = True
        Me.ListBoxColori.Location = New System.Drawing.Point(12, 97)
        Me.ListBoxColori.Name = "ListBoxColori"
        Me.ListBoxColori.Size = New System.Drawing.Size(285, 108)
        Me.ListBoxColori.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.ListBoxColori, " Colors in the Pc ")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Color LIST - Lista Colori"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1, Me.RectangleShapeColore})
        Me.ShapeContainer1.Size = New System.Drawing.Size(595, 429)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Silver
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 10
        Me.LineShape2.X2 = 585
        Me.LineShape2.Y1 = 217
        Me.LineShape2.Y2 = 217
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Gray
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 8
        Me.LineShape1.X2 = 583
        Me.LineShape1.Y1 = 219
        Me.LineShape1.Y2 = 219
        '
        'RectangleShapeColore
        '
        Me.RectangleShapeColore.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShapeColore.Location = New System.Drawing.Point(10, 46)
        Me.RectangleShapeColore.Name = "RectangleShapeColore"
        Me.RectangleShapeColore.Size = New System.Drawing.Size(27, 27)
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "SEarch the Color"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ApriFile, Me.ToolStripSeparator1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(595, 39)
        Me.ToolStrip1.TabIndex = 10
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ApriFile
        '
        Me.ApriFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ApriFile.Image = My.Resources.Resources._660732
        Me.ApriFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ApriFile.Name = "ApriFile"
        Me.ApriFile.Size = New System.Drawing.Size(36, 36)
        Me.ApriFile.Text = "ToolStripButton1"
        Me.ApriFile.ToolTipText = " Open Image "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(59, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(533, 26)
        Me.Label3.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Label3, "Name and Directory of Image ")
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(315, 142)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(270, 23)
        Me.Label4.TabIndex = 12
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(312, 185)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(59, 20)
        Me.TextBox1.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.TextBox1, " RGB : Alpha ")
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(377, 185)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(63, 20)
        Me.TextBox2.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TextBox2, " RGB : Red")
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(446, 185)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(59, 20)
        Me.TextBox3.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.TextBox3, " RGB : Green ")
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(511, 185)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(59, 20)
        Me.TextBox4.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TextBox4, " RGB : Blue")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources._exit
        Me.PictureBox2.Location = New System.Drawing.Point(552, 97)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, " Exit")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.MistyRose
        Me.PictureBox1.Location = New System.Drawing.Point(3, 239)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(183, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, " Image Selected ")
        '
        'PictureBoxContagoggie
        '
        Me.PictureBoxContagoggie.Enabled = False
        Me.PictureBoxContagoggie.Image = My.Resources.Resources.contagocciepicc
        Me.PictureBoxContagoggie.Location = New System.Drawing.Point(362, 97)
        Me.PictureBoxContagoggie.Name = "PictureBoxContagoggie"
        Me.PictureBoxContagoggie.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxContagoggie.TabIndex = 4
        Me.PictureBoxContagoggie.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxContagoggie, "Find Color  ")
        '
        'PictureBoxPulsante
        '
        Me.PictureBoxPulsante.Image = My.Resources.Resources.colore
        Me.PictureBoxPulsante.Location = New System.Drawing.Point(312, 97)
        Me.PictureBoxPulsante.Name = "PictureBoxPulsante"
        Me.PictureBoxPulsante.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxPulsante.TabIndex = 3
        Me.PictureBoxPulsante.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBoxPulsante, " Open Color Windows")
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(400, 104)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(146, 20)
        Me.label2.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.label2, " Color or Exadecimal Color ")
        '
        'FrmPrincipale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(595, 429)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBoxContagoggie)
        Me.Controls.Add(Me.PictureBoxPulsante)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBoxColori)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmPrincipale"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Colors"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxContagoggie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPulsante, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBoxColori As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShapeColore As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents PictureBoxPulsante As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents PictureBoxContagoggie As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ApriFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents label2 As System.Windows.Forms.TextBox

End Class
End Namespace
