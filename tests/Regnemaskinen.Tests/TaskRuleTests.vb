''' <summary>
''' Draws many tasks through Button1 and checks the rules each must keep.
''' </summary>
Public Class TaskRuleTests

    ''' <summary>
    ''' Each Button1 click draws a task whose two operands are read from Label29 and Label31, and
    ''' Button8 is clicked only when the caller asks for the next task, so stopping the loop early
    ''' skips the last click.
    ''' </summary>
    Private Iterator Function Tasks(form As Form1, count As Integer) As IEnumerable(Of Integer())
        For i = 1 To count
            form.Button1.PerformClick()
            Yield {CInt(Val(form.Label29.Text)), CInt(Val(form.Label31.Text))}
            form.Button8.PerformClick()
        Next
    End Function

    Private Function Digit(number As Integer, place As Integer) As Integer
        ' Integer division shifts the wanted place down to the units, and Mod 10 keeps it; for
        ' example, Digit(347, 1) gives 347 \ 10 = 34, then 34 Mod 10 = 4.
        Return (number \ CInt(10 ^ place)) Mod 10
    End Function

    <Fact>
    Sub WithoutCarryingASumHasNoCarryAndADifferenceNoBorrow()
        Dim form = StartGame("Rigtig/Forkert", "+-", "1-1000")
        form.ComboBox11.SelectedItem = "Uden overgang"
        For Each task In Tasks(form, 40)
            ' Places 0 to 3 reach the thousands digit, which covers operands up to 1000.
            For place = 0 To 3
                ' Label30 holds the drawn operator, since "+-" allows either one.
                If form.Label30.Text = "+" Then
                    Assert.True(Digit(task(0), place) + Digit(task(1), place) <= 9, $"{task(0)} + {task(1)}")
                Else
                    Assert.True(Digit(task(0), place) >= Digit(task(1), place), $"{task(0)} - {task(1)}")
                End If
            Next
        Next
        form.Close()
    End Sub

    <Theory>
    <InlineData("1-100")>
    <InlineData("7")>
    Sub DivisionGivesWholeAnswers(range As String)
        Dim form = StartGame("Rigtig/Forkert", ":", range)
        For Each task In Tasks(form, 30)
            ' A zero divisor would make Mod throw rather than fail the assertion.
            Assert.Equal(0, task(0) Mod task(1))
        Next
        form.Close()
    End Sub

    <Fact>
    Sub ASingleNumberGivesThatNumbersTable()
        Dim form = StartGame("Rigtig/Forkert", "*", "7")
        For Each task In Tasks(form, 30)
            ' The single number is always the second operand, and the first runs from 1 to 10.
            Assert.Equal(7, task(1))
            Assert.InRange(task(0), 1, 10)
        Next
        form.Close()
    End Sub

    <Theory>
    <InlineData("1-10")>
    <InlineData("2-5")>
    Sub ADifferenceIsNeverBelowOne(range As String)
        Dim form = StartGame("Rigtig/Forkert", "-", range)
        For Each task In Tasks(form, 40)
            Assert.True(task(0) - task(1) >= 1, $"{task(0)} - {task(1)}")
        Next
        form.Close()
    End Sub
End Class
