' Partial class of Form1 that takes a typed answer and scores it for the player whose turn it is.
' ComboBox16's handler reads the player count from ComboBox1, shows one score panel per player and
' stores the count in spillermaks, which Button8_Click later uses to decide how many score labels
' to refresh. Buttons 9 to 17 build the answer in TextBox1 one digit at a time, appending or
' prepending it according to the radio buttons, until Button8 submits it. Button8_Click locks the
' keypad, stops Timer1, scores the answer against løsning by the mode named in ComboBox10, and
' then shows the solution with a right or wrong mark. The counters, spillertur, løsning,
' opgavetal, tal and opgavetype are form fields that persist between submissions, and nothing here
' resets them.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Label29_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The case is decided by ComboBox1's selected item, not ComboBox16's. Each count shows Panel2
    ''' plus one more panel per extra player, up to Panel5, and always hides Panel1. Any selection
    ''' other than "1" to "4", including none, matches no case and changes nothing.
    ''' </summary>
    Private Sub ComboBox16_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        Select Case ComboBox1.SelectedItem
            Case Is = "1"
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
                ' spillermaks sets which players' labels Button8_Click refreshes after each
                ' answer, so it must match the panels shown here.
                spillermaks = 1
                ' Every valid count shows Button6.
                Button6.Visible = True

            Case Is = "2"
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = False
                Panel5.Visible = False
                spillermaks = 2
                Button6.Visible = True

            Case Is = "3"
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel5.Visible = False
                spillermaks = 3
                Button6.Visible = True

            Case Is = "4"
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel5.Visible = True
                spillermaks = 4
                Button6.Visible = True

        End Select
    End Sub


    ''' <summary>
    ''' Submits the answer in TextBox1. The keypad is locked first, then the scoring mode from
    ''' ComboBox10 updates the current player's figures, and finally the shared steps show the
    ''' solution and a right or wrong mark.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Hiding Button8 and disabling Button9 to Button19 keeps the answer from being edited or
        ' submitted again once it is scored. Button1 is shown as the way on.
        Button8.Visible = False
        Button9.Enabled = False
        Button10.Enabled = False
        Button11.Enabled = False
        Button12.Enabled = False
        Button13.Enabled = False
        Button14.Enabled = False
        Button15.Enabled = False
        Button16.Enabled = False
        Button17.Enabled = False
        Button18.Enabled = False
        Button19.Enabled = False
        Button1.Visible = True

        ' Timer1 stops ticking once the answer is in.
        Timer1.Stop()
        Timer1.Enabled = False



        ' The scoring rule comes from ComboBox10's text. Text matching none of the cases skips
        ' scoring, and only the shared steps after End Select run.
        Select Case ComboBox10.Text
            Case Is = "Rigtig/Forkert"
                'Checks svaret. Hvis svaret er rigtigt ligger den et point til spilleren. Hvis ikke, ligger den et strafpoint til spilleren.
                If spillertur = 1 And Val(TextBox1.Text) = løsning Then 'Nedenfor ligges der en til som spilleren har svaret rigtigt.
                    ' Val reads the leading number in the text, so an empty box counts as 0 and
                    ' "12a" as 12. For a spillertur of 1 to 4, exactly one of that player's two
                    ' counters rises. Any other value changes neither.
                    spiller1rigtig = spiller1rigtig + 1
                End If
                If spillertur = 1 And Val(TextBox1.Text) <> løsning Then ' Nedenfor ligges der en til som spilleren har svaret forkert.
                    spiller1forkert = spiller1forkert + 1
                End If
                If spillertur = 2 And Val(TextBox1.Text) = løsning Then 'Nedenfor ligges der en til som spilleren har svaret rigtigt.
                    spiller2rigtig = spiller2rigtig + 1
                End If
                If spillertur = 2 And Val(TextBox1.Text) <> løsning Then ' Nedenfor ligges der en til som spilleren har svaret forkert.
                    spiller2forkert = spiller2forkert + 1
                End If
                If spillertur = 3 And Val(TextBox1.Text) = løsning Then 'Nedenfor ligges der en til som spilleren har svaret rigtigt.
                    spiller3rigtig = spiller3rigtig + 1
                End If
                If spillertur = 3 And Val(TextBox1.Text) <> løsning Then ' Nedenfor ligges der en til som spilleren har svaret forkert.
                    spiller3forkert = spiller3forkert + 1
                End If
                If spillertur = 4 And Val(TextBox1.Text) = løsning Then 'Nedenfor ligges der en til som spilleren har svaret rigtigt.
                    spiller4rigtig = spiller4rigtig + 1
                End If
                If spillertur = 4 And Val(TextBox1.Text) <> løsning Then ' Nedenfor ligges der en til som spilleren har svaret forkert.
                    spiller4forkert = spiller4forkert + 1
                End If

                ' Only the labels of players in the game are updated. Str puts a leading space
                ' before a non-negative number, so a count of 3 shows as " 3".
                If spillermaks = 1 Then
                    Label2.Text = Str(spiller1rigtig)
                    Label4.Text = Str(spiller1forkert)
                End If

                If spillermaks = 2 Then
                    Label2.Text = Str(spiller1rigtig)
                    Label4.Text = Str(spiller1forkert)
                    Label6.Text = Str(spiller2rigtig)
                    Label8.Text = Str(spiller2forkert)
                End If

                If spillermaks = 3 Then
                    Label2.Text = Str(spiller1rigtig)
                    Label4.Text = Str(spiller1forkert)
                    Label6.Text = Str(spiller2rigtig)
                    Label8.Text = Str(spiller2forkert)
                    Label22.Text = Str(spiller3rigtig)
                    Label24.Text = Str(spiller3forkert)
                End If

                If spillermaks = 4 Then
                    Label2.Text = Str(spiller1rigtig)
                    Label4.Text = Str(spiller1forkert)
                    Label6.Text = Str(spiller2rigtig)
                    Label8.Text = Str(spiller2forkert)
                    Label22.Text = Str(spiller3rigtig)
                    Label24.Text = Str(spiller3forkert)
                    Label26.Text = Str(spiller4rigtig)
                    Label28.Text = Str(spiller4forkert)
                End If

            ' Points mode. A right answer earns a base point plus bonuses for operand length,
            ' streak and task type. A wrong answer subtracts a base point and matching penalties,
            ' and ends the streak.
            Case Is = "Point"
                'Checks svaret. Hvis svaret er rigtigt ligger den et point til spilleren, samt var brikken er og hvor mange strikes spilleren har. Hvis ikke, ligger den et strafpoint til spilleren, alt efter hvor brikken er.
                If spillertur = 1 Then
                    ' The same Val comparison as in Rigtig/Forkert mode decides which branch runs,
                    ' so an empty box is right only when løsning is 0.
                    If Val(TextBox1.Text) = løsning Then


                        ' Worked example: opgavetal 12, tal 7, opgavetype 3 and a streak of 4
                        ' before this answer. That gives +1 base, +2 for two digits, +1 for one
                        ' digit, +5 since the streak becomes 5, and +1 for type 3, so +10 in all.
                        spiller1point = spiller1point + 1
                        ' Str writes a space (or a minus sign) before the number, so Len(Str(x)) -
                        ' 1 is the digit count of a whole number. For example, Str(12) is " 12",
                        ' giving 2 and adding 2 points. Four or more digits add a capped 4.
                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller1point = spiller1point + 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller1point = spiller1point + 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller1point = spiller1point + 3
                        End If
                        If Len(Str(opgavetal)) - 1 > 3 Then
                            spiller1point = spiller1point + 4
                        End If
                        ' tal earns the same digit bonus as opgavetal, counted on its own, so both
                        ' operands add to the reward.
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller1point = spiller1point + 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller1point = spiller1point + 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller1point = spiller1point + 3
                        End If
                        If Len(Str(tal)) - 1 > 3 Then
                            spiller1point = spiller1point + 4
                        End If

                        ' spiller1strike counts consecutive right answers. From the fifth in a row
                        ' the whole streak is added on top, so the fifth gives +5 and the sixth
                        ' +6.
                        spiller1strike = spiller1strike + 1
                        If spiller1strike > 4 Then
                            spiller1point = spiller1point + spiller1strike
                        End If

                        ' Task types 3 and 4 are worth one extra point each way: +1 here, and -1
                        ' on a wrong answer.
                        If opgavetype = 3 Then
                            spiller1point = spiller1point + 1
                        End If
                        If opgavetype = 4 Then
                            spiller1point = spiller1point + 1
                        End If

                    Else
                        ' Worked example: a streak of 6, opgavetal 12, tal 7 and opgavetype 1.
                        ' That gives -1 base, -7 for the broken streak, -2 for two digits and -1
                        ' for one digit, so -11 in all.
                        spiller1point = spiller1point - 1

                        ' A streak of five or more costs its length plus one, so a streak of 6
                        ' takes away 7. It must be read before the reset below.
                        If spiller1strike > 4 Then
                            spiller1point = spiller1point - spiller1strike - 1
                        End If

                        ' Resetting after the streak penalty means the next right answer starts a
                        ' new streak at 1.
                        spiller1strike = 0

                        If opgavetype = 3 Then
                            spiller1point = spiller1point - 1
                        End If
                        If opgavetype = 4 Then
                            spiller1point = spiller1point - 1
                        End If

                        ' The digit penalty mirrors the reward for one to three digits only. There
                        ' is no step for more than three, so a four-digit opgavetal or tal takes
                        ' nothing off.
                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller1point = spiller1point - 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller1point = spiller1point - 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller1point = spiller1point - 3
                        End If
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller1point = spiller1point - 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller1point = spiller1point - 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller1point = spiller1point - 3
                        End If

                    End If

                End If

                ' The player 2, 3 and 4 blocks repeat player 1's rules with their own point and
                ' strike fields. A change to the scoring has to be made in all four.
                If spillertur = 2 Then
                    If Val(TextBox1.Text) = løsning Then
                        spiller2point = spiller2point + 1
                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller2point = spiller2point + 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller2point = spiller2point + 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller2point = spiller2point + 3
                        End If
                        If Len(Str(opgavetal)) - 1 > 3 Then
                            spiller2point = spiller2point + 4
                        End If
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller2point = spiller2point + 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller2point = spiller2point + 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller2point = spiller2point + 3
                        End If
                        If Len(Str(tal)) - 1 > 3 Then
                            spiller2point = spiller2point + 4
                        End If

                        spiller2strike = spiller2strike + 1
                        If spiller2strike > 4 Then
                            spiller2point = spiller2point + spiller2strike
                        End If

                        If opgavetype = 3 Then
                            spiller2point = spiller2point + 1
                        End If
                        If opgavetype = 4 Then
                            spiller2point = spiller2point + 1
                        End If

                    Else
                        ' As for player 1, the streak penalty here uses spiller2strike before it
                        ' is set back to 0.
                        spiller2point = spiller2point - 1

                        If spiller2strike > 4 Then
                            spiller2point = spiller2point - spiller2strike - 1
                        End If

                        spiller2strike = 0

                        If opgavetype = 3 Then
                            spiller2point = spiller2point - 1
                        End If

                        If opgavetype = 4 Then
                            spiller2point = spiller2point - 1
                        End If

                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller2point = spiller2point - 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller2point = spiller2point - 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller2point = spiller2point - 3
                        End If
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller2point = spiller2point - 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller2point = spiller2point - 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller2point = spiller2point - 3
                        End If

                    End If

                End If

                ' Player 3 uses the same rules with spiller3point and spiller3strike.
                If spillertur = 3 Then
                    If Val(TextBox1.Text) = løsning Then
                        spiller3point = spiller3point + 1
                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller3point = spiller3point + 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller3point = spiller3point + 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller3point = spiller3point + 3
                        End If
                        If Len(Str(opgavetal)) - 1 > 3 Then
                            spiller3point = spiller3point + 4
                        End If
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller3point = spiller3point + 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller3point = spiller3point + 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller3point = spiller3point + 3
                        End If
                        If Len(Str(tal)) - 1 > 3 Then
                            spiller3point = spiller3point + 4
                        End If

                        spiller3strike = spiller3strike + 1
                        If spiller3strike > 4 Then
                            spiller3point = spiller3point + spiller3strike
                        End If

                        If opgavetype = 3 Then
                            spiller3point = spiller3point + 1
                        End If
                        If opgavetype = 4 Then
                            spiller3point = spiller3point + 1
                        End If

                    Else
                        spiller3point = spiller3point - 1

                        If spiller3strike > 4 Then
                            spiller3point = spiller3point - spiller3strike - 1
                        End If

                        spiller3strike = 0

                        If opgavetype = 3 Then
                            spiller3point = spiller3point - 1
                        End If

                        If opgavetype = 4 Then
                            spiller3point = spiller3point - 1
                        End If

                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller3point = spiller3point - 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller3point = spiller3point - 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller3point = spiller3point - 3
                        End If
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller3point = spiller3point - 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller3point = spiller3point - 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller3point = spiller3point - 3
                        End If

                    End If

                End If

                ' Player 4 uses the same rules with spiller4point and spiller4strike.
                If spillertur = 4 Then
                    If Val(TextBox1.Text) = løsning Then
                        spiller4point = spiller4point + 1
                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller4point = spiller4point + 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller4point = spiller4point + 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller4point = spiller4point + 3
                        End If
                        If Len(Str(opgavetal)) - 1 > 3 Then
                            spiller4point = spiller4point + 4
                        End If
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller4point = spiller4point + 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller4point = spiller4point + 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller4point = spiller4point + 3
                        End If
                        If Len(Str(tal)) - 1 > 3 Then
                            spiller4point = spiller4point + 4
                        End If

                        spiller4strike = spiller4strike + 1
                        If spiller4strike > 4 Then
                            spiller4point = spiller4point + spiller4strike
                        End If

                        If opgavetype = 3 Then
                            spiller4point = spiller4point + 1
                        End If
                        If opgavetype = 4 Then
                            spiller4point = spiller4point + 1
                        End If

                    Else
                        spiller4point = spiller4point - 1

                        If spiller4strike > 4 Then
                            spiller4point = spiller4point - spiller4strike - 1
                        End If

                        spiller4strike = 0

                        If opgavetype = 3 Then
                            spiller4point = spiller4point - 1
                        End If

                        If opgavetype = 4 Then
                            spiller4point = spiller4point - 1
                        End If

                        If Len(Str(opgavetal)) - 1 = 1 Then
                            spiller4point = spiller4point - 1
                        End If
                        If Len(Str(opgavetal)) - 1 = 2 Then
                            spiller4point = spiller4point - 2
                        End If
                        If Len(Str(opgavetal)) - 1 = 3 Then
                            spiller4point = spiller4point - 3
                        End If
                        If Len(Str(tal)) - 1 = 1 Then
                            spiller4point = spiller4point - 1
                        End If
                        If Len(Str(tal)) - 1 = 2 Then
                            spiller4point = spiller4point - 2
                        End If
                        If Len(Str(tal)) - 1 = 3 Then
                            spiller4point = spiller4point - 3
                        End If

                    End If
                End If


                ' Label16 shows Len(Str(opgavetal)), which counts Str's leading character. It is
                ' therefore one more than the digit count, so 12 shows as " 3".
                Label16.Text = Str(Len(Str(opgavetal)))


                ' Points go into Label4, Label8, Label24 and Label28, the labels Rigtig/Forkert
                ' mode uses for wrong counts. The right-count labels are left as they were.
                If spillermaks = 1 Then
                    Label4.Text = Str(spiller1point)
                End If

                If spillermaks = 2 Then
                    Label4.Text = Str(spiller1point)
                    Label8.Text = Str(spiller2point)
                End If

                If spillermaks = 3 Then
                    Label4.Text = Str(spiller1point)
                    Label8.Text = Str(spiller2point)
                    Label24.Text = Str(spiller3point)
                End If

                If spillermaks = 4 Then
                    Label4.Text = Str(spiller1point)
                    Label8.Text = Str(spiller2point)
                    Label24.Text = Str(spiller3point)
                    Label28.Text = Str(spiller4point)
                End If

            ' This mode has no scoring steps of its own, so only the shared steps after End Select
            ' run.
            Case Is = "Last man standing"

        End Select

        '''Fælles Funktioner for alle vinderstile 

        TextBox1.Enabled = False
        Button1.Visible = True

        ' The solution is shown in every mode, beside the answer box, which is now locked.
        Label53.Visible = True
        Label53.Text = Str(løsning)

        ' The mark uses the same Val comparison as the scoring, so the picture always agrees with
        ' how the answer was counted. Panel13 is hidden for a right answer and shown for a wrong
        ' one.
        If løsning = Val(TextBox1.Text) Then
            Panel13.Visible = False
            PictureBox5.BackgroundImage = My.Resources.checkmarkrigtigt
            PictureBox5.Visible = True
        End If
        If løsning <> Val(TextBox1.Text) Then
            Panel13.Visible = True
            PictureBox5.BackgroundImage = My.Resources.checkmarkforkert
            PictureBox5.Visible = True
        End If

        ' Focus moves to Button1 so the next keyboard input goes to it rather than the disabled
        ' keypad.
        Button1.Focus()

    End Sub


    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click 'Denne knap svare for 1 knappen eller også ligges der 1 til i starten af nummeret.
        ' With RadioButton1 checked the digit is appended, and with RadioButton2 it is prepended.
        ' If neither is checked, control falls through to label 1 and appends.
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        ' Appending: pressing 1 then 2 gives "12". textboxtekst is a form field used only as
        ' scratch space for the new text.
        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "1"
        TextBox1.Text = textboxtekst

        ' GoTo 3 skips the prepend block. Without it the digit would be added twice, once at each
        ' end.
        GoTo 3

