' Runs the setup and start screens of an arithmetic game for one to four players, switching
' between a setup view and a game view by toggling panel visibility. The ComboBox1 and ComboBox10
' handlers reveal one setup panel per player (Panel2 to Panel5) and Button6 only once both the
' player count and the game type are chosen, and they store the count in spillermaks. Button6
' checks each player's checkboxes and range, lays out the score labels for the game type, shows
' Panel1 with one score panel per player (Panel7 to Panel10) and zeroes the per-player counters.
' Button7 stops both timers and goes back to setup, sized by antalspillere, which Button6 sets.
' Load and Button7 each show a random hint.
Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' WithEvents lets the Handles clauses below bind events of these controls.
  ''' </summary>
  Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
  Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
  Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
  Friend WithEvents Label63 As System.Windows.Forms.Label
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
  ''' <summary>
  ''' LineShape2 to LineShape4 are drawn inside this ShapeContainer, and Button6 hides all three
  ''' when a game starts.
  ''' </summary>
  Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
  Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
  Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
  Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
  Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
  Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
  Friend WithEvents Label64 As System.Windows.Forms.Label
  Friend WithEvents Panel13 As System.Windows.Forms.Panel
  Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
  Friend WithEvents Panel14 As System.Windows.Forms.Panel
  Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
  Friend WithEvents Panel15 As System.Windows.Forms.Panel
  Friend WithEvents Label59 As System.Windows.Forms.Label

  Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
    ' spillermaks is set here even when the game type is still the placeholder, so it always
    ' follows the count shown in ComboBox1.
    If ComboBox1.Text = "1 spiller" Then spillermaks = 1
    If ComboBox1.Text = "2 spillere" Then spillermaks = 2
    If ComboBox1.Text = "3 spillere" Then spillermaks = 3
    If ComboBox1.Text = "4 spillere" Then spillermaks = 4
    ' Both boxes must leave their placeholder before any setup panel or Button6 appears;
    ' ComboBox10's handler repeats this test, so the panels appear whichever box is set second.
    If ComboBox10.Text = "Vælg spiltype" Or ComboBox1.Text = "Vælg antal spillere" Then Exit Sub
    ' The layout is cumulative: n players show Panel2 up to Panel(n+1). For example, "3 spillere"
    ' shows Panel2, Panel3 and Panel4.
    Select Case ComboBox1.SelectedItem
      Case "1 spiller"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        spillermaks = 1
        Button6.Visible = True
      Case "2 spillere"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = False
        Panel5.Visible = False
        spillermaks = 2
        Button6.Visible = True
      Case "3 spillere"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = False
        spillermaks = 3
        Button6.Visible = True
      Case "4 spillere"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        spillermaks = 4
        Button6.Visible = True
    End Select

  End Sub

  Private Sub Button6_Mouseenter(ByVal sender As System.Object, ByVal e As System.EventArgs)
  End Sub

  Private Sub Button6_Mouseleave(ByVal sender As System.Object, ByVal e As System.EventArgs)
  End Sub

  Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
    'Tømmer for først ....

    nedtællingsintervalførstegang = 0 'Skal sættes til nul for ellers fortsætter det
    korrektudfyldt = 0
    'Regnemaskinens intelligens

    If spillermaks = 1 Then
      ' Each player owns four checkboxes (player 1 has 1 to 4, player 2 has 5 to 8, and so on). A
      ' player with none of them ticked sets the flag, and the click then ends at the check below
      ' without changing anything.
      If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then korrektudfyldt = 1
      End If

    If spillermaks = 2 Then
      If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then korrektudfyldt = 1
      ' For example, with 2 players, if player 1 ticks CheckBox2 but player 2 ticks none of 5 to
      ' 8, this line sets korrektudfyldt to 1 and the game does not start.
      If CheckBox5.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False Then korrektudfyldt = 1
      End If
    If spillermaks = 3 Then
      If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then korrektudfyldt = 1
      If CheckBox5.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False Then korrektudfyldt = 1
      If CheckBox9.Checked = False And CheckBox10.Checked = False And CheckBox11.Checked = False And CheckBox12.Checked = False Then korrektudfyldt = 1
      End If

    If spillermaks = 4 Then
      If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False And CheckBox4.Checked = False Then korrektudfyldt = 1
      If CheckBox5.Checked = False And CheckBox6.Checked = False And CheckBox7.Checked = False And CheckBox8.Checked = False Then korrektudfyldt = 1
      If CheckBox9.Checked = False And CheckBox10.Checked = False And CheckBox11.Checked = False And CheckBox12.Checked = False Then korrektudfyldt = 1
      If CheckBox13.Checked = False And CheckBox14.Checked = False And CheckBox15.Checked = False And CheckBox16.Checked = False Then korrektudfyldt = 1
      End If
    ' Validation failures return silently; no message is shown and the setup view stays as it is.
    If korrektudfyldt = 1 Then Exit Sub
    If spillermaks = 1 Then
      ' Each player's range must start above 0, as a 0 gives division tasks by 0. Val reads the
      ' placeholder and an empty box as 0 too. Players 1 to 4 use ComboBox2, 5, 8 and 13.
      If Val(ComboBox2.Text) = 0 Then Exit Sub
      End If

    If spillermaks = 2 Then
      If Val(ComboBox2.Text) = 0 Or Val(ComboBox5.Text) = 0 Then Exit Sub
      End If

    If spillermaks = 3 Then
      If Val(ComboBox2.Text) = 0 Or Val(ComboBox5.Text) = 0 Or Val(ComboBox8.Text) = 0 Then Exit Sub
      End If

    If spillermaks = 4 Then
      If Val(ComboBox2.Text) = 0 Or Val(ComboBox5.Text) = 0 Or Val(ComboBox8.Text) = 0 Or Val(ComboBox13.Text) = 0 Then Exit Sub
      End If

    'Gør synlig

    If ComboBox10.Text = "Rigtig/Forkert" Or (ComboBox10.Text <> "Point" And ComboBox10.Text <> "Last man standing") Then
      ' This branch also catches any ComboBox10 text other than "Point" and "Last man standing",
      ' so an unexpected value falls back to right/wrong scoring with both counters reset to 0.
      Label1.Text = "Rigtig"
      Label2.Text = "0"
      Label3.Text = "Forkert"
      Label4.Text = "0"
      Label5.Text = "Rigtig"
      Label6.Text = "0"
      Label7.Text = "Forkert"
      Label8.Text = "0"
      Label21.Text = "Rigtig"
      Label22.Text = "0"
      Label23.Text = "Forkert"
      Label24.Text = "0"
      Label25.Text = "Rigtig"
      Label26.Text = "0"
      Label27.Text = "Forkert"
      Label28.Text = "0"
      Label1.Visible = True
      Label2.Visible = True
      Label3.Visible = True
      ' The count labels get a small 8.25 pt font at (79,49), which undoes the 20 pt bold layout
      ' at (59,35) if a previous game used Point mode.
      Label4.Font = New Font(Label4.Font.Name, 8.25)
      ' placering is one shared Point. Because Point is a structure, Location receives a copy, and
      ' reusing the field for the next label does not move this one.
      placering.X = 79
      placering.Y = 49
      Label4.Location = placering
      Label4.Visible = True
      Label5.Visible = True
      Label6.Visible = True
      Label7.Visible = True
      Label8.Font = New Font(Label8.Font.Name, 8.25)
      placering.X = 79
      placering.Y = 49
      Label8.Location = placering
      Label8.Visible = True
      Label21.Visible = True
      Label22.Visible = True
      Label23.Visible = True
      Label12.Visible = False
      Label24.Font = New Font(Label24.Font.Name, 8.25)
      placering.X = 79
      placering.Y = 49
      Label24.Location = placering
      Label24.Visible = True
      Label25.Visible = True
      Label26.Visible = True
      Label27.Visible = True
      Label28.Font = New Font(Label28.Font.Name, 8.25)
      placering.X = 79
      placering.Y = 49
      Label28.Location = placering
      Label28.Visible = True
      Panel12.Visible = False
    ElseIf ComboBox10.Text = "Point" Then
      ' Point mode keeps only one large counter per player (Label4, 8, 24, 28) and hides the
      ' Rigtig/Forkert captions and their numbers.
      Label4.Text = "0"
      Label8.Text = "0"
      Label24.Text = "0"
      Label28.Text = "0"
      Label1.Visible = False
      Label2.Visible = False
      Label3.Visible = False
      Label12.Visible = False
      Label4.Font = New Font(Label4.Font.Name, 20, FontStyle.Bold)
      placering.X = 59
      placering.Y = 35
      Label4.Location = placering
      Label4.Visible = True
      Label5.Visible = False
      Label6.Visible = False
      Label7.Visible = False
      Label8.Font = New Font(Label8.Font.Name, 20, FontStyle.Bold)
      placering.X = 59
      placering.Y = 35
      Label8.Location = placering
      Label8.Visible = True
      Label21.Visible = False
      Label22.Visible = False
      Label23.Visible = False
      Label24.Font = New Font(Label24.Font.Name, 20, FontStyle.Bold)
      placering.X = 59
      placering.Y = 35
      Label24.Location = placering
      Label24.Visible = True
      Label25.Visible = False
      Label26.Visible = False
      Label27.Visible = False
      Label28.Font = New Font(Label28.Font.Name, 20, FontStyle.Bold)
      placering.X = 59
      placering.Y = 35
      Label28.Location = placering
      Label28.Visible = True
      Panel12.Visible = False
    ElseIf ComboBox10.Text = "Last man standing" Then
    End If
    ' In "Last man standing" no label is reset or moved, so the labels keep whatever state the
    ' previous game left them in.
    LineShape2.Visible = False
    LineShape3.Visible = False
    LineShape4.Visible = False
    ' "Knapper m. svar" shows the four answer buttons, and "Tastatur" hides them; any other text
    ' leaves the buttons as they were.
    If ComboBox15.Text = "Knapper m. svar" Then Button2.Visible = True
    If ComboBox15.Text = "Knapper m. svar" Then Button3.Visible = True
    If ComboBox15.Text = "Knapper m. svar" Then Button4.Visible = True
    If ComboBox15.Text = "Knapper m. svar" Then Button5.Visible = True
    If ComboBox15.Text = "Knapper m. svar" Then TextBox1.Visible = False
    If ComboBox15.Text = "Tastatur" Then Button2.Visible = False
    If ComboBox15.Text = "Tastatur" Then Button3.Visible = False
    If ComboBox15.Text = "Tastatur" Then Button4.Visible = False
    If ComboBox15.Text = "Tastatur" Then Button5.Visible = False
    If ComboBox15.Text = "Tastatur" Then TextBox1.Visible = True
    ' Val reads the leading number of the selected item, so "3 spillere" gives 3. Button7 later
    ' uses this value to rebuild the setup view.
    antalspillere = Val(ComboBox1.SelectedItem)
    Panel1.Visible = True
    Panel2.Visible = False
    Panel3.Visible = False
    Panel4.Visible = False
    Panel5.Visible = False
    Panel6.Visible = False
    Button6.Visible = False
    Button7.Visible = True
    ' One score panel per active player, in order: Panel7 for player 1 up to Panel10 for player 4.
    If spillermaks = 1 Then
      Panel7.Visible = True
      Panel8.Visible = False
      Panel9.Visible = False
      Panel10.Visible = False
    End If
    If spillermaks = 2 Then
      Panel7.Visible = True
      Panel8.Visible = True
      Panel9.Visible = False
      Panel10.Visible = False
    End If
    If spillermaks = 3 Then
      Panel7.Visible = True
      Panel8.Visible = True
      Panel9.Visible = True
      Panel10.Visible = False
    End If
    If spillermaks = 4 Then
      Panel7.Visible = True
      Panel8.Visible = True
      Panel9.Visible = True
      Panel10.Visible = True
    End If
    Button1.Visible = True
    Button8.Visible = False
    Label53.Text = ""
    ' Points, strikes and right/wrong counts are fields that outlive a game, so each one is zeroed
    ' here before play begins.
    spiller1point = 0
    spiller2point = 0
    spiller3point = 0
    spiller4point = 0
    spiller1strike = 0
    spiller2strike = 0
    spiller3strike = 0
    spiller4strike = 0
    Label16.Text = antalspillere
    ' spillertur starts at 0 on every new game, and Form1_Load also sets it to 0.
    spillertur = 0
    Label29.Text = ""
    Label30.Text = ""
    Label31.Text = ""
    spiller1rigtig = 0
    spiller1forkert = 0
    spiller2rigtig = 0
    spiller2forkert = 0
    spiller3rigtig = 0
    spiller3forkert = 0
    spiller4rigtig = 0
    spiller4forkert = 0
    Label10.Text = ""
    Label9.Text = "min. tilbage"
    Button1.Enabled = True
    Button8.Enabled = True
    Label61.Text = ""
    Label56.Text = "0"
    TextBox1.Visible = False
    Panel11.Visible = False
    Panel13.Visible = False
    Panel14.Visible = False
    PictureBox5.Visible = False
    Panel15.Visible = False
    Label59.Text = ""
  End Sub

  Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
    While True
      ' Rnd returns a value in [0,1), so this yields 1 to 10. A 10 matches no branch and the loop
      ' draws again. Hints 7, 8 and 9 share one text, so that hint comes up with probability 3/9.
      hint = Int(10 * Rnd() + 1)
      If hint = 1 Then RichTextBox4.Text = "Hint: Du kan øve dig på tabellerne ved at vælge f.eks. talområdet 4 eller 2-3 og derefter vælge gange. Så øver du kun 4 tabellen eller 2 og 3 tabellen."
      If hint = 1 Then Exit While
      If hint = 2 Then RichTextBox4.Text = "Hint: Du kan presse dig selv eller andre ved at vælge nedtælling."
      If hint = 2 Then Exit While
      If hint = 3 Then RichTextBox4.Text = "Hint: Når du regner plus- eller minusstykker, så kan du vælge, om du vil have med eller uden 10'er overgang."
      If hint = 3 Then Exit While
      If hint = 4 Then RichTextBox4.Text = "Hint: Du kan selv vælge, om du vil have tallene på tastaturet læst højt."
      If hint = 4 Then Exit While
      If hint = 5 Then RichTextBox4.Text = "Hint: Hvis regnestykkerne bliver for nemme, så kan du vælge et større talområde eller sætte nedtælling på."
      If hint = 5 Then Exit While
      If hint = 6 Then RichTextBox4.Text = "Hint: Du kan finde mange videoer til matematik på YouTube-kanalen. Tryk på linket nedenfor."
      If hint = 6 Then Exit While
      If hint = 7 Then RichTextBox4.Text = "Hint: Hvis du kan lide spillet eller hjemmesiden, så gå på Facebook-siden og synes godt om. Tryk på linket nedenfor."
      If hint = 7 Then Exit While
      If hint = 8 Then RichTextBox4.Text = "Hint: Hvis du kan lide spillet eller hjemmesiden, så gå på Facebook-siden og synes godt om. Tryk på linket nedenfor."
      If hint = 8 Then Exit While
      If hint = 9 Then RichTextBox4.Text = "Hint: Hvis du kan lide spillet eller hjemmesiden, så gå på Facebook-siden og synes godt om. Tryk på linket nedenfor."
      If hint = 9 Then Exit While
    End While

    ' Both timers are stopped before the setup view returns, so neither keeps ticking while the
    ' game panel is hidden.
    Panel1.Visible = False
    Timer1.Stop()
    Timerspillet.Stop()

    ' antalspillere is 0 until Button6 has run once; Case Else then shows only Panel2, the same as
    ' one player.
    Select Case antalspillere
      Case 1
        Panel2.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
      Case 2
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = False
        Panel5.Visible = False
      Case 3
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = False
      Case 4
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
      Case Else
        Panel2.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
    End Select

    ' Button6 is shown again without checking the two combo boxes, because they still hold the
    ' selections from the last start.
    Panel6.Visible = True
    Button6.Visible = True
    Button7.Visible = False
  End Sub

  Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' At startup only Panel6 is visible. Button6 stays hidden until both combo handlers see real
    ' selections, and Button7 appears only after a game starts.
    antalspillere = 0
    spillertur = 0
    Panel1.Visible = False
    Panel2.Visible = False
    Panel3.Visible = False
    Panel4.Visible = False
    Panel5.Visible = False
    Panel6.Visible = True
    Button6.Visible = False
    Button7.Visible = False
    ' This loop leaves through Exit Sub, which ends the whole Load handler, so any statement
    ' placed after the loop would never run.
    While True
      hint = Int(10 * Rnd() + 1)
      If hint = 1 Then RichTextBox4.Text = "Hint: Du kan øve dig på tabellerne ved at vælge f.eks. talområdet 4 eller 2-3 og derefter vælge gange. Så øver du kun 4 tabellen eller 2 og 3 tabellen."
      If hint = 1 Then Exit Sub
      If hint = 2 Then RichTextBox4.Text = "Hint: Du kan presse dig selv eller andre ved at vælge nedtælling."
      If hint = 2 Then Exit Sub
      If hint = 3 Then RichTextBox4.Text = "Hint: Når du regner plus- eller minusstykker, så kan du vælge, om du vil have med eller uden 10'er overgang."
      If hint = 3 Then Exit Sub
      If hint = 4 Then RichTextBox4.Text = "Hint: Du kan selv vælge, om du vil have tallene på tastaturet læst højt."
      If hint = 4 Then Exit Sub
      If hint = 5 Then RichTextBox4.Text = "Hint: Hvis regnestykkerne bliver for nemme, så kan du vælge et større talområde eller sætte nedtælling på."
      If hint = 5 Then Exit Sub
      If hint = 6 Then RichTextBox4.Text = "Hint: Du kan finde mange videoer til matematik på YouTube-kanalen. Tryk på linket nedenfor."
      If hint = 6 Then Exit Sub
      If hint = 7 Then RichTextBox4.Text = "Hint: Hvis du kan lide spillet eller hjemmesiden, så gå på Facebook-siden og synes godt om. Tryk på linket nedenfor."
      If hint = 7 Then Exit Sub
      If hint = 8 Then RichTextBox4.Text = "Hint: Hvis du kan lide spillet eller hjemmesiden, så gå på Facebook-siden og synes godt om. Tryk på linket nedenfor."
      If hint = 8 Then Exit Sub
      If hint = 9 Then RichTextBox4.Text = "Hint: Hvis du kan lide spillet eller hjemmesiden, så gå på Facebook-siden og synes godt om. Tryk på linket nedenfor."
      If hint = 9 Then Exit Sub
    End While
  End Sub

  Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
  End Sub

  Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
    ' spillermaks is set only inside the Select, unlike the ComboBox1 handler, so it is left
    ' unchanged while either box shows its placeholder.
    If ComboBox10.Text = "Vælg spiltype" Or ComboBox1.Text = "Vælg antal spillere" Then Exit Sub
    Select Case ComboBox1.SelectedItem
      Case "1 spiller"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = False
        Panel4.Visible = False
        Panel5.Visible = False
        spillermaks = 1
        Button6.Visible = True
      Case "2 spillere"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = False
        Panel5.Visible = False
        spillermaks = 2
        Button6.Visible = True
      Case "3 spillere"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = False
        spillermaks = 3
        Button6.Visible = True
      Case "4 spillere"
        Panel1.Visible = False
        Panel2.Visible = True
        Panel3.Visible = True
        Panel4.Visible = True
        Panel5.Visible = True
        spillermaks = 4
        Button6.Visible = True
    End Select
  End Sub
End Class
