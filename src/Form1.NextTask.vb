' Builds and shows the next arithmetic task when Button1 is clicked, in a turn-based drill for up
' to four players. On a qualifying first click it starts the game clock Timerspillet. Each click
' hands the turn to the next player in a loop bounded by spillermaks and starts that player's
' countdown Timer1 if one was chosen. It then reads that player's number range, draws one of the
' operations ticked for the player, and draws operands under the player's carry setting, leaving
' them in tal and opgavetal and the answer in løsning. Last, it scores the task in "Point" mode
' and lays it out on Label29–31 and three line shapes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Declared locally, so it starts at 0 on every click and the point value built at Opgavee
        ' is not carried into the next task.
        Dim score As Integer
        ' One index shared by every digit-by-digit carry and borrow loop below.
        Dim Loopindex As Integer

        ' If ComboBox17 still shows its prompt text, no game length was picked and every
        ' game-clock step below is skipped. Val reads the leading number of the chosen text, e.g.
        ' "15" gives 15. The copy into nedtællingsinterval happens only while
        ' nedtællingsintervalførstegang is 0. The flag becomes -1 further down, so later clicks
        ' keep whatever value nedtællingsinterval holds by then instead of resetting it.
        If ComboBox17.Text <> "Vælg spilletid (min.)" And nedtællingsintervalførstegang = 0 Then
            nedtællingsinterval = Val(ComboBox17.Text)
        End If
        If ComboBox17.Text <> "Vælg spilletid (min.)" Then
            ' Label10 shows the current value of nedtællingsinterval, which after the first click
            ' is no longer reread from the combo box; Str puts a leading space before a positive
            ' number.
            Label10.Text = Str(nedtællingsinterval)
        End If
        If ComboBox17.Text <> "Vælg spilletid (min.)" Then
            Label9.Text = "min. tilbage"
        End If

        If ComboBox17.Text <> "Vælg spilletid (min.)" Then
            ' Start and Enabled = True both switch the game clock on, and they run on every click
            ' with a picked length, not only the first one.
            Timerspillet.Start()
        End If
        If ComboBox17.Text <> "Vælg spilletid (min.)" Then
            Timerspillet.Enabled = True
        End If
        If ComboBox17.Text <> "Vælg spilletid (min.)" Then
            Panel14.Visible = True
        End If
        ' Set to -1 on every click, whether or not a length was picked, so the game length can be
        ' taken from ComboBox17 only on a click made while the flag is still 0.
        nedtællingsintervalførstegang = -1


        ' Readies the answer area for the new task: TextBox1 is emptied, enabled and shown, while
        ' Panel13 and PictureBox5 are hidden.
        Panel11.Visible = True
        TextBox1.Enabled = True
        TextBox1.Text = ""
        TextBox1.Visible = True
        Panel13.Visible = False
        PictureBox5.Visible = False


        ' Re-enables Button9 through Button19, eleven buttons in all, for the new task.
        Button9.Enabled = True
        Button10.Enabled = True
        Button11.Enabled = True
        Button12.Enabled = True
        Button13.Enabled = True
        Button14.Enabled = True
        Button15.Enabled = True
        Button16.Enabled = True
        Button17.Enabled = True
        Button18.Enabled = True
        Button19.Enabled = True

        ' Button1 hides itself and Button8 appears in its place, so this handler cannot be clicked
        ' again until Button1 is made visible again.
        Button8.Visible = True
        Button1.Visible = False
        Label53.Visible = False

        LineShape2.Visible = True
        LineShape3.Visible = True
        LineShape4.Visible = True

        Button1.Text = ""

        ' Cleared so that Label59 shows a streak text only when the "Point" block near the end
        ' writes one for the current player.
        Label59.Text = ""

        ' A scratch Point reused for every Location assignment below. Point is a structure, so
        ' each assignment copies its X and Y, and changing it afterwards does not move a control
        ' that was already placed.
        Dim SidsteLabelpos As New Point

        ' Round-robin turn: the turn advances while spillertur + 1 is at most spillermaks and
        ' otherwise wraps to 1. With spillermaks = 3 the order is 1, 2, 3; then 3 + 1 = 4 exceeds
        ' 3, so the turn goes back to 1. A spillertur of 0 moves to 1.
        If spillertur + 1 < spillermaks Or spillertur + 1 = spillermaks Then
            spillertur = spillertur + 1
        Else
            spillertur = 1
        End If

        ' Per-player countdown: each player has a combo box (ComboBox3, 6, 9 and 14). Unless it
        ' reads "Ingen nedtælling", Panel15 moves beside that player's row at X 149,
        ' nedtællingsintervalspiller gets the chosen value and Timer1 starts. Label61 is cleared
        ' first, so it stays empty for a player without a countdown.
        Label61.Text = ""
        If spillertur = 1 And ComboBox3.Text <> "Ingen nedtælling" Then
            Panel15.Visible = True
            SidsteLabelpos.X = 149
            SidsteLabelpos.Y = 19
            Panel15.Location = SidsteLabelpos


            ' Val reads the leading number of the combo text, so a choice such as "5" gives 5 both
            ' for nedtællingsintervalspiller and for the Label61 display.
            nedtællingsintervalspiller = Val(ComboBox3.Text)

            Label61.Text = Str(Val(ComboBox3.Text))
            Timer1.Start()
            Timer1.Enabled = True
        End If
        ' Player 2's countdown, read from ComboBox6; Panel15 moves to the second row at Y 103.
        If spillertur = 2 And ComboBox6.Text <> "Ingen nedtælling" Then
            Panel15.Visible = True
            SidsteLabelpos.X = 149
            SidsteLabelpos.Y = 103
            Panel15.Location = SidsteLabelpos
            nedtællingsintervalspiller = Val(ComboBox6.Text)

            Label61.Text = Str(Val(ComboBox6.Text))
            Timer1.Start()
            Timer1.Enabled = True
        End If
        ' Player 3's countdown from ComboBox9, with Panel15 on the third row at Y 194.
        If spillertur = 3 And ComboBox9.Text <> "Ingen nedtælling" Then
            Panel15.Visible = True
            SidsteLabelpos.X = 149
            SidsteLabelpos.Y = 194
            Panel15.Location = SidsteLabelpos

            nedtællingsintervalspiller = Val(ComboBox9.Text)

            Label61.Text = Str(Val(ComboBox9.Text))
            Timer1.Start()
            Timer1.Enabled = True
        End If
        ' Player 4's countdown from ComboBox14, with Panel15 on the fourth row at Y 280.
        If spillertur = 4 And ComboBox14.Text <> "Ingen nedtælling" Then
            Panel15.Visible = True
            SidsteLabelpos.X = 149
            SidsteLabelpos.Y = 280
            Panel15.Location = SidsteLabelpos

            nedtællingsintervalspiller = Val(ComboBox14.Text)


            Label61.Text = Str(Val(ComboBox14.Text))
            Timer1.Start()
            Timer1.Enabled = True
        End If

        ' Panel12 is shown only in "Point" mode, the same condition under which the score is
        ' computed at Opgavee.
        If ComboBox10.Text = "Point" Then
            Panel12.Visible = True
        Else
            Panel12.Visible = False
        End If

        ' The current player's panel among Panel7–10 gets its resource ending in valgt, and the
        ' others get their plain image, which marks whose turn it is.
        If spillertur = 1 Then
            Panel7.BackgroundImage = My.Resources.pointspiller1valgt
        Else
            Panel7.BackgroundImage = My.Resources.pointspiller1
        End If
        If spillertur = 2 Then
            Panel8.BackgroundImage = My.Resources.pointspiller2valgt
        Else
            Panel8.BackgroundImage = My.Resources.pointspiller2
        End If
        If spillertur = 3 Then
            Panel9.BackgroundImage = My.Resources.pointspiller3valgt
        Else
            Panel9.BackgroundImage = My.Resources.pointspiller3
        End If
        If spillertur = 4 Then
            Panel10.BackgroundImage = My.Resources.pointspiller4valgt
        Else
            Panel10.BackgroundImage = My.Resources.pointspiller4
        End If


        ' The range text is read as a one-character minimum at the start and a maximum made of
        ' everything after the first two characters. For lengths 3 to 8, spiller1maks =
        ' Val(Right(text, length − 2)) and spiller1min = Val of the first character. E.g. "1-100"
        ' has 5 characters: Right 3 gives 100 and Mid gives 1. Text shorter than 3 characters is
        ' one number used as both bounds, e.g. "5" gives 5 to 5. Text longer than 8 characters
        ' changes neither bound, so the last values stay.
        If spillertur = 1 Then
            If Len(ComboBox2.Text) = 3 Then
                spiller1maks = Val(Microsoft.VisualBasic.Right(ComboBox2.Text, 1))
                spiller1min = Val(Mid(ComboBox2.Text, 1, 1))
            End If
            If Len(ComboBox2.Text) = 4 Then
                spiller1maks = Val(Microsoft.VisualBasic.Right(ComboBox2.Text, 2))
                spiller1min = Val(Mid(ComboBox2.Text, 1, 1))
            End If
            If Len(ComboBox2.Text) = 5 Then
                spiller1maks = Val(Microsoft.VisualBasic.Right(ComboBox2.Text, 3))
                spiller1min = Val(Mid(ComboBox2.Text, 1, 1))
            End If
            If Len(ComboBox2.Text) = 6 Then
                spiller1maks = Val(Microsoft.VisualBasic.Right(ComboBox2.Text, 4))
                spiller1min = Val(Mid(ComboBox2.Text, 1, 1))
            End If
            If Len(ComboBox2.Text) = 7 Then
                spiller1maks = Val(Microsoft.VisualBasic.Right(ComboBox2.Text, 5))
                spiller1min = Val(Mid(ComboBox2.Text, 1, 1))
            End If
            If Len(ComboBox2.Text) = 8 Then
                spiller1maks = Val(Microsoft.VisualBasic.Right(ComboBox2.Text, 6))
                spiller1min = Val(Mid(ComboBox2.Text, 1, 1))
            End If

            If Len(ComboBox2.Text) < 3 Then
                spiller1maks = Val(ComboBox2.Text)
                spiller1min = Val(ComboBox2.Text)
            End If
        ElseIf spillertur = 2 Then
            ' Player 2's range comes from ComboBox5 under the same length rules. Only the current
            ' player's bounds are refreshed here, so the other players keep their last values.
            If Len(ComboBox5.Text) = 3 Then
                spiller2maks = Val(Microsoft.VisualBasic.Right(ComboBox5.Text, 1))
                spiller2min = Val(Mid(ComboBox5.Text, 1, 1))
            End If
            If Len(ComboBox5.Text) = 4 Then
                spiller2maks = Val(Microsoft.VisualBasic.Right(ComboBox5.Text, 2))
                spiller2min = Val(Mid(ComboBox5.Text, 1, 1))
            End If
            If Len(ComboBox5.Text) = 5 Then
                spiller2maks = Val(Microsoft.VisualBasic.Right(ComboBox5.Text, 3))
                spiller2min = Val(Mid(ComboBox5.Text, 1, 1))
            End If
            If Len(ComboBox5.Text) = 6 Then
                spiller2maks = Val(Microsoft.VisualBasic.Right(ComboBox5.Text, 4))
                spiller2min = Val(Mid(ComboBox5.Text, 1, 1))
            End If
            If Len(ComboBox5.Text) = 7 Then
                spiller2maks = Val(Microsoft.VisualBasic.Right(ComboBox5.Text, 5))
                spiller2min = Val(Mid(ComboBox5.Text, 1, 1))
            End If
            If Len(ComboBox5.Text) = 8 Then
                spiller2maks = Val(Microsoft.VisualBasic.Right(ComboBox5.Text, 6))
                spiller2min = Val(Mid(ComboBox5.Text, 1, 1))
            End If

            If Len(ComboBox5.Text) < 3 Then
                spiller2maks = Val(ComboBox5.Text)
                spiller2min = Val(ComboBox5.Text)
            End If
        ElseIf spillertur = 3 Then
            ' Player 3's range comes from ComboBox8 under the same length rules.
            If Len(ComboBox8.Text) = 3 Then
                spiller3maks = Val(Microsoft.VisualBasic.Right(ComboBox8.Text, 1))
                spiller3min = Val(Mid(ComboBox8.Text, 1, 1))
            End If
            If Len(ComboBox8.Text) = 4 Then
                spiller3maks = Val(Microsoft.VisualBasic.Right(ComboBox8.Text, 2))
                spiller3min = Val(Mid(ComboBox8.Text, 1, 1))
            End If
            If Len(ComboBox8.Text) = 5 Then
                spiller3maks = Val(Microsoft.VisualBasic.Right(ComboBox8.Text, 3))
                spiller3min = Val(Mid(ComboBox8.Text, 1, 1))
            End If
            If Len(ComboBox8.Text) = 6 Then
                spiller3maks = Val(Microsoft.VisualBasic.Right(ComboBox8.Text, 4))
                spiller3min = Val(Mid(ComboBox8.Text, 1, 1))
            End If
            If Len(ComboBox8.Text) = 7 Then
                spiller3maks = Val(Microsoft.VisualBasic.Right(ComboBox8.Text, 5))
                spiller3min = Val(Mid(ComboBox8.Text, 1, 1))
            End If
            If Len(ComboBox8.Text) = 8 Then
                spiller3maks = Val(Microsoft.VisualBasic.Right(ComboBox8.Text, 6))
                spiller3min = Val(Mid(ComboBox8.Text, 1, 1))
            End If

            If Len(ComboBox8.Text) < 3 Then
                spiller3maks = Val(ComboBox8.Text)
                spiller3min = Val(ComboBox8.Text)
            End If
        ElseIf spillertur = 4 Then
            ' Player 4's range comes from ComboBox13 under the same length rules.
            If Len(ComboBox13.Text) = 3 Then
                spiller4maks = Val(Microsoft.VisualBasic.Right(ComboBox13.Text, 1))
                spiller4min = Val(Mid(ComboBox13.Text, 1, 1))
            End If
            If Len(ComboBox13.Text) = 4 Then
                spiller4maks = Val(Microsoft.VisualBasic.Right(ComboBox13.Text, 2))
                spiller4min = Val(Mid(ComboBox13.Text, 1, 1))
            End If
            If Len(ComboBox13.Text) = 5 Then
                spiller4maks = Val(Microsoft.VisualBasic.Right(ComboBox13.Text, 3))
                spiller4min = Val(Mid(ComboBox13.Text, 1, 1))
            End If
            If Len(ComboBox13.Text) = 6 Then
                spiller4maks = Val(Microsoft.VisualBasic.Right(ComboBox13.Text, 4))
                spiller4min = Val(Mid(ComboBox13.Text, 1, 1))
            End If
            If Len(ComboBox13.Text) = 7 Then
                spiller4maks = Val(Microsoft.VisualBasic.Right(ComboBox13.Text, 5))
                spiller4min = Val(Mid(ComboBox13.Text, 1, 1))
            End If
            If Len(ComboBox13.Text) = 8 Then
                spiller4maks = Val(Microsoft.VisualBasic.Right(ComboBox13.Text, 6))
                spiller4min = Val(Mid(ComboBox13.Text, 1, 1))
            End If

            If Len(ComboBox13.Text) < 3 Then
                spiller4maks = Val(ComboBox13.Text)
                spiller4min = Val(ComboBox13.Text)
            End If
        End If

        'Hvis plus
        If spillertur = 1 Then
