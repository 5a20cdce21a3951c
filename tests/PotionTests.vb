Public Class PotionTests
    Inherits FormTest

    <Fact>
    Public Sub Button31BuildsThePotionWithItsEffectAndTheColourFromForm2()
        Main.e1.Checked = True
        Main.Text1.Text = "2"
        Main.TextBox16.Text = "30"
        Click(Main.Button33)
        Click(Main.Button33)
        Click(Main.Button32)
        Colours.s2.Checked = True
        Click(Colours.Button2)

        Click(Main.Button31)
        Assert.Equal("/give @p potion 3 2 {CustomPotionEffects:[{Id:1,Amplifier:1,Duration:600}]}", Main.TextBox14.Text)
        Click(Main.Button35)
        Assert.Equal(Main.TextBox14.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub WithNoEffectThePotionHasNoTag()
        Main.e7.Checked = True
        Main.Text1.Text = "3"
        Main.e24.Checked = True
        Main.CheckBox4.Checked = False
        Click(Main.Button31)
        Assert.Equal("give @p potion 1 0", Main.TextBox14.Text)
    End Sub
End Class
