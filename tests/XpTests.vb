''' <summary>
''' Checks the Xp tab: Button12 builds an xp command into t2 from TextBox9, adding the name from t1
''' when CheckBox8 is ticked, and Button13 copies it and shows Label10.
''' </summary>
Public Class XpTests
    Inherits FormTest

    <Fact>
    Public Sub Button12BuildsTheXpCommandWithAndWithoutATarget()
        ' Dots alone count as 1.
        Main.TextBox9.Text = ".."
        Click(Main.Button12)
        Assert.Equal("/xp 1", Main.t2.Text)
        Main.TextBox9.Text = "30"
        Click(Main.Button12)
        Assert.Equal("/xp 30", Main.t2.Text)
        Main.CheckBox8.Checked = True
        Main.t1.Text = "Steve"
        Main.CheckBox4.Checked = False
        Click(Main.Button12)
        Assert.Equal("xp 30 Steve", Main.t2.Text)
        Click(Main.Button13)
        Assert.Equal("xp 30 Steve", Clipboard.GetText())
        Assert.True(Seen(Main.Label10))
    End Sub

    <Fact>
    Public Sub AnAmountPastTheLimitAnsweredNoKeepsThePreviousCommand()
        Click(Main.Button12)
        Assert.Equal("/xp 1", Main.t2.Text)
        ' One past Int32's maximum raises the refusal dialog; No keeps the old command, and Yes
        ' clamps the amount to 2147483647.
        Main.TextBox9.Text = "2147483648"
        Assert.Equal("指定エラー", Answer(DialogResult.No, Sub() Click(Main.Button12)))
        Assert.Equal("/xp 1", Main.t2.Text)
        Assert.Equal("指定エラー", Answer(DialogResult.Yes, Sub() Click(Main.Button12)))
        Assert.Equal("/xp 2147483647", Main.t2.Text)
    End Sub

    <Fact>
    Public Sub Button13WithNothingToCopyShowsNoNotice()
        ' With t2 still empty nothing is copied and Label10 stays hidden.
        Click(Main.Button13)
        Assert.False(Seen(Main.Label10))
    End Sub
End Class
