' Runs a 3x3 color-flipping puzzle. Nine picture boxes, p1 to p9, each show a red or yellow image
' and keep that color in their Tag. Clicking a cell flips it and the cells directly beside it.
' Each click stores the cell name in Clc, dispatches through txtch to the matching h routine,
' bumps the Clicks counter, then recounts the colors in Ghermez. Loading or restarting enables the
' cells, zeroes the counter, lays the number labels over the cells and deals a random board
' through etefaghi. The round is won when all nine cells share one color.
Namespace Colors
Public Class Form1
    ''' <summary>
    ''' Number of cells whose Tag is "Red". Ghermez rebuilds it from zero on each call.
    ''' </summary>
    Dim redCount As Integer
    ''' <summary>
    ''' Tag, not the image, is the color record that Ghermez counts. Any Tag other than "Red",
    ''' including an unset one, turns the cell red, so after this call the cell holds one of the two
    ''' colors.
    ''' </summary>
    Private Sub change(ByVal pic As PictureBox)
        If pic.Tag = "Red" Then
            pic.Image = Yellow.Image
            pic.Tag = "Yellow"

        Else
            pic.Image = Red.Image
            pic.Tag = "Red"

        End If
    End Sub

    ''' <summary>
    ''' Every cell handler runs the same steps in order: record the cell, flip, count the click,
    ''' then check for a win. Ghermez must run last so it sees the colors after the flip.
    ''' </summary>
    Private Sub P1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p1.Click
            Clc.Text = "p1"
            txtch()
            clcs()
            Ghermez()
    End Sub

    Private Sub p2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p2.Click
        Clc.Text = "p2"
        txtch()
        clcs()
        Ghermez()
    End Sub

    Private Sub p3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p3.Click
        Clc.Text = "p3"
        txtch()
        clcs()
        Ghermez()
    End Sub

    Private Sub p4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p4.Click
        Clc.Text = "p4"
        txtch()
        clcs()
        Ghermez()
    End Sub

    Private Sub p5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p5.Click
        Clc.Text = "p5"
        txtch()
        clcs()
        Ghermez()
    End Sub

    Private Sub p6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p6.Click
        Clc.Text = "p6"
        txtch()
        clcs()
        Ghermez()
    End Sub

    Private Sub p7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p7.Click
        Clc.Text = "p7"
        txtch()
        clcs()
        Ghermez()
    End Sub

    Private Sub p8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p8.Click
        Clc.Text = "p8"
        txtch()
        clcs()
        Ghermez()
    End Sub

    Private Sub p9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles p9.Click
        Clc.Text = "p9"
        txtch()
        clcs()
        Ghermez()
    End Sub

    ''' <summary>
    ''' End stops the whole application immediately.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    ''' <summary>
    ''' Routes the name in Clc.Text to the flip pattern for that cell. A name that matches no case
    ''' flips nothing.
    ''' </summary>
    Private Sub txtch()

        Select Case Clc.Text
            Case "p1"
                h1()
            Case "p2"
                h2()
            Case "p3"
                h3()
            Case "p4"
                h4()
            Case "p5"
                h5()
            Case "p6"
                h6()
            Case "p7"
                h7()
            Case "p8"
                h8()
            Case "p9"
                h9()
        End Select
    End Sub
    ''' <summary>
    ''' Each h routine flips the clicked cell plus the cells directly above, below, left and right
    ''' of it, with p1 to p9 read row by row. A corner flips three cells, an edge four, and the
    ''' center, h5, five.
    ''' </summary>
    Private Sub h1()
        change(p1)
        change(p2)
        change(p4)
    End Sub

    Private Sub h2()
        change(p1)
        change(p2)
        change(p3)
        change(p5)
    End Sub
    Private Sub h3()
        change(p2)
        change(p3)
        change(p6)
    End Sub
    Private Sub h4()
        change(p1)
        change(p4)
        change(p7)
        change(p5)
    End Sub
    Private Sub h5()
        change(p4)
        change(p5)
        change(p6)
        change(p2)
        change(p8)
    End Sub
    Private Sub h6()
        change(p3)
        change(p6)
        change(p5)
        change(p9)
    End Sub
    Private Sub h7()
        change(p4)
        change(p7)
        change(p8)
    End Sub
    Private Sub h8()
        change(p7)
        change(p5)
        change(p8)
        change(p9)
    End Sub
    Private Sub h9()
        change(p6)
        change(p8)
        change(p9)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        p1.Enabled = True
        p2.Enabled = True
        p3.Enabled = True
        p4.Enabled = True
        p5.Enabled = True
        p6.Enabled = True
        p7.Enabled = True
        p8.Enabled = True
        p9.Enabled = True
        ' Button3 reruns this handler to restart, so the counter and the enabled state are reset
        ' here as well as on first load.
        Clicks.Text = "0"

        ' Making each label a child of its picture box draws the label on top of that cell. The
        ' Label_Click handlers below pass clicks on a label through to its cell.
        Label3.Parent = p1
        Label4.Parent = p2
        Label5.Parent = p3
        Label6.Parent = p4
        Label7.Parent = p5
        Label8.Parent = p6
        Label9.Parent = p7
        Label10.Parent = p8
        Label11.Parent = p9
        ' Seeds Rnd from the system timer so that each deal differs.
        Randomize()
        etefaghi()

    End Sub

    ''' <summary>
    ''' Deals a random board and redraws it whenever all nine cells match, since Ghermez would
    ''' otherwise declare a win at once.
    ''' </summary>
    Private Sub etefaghi()
        Dim f As Integer, Ref, Yel
        Do
            List2.Items.Clear()
            Ref = 0
            Yel = 0
            For i = 1 To 9
                ' Int(Rnd() * 2) gives index 0 or 1 with even odds, so each cell takes one of
                ' List1's first two items.
                List2.Items.Add(List1.Items(Int(Rnd() * 2)))
            Next

            For f = 0 To 8

                If List2.Items(f) = "Red" Then
                    Ref = Ref + 1
                Else
                    Yel = Yel + 1
                End If

                ' Ref or Yel can reach 9 only on the last pass, when f is 8. Continue Do then
                ' restarts the outer loop and redeals. For example, nine "Red" picks give Ref = 9
                ' and a fresh deal, while eight reds and one yellow fall through to Exit Do.
                If Yel = 9 Or Ref = 9 Then Continue Do

            Next
            Exit Do
        Loop
        ' Maps List2 items 0 to 8 onto p1 to p9 in order. Each cell gets both the image and the
        ' Tag, which change and Ghermez rely on.
        If List2.Items(0) = "Red" Then
            p1.Image = Red.Image
            p1.Tag = "Red"
        Else
            p1.Image = Yellow.Image
            p1.Tag = "Yellow"
        End If

        If List2.Items(1) = "Red" Then
            p2.Image = Red.Image
            p2.Tag = "Red"
        Else
            p2.Image = Yellow.Image
            p2.Tag = "Yellow"
        End If

        If List2.Items(2) = "Red" Then
            p3.Image = Red.Image
            p3.Tag = "Red"
        Else
            p3.Image = Yellow.Image
            p3.Tag = "Yellow"
        End If

        If List2.Items(3) = "Red" Then
            p4.Image = Red.Image
            p4.Tag = "Red"
        Else
            p4.Image = Yellow.Image
            p4.Tag = "Yellow"
        End If

        If List2.Items(4) = "Red" Then
            p5.Image = Red.Image
            p5.Tag = "Red"
        Else
            p5.Image = Yellow.Image
            p5.Tag = "Yellow"
        End If

        If List2.Items(5) = "Red" Then
            p6.Image = Red.Image
            p6.Tag = "Red"
        Else
            p6.Image = Yellow.Image
            p6.Tag = "Yellow"
        End If

        If List2.Items(6) = "Red" Then
            p7.Image = Red.Image
            p7.Tag = "Red"
        Else
            p7.Image = Yellow.Image
            p7.Tag = "Yellow"
        End If

        If List2.Items(7) = "Red" Then
            p8.Image = Red.Image
            p8.Tag = "Red"
        Else
            p8.Image = Yellow.Image
            p8.Tag = "Yellow"
        End If

        If List2.Items(8) = "Red" Then
            p9.Image = Red.Image
            p9.Tag = "Red"
        Else
            p9.Image = Yellow.Image
            p9.Tag = "Yellow"
        End If

        ' Fills in the Reds and Yellows counts for the new board. No win can fire here because
        ' uniform deals were redrawn above.
        Ghermez()

    End Sub
    Private Sub clcs()
        ' Val turns the label text back into a number before adding one. Text that is not numeric
        ' reads as 0.
        Clicks.Text = Val(Clicks.Text) + 1
    End Sub
    ''' <summary>
    ''' Recounts reds from the Tags after every change, shows both totals, and ends the round when
    ''' the board is all one color.
    ''' </summary>
    Private Sub Ghermez()
        redCount = 0
        If p1.Tag = "Red" Then redCount = redCount + 1
        If p2.Tag = "Red" Then redCount = redCount + 1
        If p3.Tag = "Red" Then redCount = redCount + 1
        If p4.Tag = "Red" Then redCount = redCount + 1
        If p5.Tag = "Red" Then redCount = redCount + 1
        If p6.Tag = "Red" Then redCount = redCount + 1
        If p7.Tag = "Red" Then redCount = redCount + 1
        If p8.Tag = "Red" Then redCount = redCount + 1
        If p9.Tag = "Red" Then redCount = redCount + 1
        Reds.Text = redCount
        ' Yellows is whatever is not red, e.g. redCount = 4 gives 5.
        Yellows.Text = 9 - redCount

        ' A count of 0 reds means all yellow, so either uniform board wins. Disabling the picture
        ' boxes stops their own Click events until Form1_Load enables them again.
        If redCount = 9 Or redCount = 0 Then
            MsgBox("برنده!", MsgBoxStyle.Information + _
MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "برنده")
            p1.Enabled = False
            p2.Enabled = False
            p3.Enabled = False
            p4.Enabled = False
            p5.Enabled = False
            p6.Enabled = False
            p7.Enabled = False
            p8.Enabled = False
            p9.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Each label click is forwarded to the handler of the cell it sits on, so it flips the same
    ''' pattern as clicking that cell.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        p9_Click(sender, e)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        p8_Click(sender, e)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        p7_Click(sender, e)

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        p3_Click(sender, e)

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        p2_Click(sender, e)

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        p6_Click(sender, e)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        P1_Click(sender, e)

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        p5_Click(sender, e)

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        p4_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Shows or hides all nine overlay labels together, depending on the check state.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Label3.Show()
            Label4.Show()
            Label5.Show()
            Label6.Show()
            Label7.Show()
            Label8.Show()
            Label9.Show()
            Label10.Show()
            Label11.Show()

        Else
            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()
            Label7.Hide()
            Label8.Hide()
            Label9.Hide()
            Label10.Hide()
            Label11.Hide()

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Shows the text held in Label12 in a right-aligned, right-to-left information box.
        MsgBox(Label12.Text, MsgBoxStyle.Information + _
MsgBoxStyle.MsgBoxRight + MsgBoxStyle.MsgBoxRtlReading, "درباره ...")

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Restarts the game by rerunning the load handler, which reseeds, deals a new board,
        ' re-enables the cells and resets the counter.
        Form1_Load(sender, e)

    End Sub
End Class
End Namespace
