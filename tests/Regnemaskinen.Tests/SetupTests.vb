''' <summary>
''' Checks the setup screen, Panel6. The tests cover which panels show on opening, when Start
''' (Button6) appears, when it refuses, and what starting and returning to setup show. Panel6 still
''' being visible after Button6 means the start was refused. StartGame picks the mode, the player
''' count and keyboard entry, and ticks each player's operation boxes by their text before choosing
''' the range.
''' </summary>
Public Class SetupTests

    <Fact>
    Sub OpensOnTheSetupScreenWithAHint()
        Dim form = OpenForm()
        Assert.True(form.Panel6.Visible)
        Assert.All({form.Panel1, form.Panel2, form.Panel3, form.Panel4, form.Panel5}, Sub(p) Assert.False(p.Visible))
        Assert.StartsWith("Hint:", form.RichTextBox4.Text)
        form.Close()
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Sub GameTypeAndPlayerCountInEitherOrderShowOnePanelPerPlayer(typeFirst As Boolean)
        Dim form = OpenForm()
        Dim chooseType As Action = Sub() form.ComboBox10.SelectedItem = "Point"
        Dim chooseCount As Action = Sub() form.ComboBox1.SelectedItem = "3 spillere"
        If typeFirst Then chooseType() Else chooseCount()
        Assert.False(form.Button6.Visible)
        If typeFirst Then chooseCount() Else chooseType()
        ' "3 spillere" shows Panel2 to Panel4, while Panel5 stays hidden.
        Assert.Equal({True, True, True, False}, {form.Panel2.Visible, form.Panel3.Visible, form.Panel4.Visible, form.Panel5.Visible})
        Assert.True(form.Button6.Visible)
        form.Close()
    End Sub

    <Fact>
    Sub StartWaitsUntilEveryPlayerHasAnOperationAndARange()
        ' Player 2's range alone does not allow a start. Once an operation is ticked, the
        ' placeholder "Vælg talområde" or an empty range is still refused, and only a real range
        ' such as "2" starts.
        Dim form = OpenForm()
        form.ComboBox10.SelectedItem = "Rigtig/Forkert"
        form.ComboBox1.SelectedItem = "2 spillere"
        form.CheckBox1.Checked = True
        form.ComboBox2.SelectedItem = "1-10"
        form.ComboBox5.SelectedItem = "1-10"
        form.Button6.PerformClick()
        Assert.True(form.Panel6.Visible)
        form.CheckBox5.Checked = True
        form.ComboBox5.Text = "Vælg talområde"
        form.Button6.PerformClick()
        Assert.True(form.Panel6.Visible)
        form.ComboBox5.Text = ""
        form.Button6.PerformClick()
        Assert.True(form.Panel6.Visible)
        form.ComboBox5.SelectedItem = "2"
        form.Button6.PerformClick()
        Assert.False(form.Panel6.Visible)
        Assert.True(form.Panel1.Visible)
        form.Close()
    End Sub

    <Theory>
    <InlineData("Rigtig/Forkert", 8.25, False)>
    <InlineData("Point", 20, True)>
    Sub StartShowsOneScorePanelPerPlayerAndTheModesScoreboard(mode As String, size As Single, bold As Boolean)
        Dim form = StartGame(mode, "+", "1-10", 2)
        Assert.Equal({True, True, False, False}, {form.Panel7.Visible, form.Panel8.Visible, form.Panel9.Visible, form.Panel10.Visible})
        Assert.Equal(mode = "Rigtig/Forkert", form.Label1.Visible)
        Assert.Equal(mode = "Rigtig/Forkert", form.Label7.Visible)
        ' The scoreboard Label8 is 8.25 regular in Rigtig/Forkert and 20 bold in Point. Label1 and
        ' Label7 show only in Rigtig/Forkert.
        Assert.Equal(size, form.Label8.Font.Size)
        Assert.Equal(bold, form.Label8.Font.Bold)
        Assert.Equal("0", form.Label8.Text)
        form.Close()
    End Sub

    <Fact>
    Sub BackToSetupStopsBothTimersAndShowsThePlayersPanels()
        Dim form = StartGame("Point", "+", "1-10", 2)
        form.ComboBox17.SelectedItem = "5 min."
        form.ComboBox3.SelectedItem = "30 sek."
        form.Button1.PerformClick()
        Assert.True(form.Timer1.Enabled And form.Timerspillet.Enabled)
        ' The hint is emptied first, so the StartsWith check proves that Button7 writes it again.
        form.RichTextBox4.Text = ""
        form.Button7.PerformClick()
        Assert.False(form.Timer1.Enabled Or form.Timerspillet.Enabled)
        Assert.Equal({False, True, True, True, False}, {form.Panel1.Visible, form.Panel6.Visible, form.Panel2.Visible, form.Panel3.Visible, form.Panel4.Visible})
        Assert.StartsWith("Hint:", form.RichTextBox4.Text)
        form.Close()
    End Sub
End Class