' Operation draw for player 1. Int(4 * Rnd() + 1) gives 1 to 4, and these jumps send 1 to
' addition, 2 to subtraction, 3 to multiplication and 4 to division. A draw whose checkbox
' (CheckBox1–4) is unticked loops back for another draw, so only ticked operations come out.
' opgavetype is a form field and is read again at Opgavee for scoring and layout.
Spiller1plus:
            Randomize()
            opgavetype = Int((4 * Rnd()) + 1)
            If opgavetype = 1 And CheckBox1.Checked = True Then GoTo Plus
            If opgavetype = 2 And CheckBox2.Checked = True Then GoTo Minus
            If opgavetype = 3 And CheckBox3.Checked = True Then GoTo Gange
            If opgavetype = 4 And CheckBox4.Checked = True Then GoTo Division

            GoTo Spiller1plus

' Every operand draw in this method has the form Int((maks − min + 1) * Rnd() + min). Because Rnd
' is at least 0 and below 1, this gives a whole number from min to maks inclusive, e.g. min 1 and
' maks 10 give Int(10 * Rnd() + 1), which is 1 to 10. ComboBox11 picks the carry rule: only "Uden
' overgang" takes the carry-free path, and any other text uses the draws that follow.
Plus:
            Randomize()
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            If ComboBox11.Text = "Med overgang" Then

            ElseIf ComboBox11.Text = "Uden overgang" Then
                GoTo Ikkeovergangenplus
            End If
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            ' When the range collapses to one number (min = maks), opgavetal is fixed at it and
            ' tal runs from 1 to 10 × maks. E.g. the setting "5" gives 5 + tal with tal from 1 to
            ' 50.
            If spiller1maks = spiller1min Then
                opgavetal = spiller1maks
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            ' With a minimum other than 1 and a real range, opgavetal stays in range but tal
            ' widens to 1 to 10 × maks. E.g. min 2 and maks 10 let tal go up to 100.
            If spiller1min <> 1 And spiller1maks <> spiller1min Then
                opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            GoTo Plusovergang

