Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checking c7 clears c1 to c6. Checking one of those does not clear c7 here.
    ''' </summary>
    Private Sub c7_CheckedChanged(sender As Object, e As EventArgs) Handles c7.CheckedChanged
        ' Only the checked path does anything, so unchecking c7 leaves c1 to c6 as they are.
        ' Setting a box that is already unchecked to False raises no CheckedChanged for it.
        If c7.Checked Then
            c1.Checked = False
            c2.Checked = False
            c3.Checked = False
            c4.Checked = False
            c5.Checked = False
            c6.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' l2 and t1 follow CheckBox8 both on and off.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        ' The two blocks test the same box and nothing between them changes it, so exactly one of
        ' them runs on each event.
        If CheckBox8.Checked = True Then
            l2.Enabled = True
            t1.Enabled = True
        End If
        If CheckBox8.Checked = False Then
            ' Disabling keeps whatever text t1 holds; nothing here clears it.
            l2.Enabled = False
            t1.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Escape is also let through. Char.IsNumber accepts any Unicode number character, not only 0
    ''' to 9.
    ''' </summary>
    Private Sub TextBox12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox12.KeyPress
        '数字と小数点とバックスペース以外の時は、イベントをキャンセルする
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> "."c And e.KeyChar <> vbBack And e.KeyChar <> Chr(Keys.Escape) Then
            'イベントをキャンセルする
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Exactly six characters reset the text: "000000" becomes "1", which is short enough to skip
    ''' the next check. Any other six-character entry becomes "24200". Each new value is under six
    ''' characters, so the nested TextChanged ends at once.
    ''' </summary>
    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        ' The PictureBox presets write at most five characters, such as "24000" from PictureBox9
        ' and "18000" from PictureBox8, so they pass through this handler unchanged.
        If TextBox12.Text.Length = 6 And TextBox12.Text = "000000" Then
            TextBox12.Text = "1"
        End If
        ' This test reads the text left by the block above. Keys arrive one at a time, so typing
        ' "300000" becomes "24200" on the sixth key, and a decimal such as "1.2345" is replaced
        ' the same way.
        If TextBox12.Text.Length = 6 Then
            TextBox12.Text = "24200"
        End If
    End Sub

    ''' <summary>
    ''' Each comparison below converts the text to a number, so text that is not a number, such as
    ''' "" or ".", must become "0" first or its conversion would throw. Values above 48400 become
    ''' 24200. Values from 24201 to 48400 lose 24200, so 30000 gives 5800 and 24201 gives 1. 24200
    ''' itself is kept.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        ' IsNumeric accepts decimals, so "1.5" is kept, passes every range test and ends up as
        ' "time set 1.5".
        If Not IsNumeric(TextBox12.Text) Then
            TextBox12.Text = "0"
        End If
        ' Comparing text with a number converts the text to Double. The key filter blocks "-", so
        ' a negative value can only arrive without a keystroke, for example by pasting, and it is
        ' set to "0" here.
        If TextBox12.Text < 0 Then
            TextBox12.Text = "0"
        End If
        ' 50000 becomes "24200" here. The next test is strictly greater, so that "24200" is kept.
        If TextBox12.Text > 48400 Then
            TextBox12.Text = "24200"
        End If
        ' 48400 is not above 48400, so it reaches this step: 48400 - 24200 gives 24200.
        If TextBox12.Text > 24200 Then
            ' The subtraction yields a number that is stored back as text, so 24250 becomes "50".
            ' Storing it raises TextBox12_TextChanged again.
            TextBox12.Text = TextBox12.Text - 24200
        End If
        ' CheckBox4 only decides the leading slash. The same box also drives the give command in
        ' Button29.
        If CheckBox4.Checked = True Then
            ' Both operands are String, so + concatenates: "6000" with the slash on gives "/time
            ' set 6000".
            TextBox13.Text = "/time set " + TextBox12.Text
        End If
        ' The match is on the exact string, so only "1000" and "13000" become day and night, and
        ' "01000" stays numeric. These later checks overwrite the text set just above.
        If CheckBox4.Checked = True And TextBox12.Text = "1000" Then
            TextBox13.Text = "/time set day"
        End If
        If CheckBox4.Checked = True And TextBox12.Text = "13000" Then
            TextBox13.Text = "/time set night"
        End If
        ' The no-slash branch repeats the same three steps, so with CheckBox4 off "13000" ends as
        ' "time set night".
        If CheckBox4.Checked = False Then
            TextBox13.Text = "time set " + TextBox12.Text
        End If
        If CheckBox4.Checked = False And TextBox12.Text = "1000" Then
            TextBox13.Text = "time set day"
        End If
        If CheckBox4.Checked = False And TextBox12.Text = "13000" Then
            TextBox13.Text = "time set night"
        End If
    End Sub


    ''' <summary>
    ''' Clipboard.SetText throws on an empty string, so nothing is copied until a command exists.
    ''' Label16 confirms the copy and hides itself when clicked. The sound plays in Background mode,
    ''' so the click returns without waiting for it.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If TextBox13.Text <> "" Then
            Clipboard.SetText(TextBox13.Text)
            Label16.Visible = True
            ' so1 decides whether the sound plays, and every copy handler in these files checks it
            ' the same way.
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Private Sub Label16_Click(sender As Object, e As EventArgs) Handles Label16.Click
        Label16.Visible = False
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        ' Yes and No each open a different page through the shell. Cancel or closing the box opens
        ' nothing.
        Dim result As DialogResult = MessageBox.Show("バグを報告します。" + vbCrLf + "はい:ヨッシーのチャンネルへアクセスします。" + vbCrLf + "いいえ:PRIBEVIOのTwitterへアクセスします。" + vbCrLf + "キャンセル:このダイアログを閉じます。", "バグを報告", Windows.Forms.MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information)
        ' result is read once from a single dialog, and only Yes and No are tested, so every other
        ' answer opens nothing.
        If result = DialogResult.Yes Then
            ' Process.Start with a web address hands it to the shell, which opens it in the
            ' default browser. The returned process object is not kept.
            System.Diagnostics.Process.Start("https://www.youtube.com/channel/UC0000000000000000000000/discussion")
        End If
        If result = DialogResult.No Then
            System.Diagnostics.Process.Start("https://twitter.com/sample_author")
        End If
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        ' This opens the same page as the No answer in Button20_Click, without asking first.
        System.Diagnostics.Process.Start("https://twitter.com/sample_author")
    End Sub

    ''' <summary>
    ''' A tab page whose Font was set on its own does not follow the form's Font, so each page is
    ''' assigned directly as well. Cancelling the dialog leaves all fonts unchanged.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        ' Only OK applies the font. FontDialog1 keeps the last chosen font, so the dialog opens on
        ' that choice next time.
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            ' Setting the form's Font reaches every child control that has not set its own Font.
            Me.Font = FontDialog1.Font
            TabPage1.Font = FontDialog1.Font
            TabPage2.Font = FontDialog1.Font
            TabPage3.Font = FontDialog1.Font
            TabPage4.Font = FontDialog1.Font
            TabPage5.Font = FontDialog1.Font
            TabPage6.Font = FontDialog1.Font
            TabPage7.Font = FontDialog1.Font
            TabPage8.Font = FontDialog1.Font
            TabPage9.Font = FontDialog1.Font
            ' The pages are named one by one, TabPage1 to TabPage10, so a new page needs its own
            ' line here to take the chosen font.
            TabPage10.Font = FontDialog1.Font
        End If
    End Sub

    ''' <summary>
    ''' This uses the same empty-text guard as Button19 before copying t2.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If t2.Text <> "" Then
            ' t2 is copied exactly as it stands. The guard rejects only the empty string.
            Clipboard.SetText(t2.Text)
            ' Label10 is made visible only after a copy has been made.
            Label10.Visible = True
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This uses the same empty-text guard, with no confirmation label.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If TextBox6.Text <> "" Then
            Clipboard.SetText(TextBox6.Text)
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs)
        System.Diagnostics.Process.Start("C:\Program Files (x86)\Minecraft Launcher\MinecraftLauncher.exe")
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        System.Diagnostics.Process.Start("https://files.minecraftforge.net/net/minecraftforge/forge/index_1.7.10.html")
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Close()
    End Sub

    ''' <summary>
    ''' Checking one item clears all the others, so at most one of a1 to a12 stays checked. Clearing
    ''' them raises their own CheckedChanged, which does nothing while unchecked. If none is
    ''' checked, Button29 reports it.
    ''' </summary>
    Private Sub a2_CheckedChanged(sender As Object, e As EventArgs) Handles a2.CheckedChanged
        If a2.Checked Then
            a1.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a3_CheckedChanged(sender As Object, e As EventArgs) Handles a3.CheckedChanged
        ' Each a handler names the other eleven boxes by hand. A thirteenth item therefore has to
        ' be added to every list here and to the checks in Button29_Click.
        If a3.Checked Then
            a1.Checked = False
            a2.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a4_CheckedChanged(sender As Object, e As EventArgs) Handles a4.CheckedChanged
        If a4.Checked Then
            a1.Checked = False
            a2.Checked = False
            a3.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a5_CheckedChanged(sender As Object, e As EventArgs) Handles a5.CheckedChanged
        If a5.Checked Then
            a1.Checked = False
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a6_CheckedChanged(sender As Object, e As EventArgs) Handles a6.CheckedChanged
        If a6.Checked Then
            a1.Checked = False
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a7_CheckedChanged(sender As Object, e As EventArgs) Handles a7.CheckedChanged
        If a7.Checked Then
            a1.Checked = False
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a8_CheckedChanged(sender As Object, e As EventArgs) Handles a8.CheckedChanged
        If a8.Checked Then
            a1.Checked = False
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a9_CheckedChanged(sender As Object, e As EventArgs) Handles a9.CheckedChanged
        If a9.Checked Then
            a1.Checked = False
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' a1 follows the same one-of-twelve rule as a2.
    ''' </summary>
    Private Sub a1_CheckedChanged(sender As Object, e As EventArgs) Handles a1.CheckedChanged
        If a1.Checked Then
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub a10_CheckedChanged(sender As Object, e As EventArgs) Handles a10.CheckedChanged
        If a10.Checked Then
            a1.Checked = False
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a11.Checked = False
            a12.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' a11 follows the same one-of-twelve rule, with the boxes cleared in a different order.
    ''' </summary>
    Private Sub a11_CheckedChanged(sender As Object, e As EventArgs) Handles a11.CheckedChanged
        If a11.Checked Then
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            ' a1 comes late in this list, but the order has no effect, because each cleared
            ' handler returns at once while its own box is unchecked.
            a1.Checked = False
            a12.Checked = False
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' The text is converted to a number before adding 1. Only the value 65 is pulled back, so the
    ''' range 1 to 64 holds only while each click moves one step from a value already inside it. For
    ''' example, 64 becomes 65 and then 64 again.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        ' + with a number makes VB convert the text to Double, so "9" gives 10 and is stored as
        ' "10". Text that is not a number throws InvalidCastException.
        f1.Text = f1.Text + 1
        ' The match is on the exact string "65", so the cap takes effect only when the text is a
        ' whole number.
        If f1.Text = "65" Then
            f1.Text = "64"
        End If
    End Sub

    ''' <summary>
    ''' This is the same rule going down: 1 becomes 0 and then 1 again.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        ' - always converts both sides to numbers, so "5" becomes "4".
        f1.Text = f1.Text - 1
        If f1.Text = "0" Then
            f1.Text = "1"
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        ' Unchecking CheckBox11 checks CheckBox12, whose handler enables TextBox8 but leaves its
        ' "@p", so custom entry starts from that text.
        If CheckBox11.Checked = False Then
            CheckBox12.Checked = True
        End If
        ' This second test reads CheckBox11 after the nested CheckBox12 event has run. That event
        ' only sets CheckBox11 to the value it already has, so the box does not flip between the
        ' two tests.
        If CheckBox11.Checked = True Then
            CheckBox12.Checked = False
            TextBox8.Enabled = False
            ' The text is rewritten on every switch to this mode, so a player name typed while
            ' CheckBox12 was chosen is replaced by "@p".
            TextBox8.Text = "@p"
        End If
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = False Then
            CheckBox11.Checked = True
        End If
        If CheckBox12.Checked = True Then
            ' This raises CheckBox11_CheckedChanged, which sets CheckBox12 to True. CheckBox12 is
            ' already True, so no further event is raised and the chain ends.
            CheckBox11.Checked = False
            TextBox8.Enabled = True
        End If
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        ' The two checks are independent. With no item and no player, both dialogs appear one
        ' after the other, and neither of them ends the method.
        If a1.Checked = False And a2.Checked = False And a3.Checked = False And a4.Checked = False And a5.Checked = False And a6.Checked = False And a7.Checked = False And a8.Checked = False And a9.Checked = False And a10.Checked = False And a11.Checked = False And a12.Checked = False Then
            MessageBox.Show("アイテムが選択されていません。", "指定エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' Only the empty string fails this test. A name made of spaces passes and goes into the
        ' command as typed.
        If TextBox8.Text = "" Then
            MessageBox.Show("プレイヤーを指定してください。", "指定エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        ' At most one of a1 to a12 is checked and CheckBox4 is either on or off, so at most one of
        ' the 24 blocks below assigns TextBox10. When none does, TextBox10 keeps its earlier text.
        If a1.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            ' All the parts are String, so + concatenates: player "@p", a1 checked and f1 at "5",
            ' with the slash on, give "/give @p command_block 5".
            TextBox10.Text = "/give " + TextBox8.Text + " command_block " + f1.Text
        End If
        If a1.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " command_block " + f1.Text
        End If
        If a2.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " water " + f1.Text
        End If
        If a2.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " water " + f1.Text
        End If
        If a3.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " lava " + f1.Text
        End If
        If a3.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " lava " + f1.Text
        End If
        If a4.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " fire " + f1.Text
        End If
        If a4.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " fire " + f1.Text
        End If
        If a5.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " lit_furnace " + f1.Text
        End If
        If a5.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " lit_furnace " + f1.Text
        End If
        If a6.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " portal " + f1.Text
        End If
        If a6.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " portal " + f1.Text
        End If
        If a7.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " end_portal " + f1.Text
        End If
        If a7.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " end_portal " + f1.Text
        End If
        If a8.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " dragon_egg " + f1.Text
        End If
        If a8.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " dragon_egg " + f1.Text
        End If
        If a9.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " farmland " + f1.Text
        End If
        If a9.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " farmland " + f1.Text
        End If
        If a10.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " spawn_egg " + f1.Text
        End If
        If a10.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " spawn_egg " + f1.Text
        End If
        ' Each block has its item name written in, and f1's text is used as it stands, with no
        ' numeric check here.
        If a11.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " mob_spawner " + f1.Text
        End If
        If a11.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " mob_spawner " + f1.Text
        End If
        If a12.Checked And CheckBox4.Checked And TextBox8.Text <> "" Then
            TextBox10.Text = "/give " + TextBox8.Text + " command_block_minecart " + f1.Text
        End If
        If a12.Checked And CheckBox4.Checked = False And TextBox8.Text <> "" Then
            TextBox10.Text = "give " + TextBox8.Text + " command_block_minecart " + f1.Text
        End If
    End Sub

    ''' <summary>
    ''' This uses the same empty-text guard. Label21 confirms the copy and hides itself when
    ''' clicked.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If TextBox10.Text <> "" Then
            Clipboard.SetText(TextBox10.Text)
            Label21.Visible = True
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Private Sub Label21_Click(sender As Object, e As EventArgs) Handles Label21.Click
        Label21.Visible = False
    End Sub

    ''' <summary>
    ''' a12 follows the same one-of-twelve rule as a11.
    ''' </summary>
    Private Sub a12_CheckedChanged(sender As Object, e As EventArgs) Handles a12.CheckedChanged
        If a12.Checked Then
            a2.Checked = False
            a3.Checked = False
            a4.Checked = False
            a5.Checked = False
            a6.Checked = False
            a7.Checked = False
            a8.Checked = False
            a9.Checked = False
            a10.Checked = False
            a1.Checked = False
            a11.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Form2 here is the VB default instance, so repeated clicks show the same window rather than
    ''' new ones.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' This keeps z1 between 1 and 64 by the same one-step rule as f1. 64 becomes 65 and then 64.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        ' z1's text becomes the count in the give command that Button31_Click builds.
        z1.Text = z1.Text + 1
        If z1.Text = "65" Then
            z1.Text = "64"
        End If
    End Sub

    ''' <summary>
    ''' At the lower end, 1 becomes 0 and then 1 again.
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        z1.Text = z1.Text - 1
        If z1.Text = "0" Then
            z1.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' This uses the same empty-text guard, with no confirmation label.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' TextBox14 is filled by Button31_Click, so this copies the last potion command built
        ' there.
        If TextBox14.Text <> "" Then
            Clipboard.SetText(TextBox14.Text)
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' In 1.7.10 the colour cd1 is the potion's data value, and a chosen effect (Label30 not "0")
    ''' follows as a CustomPotionEffects tag. Text1 is the level as the game shows it, so Amplifier
    ''' is one less; TextBox16 is in seconds and Duration in ticks, 20 a second.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        ' Both fields are normalized even while they are disabled. After e24 they already hold
        ' "1", so nothing changes.
        If Not IsNumeric(Text1.Text) Then
            Text1.Text = "1"
        End If
        ' IsNumeric passes decimals, so "1.5" seconds gives a Duration of 30.
        If Not IsNumeric(TextBox16.Text) Then
            TextBox16.Text = "1"
        End If
        ' An empty target shows the error and the next block is skipped, so TextBox14 keeps its
        ' earlier command.
        If TextBox17.Text = "" Then
            MessageBox.Show("プレイヤーを指定してください。", "指定エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        If TextBox17.Text <> "" Then
            ' & joins the parts as strings, and z1 and cd1 go in as they stand. With target "@p",
            ' z1 at "1" and cd1 at "0", the base is "give @p potion 1 0".
            Dim command As String = "give " & TextBox17.Text & " potion " & z1.Text & " " & cd1.Text
            ' Label30 still holds the number of the last option checked, even if that box was
            ' later unchecked directly, so the tag uses that number.
            If Label30.Text <> "0" Then
                ' The arithmetic converts the text to numbers. Text1 "2" and TextBox16 "30" give
                ' Amplifier:1 and Duration:600, and with Label30 at "5" the tag is
                ' {CustomPotionEffects:[{Id:5,Amplifier:1,Duration:600}]}.
                command = command & " {CustomPotionEffects:[{Id:" & Label30.Text & ",Amplifier:" & (Text1.Text - 1) & ",Duration:" & (TextBox16.Text * 20) & "}]}"
            End If
            ' The slash is added last, so the rest of the command is built the same way with or
            ' without it.
            If CheckBox4.Checked = True Then
                command = "/" & command
            End If
            TextBox14.Text = command
        End If
    End Sub

    ''' <summary>
    ''' Selecting any of e1 to e24 clears the rest and enables Text1 and TextBox16. It also stores
    ''' its own number in Label30 as text, "1" here. Unchecking does not disable the two boxes
    ''' again.
    ''' </summary>
    Private Sub e1_CheckedChanged(sender As Object, e As EventArgs) Handles e1.CheckedChanged
        If e1.Checked Then
            ' Enabling before the clearing makes no difference to the result, because each cleared
            ' handler returns at once once its own box is unchecked.
            Text1.Enabled = True
            TextBox16.Enabled = True
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            ' Clearing e24 runs e24_CheckedChanged, which acts only when e24 is checked. The two
            ' fields enabled above therefore stay enabled and keep the "1" that e24 wrote.
            e24.Checked = False
            ' Button31_Click copies this text into the Id of the potion tag, so "1" becomes Id:1.
            Label30.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' e2 follows the same rule as e1 and stores "2".
    ''' </summary>
    Private Sub e2_CheckedChanged(sender As Object, e As EventArgs) Handles e2.CheckedChanged
        If e2.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "2"
        End If
    End Sub

    Private Sub e3_CheckedChanged(sender As Object, e As EventArgs) Handles e3.CheckedChanged
        If e3.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "3"
        End If
    End Sub

    Private Sub e4_CheckedChanged(sender As Object, e As EventArgs) Handles e4.CheckedChanged
        If e4.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "4"
        End If
    End Sub

    Private Sub e5_CheckedChanged(sender As Object, e As EventArgs) Handles e5.CheckedChanged
        If e5.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "5"
        End If
    End Sub

    Private Sub e6_CheckedChanged(sender As Object, e As EventArgs) Handles e6.CheckedChanged
        If e6.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "6"
        End If
    End Sub

    Private Sub e7_CheckedChanged(sender As Object, e As EventArgs) Handles e7.CheckedChanged
        If e7.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "7"
        End If
    End Sub

    Private Sub e8_CheckedChanged(sender As Object, e As EventArgs) Handles e8.CheckedChanged
        If e8.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e9.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "8"
        End If
    End Sub

    Private Sub e9_CheckedChanged(sender As Object, e As EventArgs) Handles e9.CheckedChanged
        If e9.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e10.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            Label30.Text = "9"
        End If
    End Sub

    Private Sub e10_CheckedChanged(sender As Object, e As EventArgs) Handles e10.CheckedChanged
        If e10.Checked Then
            Text1.Enabled = True
            TextBox16.Enabled = True
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False
            ' A two-digit number is stored the same way, so "10" becomes Id:10 in Button31_Click.
            Label30.Text = "10"
        End If
    End Sub
End Class