2:
        ' Prepending builds the number from its last digit: pressing 1 then 2 gives "21".
        textboxtekst = TextBox1.Text
        textboxtekst = "1" & textboxtekst
        TextBox1.Text = textboxtekst

3:
        ' With CheckBox17 checked, the digit's sound plays with WaitToComplete. This holds the UI
        ' thread until the sound ends, so the next key press waits for it.
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._1, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Button10 to Button17 repeat Button9's logic for digits 2 to 9, each with its own sound
    ''' resource. A change to key handling has to be made in all nine.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "2"
        TextBox1.Text = textboxtekst

        ' As in Button9, this jump keeps the digit from also being prepended.
        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "2" & textboxtekst
        TextBox1.Text = textboxtekst
3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._2, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Digit 3 key, with the same append-or-prepend choice and the same fall-through to appending
    ''' when neither radio button is checked.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "3"
        TextBox1.Text = textboxtekst

        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "3" & textboxtekst
        TextBox1.Text = textboxtekst
3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._3, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Digit 4 key: for example, prepending 4 to "12" gives "412".
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "4"
        TextBox1.Text = textboxtekst

        ' This jump keeps the digit from being added at both ends.
        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "4" & textboxtekst
        TextBox1.Text = textboxtekst

3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._4, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Digit 5 key, with the same flow as Button9.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "5"
        TextBox1.Text = textboxtekst

        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "5" & textboxtekst
        TextBox1.Text = textboxtekst