' Carry-free addition: the same draws as above, then the pair is checked column by column. Any
' column whose digits add to more than 9 jumps back here for a fresh pair. Str puts a leading
' space before a positive number, so the lengths include it, and that column counts as 0 in the
' sums.
Ikkeovergangenplus:
            Randomize()
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            If spiller1maks = spiller1min Then
                opgavetal = spiller1maks
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller1min <> 1 And spiller1maks <> spiller1min Then
                opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            talomvendt = ""
            opgavetalomvendt = ""
            ' Equal lengths: the two strings already line up by place value from the left, so
            ' position i compares like digits. E.g. 34 + 25 checks 3 + 2 and 4 + 5, neither over
            ' 9, and is kept, while 36 + 25 fails on 6 + 5.
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) + Val((Mid(Str(opgavetal), Loopindex, 1))) > 9 Then
                        GoTo Ikkeovergangenplus

                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    ' Different lengths: both strings are reversed by prepending each character,
                    ' so position 1 holds each number's units digit and the columns align by place
                    ' value despite the length gap. E.g. 123 and 45 become "321 " and "54 ",
                    ' giving 3 + 5, 2 + 4, then 1 against a space.
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                ' The check runs to the length of the longer number (tal here), so every column of
                ' the longer number is compared.
                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Ikkeovergangenplus

                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                ' Mirror case in which opgavetal is the longer number; the loop runs to its
                ' length.
                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Ikkeovergangenplus

                    End If
                Next
            End If

' Both addition paths end here. løsning takes the sum, and control jumps to Opgavee past all the
' players' blocks.
Plusovergang:
            løsning = tal + opgavetal
            GoTo Opgavee

