Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 as a player would: it shows the form, chooses in its boxes, clicks its buttons
''' and lets its own timers and text box raise their events.
''' </summary>
Friend Module Spil

    Function OpenForm() As Form1
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Chooses the game type and the players, each with the given operations and range, then clicks
    ''' Start.
    ''' </summary>
    Function StartGame(mode As String, operations As String, range As String, Optional players As Integer = 1) As Form1
        Dim form = OpenForm()
        form.ComboBox10.SelectedItem = mode
        form.ComboBox1.SelectedIndex = players - 1
        form.ComboBox15.SelectedItem = "Tastatur"
        Dim panels = {form.Panel2, form.Panel3, form.Panel4, form.Panel5}
        For p = 0 To players - 1
            For Each box In panels(p).Controls.OfType(Of CheckBox)()
                box.Checked = operations.Contains(box.Text)
            Next
            panels(p).Controls.OfType(Of ComboBox)().First(Function(c) c.Text = "Vælg talområde").SelectedItem = range
        Next
        form.Button6.PerformClick()
        Return form
    End Function

    ''' <summary>The right answer to the task on the screen, worked out from its labels.</summary>
    Function Solution(form As Form1) As Double
        Dim a = Val(form.Label29.Text), b = Val(form.Label31.Text)
        Select Case form.Label30.Text
            Case "+" : Return a + b
            Case "-" : Return a - b
            Case "*" : Return a * b
            Case Else : Return a / b
        End Select
    End Function

    Sub Type(form As Form1, answer As String)
        For Each digit In answer
            Dim key = If(digit = "0"c, form.Button18, form.Panel1.Controls.OfType(Of Button)().First(Function(b) b.Text = digit))
            key.PerformClick()
        Next
    End Sub

    Sub PressKey(box As TextBox, key As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs(key)})
    End Sub

    Sub Tick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs the action and closes each message box with the given caption that it opens; returns
    ''' how many were closed.
    ''' </summary>
    Function ClosingBoxes(caption As String, action As Action) As Integer
        Dim closed = 0
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Text = caption).ToList()
                                            box.Close()
                                            closed += 1
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return closed
    End Function

    Function SameImage(image As Image, expected As Bitmap) As Boolean
        Return CType(image, Bitmap).GetPixel(0, 0) = expected.GetPixel(0, 0)
    End Function
End Module
