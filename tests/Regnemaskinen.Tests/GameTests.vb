''' <summary>
''' Checks Form1's playing screen. Each test starts a game through the Spil helpers, clicks the
''' form's buttons, and reads back its labels, panels and timers. Answers go in through Type, which
''' clicks keypad buttons, and are checked against Solution, which recomputes the task from Label29,
''' Label30 and Label31. Tick calls a timer's OnTick directly, so each call advances a countdown by
''' exactly one step without waiting. SameImage compares only the top-left pixel of two images.
''' </summary>
Public Class GameTests

    <Fact>
    Sub NextTaskPassesTheTurnAndDrawsFromThePlayersOwnSettings()
        Dim form = OpenForm()
        form.ComboBox10.SelectedItem = "Rigtig/Forkert"
        form.ComboBox1.SelectedItem = "2 spillere"
        form.CheckBox1.Checked = True
        form.ComboBox2.SelectedItem = "1-10"
        ' Player 1 gets CheckBox1 with 1-10, and player 2 gets CheckBox7 with range "3"; the
        ' per-turn asserts below follow from these choices.
        form.CheckBox7.Checked = True
        form.ComboBox5.SelectedItem = "3"
        form.Button6.PerformClick()
        ' The turns 1, 2, 1 show that the turn passes to player 2 and then wraps back to player 1.
        ' Button8 at the end of each pass hands the turn on.
        For Each turn In {1, 2, 1}
            form.Button1.PerformClick()
            Assert.True(SameImage(form.Panel7.BackgroundImage, If(turn = 1, Global.Regnemaskinen.My.Resources.pointspiller1valgt, Global.Regnemaskinen.My.Resources.pointspiller1)))
            Assert.True(SameImage(form.Panel8.BackgroundImage, If(turn = 2, Global.Regnemaskinen.My.Resources.pointspiller2valgt, Global.Regnemaskinen.My.Resources.pointspiller2)))
            If turn = 1 Then
                Assert.Equal("+", form.Label30.Text)
                Assert.InRange(Val(form.Label29.Text), 1, 10)
                Assert.InRange(Val(form.Label31.Text), 1, 10)
            Else
                ' Player 2's only operation is *, and the range "3" pins the second operand to
                ' exactly 3.
                Assert.Equal("*", form.Label30.Text)
                Assert.Equal(3, Val(form.Label31.Text))
            End If
            form.Button8.PerformClick()
        Next
        form.Close()
    End Sub

    <Theory>
    <InlineData("Lodret")>
    <InlineData("Vandret")>
    Sub ASumIsLaidOutAsChosen(layout As String)
        Dim form = StartGame("Rigtig/Forkert", "+", "1-100")
        form.ComboBox16.SelectedItem = layout
        form.Button1.PerformClick()
        ' In the Lodret layout both operands are right-aligned at x 480, with the second one row
        ' lower at top 100. In the Vandret layout they sit side by side at top 40, with LineShape4
        ' at y 120.
        If layout = "Lodret" Then
            Assert.Equal(480, form.Label29.Right)
            Assert.Equal(480, form.Label31.Right)
            Assert.Equal(100, form.Label31.Top)
        Else
            Assert.Equal(New Point(220, 40), form.Label29.Location)
            Assert.Equal(40, form.Label31.Top)
            Assert.Equal(120, form.LineShape4.Y1)
        End If
        Assert.True(form.LineShape2.Visible)
        form.Close()
    End Sub

    <Fact>
    Sub KeypadAppendsOrPrependsCClearsAndEnterAnswers()
        Dim form = StartGame("Rigtig/Forkert", "+", "1-10")
        form.Button1.PerformClick()
        Type(form, "12")
        Assert.Equal("12", form.TextBox1.Text)
        ' RadioButton2 makes the keypad prepend, so typing 3 after "12" gives "312". Button19 then
        ' empties the box.
        form.RadioButton2.Checked = True
        Type(form, "3")
        Assert.Equal("312", form.TextBox1.Text)
        form.Button19.PerformClick()
        Assert.Equal("", form.TextBox1.Text)
        form.RadioButton1.Checked = True
        Type(form, CStr(Solution(form)))
        ' PressKey invokes the protected OnKeyPress through reflection, so ChrW(13) reaches the
        ' box's KeyPress handlers as if Enter were typed.
        PressKey(form.TextBox1, ChrW(13))
        ' The right-answer count is shown with Str's leading space for non-negative numbers.
        Assert.Equal(" 1", form.Label2.Text)
        Assert.False(form.Button8.Visible)
        form.Close()
    End Sub

    <Fact>
    Sub SvarCountsRightAndWrongAndShowsTheAnswer()
        Dim form = StartGame("Rigtig/Forkert", "-", "1-10")
        form.Button1.PerformClick()
        Type(form, CStr(Solution(form)))
        form.Button8.PerformClick()
        Assert.Equal({" 1", " 0"}, {form.Label2.Text, form.Label4.Text})
        Assert.True(SameImage(form.PictureBox5.BackgroundImage, Global.Regnemaskinen.My.Resources.checkmarkrigtigt))
        Assert.False(form.Panel13.Visible)
        form.Button1.PerformClick()
        Dim answer = Solution(form)
        ' Adding 1 to the solution makes the answer always wrong. Label4 counts the miss, and
        ' Panel13 reveals the answer.
        Type(form, CStr(answer + 1))
        form.Button8.PerformClick()
        Assert.Equal({" 1", " 1"}, {form.Label2.Text, form.Label4.Text})
        Assert.True(SameImage(form.PictureBox5.BackgroundImage, Global.Regnemaskinen.My.Resources.checkmarkforkert))
        Assert.True(form.Panel13.Visible)
        ' Label53 holds Str of the solution, so an answer of 7 shows as " 7".
        Assert.Equal(Str(answer), form.Label53.Text)
        form.Close()
    End Sub

    <Fact>
    Sub PointModeGivesTheTasksPointsWithAStreakBonusAndTakesAPenalty()
        Dim form = StartGame("Point", "*", "2")
        Dim total = 0
        ' Six right answers in a row build streaks 0 to 5. Label59 is empty at 0, reads " 1 opgave
        ' i streg." at 1, and " 4 opgaver i streg." at 4.
        For streak = 0 To 5
            form.Button1.PerformClick()
            Assert.Equal(If(streak = 0, "", Str(streak) & If(streak = 1, " opgave i streg.", " opgaver i streg.")), form.Label59.Text)
            Dim digits = Len(form.Label29.Text)
            ' A task is worth 3 plus the digit count of the first operand, plus a streak+1 bonus
            ' once the streak passes 3. For example, a two-digit operand at streak 4 gives 3 + 2 +
            ' 5 = 10.
            Assert.Equal(3 + digits + If(streak > 3, streak + 1, 0), Val(form.Label56.Text))
            Type(form, CStr(Solution(form)))
            form.Button8.PerformClick()
            total += Val(form.Label56.Text)
            Assert.Equal(Str(total), form.Label4.Text)
        Next
        form.Button1.PerformClick()
        ' At streak 6 the bonus is 6 + 1, so a wrong answer subtracts exactly what the task would
        ' have earned.
        Dim penalty = 3 + Len(form.Label29.Text) + 6 + 1
        Type(form, CStr(Solution(form) + 1))
        form.Button8.PerformClick()
        Assert.Equal(Str(total - penalty), form.Label4.Text)
        ' The miss resets the streak, so Label59 is empty on the next task.
        form.Button1.PerformClick()
        Assert.Equal("", form.Label59.Text)
        form.Close()
    End Sub

    <Theory>
    <InlineData("Rigtig/Forkert")>
    <InlineData("Point")>
    Sub TheTurnCountdownCountsSecondsAndAtZeroCountsAMiss(mode As String)
        Dim form = StartGame(mode, "+", "1-10")
        form.ComboBox3.SelectedItem = "10 sek."
        form.Button1.PerformClick()
        ' The points are read before the countdown, because in Point mode the timeout removes
        ' exactly this amount.
        Dim points = Val(form.Label56.Text)
        Assert.Equal(" 10", form.Label61.Text)
        For secondsLeft = 9 To 1 Step -1
            Tick(form.Timer1)
            Assert.Equal(Str(secondsLeft), form.Label61.Text)
        Next
        ' The tenth tick reaches zero. ClosingBoxes must close exactly one box captioned
        ' "Desværre.".
        Assert.Equal(1, ClosingBoxes("Desværre.", Sub() Tick(form.Timer1)))
        Assert.Equal("TID", form.Label61.Text)
        ' CStr gives no leading space, so 5 points lost reads "-5". In Rigtig/Forkert mode the
        ' timeout counts one miss instead.
        Assert.Equal(If(mode = "Point", CStr(-points), "1"), form.Label4.Text)
        Assert.Equal(CStr(Solution(form)), form.Label53.Text)
        Assert.True(form.Panel13.Visible)
        Assert.False(form.Timer1.Enabled Or form.TextBox1.Enabled Or form.Button9.Enabled)
        form.Close()
    End Sub

    <Fact>
    Sub TheGameTimeCountsMinutesAndThenStopsEveryInputUntilANewGame()
        Dim form = StartGame("Rigtig/Forkert", "+", "1-10")
        form.ComboBox17.SelectedItem = "2 min."
        form.ComboBox3.SelectedItem = "60 sek."
        form.Button1.PerformClick()
        Assert.Equal(" 2", form.Label10.Text)
        ' Each tick of Timerspillet takes one minute off Label10. The second tick ends the game
        ' with a box captioned "SLUT".
        Tick(form.Timerspillet)
        Assert.Equal(" 1", form.Label10.Text)
        Assert.Equal(1, ClosingBoxes("SLUT", Sub() Tick(form.Timerspillet)))
        Assert.Equal("TID", form.Label10.Text)
        Assert.False(form.Timerspillet.Enabled Or form.Timer1.Enabled)
        Assert.All(Of Control)({form.Button1, form.Button8, form.TextBox1, form.Button9, form.Button18, form.Button19}, Sub(c) Assert.False(c.Enabled))
        ' Back to setup (Button7), Start (Button6) and a new task (Button1) re-enable the inputs
        ' that game over disabled.
        form.Button7.PerformClick()
        form.Button6.PerformClick()
        form.Button1.PerformClick()
        Assert.True(form.Button8.Enabled And form.TextBox1.Enabled And form.Button9.Enabled And form.Timer1.Enabled)
        form.Close()
    End Sub

    <Fact>
    Sub ReadingAloudPlaysEachDigitAndStillEntersIt()
        Dim form = StartGame("Rigtig/Forkert", "+", "1-10")
        form.Button1.PerformClick()
        form.CheckBox17.Checked = True
        ' Type maps "0" to Button18, so all ten digit keys are pressed with reading aloud on.
        Type(form, "1234567890")
        Assert.Equal("1234567890", form.TextBox1.Text)
        form.Close()
    End Sub
End Class