' Subtraction for player 1. ComboBox11 again chooses the rule: "Uden overgang" goes to the
' borrow-free path, and any other text falls into Overgangenminus.
Minus:
            Randomize()
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            If ComboBox11.Text = "Med overgang" Then

            ElseIf ComboBox11.Text = "Uden overgang" Then
                GoTo Ikkeovergangenminus
            End If

' Draws pairs until tal − opgavetal is positive and loops on a zero or negative difference. With
' the single-number setting "5", opgavetal is 5, so only a tal from 6 to 50 is kept.
Overgangenminus:
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            If spiller1maks = spiller1min Then
                opgavetal = spiller1maks
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller1min <> 1 And spiller1maks <> spiller1min Then
                opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If tal - opgavetal <= 0 Then
                GoTo Overgangenminus
            Else
                GoTo Opgavetal1synes
            End If

' Borrow-free subtraction: the same draws, then any column in which tal's digit is smaller than
' opgavetal's restarts at Minus, which rereads ComboBox11 before drawing again. E.g. 58 − 23
' checks 5 − 2 and 8 − 3, both non-negative, and is kept; 52 − 23 fails on 2 − 3.
Ikkeovergangenminus:
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            If spiller1maks = spiller1min Then
                opgavetal = spiller1maks
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller1min <> 1 And spiller1maks <> spiller1min Then
                opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
                tal = Int((((spiller1maks * 10) - 1 + 1) * Rnd() + 1))
            End If


            talomvendt = ""
            opgavetalomvendt = ""
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) - Val((Mid(Str(opgavetal), Loopindex, 1))) < 0 Then
                        GoTo Minus

                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.

                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    ' The strings are reversed as in the addition check, so position 1 compares
                    ' the units digits.
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus
                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    ' When tal has fewer digits than opgavetal, tal is the smaller number, so even
                    ' a pair that passed the columns would be rejected by the positive-result test
                    ' at Opgavetal1synes.
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus

                    End If
                Next
            End If
' Shared end of both subtraction paths: løsning = tal − opgavetal, and a zero or negative result
' starts over at Minus, so a subtraction task here keeps a positive answer.
Opgavetal1synes:
            løsning = tal - opgavetal
            If løsning <= 0 Then
                GoTo Minus
            Else
                GoTo Opgavee
            End If

' Multiplication: opgavetal comes from the player's range. tal comes from the same range while
' maks is at most 100, but from min to 100 when maks is above 100. E.g. "1-1000" pairs an
' opgavetal of up to 1000 with a tal of up to 100. The maks < 11 and 11-to-100 branches use
' identical draws.
Gange:
            Randomize()
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            If spiller1maks < 11 Then
                tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            End If
            If spiller1maks > 10 And spiller1maks < 101 Then
                tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            End If
            If spiller1maks > 100 Then
                tal = (Int((100 - spiller1min + 1) * Rnd() + (spiller1min)))
            End If
            ' With a minimum other than 1, both draws are replaced: opgavetal comes from the range
            ' and tal from 1 to 10, since Int(10 * Rnd() + 1) covers 1 through 10.
            If spiller1min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
                tal = Int(((10 - 1) + 1) * Rnd() + 1)
            End If


            ' Every multiplication pair is accepted as drawn; løsning is the product and control
            ' goes straight to Opgavee.
            løsning = tal * opgavetal
            GoTo Opgavee

' Division: the divisor opgavetal comes from the player's range, and the dividend tal follows the
' same caps as in multiplication.
Division:
            Randomize()
            opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            If spiller1maks < 11 Then
                tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            End If
            If spiller1maks > 10 And spiller1maks < 101 Then
                tal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
            End If
            If spiller1maks > 100 Then
                tal = (Int((100 - spiller1min + 1) * Rnd() + (spiller1min)))
            End If
            ' With a minimum other than 1, tal is drawn from opgavetal up to 10 × maks. E.g.
            ' opgavetal 4 and maks 9 give Int(87 * Rnd() + 4), which is 4 to 90.
            If spiller1min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller1maks - spiller1min + 1) * Rnd() + (spiller1min)))
                tal = Int(((10 * spiller1maks) - opgavetal + 1) * Rnd() + opgavetal)
            End If

            ' Only exact quotients are kept: if Fix(løsning) differs from løsning, the whole
            ' division draw repeats. E.g. 12 and 4 give 3 and pass. There is no jump here, so
            ' control leaves through the End If, skips the other players' blocks because their
            ' spillertur tests fail, and reaches Opgavee.
            løsning = tal / opgavetal
            If Fix(løsning) = løsning Then

            Else
                GoTo Division
            End If
        End If


        'Hvis person 2:

        If spillertur = 2 Then
' Operation draw for player 2, with the same mapping as player 1 but using CheckBox5–8 and the
' labels suffixed 1.
Spiller2plus:
            Randomize()
            opgavetype = Int((4 * Rnd()) + 1)
            If opgavetype = 1 And CheckBox5.Checked = True Then GoTo Plus1
            If opgavetype = 2 And CheckBox6.Checked = True Then GoTo Minus1
            If opgavetype = 3 And CheckBox7.Checked = True Then GoTo Gange1
            If opgavetype = 4 And CheckBox8.Checked = True Then GoTo Division1

            GoTo Spiller2plus


' Player 2's addition uses spiller2min and spiller2maks, with ComboBox4 choosing the carry rule.
' Only "Uden overgang" jumps to the carry-free path.
Plus1:
            Randomize()
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If ComboBox4.Text = "Med overgang" Then

            ElseIf ComboBox4.Text = "Uden overgang" Then
                GoTo Ikkeovergangenplus1
            End If
            ' As in player 1's block, any carry text other than "Uden overgang" uses these draws,
            ' including the single-number and non-1-minimum cases that let tal reach 10 ×
            ' spiller2maks.
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If spiller2maks = spiller2min Then
                opgavetal = spiller2maks
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller2min <> 1 And spiller2maks <> spiller2min Then
                opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            GoTo Plusovergang1
' Carry-free addition for player 2: a column summing above 9 loops back here for a fresh pair, and
' the column logic matches player 1's.
Ikkeovergangenplus1:
            Randomize()
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If spiller2maks = spiller2min Then
                opgavetal = spiller2maks
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller2min <> 1 And spiller2maks <> spiller2min Then
                opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            talomvendt = ""
            opgavetalomvendt = ""
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) + Val((Mid(Str(opgavetal), Loopindex, 1))) > 9 Then
                        GoTo Ikkeovergangenplus1

                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Ikkeovergangenplus1

                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Ikkeovergangenplus1

                    End If
                Next
            End If

