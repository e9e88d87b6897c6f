''' <summary>
''' Runs a four-team quiz scoreboard on one form. Each of twelve opener pictures reveals its own
''' question panel and hides itself, so each question can be opened once per form instance. Inside
''' each panel, four pictures award a fixed number of points to blue, yellow, green or red, write
''' the new total to that team's label and close the panel. Panels cycle through 1, 2 and 3 points
''' in order: Panel2 +1, Panel3 +2, Panel4 +3, Panel5 +1, and so on to Panel13 +3. Four further
''' pictures reveal the score labels, and Button1 hides the form and shows Form2.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Blue team's running total. It starts at the Integer default of 0 and is only ever increased,
    ''' by 1, 2 or 3 depending on which panel awards it, and every change is written straight to
    ''' Label1.Text.
    ''' </summary>
    Dim blueScore As Integer
    ''' <summary>
    ''' Opener handlers follow one pattern: show the question panel first, then hide the clicked
    ''' picture. No code in this class makes an opener visible again, so after a team button closes
    ''' the panel it cannot be reopened from here. The picture-to-panel order is not sequential:
    ''' PictureBox7, 6 and 5 open Panel2, 3 and 4; PictureBox2, 3 and 4 open Panel5, 6 and 7;
    ''' PictureBox10, 9 and 8 open Panel8, 9 and 10; and PictureBox13, 12 and 11 open Panel11, 12
    ''' and 13.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Panel2.Visible = True
        PictureBox7.Visible = False
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Panel3.Visible = True
        PictureBox6.Visible = False
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Panel4.Visible = True
        PictureBox5.Visible = False
    End Sub

    ''' <summary>
    ''' PictureBox2 starts the second group of three openers. It opens Panel5, whose question scores
    ''' 1 point like Panel2.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Panel5.Visible = True
        PictureBox2.Visible = False
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Panel6.Visible = True
        PictureBox3.Visible = False
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Panel7.Visible = True
        PictureBox4.Visible = False
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        Panel8.Visible = True
        PictureBox10.Visible = False
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Panel9.Visible = True
        PictureBox9.Visible = False
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Panel10.Visible = True
        PictureBox8.Visible = False
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        Panel11.Visible = True
        PictureBox13.Visible = False
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        Panel12.Visible = True
        PictureBox12.Visible = False
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Panel13.Visible = True
        PictureBox11.Visible = False
    End Sub
    ''' <summary>
    ''' Score shown in Label3 (Yellow), kept the same way as blueScore.
    ''' </summary>
    Dim yellowScore As Integer
    ''' <summary>
    ''' Each question panel lays out its four team buttons the same way. Top-left adds to blueScore
    ''' (Label1), top-right to yellowScore (Label3), bottom-right to greenScore (Label4) and
    ''' bottom-left to redScore (Label5). Keep that mapping when copying a handler, because a given
    ''' position always uses the same team image in every panel.
    ''' </summary>
    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        ' Adding before writing the label means the label always shows the total that includes
        ' this click. The Integer becomes the label text by implicit conversion, which compiles
        ' only with Option Strict Off. Example: if blueScore is 4, this click makes it 5 and
        ' Label1 shows "5".
        blueScore = blueScore + 1
        Label1.Text = blueScore
        ' Hiding the panel ends the question. Its opener is already hidden, so nothing in this
        ' class shows Panel2 again, and another team cannot also score on it.
        Panel2.Visible = False
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        yellowScore = yellowScore + 1
        Label3.Text = yellowScore
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Score shown in Label4 (ForestGreen), kept the same way as blueScore.
    ''' </summary>
    Dim greenScore As Integer
    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        greenScore = greenScore + 1
        Label4.Text = greenScore
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Score shown in Label5 (Red), kept the same way as blueScore.
    ''' </summary>
    Dim redScore As Integer
    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        redScore = redScore + 1
        Label5.Text = redScore
        Panel2.Visible = False
    End Sub

    ''' <summary>
    ''' Panel3 is the 2-point question of the first group. From this panel on, the four handlers use
    ''' consecutive picture numbers in the order green, red, yellow, blue (here 18, 19, 20, 21).
    ''' Only Panel2 runs 14 to 17 as blue, yellow, green, red.
    ''' </summary>
    Private Sub PictureBox21_Click(sender As Object, e As EventArgs) Handles PictureBox21.Click
        blueScore = blueScore + 2
        Label1.Text = blueScore
        Panel3.Visible = False
    End Sub

    Private Sub PictureBox20_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click
        yellowScore = yellowScore + 2
        Label3.Text = yellowScore
        Panel3.Visible = False
    End Sub

    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        greenScore = greenScore + 2
        Label4.Text = greenScore
        Panel3.Visible = False
    End Sub

    Private Sub PictureBox19_Click(sender As Object, e As EventArgs) Handles PictureBox19.Click
        redScore = redScore + 2
        Label5.Text = redScore
        Panel3.Visible = False
    End Sub

    ''' <summary>
    ''' Panel4 is worth 3. Example: if blue takes Panel2 (+1) and then Panel4 (+3), blueScore goes
    ''' from 0 to 1 to 4 and Label1 ends at "4".
    ''' </summary>
    Private Sub PictureBox25_Click(sender As Object, e As EventArgs) Handles PictureBox25.Click
        blueScore = blueScore + 3
        Label1.Text = blueScore
        Panel4.Visible = False
    End Sub

    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        yellowScore = yellowScore + 3
        Label3.Text = yellowScore
        Panel4.Visible = False
    End Sub

    Private Sub PictureBox22_Click(sender As Object, e As EventArgs) Handles PictureBox22.Click
        greenScore = greenScore + 3
        Label4.Text = greenScore
        Panel4.Visible = False
    End Sub

    Private Sub PictureBox23_Click(sender As Object, e As EventArgs) Handles PictureBox23.Click
        redScore = redScore + 3
        Label5.Text = redScore
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Panel5 restarts the 1, 2, 3 cycle. A panel's value can be read off its number: Panel2 + 3k
    ''' scores 1, Panel3 + 3k scores 2, and Panel4 + 3k scores 3, for k from 0 to 3.
    ''' </summary>
    Private Sub PictureBox29_Click(sender As Object, e As EventArgs) Handles PictureBox29.Click
        blueScore = blueScore + 1
        Label1.Text = blueScore
        Panel5.Visible = False
    End Sub

    Private Sub PictureBox28_Click(sender As Object, e As EventArgs) Handles PictureBox28.Click
        yellowScore = yellowScore + 1
        Label3.Text = yellowScore
        Panel5.Visible = False
    End Sub

    Private Sub PictureBox26_Click(sender As Object, e As EventArgs) Handles PictureBox26.Click
        greenScore = greenScore + 1
        Label4.Text = greenScore
        Panel5.Visible = False
    End Sub

    Private Sub PictureBox27_Click(sender As Object, e As EventArgs) Handles PictureBox27.Click
        redScore = redScore + 1
        Label5.Text = redScore
        Panel5.Visible = False
    End Sub

    Private Sub PictureBox33_Click(sender As Object, e As EventArgs) Handles PictureBox33.Click
        blueScore = blueScore + 2
        Label1.Text = blueScore
        Panel6.Visible = False
    End Sub

    Private Sub PictureBox32_Click(sender As Object, e As EventArgs) Handles PictureBox32.Click
        yellowScore = yellowScore + 2
        Label3.Text = yellowScore
        Panel6.Visible = False
    End Sub

    Private Sub PictureBox30_Click(sender As Object, e As EventArgs) Handles PictureBox30.Click
        greenScore = greenScore + 2
        Label4.Text = greenScore
        Panel6.Visible = False
    End Sub

    Private Sub PictureBox31_Click(sender As Object, e As EventArgs) Handles PictureBox31.Click
        redScore = redScore + 2
        Label5.Text = redScore
        Panel6.Visible = False
    End Sub

    ''' <summary>
    ''' Panel7 closes the second group at 3 points. A team that wins all three panels of one group
    ''' gains 1 + 2 + 3 = 6.
    ''' </summary>
    Private Sub PictureBox37_Click(sender As Object, e As EventArgs) Handles PictureBox37.Click
        blueScore = blueScore + 3
        Label1.Text = blueScore
        Panel7.Visible = False
    End Sub

    Private Sub PictureBox36_Click(sender As Object, e As EventArgs) Handles PictureBox36.Click
        yellowScore = yellowScore + 3
        Label3.Text = yellowScore
        Panel7.Visible = False
    End Sub

    Private Sub PictureBox34_Click(sender As Object, e As EventArgs) Handles PictureBox34.Click
        greenScore = greenScore + 3
        Label4.Text = greenScore
        Panel7.Visible = False
    End Sub

    Private Sub PictureBox35_Click(sender As Object, e As EventArgs) Handles PictureBox35.Click
        redScore = redScore + 3
        Label5.Text = redScore
        Panel7.Visible = False
    End Sub

    Private Sub PictureBox41_Click(sender As Object, e As EventArgs) Handles PictureBox41.Click
        blueScore = blueScore + 1
        Label1.Text = blueScore
        Panel8.Visible = False
    End Sub

    Private Sub PictureBox40_Click(sender As Object, e As EventArgs) Handles PictureBox40.Click
        yellowScore = yellowScore + 1
        Label3.Text = yellowScore
        Panel8.Visible = False
    End Sub

    Private Sub PictureBox38_Click(sender As Object, e As EventArgs) Handles PictureBox38.Click
        greenScore = greenScore + 1
        Label4.Text = greenScore
        Panel8.Visible = False
    End Sub

    Private Sub PictureBox39_Click(sender As Object, e As EventArgs) Handles PictureBox39.Click
        redScore = redScore + 1
        Label5.Text = redScore
        Panel8.Visible = False
    End Sub

    ''' <summary>
    ''' The point value and the panel are written into each handler separately. Changing a
    ''' question's worth therefore means editing all four of its handlers in the same way, or the
    ''' teams would be scored differently for the same question.
    ''' </summary>
    Private Sub PictureBox45_Click(sender As Object, e As EventArgs) Handles PictureBox45.Click
        blueScore = blueScore + 2
        Label1.Text = blueScore
        Panel9.Visible = False
    End Sub

    Private Sub PictureBox44_Click(sender As Object, e As EventArgs) Handles PictureBox44.Click
        yellowScore = yellowScore + 2
        Label3.Text = yellowScore
        Panel9.Visible = False
    End Sub

    Private Sub PictureBox42_Click(sender As Object, e As EventArgs) Handles PictureBox42.Click
        greenScore = greenScore + 2
        Label4.Text = greenScore
        Panel9.Visible = False
    End Sub

    Private Sub PictureBox43_Click(sender As Object, e As EventArgs) Handles PictureBox43.Click
        redScore = redScore + 2
        Label5.Text = redScore
        Panel9.Visible = False
    End Sub

    Private Sub PictureBox49_Click(sender As Object, e As EventArgs) Handles PictureBox49.Click
        blueScore = blueScore + 3
        Label1.Text = blueScore
        Panel10.Visible = False
    End Sub

    Private Sub PictureBox48_Click(sender As Object, e As EventArgs) Handles PictureBox48.Click
        yellowScore = yellowScore + 3
        Label3.Text = yellowScore
        Panel10.Visible = False
    End Sub

    Private Sub PictureBox46_Click(sender As Object, e As EventArgs) Handles PictureBox46.Click
        greenScore = greenScore + 3
        Label4.Text = greenScore
        Panel10.Visible = False
    End Sub

    Private Sub PictureBox47_Click(sender As Object, e As EventArgs) Handles PictureBox47.Click
        redScore = redScore + 3
        Label5.Text = redScore
        Panel10.Visible = False
    End Sub

    ''' <summary>
    ''' Panel11, opened by PictureBox13, begins the last group of three questions.
    ''' </summary>
    Private Sub PictureBox53_Click(sender As Object, e As EventArgs) Handles PictureBox53.Click
        blueScore = blueScore + 1
        Label1.Text = blueScore
        Panel11.Visible = False
    End Sub

    Private Sub PictureBox52_Click(sender As Object, e As EventArgs) Handles PictureBox52.Click
        yellowScore = yellowScore + 1
        Label3.Text = yellowScore
        Panel11.Visible = False
    End Sub

    Private Sub PictureBox50_Click(sender As Object, e As EventArgs) Handles PictureBox50.Click
        greenScore = greenScore + 1
        Label4.Text = greenScore
        Panel11.Visible = False
    End Sub

    Private Sub PictureBox51_Click(sender As Object, e As EventArgs) Handles PictureBox51.Click
        redScore = redScore + 1
        Label5.Text = redScore
        Panel11.Visible = False
    End Sub

    Private Sub PictureBox57_Click(sender As Object, e As EventArgs) Handles PictureBox57.Click
        blueScore = blueScore + 2
        Label1.Text = blueScore
        Panel12.Visible = False
    End Sub

    Private Sub PictureBox56_Click(sender As Object, e As EventArgs) Handles PictureBox56.Click
        yellowScore = yellowScore + 2
        Label3.Text = yellowScore
        Panel12.Visible = False
    End Sub

    Private Sub PictureBox54_Click(sender As Object, e As EventArgs) Handles PictureBox54.Click
        greenScore = greenScore + 2
        Label4.Text = greenScore
        Panel12.Visible = False
    End Sub

    Private Sub PictureBox55_Click(sender As Object, e As EventArgs) Handles PictureBox55.Click
        redScore = redScore + 2
        Label5.Text = redScore
        Panel12.Visible = False
    End Sub

    ''' <summary>
    ''' Panel13 is the final 3-point question. With four groups of 1 + 2 + 3, one team winning every
    ''' panel would reach 4 × 6 = 24.
    ''' </summary>
    Private Sub PictureBox61_Click(sender As Object, e As EventArgs) Handles PictureBox61.Click
        blueScore = blueScore + 3
        Label1.Text = blueScore
        Panel13.Visible = False
    End Sub

    Private Sub PictureBox60_Click(sender As Object, e As EventArgs) Handles PictureBox60.Click
        yellowScore = yellowScore + 3
        Label3.Text = yellowScore
        Panel13.Visible = False
    End Sub

    Private Sub PictureBox58_Click(sender As Object, e As EventArgs) Handles PictureBox58.Click
        greenScore = greenScore + 3
        Label4.Text = greenScore
        Panel13.Visible = False
    End Sub

    Private Sub PictureBox59_Click(sender As Object, e As EventArgs) Handles PictureBox59.Click
        redScore = redScore + 3
        Label5.Text = redScore
        Panel13.Visible = False
    End Sub

    ''' <summary>
    ''' Reveal handlers only set Visible to True, and nothing in this class hides a label again.
    ''' Scores keep updating while a label is hidden, so revealing it shows the current total. The
    ''' reveal pictures are not in label order: PictureBox62 shows blue (Label1), 63 green (Label4),
    ''' 64 yellow (Label3) and 65 red (Label5).
    ''' </summary>
    Private Sub PictureBox62_Click(sender As Object, e As EventArgs) Handles PictureBox62.Click
        Label1.Visible = True
    End Sub

    Private Sub PictureBox63_Click(sender As Object, e As EventArgs) Handles PictureBox63.Click
        Label4.Visible = True
    End Sub

    Private Sub PictureBox64_Click(sender As Object, e As EventArgs) Handles PictureBox64.Click
        Label3.Visible = True
    End Sub

    Private Sub PictureBox65_Click(sender As Object, e As EventArgs) Handles PictureBox65.Click
        Label5.Visible = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hide rather than Close keeps this form instance and its four totals in memory. Showing
        ' it again would display the same scores.
        Me.Hide()
        ' Form2 is reached through Visual Basic's default form instance. Repeated clicks therefore
        ' show the same Form2 object rather than creating a new one each time.
        Form2.Show()
    End Sub
End Class
