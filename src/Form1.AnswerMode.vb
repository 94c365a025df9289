' When ComboBox15's selection changes, the handler checks that none of ComboBox10, ComboBox15,
' ComboBox16 or ComboBox1 still shows its placeholder text. If all are filled in, it hides Panel1,
' shows one player panel per player chosen in ComboBox1, starting from Panel2, stores that count
' in spillermaks and shows Button6.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the player count (1 to 4) once the handler accepts the selections; it defaults to 0.
    ''' </summary>
    Dim spillermaks As Integer

    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox

    Private Sub ComboBox15_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        ' The empty Then branch makes any placeholder a no-op, so the panels and Button6 keep
        ' their state.
        If (ComboBox10.Text = "Vælg type" Or ComboBox15.Text = "Vælg type" Or ComboBox1.Text = "Vælg antal spillere" Or ComboBox16.Text = "Vælg type") Then
        Else
            ' For example, "3" shows Panel2 to Panel4 and hides Panel5. Any value other than "1"
            ' to "4" changes nothing.
            If ComboBox1.SelectedItem = "1" Then
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
                spillermaks = 1
                Button6.Visible = True

            ElseIf ComboBox1.SelectedItem = "2" Then
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = False
                Panel5.Visible = False
                spillermaks = 2
                Button6.Visible = True
            ElseIf ComboBox1.SelectedItem = "3" Then
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel5.Visible = False
                spillermaks = 3
                Button6.Visible = True
            ElseIf ComboBox1.SelectedItem = "4" Then
                Panel1.Visible = False
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel5.Visible = True
                spillermaks = 4
                Button6.Visible = True
            End If
        End If
    End Sub
End Class