' Both of player 2's addition paths end here with the sum in løsning.
Plusovergang1:
            løsning = tal + opgavetal
            GoTo Opgavee

' Player 2's subtraction; ComboBox4 picks between Overgangenminus1 and the borrow-free path.
Minus1:
            Randomize()
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If ComboBox4.Text = "Med overgang" Then

            ElseIf ComboBox4.Text = "Uden overgang" Then
                GoTo Ikkeovergangenminus1
            End If

' Repeats the draw until tal − opgavetal is positive, just as for player 1.
Overgangenminus1:
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If spiller2maks = spiller2min Then
                opgavetal = spiller2maks
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller2min <> 1 And spiller2maks <> spiller2min Then
                opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If tal - opgavetal <= 0 Then
                GoTo Overgangenminus1
            Else
                GoTo Opgavetal1synes1
            End If
' Borrow-free subtraction for player 2; a column needing a borrow restarts at Minus1.
Ikkeovergangenminus1:
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If spiller2maks = spiller2min Then
                opgavetal = spiller2maks
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller2min <> 1 And spiller2maks <> spiller2min Then
                opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
                tal = Int((((spiller2maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            talomvendt = ""
            opgavetalomvendt = ""
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) - Val((Mid(Str(opgavetal), Loopindex, 1))) < 0 Then
                        GoTo Minus1

                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus1
                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus1

                    End If
                Next
            End If
' The positive-result test for player 2, which sends a zero or negative difference back to Minus1.
Opgavetal1synes1:
            løsning = tal - opgavetal
            If løsning <= 0 Then
                GoTo Minus1
            Else
                GoTo Opgavee
            End If


' Player 2's multiplication with the same caps as player 1: tal is limited to 100 when
' spiller2maks exceeds 100, and to 1–10 when spiller2min is not 1.
Gange1:

            Randomize()
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If spiller2maks < 11 Then
                tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            End If
            If spiller2maks > 10 And spiller2maks < 101 Then
                tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            End If
            If spiller2maks > 100 Then
                tal = (Int((100 - spiller2min + 1) * Rnd() + (spiller2min)))
            End If
            If spiller2min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
                tal = Int(((10 - 1) + 1) * Rnd() + 1)
            End If

            løsning = tal * opgavetal
            GoTo Opgavee

' Player 2's division: with spiller2min other than 1 the dividend runs from opgavetal to 10 ×
' spiller2maks, and a non-whole quotient repeats the draw before control falls through to Opgavee.
Division1:

            Randomize()
            opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            If spiller2maks < 11 Then
                tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            End If
            If spiller2maks > 10 And spiller2maks < 101 Then
                tal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
            End If
            If spiller2maks > 100 Then
                tal = (Int((100 - spiller2min + 1) * Rnd() + (spiller2min)))
            End If
            If spiller2min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller2maks - spiller2min + 1) * Rnd() + (spiller2min)))
                tal = Int(((10 * spiller2maks) - opgavetal + 1) * Rnd() + opgavetal)
            End If

            løsning = tal / opgavetal
            If Fix(løsning) = løsning Then

            Else
                GoTo Division1
            End If

        End If

        If spillertur = 3 Then
' Operation draw for player 3, using CheckBox9–12 and the labels suffixed 2.
Spiller3plus:
            Randomize()
            opgavetype = Int((4 * Rnd()) + 1)
            If opgavetype = 1 And CheckBox9.Checked = True Then GoTo Plus2
            If opgavetype = 2 And CheckBox10.Checked = True Then GoTo Minus2
            If opgavetype = 3 And CheckBox11.Checked = True Then GoTo Gange2
            If opgavetype = 4 And CheckBox12.Checked = True Then GoTo Division2
            GoTo Spiller3plus


' Player 3's addition uses spiller3min and spiller3maks, with ComboBox7 choosing the carry rule.
Plus2:
            Randomize()
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If ComboBox7.Text = "Med overgang" Then

            ElseIf ComboBox7.Text = "Uden overgang" Then
                GoTo Ikkeovergangenplus2
            End If
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If spiller3maks = spiller3min Then
                opgavetal = spiller3maks
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller3min <> 1 And spiller3maks <> spiller3min Then
                opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            GoTo Plusovergang2

' Carry-free addition for player 3. A failing column jumps to Plus2 rather than here, so the retry
' first makes a new draw at Plus2 and rereads ComboBox7 before coming back.
Ikkeovergangenplus2:
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If spiller3maks = spiller3min Then
                opgavetal = spiller3maks
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller3min <> 1 And spiller3maks <> spiller3min Then
                opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            talomvendt = ""
            opgavetalomvendt = ""
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) + Val((Mid(Str(opgavetal), Loopindex, 1))) > 9 Then
                        GoTo Plus2

                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then

                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Plus2

                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Plus2

                    End If
                Next
            End If

' Player 3's addition result.
Plusovergang2:
            løsning = tal + opgavetal
            GoTo Opgavee

' Player 3's subtraction; ComboBox7 picks the rule.
Minus2:
            Randomize()
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If ComboBox7.Text = "Med overgang" Then

            ElseIf ComboBox7.Text = "Uden overgang" Then
                GoTo Ikkeovergangenminus2
            End If

' Repeats the draw until tal − opgavetal is positive.
Overgangenminus2:
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If spiller3maks = spiller3min Then
                opgavetal = spiller3maks
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller3min <> 1 And spiller3maks <> spiller3min Then
                opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If tal - opgavetal <= 0 Then
                GoTo Overgangenminus2
            Else
                GoTo Opgavetal1synes2
            End If

