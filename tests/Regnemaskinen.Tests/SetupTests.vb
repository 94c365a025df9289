Public Class SetupTests

    <Fact>
    Sub OpensOnTheSetupScreenWithAHint()
        Dim form = OpenForm()
        Assert.True(form.Panel6.Visible)
        Assert.All({form.Panel1, form.Panel2, form.Panel3, form.Panel4, form.Panel5}, Sub(p) Assert.False(p.Visible))
        Assert.StartsWith("Hint:", form.RichTextBox4.Text)
        form.Close()
    End Sub
End Class
