''' <summary>The Weather, Gamemode, Gamerules, Time and Teleport tabs.</summary>
Public Class CommandTabTests
    Inherits FormTest

    <Fact>
    Public Sub Button1BuildsTheWeather()
        ' The test expects checking CheckBox3 to select "thunder". Button11 then copies whatever
        ' Button1 wrote into TextBox1 to the clipboard.
        Main.CheckBox3.Checked = True
        Click(Main.Button1)
        Assert.Equal("/weather thunder", Main.TextBox1.Text)
        Click(Main.Button11)
        Assert.Equal("/weather thunder", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Button5BuildsTheGamemode()
        ' The test expects CheckBox6 to select gamemode 1, with the name from TextBox3 appended
        ' after it, giving "/gamemode 1 Steve".
        Main.CheckBox6.Checked = True
        Main.TextBox3.Text = "Steve"
        Click(Main.Button5)
        Assert.Equal("/gamemode 1 Steve", Main.TextBox2.Text)
        Click(Main.Button8)
        Assert.Equal("/gamemode 1 Steve", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Button16BuildsTheGameruleWithTheValueOfButton14OrButton15()
        ' Checking c3 is expected to select keepInventory. Button15 is clicked before Button14 so
        ' the same Button16 build is checked with both values, first "false" and then "true".
        Main.c3.Checked = True
        Click(Main.Button15)
        Click(Main.Button16)
        Assert.Equal("/gamerule keepInventory false", Main.TextBox11.Text)
        Click(Main.Button14)
        Click(Main.Button16)
        Assert.Equal("/gamerule keepInventory true", Main.TextBox11.Text)
        Click(Main.Button17)
        Assert.Equal("/gamerule keepInventory true", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Button18SetsTheTimeAndThePicturesSetPresets()
        ' The test expects a plain number like 6000 to be copied as-is. Clicking PictureBox7
        ' afterwards is expected to overwrite both boxes: 13000 goes back into TextBox12 and
        ' "night" into the command.
        Main.TextBox12.Text = "6000"
        Click(Main.Button18)
        Assert.Equal("/time set 6000", Main.TextBox13.Text)
        Click(Main.Button19)
        Assert.Equal("/time set 6000", Clipboard.GetText())
        Click(Main.PictureBox7)
        Assert.Equal("/time set night", Main.TextBox13.Text)
        Assert.Equal("13000", Main.TextBox12.Text)
    End Sub

    <Fact>
    Public Sub Button6GoesToAPlayer()
        Main.TextBox4.Text = "Steve"
        Click(Main.Button6)
        Assert.Equal("/tp Steve", Main.TextBox5.Text)
        Click(Main.Button9)
        Assert.Equal("/tp Steve", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Button7BringsAPlayerToMe()
        Main.TextBox7.Text = "Alex"
        Main.t6.Text = "Steve"
        Click(Main.Button7)
        Assert.Equal("/tp Alex Steve", Main.TextBox6.Text)
        Click(Main.Button10)
        Assert.Equal("/tp Alex Steve", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub Tw1TeleportsToCoordinatesWithEmptyOnesAt0_64_0()
        ' When all three coordinates are filled they appear in x, y, z order. When they are
        ' cleared, Tw1 is expected to fall back to 0, 64 and 0.
        Main.CheckBox10.Checked = True
        Main.TextBox22.Text = "Alex"
        Main.TextBox19.Text = "10"
        Main.TextBox20.Text = "70"
        Main.TextBox21.Text = "-5"
        Click(Main.Tw1)
        Assert.Equal("/tp Alex 10 70 -5", Main.TextBox23.Text)
        Click(Main.Button26)
        Assert.Equal("/tp Alex 10 70 -5", Clipboard.GetText())
        Main.TextBox19.Text = ""
        Main.TextBox20.Text = ""
        Main.TextBox21.Text = ""
        Click(Main.Tw1)
        Assert.Equal("/tp Alex 0 64 0", Main.TextBox23.Text)
    End Sub

    <Fact>
    Public Sub WeatherGamemodeAndRuleBoxesAreOneAtATime()
        AssertOneAtATime(Main.CheckBox1, Main.CheckBox2, Main.CheckBox3)
        AssertOneAtATime(Main.CheckBox5, Main.CheckBox6, Main.CheckBox7)
        ' The rule group holds seven boxes, and the weather and gamemode groups three each.
        AssertOneAtATime(Main.c1, Main.c2, Main.c3, Main.c4, Main.c5, Main.c6, Main.c7)
    End Sub

    <Fact>
    Public Sub Button14AndButton15SetL1AndShowWhichIsActive()
        ' Each button is clicked twice, so a repeated click is expected to keep the same state
        ' rather than toggle it. Afterwards Button14 is expected to take Button1's back color
        ' again.
        Click(Main.Button14)
        Click(Main.Button14)
        Assert.Equal("1", Main.l1.Text)
        Assert.Equal(Color.GreenYellow, Main.Button14.BackColor)
        Click(Main.Button15)
        Click(Main.Button15)
        Assert.Equal("0", Main.l1.Text)
        Assert.Equal(Color.Red, Main.Button15.BackColor)
        Assert.Equal(Main.Button1.BackColor, Main.Button14.BackColor)
    End Sub

    <Fact>
    Public Sub TimeWrapsAndNamesDayAndNight()
        ' Empty or unparsable input such as "." or "1.2." is expected to give 0. The test expects
        ' 50000 to give 24200 and 30000 to give 5800. The values 1000 and 13000 are expected to be
        ' written as "day" and "night".
        For Each entry In {("", "/time set 0"), (".", "/time set 0"), ("1.2.", "/time set 0"), ("50000", "/time set 24200"), ("30000", "/time set 5800"), ("1000", "/time set day"), ("13000", "/time set night")}
            Main.TextBox12.Text = entry.Item1
            Click(Main.Button18)
            Assert.Equal(entry.Item2, Main.TextBox13.Text)
        Next
        ' No button is clicked here, yet the test expects the box to rewrite its own text when it
        ' is set. "123456" is expected to become "24200", and "000000" to become "1".
        Main.TextBox12.Text = "123456"
        Assert.Equal("24200", Main.TextBox12.Text)
        Main.TextBox12.Text = "000000"
        Assert.Equal("1", Main.TextBox12.Text)
    End Sub

    <Fact>
    Public Sub MissingRuleOrPlayerNamesAreRefused()
        ' With no rule box checked, Button16 is expected to show a dialog and leave TextBox11
        ' empty. Button6 with no name, and Button7 with only TextBox7 filled, are expected to fail
        ' the same way.
        Assert.Equal("選択されていません", Answer(DialogResult.OK, Sub() Click(Main.Button16)))
        Assert.Equal("", Main.TextBox11.Text)
        Assert.Equal("エラー", Answer(DialogResult.OK, Sub() Click(Main.Button6)))
        Assert.Equal("", Main.TextBox5.Text)
        Main.TextBox7.Text = "Alex"
        Assert.Equal("エラー", Answer(DialogResult.OK, Sub() Click(Main.Button7)))
        Assert.Equal("", Main.TextBox6.Text)
    End Sub
End Class