' Borrow-free subtraction for player 3; a column needing a borrow restarts at Minus2.
Ikkeovergangenminus2:
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If spiller3maks = spiller3min Then
                opgavetal = spiller3maks
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller3min <> 1 And spiller3maks <> spiller3min Then
                opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
                tal = Int((((spiller3maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            talomvendt = ""
            opgavetalomvendt = ""
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) - Val((Mid(Str(opgavetal), Loopindex, 1))) < 0 Then
                        GoTo Minus2
                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then

                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus2
                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus2
                    End If
                Next
            End If

' Keeps only a positive difference for player 3 and otherwise restarts at Minus2.
Opgavetal1synes2:
            løsning = tal - opgavetal
            If løsning <= 0 Then
                GoTo Minus2
            Else
                GoTo Opgavee
            End If

' Player 3's multiplication under the same caps, with spiller3maks and spiller3min.
Gange2:

            Randomize()
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If spiller3maks < 11 Then
                tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            End If
            If spiller3maks > 10 And spiller3maks < 101 Then
                tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            End If
            If spiller3maks > 100 Then
                tal = (Int((100 - spiller3min + 1) * Rnd() + (spiller3min)))
            End If
            If spiller3min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
                tal = Int(((10 - 1) + 1) * Rnd() + 1)
            End If

            løsning = tal * opgavetal
            GoTo Opgavee

' Player 3's division; a non-whole quotient repeats the draw before control falls through to
' Opgavee.
Division2:

            Randomize()
            opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            If spiller3maks < 11 Then
                tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            End If
            If spiller3maks > 10 And spiller3maks < 101 Then
                tal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
            End If
            If spiller3maks > 100 Then
                tal = (Int((100 - spiller3min + 1) * Rnd() + (spiller3min)))
            End If
            If spiller3min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller3maks - spiller3min + 1) * Rnd() + (spiller3min)))
                tal = Int(((10 * spiller3maks) - opgavetal + 1) * Rnd() + opgavetal)
            End If

            løsning = tal / opgavetal
            If Fix(løsning) = løsning Then

            Else
                GoTo Division2
            End If

        End If


        If spillertur = 4 Then
' Operation draw for player 4, using CheckBox13–16 and the labels suffixed 3.
Spiller4plus:
            Randomize()
            opgavetype = Int((4 * Rnd()) + 1)
            If opgavetype = 1 And CheckBox13.Checked = True Then GoTo Plus3
            If opgavetype = 2 And CheckBox14.Checked = True Then GoTo Minus3
            If opgavetype = 3 And CheckBox15.Checked = True Then GoTo Gange3
            If opgavetype = 4 And CheckBox16.Checked = True Then GoTo Division3

            GoTo Spiller4plus

' Player 4's addition uses spiller4min and spiller4maks, with ComboBox12 choosing the carry rule.
Plus3:
            Randomize()
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If ComboBox12.Text = "Med overgang" Then

            ElseIf ComboBox12.Text = "Uden overgang" Then
                GoTo Ikkeovergangenplus3
            End If
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If spiller4maks = spiller4min Then
                opgavetal = spiller4maks
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller4min <> 1 And spiller4maks <> spiller4min Then
                opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            GoTo Plusovergang3
' Carry-free addition for player 4; like player 3's, a failing column jumps back to Plus3, which
' draws again and rereads ComboBox12.
Ikkeovergangenplus3:
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If spiller4maks = spiller4min Then
                opgavetal = spiller4maks
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller4min <> 1 And spiller4maks <> spiller4min Then
                opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            talomvendt = ""
            opgavetalomvendt = ""
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) + Val((Mid(Str(opgavetal), Loopindex, 1))) > 9 Then
                        GoTo Plus3

                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Plus3

                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) + Val((Mid(opgavetalomvendt, Loopindex, 1))) > 9 Then
                        GoTo Plus3

                    End If
                Next
            End If

' Player 4's addition result.
Plusovergang3:
            løsning = tal + opgavetal
            GoTo Opgavee

' Player 4's subtraction; ComboBox12 picks the rule.
Minus3:
            Randomize()
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If ComboBox12.Text = "Med overgang" Then

            ElseIf ComboBox12.Text = "Uden overgang" Then
                GoTo Ikkeovergangenminus3
            End If

' Repeats the draw until tal − opgavetal is positive.
Overgangenminus3:
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If spiller4maks = spiller4min Then
                opgavetal = spiller4maks
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller4min <> 1 And spiller4maks <> spiller4min Then
                opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If tal - opgavetal <= 0 Then
                GoTo Overgangenminus3
            Else
                GoTo Opgavetal1synes3
            End If

