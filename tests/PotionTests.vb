''' <summary>
''' Exercises the Potion tab and its colour picker Form2: Button31 builds a potion give command into
''' TextBox14 from the ticked effect, level, time, count and the colour applied from Form2, and
''' Button36 builds an effect-clear command into TextBox15. Colours is the My.Forms default
''' instance, so the picker Button32 opens is the one the tests tick.
''' </summary>
Public Class PotionTests
    Inherits FormTest

    <Fact>
    Public Sub Button31BuildsThePotionWithItsEffectAndTheColourFromForm2()
        Main.e1.Checked = True
        Main.Text1.Text = "2"
        Main.TextBox16.Text = "30"
        Click(Main.Button33)
        ' Two clicks of Button33 raise the count from 1 to 3.
        Click(Main.Button33)
        Click(Main.Button32)
        ' Applying s2 shows as the 2 after the count in the command.
        Colours.s2.Checked = True
        Click(Colours.Button2)

        Click(Main.Button31)
        ' Traced from the inputs: e1 gives Id 1, level 2 gives Amplifier 1, and 30 in TextBox16
        ' gives Duration 600, that is 20 per unit of time.
        Assert.Equal("/give @p potion 3 2 {CustomPotionEffects:[{Id:1,Amplifier:1,Duration:600}]}", Main.TextBox14.Text)
        Click(Main.Button35)
        Assert.Equal(Main.TextBox14.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub WithNoEffectThePotionHasNoTag()
        Main.e7.Checked = True
        Main.Text1.Text = "3"
        ' e24 drops the whole tag, and with CheckBox4 off the slash goes too.
        Main.e24.Checked = True
        Main.CheckBox4.Checked = False
        Click(Main.Button31)
        Assert.Equal("give @p potion 1 0", Main.TextBox14.Text)
    End Sub

    <Fact>
    Public Sub AnEmptyOrDotsOnlyLevelOrTimeCountsAsOne()
        Main.e3.Checked = True
        Main.Text1.Text = ""
        Main.TextBox16.Text = ""
        Click(Main.Button31)
        ' Empty level and time count as 1, so Amplifier is 1 minus 1 and Duration is 1 times 20.
        Assert.Equal("/give @p potion 1 0 {CustomPotionEffects:[{Id:3,Amplifier:0,Duration:20}]}", Main.TextBox14.Text)
        Main.Text1.Text = "."
        Main.TextBox16.Text = ".."
        Click(Main.Button31)
        Assert.Equal("/give @p potion 1 0 {CustomPotionEffects:[{Id:3,Amplifier:0,Duration:20}]}", Main.TextBox14.Text)
    End Sub

    <Fact>
    Public Sub Form2AppliesTheTickedColourOrCancels()
        Dim preview = Main.p1.Image
        Click(Main.Button32)
        Dim picker = Colours
        Assert.True(picker.Visible)
        ' Thirteen colour boxes: s0 to s14 without s7 and s11.
        Assert.Equal(13, picker.Controls.OfType(Of CheckBox)().Count())
        picker.s9.Checked = True
        Click(picker.Button2)
        Assert.Equal("9", Main.cd1.Text)
        Assert.NotSame(preview, Main.p1.Image)
        Assert.False(picker.Visible)

        Click(Main.Button32)
        picker = Colours
        picker.s4.Checked = True
        ' Button1 hides the picker without applying s4, so cd1 still holds 9.
        Click(picker.Button1)
        Assert.False(picker.Visible)
        Assert.Equal("9", Main.cd1.Text)
    End Sub

    <Fact>
    Public Sub Form2TicksOneColourAtATimeAndAppliesOnlyWhileOneIsTicked()
        Dim picker = Colours
        Dim boxes = {picker.s0, picker.s1, picker.s2, picker.s3, picker.s4, picker.s5, picker.s6, picker.s8, picker.s9, picker.s10, picker.s12, picker.s13, picker.s14}
        AssertOneAtATime(boxes)
        ' Button2 is enabled only while a box is ticked; unticking the only ticked box disables it
        ' again.
        For Each box In boxes
            box.Checked = True
            Assert.True(picker.Button2.Enabled)
            box.Checked = False
            Assert.False(picker.Button2.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub EffectsAreOneAtATimeAndLabel30HoldsTheChosenNumber()
        Dim effects = Enumerable.Range(1, 24).Select(Function(i) CType(Main.Controls.Find("e" & i, True).Single(), CheckBox)).ToArray()
        AssertOneAtATime(effects)
        For i = 1 To 23
            effects(i - 1).Checked = True
            Assert.Equal(i.ToString(), Main.Label30.Text)
            ' Effects 1 to 23 put their own number in Label30 and enable the level and time boxes.
            Assert.True(Main.Text1.Enabled And Main.TextBox16.Enabled)
        Next
        Main.Text1.Text = "4"
        ' e24 sets Label30 to 0, disables both boxes and resets the level to 1 even after 4 was
        ' typed.
        Main.e24.Checked = True
        Assert.Equal("0", Main.Label30.Text)
        Assert.False(Main.Text1.Enabled Or Main.TextBox16.Enabled)
        Assert.Equal("1", Main.Text1.Text)
    End Sub

    <Fact>
    Public Sub Button36ClearsTheEffectsOfThePlayer()
        Click(Main.Button36)
        Assert.Equal("/effect @p clear", Main.TextBox15.Text)
        Main.v1.Checked = True
        Main.TextBox18.Text = "Steve"
        Click(Main.Button36)
        Assert.Equal("/effect Steve clear", Main.TextBox15.Text)
        Click(Main.Button37)
        Assert.Equal("/effect Steve clear", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub AnEmptyPlayerNameIsRefused()
        Main.CheckBox14.Checked = True
        Main.TextBox17.Text = ""
        Assert.Equal("指定エラー", Answer(DialogResult.OK, Sub() Click(Main.Button31)))
        Assert.Equal("", Main.TextBox14.Text)

        Main.v1.Checked = True
        Main.TextBox18.Text = ""
        Assert.Equal("指定エラー", Answer(DialogResult.OK, Sub() Click(Main.Button36)))
        Assert.Equal("", Main.TextBox15.Text)
        ' The empty name box is marked red, and typing any character turns it white again.
        Assert.Equal(Color.Red, Main.TextBox18.BackColor)
        Main.TextBox18.Text = "S"
        Assert.Equal(Color.White, Main.TextBox18.BackColor)
    End Sub
End Class
