''' <summary>
''' Checks the Items tab: with an item box ticked and a player named, Button29 writes a give command
''' into TextBox10 and Button30 copies it, while the twelve item boxes stay ticked one at a time.
''' </summary>
Public Class ItemsTests
    Inherits FormTest

    <Fact>
    Public Sub Button29GivesTheItem()
        Main.a5.Checked = True
        Click(Main.Button28)
        ' Two clicks of Button28 raise the count from 1 to 3, the last field of the expected
        ' command.
        Click(Main.Button28)
        Main.CheckBox12.Checked = True
        Main.TextBox8.Text = "Alex"
        Click(Main.Button29)
        Assert.Equal("/give Alex lit_furnace 3", Main.TextBox10.Text)
        Click(Main.Button30)
        Assert.Equal("/give Alex lit_furnace 3", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ItemsAreOneAtATime()
        AssertOneAtATime(Enumerable.Range(1, 12).Select(Function(i) CType(Main.Controls.Find("a" & i, True).Single(), CheckBox)).ToArray())
    End Sub

    <Fact>
    Public Sub NoItemOrNoPlayerIsRefused()
        ' With no item ticked the refusal dialog opens, Answer closes it with OK, and TextBox10
        ' stays empty.
        Assert.Equal("指定エラー", Answer(DialogResult.OK, Sub() Click(Main.Button29)))
        Assert.Equal("", Main.TextBox10.Text)
        Main.a1.Checked = True
        Main.CheckBox12.Checked = True
        Main.TextBox8.Text = ""
        Assert.Equal("指定エラー", Answer(DialogResult.OK, Sub() Click(Main.Button29)))
        Assert.Equal("", Main.TextBox10.Text)
    End Sub
End Class
