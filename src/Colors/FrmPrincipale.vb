' A Windows Forms colour tool that fills a rectangle with a colour taken from a list of the named
' colours of Color, from a ColorDialog, or from a pixel of an opened image. Opening an image puts
' it in PictureBox1 and sets Trova. While Trova is set, each mouse move over the picture writes
' the pixel's Color.ToString into the caption and its bracketed part into Label4. Clicking the
' picture parses Label4 back into Alpha_, Red_, Green_ and Blue_, fills the rectangle and clears
' Trova, which freezes the sample until PictureBoxContagoggie is clicked. The other picture boxes
' act as buttons whose borders follow hover, press and leave.
Imports System.Reflection

Namespace Colors
Public Class FrmPrincipale
    Private directoryDB As String 'directory principale

    ''' <summary>
    ''' Gate for PictureBox1_MouseMove: True keeps sampling pixels under the mouse, False keeps the
    ''' last sampled colour in Label4.
    ''' </summary>
    Private Trova As Boolean = False

    ''' <summary>
    ''' Alpha_ through Blue_ hold the components parsed by PictureBox1_Click and keep their last
    ''' values between clicks.
    ''' </summary>
    Private Alpha_ As Integer

    Private Red_ As Integer

    Private Green_ As Integer

    Private Blue_ As Integer

    Private Sub FrmPrincipale_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

        Trova = False

        Dim colori = GetColors()

        Dim i As Integer

        For i = 0 To colori.Count - 1
            ListBoxColori.Items.Add(colori(i))
        Next

    End Sub

    Public Function GetColors() As List(Of String)

        ' GetProperties returns every public property, including instance members such as R or
        ' Name. Only the named colours, the properties of type Color, are listed.
        Dim props() = GetType(Color).GetProperties

        Dim lstColors As New List(Of String)

        For Each p As PropertyInfo In props
            If p.PropertyType Is GetType(Color) Then lstColors.Add(p.Name)
        Next

        Return lstColors

    End Function

    Private Sub ListBoxColori_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListBoxColori.SelectedIndexChanged

        ' PictureBox1_Click sets SelectedIndex to -1, which raises this event again; without this
        ' exit, Items(-1) would throw.
        If ListBoxColori.SelectedIndex = -1 Then
            Exit Sub
        End If

        Dim colore = ListBoxColori.Items(ListBoxColori.SelectedIndex)

        ' The items are property names of Color, so FromName resolves each of them to its named
        ' colour.
        RectangleShapeColore.FillColor = Color.FromName(colore)

    End Sub

    Private Sub PictureBoxPulsante_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxPulsante.Click

        ' Cancelling leaves the rectangle's current fill unchanged.
        If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        RectangleShapeColore.FillColor = ColorDialog1.Color

    End Sub

    Private Sub PictureBoxPulsante_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBoxPulsante.MouseClick

        PictureBoxPulsante.BorderStyle = BorderStyle.Fixed3D

    End Sub

    Private Sub PictureBoxPulsante_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxPulsante.MouseHover

        PictureBoxPulsante.BorderStyle = BorderStyle.FixedSingle

    End Sub

    Private Sub PictureBoxPulsante_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxPulsante.MouseLeave

        PictureBoxPulsante.BorderStyle = BorderStyle.None

    End Sub

    Private Sub PictureBoxContagoggie_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxContagoggie.Click

        If PictureBox1.Name Is Nothing Then
            Exit Sub
        End If

        ' Re-enables sampling after PictureBox1_Click has frozen a colour.
        Trova = True

    End Sub

    Private Sub PictureBoxContagoggie_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBoxContagoggie.MouseDown

        PictureBoxContagoggie.BorderStyle = BorderStyle.Fixed3D

    End Sub

    Private Sub PictureBoxContagoggie_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxContagoggie.MouseHover

        PictureBoxContagoggie.BorderStyle = BorderStyle.FixedSingle

    End Sub

    Private Sub PictureBoxContagoggie_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBoxContagoggie.MouseLeave

        PictureBoxContagoggie.BorderStyle = BorderStyle.None
    End Sub

    Private Sub ApriFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ApriFile.Click

        OpenFileDialog1.AddExtension = False

        ' Six filter entries, one per image extension plus all files; with Multiselect off, only
        ' FileName is read.
        OpenFileDialog1.Filter = "Immagine .JPG (*.jpg)|*.jpg|Immagine .jPEG (*.jpeg)|*.jpeg|Immagine :BMP (*.bmp)|*.bmp|immagine .PNG (*.png)|*.png| Immagine .GIF (*.gif)|*.gif|All files (*.*)|*.*"

        OpenFileDialog1.Multiselect = False

        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then

            Exit Sub

        Else

            ' Image.FromFile throws OutOfMemoryException for a file that is not an image, as "All
            ' files" lets the user pick. The image shown so far then stays.
            Dim immagine As Image
            Try
                immagine = Image.FromFile(OpenFileDialog1.FileName)
            Catch ex As OutOfMemoryException
                MsgBox("Not an image: " & OpenFileDialog1.FileName, MsgBoxStyle.Exclamation, "Colors")
                Exit Sub
            End Try

            ' The value stored in directoryDB is the path up to and including its last separator,
            ' e.g. "C:\img\" for "C:\img\a.jpg".
            directoryDB = estrai_directory(OpenFileDialog1.FileName)

            Label3.Text = OpenFileDialog1.FileName

            ' The image it replaces is disposed, which frees it and releases its file.
            Dim precedente = PictureBox1.Image
            PictureBox1.Image = immagine
            If precedente IsNot Nothing Then precedente.Dispose()

            ' Sampling starts as soon as an image is shown, without a click on
            ' PictureBoxContagoggie.
            Trova = True

        End If

    End Sub

    ''' <summary>
    ''' Returns the input unchanged when it has no "." anywhere. Otherwise it scans backwards from
    ''' the next-to-last character for "/" or "\" and returns the prefix ending with it. For
    ''' "C:\img\a.jpg" (12 chars), j=5 reaches position 7, "\", and the result is "C:\img\".
    ''' </summary>
    Private Function estrai_directory(ByVal DirectoryeFile As String) As String

        If estrai_estensione(DirectoryeFile) = "" Then

            Return DirectoryeFile

        End If

        Dim NomeFile As String

        Dim Cartella As String

        Dim Lettera As String

        NomeFile = ""

        Cartella = ""

        NomeFile = Mid(DirectoryeFile, 1, Len(DirectoryeFile) - 4)

        If Mid(NomeFile, Len(DirectoryeFile) - 4, 1) = "." Then

            Cartella = Mid(DirectoryeFile, 1, Len(DirectoryeFile) - 5)

        End If

        Dim j As Integer

        For j = 1 To Len(DirectoryeFile)

            Lettera = Mid(DirectoryeFile, Len(DirectoryeFile) - j, 1)

            If Lettera = "/" Or Lettera = "\" Then

                Return Mid(DirectoryeFile, 1, Len(DirectoryeFile) - j)

            End If

        Next

    End Function

    ''' <summary>
    ''' Returns everything after the first "." in the text, not the last, so "a.b.png" gives
    ''' "b.png". Mid's 1-based position i equals Substring's 0-based start of the next character. An
    ''' empty input, or one without a dot, gives "".
    ''' </summary>
    Public Function estrai_estensione(ByVal NomeDir As String) As String

        Dim Carattere As String

        Dim NomeLungh As Integer

        Dim i As Integer

        NomeLungh = Len(NomeDir)

        i = 0

        For i = 1 To NomeLungh

            Carattere = Mid(NomeDir, i, 1)

            If Carattere = "." Then

                Return NomeDir.Substring(i, NomeLungh - i)

            End If

        Next

        Return ""

    End Function

    Private Sub PictureBox1_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.SizeChanged

        If PictureBox1.Image Is Nothing Then
            Exit Sub
        End If

        ' The form grows to the image size plus a 50-pixel margin only past 828 wide or 130 high,
        ' and is never shrunk here.
        If PictureBox1.Image.Width > 828 Then
            Me.Width = PictureBox1.Image.Width + 50

        End If

        If PictureBox1.Image.Height > 130 Then
            Me.Height = PictureBox1.Image.Height + 50
        End If

        ' PictureBoxContagoggie, which resumes sampling, is enabled only once an image is present.
        PictureBoxContagoggie.Enabled = True
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        Dim j As Integer
        Dim Carattere As String
        Dim lunghezza As Integer

        Dim testoColore As String

        ' Label4 holds text as written by trova_colore, e.g. "A=255, R=12, G=34, B=56]".
        testoColore = Trim(Label4.Text)

        lunghezza = Len(testoColore)

        For j = 1 To lunghezza

            Carattere = Mid(testoColore, j, 1)

            If Carattere = "A" Or Carattere = "a" Then

                ' Alpha is read at a fixed position 3, just after "A=". The other components are
                ' read two characters after their letter.
                Alpha_ = Val(Str(Mid(testoColore, 3, 3)))

                Exit For

            End If

        Next j

        For j = 1 To lunghezza

            Carattere = Mid(testoColore, j, 1)

            If Carattere = "R" Or Carattere = "r" Then

                ' For "A=255, R=12, G=34, B=56]", R is at 8, so Mid(…, 10, 3) gives "12," and Val
                ' reads 12.
                Red_ = Val(Str(Mid(testoColore, j + 2, 3)))

                Exit For

            End If

        Next j

        For j = 1 To lunghezza

            Carattere = Mid(testoColore, j, 1)

            If Carattere = "G" Or Carattere = "g" Then

                Green_ = Val(Str(Mid(testoColore, j + 2, 3)))

                Exit For

            End If

        Next j

        For j = 1 To lunghezza

            Carattere = Mid(testoColore, j, 1)

            If Carattere = "B" Or Carattere = "b" Then

                ' Blue's three characters can take in the closing "]", as in "56]": Val reads only the
                ' leading digits.
                Blue_ = Val(Mid(testoColore, j + 2, 3))

                Exit For

            End If

        Next j

        TextBox1.Text = Str(Alpha_)
        TextBox2.Text = Str(Red_)
        TextBox3.Text = Str(Green_)
        TextBox4.Text = Str(Blue_)

        ' Clears the list selection so it no longer shows a named colour for the sampled one.
        ListBoxColori.SelectedIndex = -1

        RectangleShapeColore.FillColor = Color.FromArgb(Alpha_, Red_, Green_, Blue_)

        ' A FromArgb colour's Name is its hex ARGB, so 255, 12, 34, 56 shows "ff0c2238".
        label2.Text = RectangleShapeColore.FillColor.Name

        ' Stops MouseMove from overwriting Label4, freezing the picked colour.
        Trova = False

    End Sub

    ''' <summary>
    ''' Returns the first KnownColor name, in enum order, whose ARGB equals C's. System colours such
    ''' as Control take their current theme values, so a match can depend on the theme. With no
    ''' match it returns C.ToString.
    ''' </summary>
    Public Function KColorName(ByVal C As Color) As String

        For Each kn As String In [Enum].GetNames(GetType(KnownColor))

            If Color.FromName(kn).ToArgb = C.ToArgb Then

                Return kn

            End If

        Next kn

        Return C.ToString

    End Function

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles PictureBox1.MouseMove

        If Trova = False Then
            Exit Sub
        End If

        trova_colore(e)

    End Sub

    Private Sub trova_colore(ByVal e As MouseEventArgs)

        If PictureBox1.Image Is Nothing Then
            Exit Sub
        End If

        ' The mouse position within PictureBox1 is used directly as the bitmap's pixel
        ' coordinates.
        Dim Colore_ = CType(PictureBox1.Image, Bitmap).GetPixel(e.X, e.Y)

        ' The caption becomes e.g. "Colors : Color [A=255, R=12, G=34, B=56]", and it is this Text
        ' that the loop below scans.
        Text = "Colors : " & Colore_.ToString

        Dim Carattere As String

        Dim j As Integer

        Dim coloreTrovato As String = Nothing

        For j = 1 To Len(Text)

            Carattere = Mid(Text, j, 1)

            If Carattere = "[" Then

                ' "[" is at 16 in this caption, so Mid takes up to 26 characters from 17. Mid
                ' stops at the end of the string, which yields the 24-character "A=255, R=12,
                ' G=34, B=56]".
                coloreTrovato = Mid(Text, j + 1, j + 10)

                Exit For

            End If

        Next j

        Label4.Text = coloreTrovato

    End Sub

    Private Sub FrmPrincipale_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        ' The pressed border is set just before Close ends the form.
        PictureBox2.BorderStyle = BorderStyle.Fixed3D

        Me.Close()
    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.MouseHover

        PictureBox2.BorderStyle = BorderStyle.FixedSingle

    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.BorderStyle = BorderStyle.None
    End Sub
End Class
End Namespace
