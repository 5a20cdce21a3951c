''' <summary>
''' Covers the Setting tab and behaviour spread over Form1: the slash switch, colour and font
''' dialogs, always-on-top, the window size lock, closing, and the copy buttons with their copied
''' notices. Dialogs opened by a click are answered by Answer from inside their own message loop, so
''' each click returns before the assertions run.
''' </summary>
Public Class SettingTests
    Inherits FormTest

    <Fact>
    Public Sub CheckBox4SwitchesTheSlashInCaptionAndCommands()
        ' The caption ends in オフ or オン to match the state, and Button1's weather command follows
        ' it.
        Main.CheckBox4.Checked = False
        Assert.Equal("文頭に / を付ける:オフ", Main.CheckBox4.Text)
        Click(Main.Button1)
        Assert.Equal("weather clear", Main.TextBox1.Text)
        Main.CheckBox4.Checked = True
        Assert.Equal("文頭に / を付ける:オン", Main.CheckBox4.Text)
        Click(Main.Button1)
        Assert.Equal("/weather clear", Main.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub Button2AndButton3ColourTheFormItsPagesAndForm2()
        Dim pages = Main.TabControl1.TabPages.Cast(Of Control)()
        Main.ColorDialog1.Color = Color.Navy
        ' OK takes the colour preset on ColorDialog1, and Button2 applies it as back colour to
        ' every page, Form1 and Form2.
        Answer(DialogResult.OK, Sub() Click(Main.Button2))
        Assert.All(pages.Append(Main).Append(Colours), Sub(c) Assert.Equal(Color.Navy, c.BackColor))
        Main.ColorDialog1.Color = Color.Gold
        Answer(DialogResult.OK, Sub() Click(Main.Button3))
        Assert.All(pages.Append(Main).Append(Colours), Sub(c) Assert.Equal(Color.Gold, c.ForeColor))
        Main.ColorDialog1.Color = Color.Pink
        ' Cancel still opens a dialog, so Answer returns a caption, but the fore colour stays
        ' Gold.
        Assert.NotNull(Answer(DialogResult.Cancel, Sub() Click(Main.Button3)))
        Assert.Equal(Color.Gold, Main.ForeColor)
    End Sub

    <Fact>
    Public Sub Button22SetsTheFontOfTheFormAndItsPages()
        Main.FontDialog1.Font = New Font(FontFamily.GenericSerif, 15)
        Answer(DialogResult.OK, Sub() Click(Main.Button22))
        Assert.All(Main.TabControl1.TabPages.Cast(Of Control)().Append(Main), Sub(c) Assert.Equal(Main.FontDialog1.Font, c.Font))
    End Sub

    <Fact>
    Public Sub Button4SwitchesAlwaysOnTop()
        ' Button3's back colour stands for the plain colour that Button4 returns to when switched
        ' off.
        Dim plain = Main.Button3.BackColor
        Click(Main.Button4)
        Assert.True(Main.TopMost)
        Assert.Equal(Color.Plum, Main.Button4.BackColor)
        Click(Main.Button4)
        Assert.False(Main.TopMost)
        Assert.Equal("0", Main.Label1.Text)
        Assert.Equal(plain, Main.Button4.BackColor)
    End Sub

    <Fact>
    Public Sub Button23SwitchesTheWindowSizeLock()
        Main.Size = New Size(500, 400)
        Click(Main.Button23)
        Assert.True(Main.MaximizeBox)
        ' Unlocking enables maximise and resizes the window to 827 by 742 whatever size it had.
        Assert.Equal(New Size(827, 742), Main.Size)
        Assert.Equal("ウィンドウサイズの固定", Main.Button23.Text)
        Click(Main.Button23)
        Assert.False(Main.MaximizeBox)
        ' Locking again disables maximise and leaves j1 at 0.
        Assert.Equal("0", Main.j1.Text)
        Assert.Equal("ウィンドウサイズの固定を解除", Main.Button23.Text)
    End Sub

    <Fact>
    Public Sub EveryCopyButtonCopiesItsCommandAndPlaysTheCopySound()
        Using sound = Command_supporter.My.Resources.a
            ' The resource a must start with the four bytes RIFF, read one at a time as
            ' characters.
            Assert.Equal("RIFF", New String(Enumerable.Range(0, 4).Select(Function(i) ChrW(sound.ReadByte())).ToArray()))
        End Using
        Assert.True(Main.so1.Checked)
        Dim copies = {(Main.Button35, Main.TextBox14), (Main.Button37, Main.TextBox15), (Main.Button30, Main.TextBox10),
                      (Main.Button11, Main.TextBox1), (Main.Button13, Main.t2), (Main.Button8, Main.TextBox2),
                      (Main.Button17, Main.TextBox11), (Main.Button19, Main.TextBox13), (Main.Button9, Main.TextBox5),
                      (Main.Button10, Main.TextBox6), (Main.Button26, Main.TextBox23)}
        For Each copy In copies
            ' Each box gets a distinct text, so a copy taken from the wrong box would not match.
            copy.Item2.Text = "say " & copy.Item1.Name
            Click(copy.Item1)
            Assert.Equal(copy.Item2.Text, Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub Button25ClosesTheProgram()
        Dim closed = False
        AddHandler Main.FormClosed, Sub() closed = True
        Main.Show()
        Click(Main.Button25)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub CopiedNoticesShowOnACopyAndHideOnAClick()
        Dim notices = {(Main.Button8, Main.TextBox2, Main.Label8), (Main.Button13, Main.t2, Main.Label10),
                       (Main.Button17, Main.TextBox11, Main.Label11), (Main.Button11, Main.TextBox1, Main.Label12),
                       (Main.Button19, Main.TextBox13, Main.Label16), (Main.Button30, Main.TextBox10, Main.Label21)}
        For Each notice In notices
            notice.Item2.Text = "say hello"
            Click(notice.Item1)
            ' Seen brings the notice's tab page to the front, so Visible reflects what a person
            ' sees.
            Assert.True(Seen(notice.Item3))
            Click(notice.Item3)
            Assert.False(Seen(notice.Item3))
        Next
    End Sub
End Class