3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._5, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Digit 6 key, with the same flow as Button9.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "6"
        TextBox1.Text = textboxtekst

        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "6" & textboxtekst
        TextBox1.Text = textboxtekst
3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._6, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Digit 7 key, with the same flow as Button9.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "7"
        TextBox1.Text = textboxtekst

        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "7" & textboxtekst
        TextBox1.Text = textboxtekst
3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._7, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Digit 8 key, with the same flow as Button9.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "8"
        TextBox1.Text = textboxtekst

        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "8" & textboxtekst
        TextBox1.Text = textboxtekst
3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._8, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    ''' <summary>
    ''' Digit 9 key, with the same flow as Button9. With CheckBox17 checked, its sound also blocks
    ''' until finished.
    ''' </summary>
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        If RadioButton1.Checked Then
            GoTo 1
        End If

        If RadioButton2.Checked Then
            GoTo 2
        End If

1:

        textboxtekst = TextBox1.Text
        textboxtekst = textboxtekst & "9"
        TextBox1.Text = textboxtekst

        ' This jump keeps the digit from also being prepended.
        GoTo 3

2:

        textboxtekst = TextBox1.Text
        textboxtekst = "9" & textboxtekst
        TextBox1.Text = textboxtekst

3:
        If CheckBox17.Checked Then
            My.Computer.Audio.Play(My.Resources._9, AudioPlayMode.WaitToComplete)
        End If

    End Sub
End Class