' Borrow-free subtraction for player 4; a column needing a borrow restarts at Minus3.
Ikkeovergangenminus3:
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If spiller4maks = spiller4min Then
                opgavetal = spiller4maks
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If
            If spiller4min <> 1 And spiller4maks <> spiller4min Then
                opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
                tal = Int((((spiller4maks * 10) - 1 + 1) * Rnd() + 1))
            End If

            talomvendt = ""
            opgavetalomvendt = ""
            If Len(Str(tal)) = Len(Str(opgavetal)) Then
                talelleropgavetal = Len(Str(tal))
                talslut = 1

                For Loopindex = talslut To talelleropgavetal
                    If Val((Mid(Str(tal), Loopindex, 1))) - Val((Mid(Str(opgavetal), Loopindex, 1))) < 0 Then
                        GoTo Minus3
                    End If
                Next
            ElseIf Len(Str(tal)) > Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(tal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus3
                    End If
                Next
            ElseIf Len(Str(tal)) < Len(Str(opgavetal)) Then
                'tæl antal bogstaver i det største tal.


                'Læg tal fra venstre (f.eks. 420) mod venstre i opgavetal
                For Loopindex = 1 To (Len(Str(tal)))
                    talomvendt = (Mid((Str(tal)), Loopindex, 1)) & talomvendt
                Next


                For Loopindex = 1 To (Len(Str(opgavetal)))
                    opgavetalomvendt = (Mid((Str(opgavetal)), Loopindex, 1)) & opgavetalomvendt
                Next

                For Loopindex = 1 To Len(Str(opgavetal))
                    If Val((Mid(talomvendt, Loopindex, 1))) - Val((Mid(opgavetalomvendt, Loopindex, 1))) < 0 Then
                        GoTo Minus3
                    End If
                Next
            End If

' Keeps only a positive difference for player 4 and otherwise restarts at Minus3.
Opgavetal1synes3:
            løsning = tal - opgavetal
            If løsning <= 0 Then
                GoTo Minus3
            Else
                GoTo Opgavee
            End If

' Player 4's multiplication under the same caps, with spiller4maks and spiller4min.
Gange3:

            Randomize()
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If spiller4maks < 11 Then
                tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            End If
            If spiller4maks > 10 And spiller4maks < 101 Then
                tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            End If
            If spiller4maks > 100 Then
                tal = (Int((100 - spiller4min + 1) * Rnd() + (spiller4min)))
            End If

            If spiller4min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
                tal = Int(((10 - 1) + 1) * Rnd() + 1)
            End If

            løsning = tal * opgavetal
            GoTo Opgavee

' Player 4's division; with spiller4min other than 1 the dividend runs from opgavetal to 10 ×
' spiller4maks.
Division3:

            Randomize()
            opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            If spiller4maks < 11 Then
                tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            End If
            If spiller4maks > 10 And spiller4maks < 101 Then
                tal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
            End If
            If spiller4maks > 100 Then
                tal = (Int((100 - spiller4min + 1) * Rnd() + (spiller4min)))
            End If

            If spiller4min <> 1 Then
                Randomize()
                opgavetal = (Int((spiller4maks - spiller4min + 1) * Rnd() + (spiller4min)))
                tal = Int(((10 * spiller4maks) - opgavetal + 1) * Rnd() + opgavetal)
            End If

            løsning = tal / opgavetal
            ' A non-whole quotient repeats player 4's division draw, and a whole one falls out of
            ' the block straight into Opgavee.
            If Fix(løsning) = løsning Then

            Else
                GoTo Division3
            End If

        End If
' Every addition and subtraction path jumps here, and the division and multiplication paths arrive
' either by a jump or by falling out of their block, so scoring and layout see the final tal,
' opgavetal, løsning and opgavetype.
Opgavee:

        ' The point value is built in score starting from 1, then adds a size bonus for each
        ' operand by digit count: 1, 2 or 3 for that many digits and 4 for more than 3. It adds
        ' the streak + 1 when the current player's streak is above 3, and 1 more for
        ' multiplication or division. E.g. 23 * 7 with a streak of 5 gives 1 + 1 + 2 + 6 + 1 = 11.
        If ComboBox10.Text = "Point" Then
            score = score + 1

            ' Len(Str(x)) − 1 is the digit count, because Str adds a leading space for a positive
            ' number; e.g. Str(7) has length 2, so 7 counts as one digit.
            If Len(Str(opgavetal)) - 1 = 1 Then
                score = score + 1
            End If
            If Len(Str(opgavetal)) - 1 = 2 Then
                score = score + 2
            End If
            If Len(Str(opgavetal)) - 1 = 3 Then
                score = score + 3
            End If
            If Len(Str(opgavetal)) - 1 > 3 Then
                score = score + 4
            End If


            If Len(Str(tal)) - 1 = 1 Then
                score = score + 1
            End If
            If Len(Str(tal)) - 1 = 2 Then
                score = score + 2
            End If
            If Len(Str(tal)) - 1 = 3 Then
                score = score + 3
            End If
            If Len(Str(tal)) - 1 > 3 Then
                score = score + 4
            End If

            ' The streak counters spiller1strike–spiller4strike are only read here. The bonus
            ' starts at a streak of 4, which adds 5 points.
            If spillertur = 1 And spiller1strike > 3 Then
                score = score + spiller1strike + 1
            End If
            If spillertur = 2 And spiller2strike > 3 Then
                score = score + spiller2strike + 1
            End If
            If spillertur = 3 And spiller3strike > 3 Then
                score = score + spiller3strike + 1
            End If
            If spillertur = 4 And spiller4strike > 3 Then
                score = score + spiller4strike + 1
            End If
            ' Multiplication (3) and division (4) earn one extra point over addition and
            ' subtraction.
            If opgavetype = 3 Then
                score = score + 1
            End If
            If opgavetype = 4 Then
                score = score + 1
            End If

            ' The total is shown in Label56 and score is zeroed afterwards.
            Label56.Text = score
            score = 0
        End If


        ' The plural lines run for any positive streak, and the singular lines after them
        ' overwrite the text when the streak is exactly 1. So 1 gives " 1 opgave i streg." while 3
        ' gives " 3 opgaver i streg.", and a streak of 0 leaves Label59 empty from the earlier
        ' clear.
        If ComboBox10.Text = "Point" Then
            If spillertur = 1 And spiller1strike > 0 Then Label59.Text = Str(spiller1strike) + " opgaver i streg."
            If spillertur = 2 And spiller2strike > 0 Then Label59.Text = Str(spiller2strike) + " opgaver i streg."
            If spillertur = 3 And spiller3strike > 0 Then Label59.Text = Str(spiller3strike) + " opgaver i streg."
            If spillertur = 4 And spiller4strike > 0 Then Label59.Text = Str(spiller4strike) + " opgaver i streg."
            If spillertur = 1 And spiller1strike = 1 Then Label59.Text = Str(spiller1strike) + " opgave i streg."
            If spillertur = 2 And spiller2strike = 1 Then Label59.Text = Str(spiller2strike) + " opgave i streg."
            If spillertur = 3 And spiller3strike = 1 Then Label59.Text = Str(spiller3strike) + " opgave i streg."
            If spillertur = 4 And spiller4strike = 1 Then Label59.Text = Str(spiller4strike) + " opgave i streg."

        End If
        ' Label29 gets tal without a leading space, Label30 the operator sign and Label31
        ' Str(opgavetal) with its leading space. Addition and subtraction follow ComboBox16: only
        ' "Vandret" jumps to the row layout, so any other text, "Lodret" included, gets the
        ' stacked layout.
        If opgavetype = 1 Then

            Label29.Text = tal
            Label30.Text = "+"
            Label31.Text = Str(opgavetal)
            If ComboBox16.Text = "Lodret" Then

            ElseIf ComboBox16.Text = "Vandret" Then

                GoTo vandret
            End If

            ' Stacked layout: both numbers are right-aligned at x 480 by subtracting each label's
            ' width, with tal at y 30 above and opgavetal at y 100 below, and the sign at x 220.
            ' E.g. a 90-px-wide label sits at x 390. The texts are set before the widths are read,
            ' so the positions follow the new numbers.
            SidsteLabelpos.X = 480 - Label29.Width
            SidsteLabelpos.Y = 30
            Label29.Location = SidsteLabelpos

            SidsteLabelpos.X = 220
            SidsteLabelpos.Y = 100
            Label30.Location = SidsteLabelpos

            SidsteLabelpos.X = 480 - Label31.Width
            SidsteLabelpos.Y = 100
            Label31.Location = SidsteLabelpos


            ' All three lines span x 240 to 465. In this layout LineShape4 lies on top of
            ' LineShape3 at y 270.
            LineShape2.X1 = 240
            LineShape2.X2 = 465
            LineShape2.Y1 = 180
            LineShape2.Y2 = 180


            LineShape3.X1 = 240
            LineShape3.X2 = 465
            LineShape3.Y1 = 270
            LineShape3.Y2 = 270

            LineShape4.X1 = 240
            LineShape4.X2 = 465
            LineShape4.Y1 = 270
            LineShape4.Y2 = 270

            ' Skips the row layout; lodret is an empty label at the end of this branch, so control
            ' then leaves the If block.
            GoTo lodret

vandret:

            ' Row layout: the labels go left to right at y 40 from x 220, each placed after the
            ' width of the one before it, and Label31 is pulled 20 px back over the end of
            ' Label30. E.g. widths of 60 and 40 put Label30 at x 280 and Label31 at x 300.
            SidsteLabelpos.X = 220
            SidsteLabelpos.Y = 40
            Label29.Location = SidsteLabelpos

            SidsteLabelpos.X = 220 + Label29.Width
            SidsteLabelpos.Y = 40
            Label30.Location = SidsteLabelpos

            SidsteLabelpos.X = 220 + Label29.Width + Label30.Width - 20
            SidsteLabelpos.Y = 40
            Label31.Location = SidsteLabelpos

            LineShape2.X1 = 240
            LineShape2.X2 = 465
            LineShape2.Y1 = 180
            LineShape2.Y2 = 180

            LineShape3.X1 = 240
            LineShape3.X2 = 465
            LineShape3.Y1 = 270
            LineShape3.Y2 = 270

            ' In the row layout LineShape4 moves up to y 120, while the other two lines stay at y
            ' 180 and 270.
            LineShape4.X1 = 240
            LineShape4.X2 = 465
            LineShape4.Y1 = 120
            LineShape4.Y2 = 120

lodret:

        ElseIf opgavetype = 2 Then
            ' Subtraction is laid out like addition, with "-" as the sign and vandret1 and lodret1
            ' as the jump labels.
            Label29.Text = tal
            Label30.Text = "-"
            Label31.Text = Str(opgavetal)
            If ComboBox16.Text = "Lodret" Then

            ElseIf ComboBox16.Text = "Vandret" Then
                GoTo vandret1

            End If

            ' Same stacked positions as for addition: right edges at x 480, with tal above
            ' opgavetal.
            SidsteLabelpos.X = 480 - Label29.Width
            SidsteLabelpos.Y = 30
            Label29.Location = SidsteLabelpos

            SidsteLabelpos.X = 220
            SidsteLabelpos.Y = 100
            Label30.Location = SidsteLabelpos

            SidsteLabelpos.X = 480 - Label31.Width
            SidsteLabelpos.Y = 100
            Label31.Location = SidsteLabelpos

            LineShape2.X1 = 240
            LineShape2.X2 = 465
            LineShape2.Y1 = 180
            LineShape2.Y2 = 180

            LineShape3.X1 = 240
            LineShape3.X2 = 465
            LineShape3.Y1 = 270
            LineShape3.Y2 = 270

            LineShape4.X1 = 240
            LineShape4.X2 = 465
            LineShape4.Y1 = 270
            LineShape4.Y2 = 270

            GoTo lodret1
' Same row positions as for addition, with LineShape4 at y 120.
vandret1:
            SidsteLabelpos.X = 220
            SidsteLabelpos.Y = 40
            Label29.Location = SidsteLabelpos


            SidsteLabelpos.X = 220 + Label29.Width
            SidsteLabelpos.Y = 40
            Label30.Location = SidsteLabelpos


            SidsteLabelpos.X = 220 + Label29.Width + Label30.Width - 20
            SidsteLabelpos.Y = 40
            Label31.Location = SidsteLabelpos

            LineShape2.X1 = 240
            LineShape2.X2 = 465
            LineShape2.Y1 = 180
            LineShape2.Y2 = 180

            LineShape3.X1 = 240
            LineShape3.X2 = 465
            LineShape3.Y1 = 270
            LineShape3.Y2 = 270

            LineShape4.X1 = 240
            LineShape4.X2 = 465
            LineShape4.Y1 = 120
            LineShape4.Y2 = 120

lodret1:


        ElseIf opgavetype = 3 Then
            ' Multiplication ignores ComboBox16 and always uses the row layout, with "*" as the
            ' sign.
            Label29.Text = tal
            Label30.Text = "*"
            Label31.Text = Str(opgavetal)

            SidsteLabelpos.X = 220
            SidsteLabelpos.Y = 40
            Label29.Location = SidsteLabelpos

            SidsteLabelpos.X = 220 + Label29.Width
            SidsteLabelpos.Y = 40
            Label30.Location = SidsteLabelpos

            SidsteLabelpos.X = 220 + Label29.Width + Label30.Width - 20
            SidsteLabelpos.Y = 40
            Label31.Location = SidsteLabelpos

            LineShape2.X1 = 240
            LineShape2.X2 = 465
            LineShape2.Y1 = 180
            LineShape2.Y2 = 180


            LineShape3.X1 = 240
            LineShape3.X2 = 465
            LineShape3.Y1 = 270
            LineShape3.Y2 = 270

            LineShape4.X1 = 240
            LineShape4.X2 = 465
            LineShape4.Y1 = 120
            LineShape4.Y2 = 120

        ElseIf opgavetype = 4 Then
            ' Division also uses the row layout regardless of ComboBox16, with ":" as the sign.
            Label29.Text = tal
            Label30.Text = ":"
            Label31.Text = Str(opgavetal)

            SidsteLabelpos.X = 220
            SidsteLabelpos.Y = 40
            Label29.Location = SidsteLabelpos

            SidsteLabelpos.X = 220 + Label29.Width
            SidsteLabelpos.Y = 40
            Label30.Location = SidsteLabelpos

            SidsteLabelpos.X = 220 + Label29.Width + Label30.Width - 20
            SidsteLabelpos.Y = 40
            Label31.Location = SidsteLabelpos

            LineShape2.X1 = 240
            LineShape2.X2 = 465
            LineShape2.Y1 = 180
            LineShape2.Y2 = 180


            LineShape3.X1 = 240
            LineShape3.X2 = 465
            LineShape3.Y1 = 270
            LineShape3.Y2 = 270

            LineShape4.X1 = 240
            LineShape4.X2 = 465
            LineShape4.Y1 = 120
            LineShape4.Y2 = 120

        End If
        ' Label16 receives player 1's maks and min, løsning, spillertur and spillermaks, separated
        ' by spaces, whichever player's turn it is.
        Label16.Text = Str(spiller1maks) & "     " & Str(spiller1min) & "     " & Str(løsning) & "    " & Str(spillertur) & "   " & Str(spillermaks)

    End Sub

End Class
