' Runs the timed parts of an answer game for up to four players, along with keypad buttons that
' edit TextBox1. Two WinForms timers count down side by side. Timerspillet lowers the whole game's
' remaining time in nedtællingsinterval; when it runs out, it stops both timers and disables every
' input control. Timer1 lowers the current turn's time in nedtællingsintervalspiller; when a turn
' runs out, the answer in løsning is shown and the player given by spillertur is charged in the
' mode chosen in ComboBox10. Both counters must be set and their timers started before the first
' tick, since the tick handlers only count down.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Number of the player whose turn it is; Timer1_Tick changes a score only for the values 1 to
    ''' 4, and any other value leaves every score as it is.
    ''' </summary>
    Dim spillertur As Integer
    ''' <summary>
    ''' Correct answer for the current task, written into Label53 when a turn times out; assigning
    ''' this Double to Text relies on implicit conversion.
    ''' </summary>
    Dim løsning As Double
    ''' <summary>
    ''' Per-player tallies: the point fields drop by the task's value on a timeout in Point mode,
    ''' and the forkert fields count timeouts in Rigtig/Forkert mode, with both modes writing to the
    ''' same score label for a player.
    ''' </summary>
    Dim spiller1point As Integer
    Dim spiller1forkert As Integer
    Dim spiller2point As Integer
    Dim spiller2forkert As Integer
    Dim spiller3point As Integer
    Dim spiller3forkert As Integer
    Dim spiller4point As Integer
    Dim spiller4forkert As Integer
    ''' <summary>
    ''' Reused Point for moving Label61; only its X differs between the single-digit and two-digit
    ''' layouts.
    ''' </summary>
    Dim placering As Point
    ''' <summary>
    ''' Scratch copy of TextBox1's text while Button18 adds a zero.
    ''' </summary>
    Dim textboxtekst As String
    ''' <summary>
    ''' Remaining game time, lowered by one on each Timerspillet tick; the game ends on the tick
    ''' that finds it at 1 or below.
    ''' </summary>
    Dim nedtællingsinterval As Integer
    ''' <summary>
    ''' Remaining time for the current turn, lowered by one on each Timer1 tick.
    ''' </summary>
    Dim nedtællingsintervalspiller As Integer
    Dim tal As Integer
    Dim opgavetal As Integer
    Dim opgavetype As Integer
    Dim hint As Integer
    Dim talslut As Integer
    Dim talelleropgavetal As Integer
    Dim korrektudfyldt As Integer
    Dim antalspillere As Integer
    Dim nedtællingsintervalførstegang As Integer
    Dim spiller1min As Integer
    Dim spiller2min As Integer
    Dim spiller3min As Integer
    Dim spiller4min As Integer
    Dim spiller1maks As Integer
    Dim spiller2maks As Integer
    Dim spiller3maks As Integer
    Dim spiller4maks As Integer
    Dim spiller1strike As Integer
    Dim spiller2strike As Integer
    Dim spiller3strike As Integer
    Dim spiller4strike As Integer
    Dim spiller1rigtig As Integer
    Dim spiller2rigtig As Integer
    Dim spiller3rigtig As Integer
    Dim spiller4rigtig As Integer
    Dim talomvendt As String
    Dim opgavetalomvendt As String

    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents Timerspillet As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label

    ''' <summary>
    ''' Zero key. With RadioButton1 checked, or with neither radio button checked, the zero is
    ''' appended, so "12" becomes "120"; only when RadioButton2 is checked and RadioButton1 is not
    ''' does it go in front, so "12" becomes "012".
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' vi vil gerne fyldte tallene ud til èt eller to decimaler, hvis det ikke allerede er
        If RadioButton1.Checked OrElse Not RadioButton2.Checked Then
            textboxtekst = TextBox1.Text
            textboxtekst = textboxtekst + "0"
            TextBox1.Text = textboxtekst
        Else
            ' vi tilføjer blot et nul
            textboxtekst = TextBox1.Text
            textboxtekst = "0" + textboxtekst
            TextBox1.Text = textboxtekst


        End If

        If CheckBox17.Checked Then
            ' WaitToComplete plays the sound synchronously, so the form does not react to further
            ' input until the sound ends.
            My.Computer.Audio.Play(My.Resources._0, AudioPlayMode.WaitToComplete)
        End If
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        ' Clears the answer without touching either timer.
        TextBox1.Text = ""
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Enter in the answer box acts as a click on Button8, and focus then moves to Button1; a
        ' carriage return has character code 13, the value of Keys.Enter.
        If Asc(e.KeyChar) = Keys.Enter Then
            Button8.PerformClick()
            Button1.Focus()
        End If
    End Sub

    Private Sub Timerspillet_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerspillet.Tick
        ' Counts down to 1 and then ends: starting from 3, the ticks show 2, then 1, then TID.
        If nedtællingsinterval > 1 Then
            nedtællingsinterval = nedtællingsinterval - 1

            Label10.Text = Str(nedtællingsinterval)

        Else
            ' Timerspillet is this tick's own timer: stopping it ends the game time.
            Timerspillet.Stop()
            ' The turn countdown stops as well, so no turn runs out after the game has ended.
            Timer1.Stop()
            Label10.Text = "TID"
            Label9.Text = ""
            ' Every answer and keypad control is disabled, so no input arrives after time is up.
            Button1.Enabled = False
            Button8.Enabled = False
            TextBox1.Enabled = False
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

            ' MessageBox.Show is modal; both timers are already stopped, so no tick runs while the
            ' message is open.
            If spillermaks < 2 Then
                MessageBox.Show("Tiden er gået.", "SLUT", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            If spillermaks > 1 Then
                MessageBox.Show("Tiden er gået.", "SLUT", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Places the label by the value this tick is about to show. From 10 the next value is 9,
        ' which is below 10, so X becomes 11; from 15 the next value is 14, so X becomes 5. Single
        ' digits therefore sit further right than two-digit numbers.
        If (nedtællingsintervalspiller - 1) < 10 Then
            placering.X = 11
            placering.Y = 25
            Label61.Location = placering
        Else
            placering.X = 5
            placering.Y = 25
            Label61.Location = placering
        End If


        ' Same pattern as the game clock: the count falls to 1, and the next tick shows TID.
        If nedtællingsintervalspiller > 1 Then


            nedtællingsintervalspiller = nedtællingsintervalspiller - 1

            Label61.Text = Str(nedtællingsintervalspiller)

        Else
            ' The Else branch would run again on every later tick while the counter stays at 1 or
            ' below, so Timer1 is stopped before the modal message opens.
            Timer1.Stop()
            Label61.Text = "TID"

            MessageBox.Show("Du nåede ikke at blive færdig.", "Desværre.")

            ' Shows the result area with the wrong-answer image and the correct answer, and swaps
            ' Button8 for Button1 as the visible button.
            Panel13.Visible = True
            Label53.Visible = True
            PictureBox5.BackgroundImage = My.Resources.checkmarkforkert
            PictureBox5.Visible = True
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
            Button8.Visible = False 'dette skal ind to steder
            Label53.Text = løsning
            TextBox1.Enabled = False

            ' point
            If (spillertur = 1) And (ComboBox10.Text = "Point") Then
                ' Val reads the leading number from Label56, so "5" gives 5, and the Double result
                ' is rounded back into the Integer field. With 12 points and a task worth 5, the
                ' player drops to 7. Nothing stops the total from going below zero. ComboBox10's
                ' text must match "Point" exactly for this branch to run.
                spiller1point = spiller1point - Val(Label56.Text)
                Label4.Text = spiller1point
            End If

            If (spillertur = 2) And (ComboBox10.Text = "Point") Then
                spiller2point = spiller2point - Val(Label56.Text)
                Label8.Text = spiller2point
            End If

            If (spillertur = 3) And (ComboBox10.Text = "Point") Then
                spiller3point = spiller3point - Val(Label56.Text)
                Label24.Text = spiller3point
            End If

            If (spillertur = 4) And (ComboBox10.Text = "Point") Then
                spiller4point = spiller4point - Val(Label56.Text)
                Label28.Text = spiller4point
            End If

            ' rigtig/forkert
            If (spillertur = 1) And (ComboBox10.Text = "Rigtig/Forkert") Then
                ' In Rigtig/Forkert mode a timeout counts as a wrong answer, and the label that
                ' shows points in Point mode shows this count instead.
                spiller1forkert = spiller1forkert + 1
                Label4.Text = spiller1forkert
            End If

            If (spillertur = 2) And (ComboBox10.Text = "Rigtig/Forkert") Then
                spiller2forkert = spiller2forkert + 1
                Label8.Text = spiller2forkert
            End If

            If (spillertur = 3) And (ComboBox10.Text = "Rigtig/Forkert") Then
                spiller3forkert = spiller3forkert + 1
                Label24.Text = spiller3forkert
            End If

            If (spillertur = 4) And (ComboBox10.Text = "Rigtig/Forkert") Then
                spiller4forkert = spiller4forkert + 1
                Label28.Text = spiller4forkert
            End If
        End If
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LineShape2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LineShape2.Click

    End Sub

#Region "Links"

    ''' <summary>
    ''' Process.Start with an address string hands it to the shell, which opens it in the default
    ''' browser; every link handler in this region does the same with its own fixed address.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("http://www.youtube.com/user/exampleschool")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.youtube.com/user/exampleschool")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://twitter.com/#!/exampleschool")
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://twitter.com/#!/exampleschool")
    End Sub

    Private Sub LinkLabel6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        System.Diagnostics.Process.Start("http://www.facebook.com/pages/exampleschool/100000000000")
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.facebook.com/pages/exampleschool/100000000000")
    End Sub

    Private Sub LinkLabel8_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("http://www.exampleschool.example")
    End Sub

    Private Sub LinkLabel7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        System.Diagnostics.Process.Start("http://www.exampleschool.example")
    End Sub

#End Region

    Private Sub RichTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
