' Builds game console command strings from the form's controls and copies them to the clipboard,
' with one builder button and output box per command. CheckBox4 is shared state that every builder
' reads: when it is checked, each command gets a leading '/', otherwise not. Small groups of check
' boxes are kept mutually exclusive by their CheckedChanged handlers. Two labels, Label1 and l1,
' hold "0"/"1" text that serves as toggle state for the TopMost button and the gamerule builder.
' Copy buttons act only on non-empty output and play a sound when so1 is checked, and clicking a
' confirmation label hides it again.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Tw1 As System.Windows.Forms.Button
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Sound toggle: each copy button plays the My.Resources.a sound after copying, but only while
    ''' this is checked.
    ''' </summary>
    Friend WithEvents so1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents j1 As System.Windows.Forms.Label


    ''' <summary>
    ''' Checking one of CheckBox1-3 clears the other two, so at most one weather choice is set;
    ''' unchecking does nothing, so none may be set. Clearing a sibling raises that sibling's
    ''' CheckedChanged, but its handler only acts on a check, so the events do not loop.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            CheckBox2.Checked = False
            CheckBox3.Checked = False
        End If
    End Sub


    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            CheckBox1.Checked = False
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            CheckBox1.Checked = False
            CheckBox2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Picks the weather command from whichever of CheckBox1-3 is checked, with CheckBox4 deciding
    ''' the leading '/'. Because those three are exclusive, at most one branch fires; if none is
    ''' checked, TextBox1 keeps its old text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click

        If CheckBox1.Checked = True And CheckBox4.Checked = True Then
            TextBox1.Text = "/weather clear"
        End If

        If CheckBox2.Checked = True And CheckBox4.Checked = True Then
            TextBox1.Text = "/weather rain"
        End If

        If CheckBox3.Checked = True And CheckBox4.Checked = True Then
            TextBox1.Text = "/weather thunder"
        End If

        If CheckBox1.Checked = True And CheckBox4.Checked = False Then
            TextBox1.Text = "weather clear"
        End If

        If CheckBox2.Checked = True And CheckBox4.Checked = False Then
            TextBox1.Text = "weather rain"
        End If

        If CheckBox3.Checked = True And CheckBox4.Checked = False Then
            TextBox1.Text = "weather thunder"
        End If
    End Sub

    ''' <summary>
    ''' The same exclusive pattern applies to the game-mode boxes CheckBox5-7, which Button5 maps to
    ''' modes 0, 1 and 2.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            CheckBox6.Checked = False
            CheckBox7.Checked = False
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            CheckBox5.Checked = False
            CheckBox6.Checked = False
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            CheckBox5.Checked = False
            CheckBox7.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Appends TextBox3 as the player argument after the mode number. An empty name leaves a
    ''' trailing space: CheckBox6 checked with '/' off gives "gamemode 1 ". With no mode box
    ''' checked, TextBox2 is unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        If CheckBox5.Checked = True And CheckBox4.Checked = True Then
            TextBox2.Text = "/gamemode 0 " + TextBox3.Text
        End If

        If CheckBox5.Checked = True And CheckBox4.Checked = False Then
            TextBox2.Text = "gamemode 0 " + TextBox3.Text
        End If

        If CheckBox6.Checked = True And CheckBox4.Checked = True Then
            TextBox2.Text = "/gamemode 1 " + TextBox3.Text
        End If

        If CheckBox6.Checked = True And CheckBox4.Checked = False Then
            TextBox2.Text = "gamemode 1 " + TextBox3.Text
        End If

        If CheckBox7.Checked = True And CheckBox4.Checked = True Then
            TextBox2.Text = "/gamemode 2 " + TextBox3.Text
        End If

        If CheckBox7.Checked = True And CheckBox4.Checked = False Then
            TextBox2.Text = "gamemode 2 " + TextBox3.Text
        End If
    End Sub

    ''' <summary>
    ''' Applies the chosen color to the form, all ten tab pages and Form2; cancelling the dialog
    ''' leaves every color as it was. Button3 does the same for ForeColor.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Me.BackColor = ColorDialog1.Color
            TabPage1.BackColor = ColorDialog1.Color
            TabPage2.BackColor = ColorDialog1.Color
            TabPage3.BackColor = ColorDialog1.Color
            TabPage4.BackColor = ColorDialog1.Color
            TabPage5.BackColor = ColorDialog1.Color
            TabPage6.BackColor = ColorDialog1.Color
            TabPage7.BackColor = ColorDialog1.Color
            TabPage8.BackColor = ColorDialog1.Color
            TabPage9.BackColor = ColorDialog1.Color
            TabPage10.BackColor = ColorDialog1.Color

            ' Form2 here is the Visual Basic default form instance, so the color reaches the
            ' instance reached through that name.
            Form2.BackColor = ColorDialog1.Color

        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            Me.ForeColor = ColorDialog1.Color
            TabPage1.ForeColor = ColorDialog1.Color
            TabPage2.ForeColor = ColorDialog1.Color
            TabPage3.ForeColor = ColorDialog1.Color
            TabPage4.ForeColor = ColorDialog1.Color
            TabPage5.ForeColor = ColorDialog1.Color
            TabPage6.ForeColor = ColorDialog1.Color
            TabPage7.ForeColor = ColorDialog1.Color
            TabPage8.ForeColor = ColorDialog1.Color
            TabPage9.ForeColor = ColorDialog1.Color
            TabPage10.ForeColor = ColorDialog1.Color

            Form2.ForeColor = ColorDialog1.Color

        End If
    End Sub

    ''' <summary>
    ''' Label1's text is the toggle state. Adding 1 to the string is evaluated numerically, so "0"
    ''' becomes 1 and "1" becomes 2, which wraps back to "0". Trace from "0": one click gives "1",
    ''' TopMost turns on and the button turns plum; the next click gives "2", which is reset to "0",
    ''' so TopMost turns off and the button takes Button3's color.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Label1.Text = Label1.Text + 1

        ' The wrap must run before the "0" and "1" checks so that the wrapped value is acted on in
        ' the same click.
        If Label1.Text = "2" Then
            Label1.Text = "0"
        End If

        If Label1.Text = "0" Then
            TopMost = False
            Button4.BackColor = Button3.BackColor
        End If

        If Label1.Text = "1" Then
            TopMost = True
            Button4.BackColor = Color.Plum
        End If
    End Sub

    ''' <summary>
    ''' Builds the single-argument teleport command first and wipes it afterwards if TextBox4 is
    ''' empty. An empty name therefore leaves TextBox5 blank and shows an error asking for a player
    ''' name.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click

        If CheckBox4.Checked = True Then
            TextBox5.Text = "/tp " + TextBox4.Text
            If TextBox4.Text = "" Then
                TextBox5.Text = ""
                MessageBox.Show("プレイヤー名を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

        If CheckBox4.Checked = False Then
            TextBox5.Text = "tp " + TextBox4.Text
            If TextBox4.Text = "" Then
                TextBox5.Text = ""
                MessageBox.Show("プレイヤー名を入力してください", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Two-name teleport: TextBox7 goes first and t6 second. If either is empty, the output is
    ''' cleared and an error saying a required player name is missing is shown.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click

        If CheckBox4.Checked = True Then
            TextBox6.Text = "/tp " + TextBox7.Text + " " + t6.Text
            If t6.Text = "" Or TextBox7.Text = "" Then
                TextBox6.Text = ""
                MessageBox.Show("構文に必要なプレイヤー名が不足しています", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

        If CheckBox4.Checked = False Then
            TextBox6.Text = "tp " + TextBox7.Text + " " + t6.Text
            If t6.Text = "" Or TextBox7.Text = "" Then
                TextBox6.Text = ""
                MessageBox.Show("構文に必要なプレイヤー名が不足しています", "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://www.youtube.com/channel/UCexamplechannel00000000/discussion")
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("https://twitter.com/example_user")
    End Sub

    ''' <summary>
    ''' Label8, Label11 and Label12 are confirmation labels that copy buttons make visible and a
    ''' click on the label hides again.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label8.Click
        Label8.Visible = False
    End Sub

    ''' <summary>
    ''' Clipboard.SetText rejects an empty string, so the emptiness check also keeps it from
    ''' throwing. After copying, Label8 is shown and the sound plays in background mode, so the
    ''' click handler returns at once.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        If Not TextBox2.Text = "" Then
            Clipboard.SetText(TextBox2.Text)
            Label8.Visible = True
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works like Button8 for the teleport output, but no confirmation label is shown.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click
        If Not TextBox5.Text = "" Then
            Clipboard.SetText(TextBox5.Text)
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the weather command and shows Label12 as confirmation.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        If Not TextBox1.Text = "" Then
            Clipboard.SetText(TextBox1.Text)
            Label12.Visible = True
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only relabels the toggle in Japanese as adding '/' at the start: on or off. Builders read
    ''' Checked when clicked, so existing output is not rewritten until its button is pressed again.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            CheckBox4.Text = "文頭に / を付ける:オン"
        End If

        If Not CheckBox4.Checked Then
            CheckBox4.Text = "文頭に / を付ける:オフ"
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button12.Click
        ' Non-numeric text, including the empty string, becomes "1" here, so by the later empty
        ' check the text can no longer be empty.
        If Not IsNumeric(TextBox9.Text) Then
            TextBox9.Text = "1"
        End If

        ' The check above must run first: these comparisons convert the text to a number, and
        ' text that is not a number, such as "" or ".", cannot be converted. Because the key
        ' filter allows '.', the text can be fractional, so 0.5 becomes "1".
        If TextBox9.Text < 1 Then
            TextBox9.Text = "1"
        End If

        If TextBox9.Text = "" Then
            TextBox9.Text = "1"
        End If

        ' If the user answers No, the text stays above Integer.MaxValue, so the guarded branches
        ' below do not run and t2 keeps its previous command.
        If TextBox9.Text >= 2147483648 And CheckBox8.Checked = False Then
            If MessageBox.Show("指定できる数の最大値を超えています！" & vbLf & "最大値まで数を下げますか？", "指定エラー", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                TextBox9.Text = "2147483647"
            End If
        End If

        ' Without a target (CheckBox8 unchecked) the command is just the amount: "250" with '/' on
        ' gives "/xp 250".
        If CheckBox4.Checked = True And TextBox9.Text <= Integer.MaxValue And TextBox9.Text >= 1 And CheckBox8.Checked = False Then
            t2.Text = "/xp " & TextBox9.Text
        End If

        If CheckBox4.Checked = False And TextBox9.Text <= Integer.MaxValue And TextBox9.Text >= 1 And CheckBox8.Checked = False Then
            t2.Text = "xp " & TextBox9.Text
        End If

        ' Same prompt for the target case. Answering Yes lowers the text to 2147483647, which then
        ' passes the <= Integer.MaxValue test below.
        If TextBox9.Text >= 2147483648 And CheckBox8.Checked = True Then
            If MessageBox.Show("指定できる数の最大値を超えています！" & vbLf & "最大値まで数を下げますか？", "指定エラー", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                TextBox9.Text = "2147483647"
            End If
        End If

        ' With CheckBox8 checked, t1 is appended as the target after the amount: "250" with target
        ' text "P" and '/' off gives "xp 250 P". An empty t1 leaves a trailing space.
        If CheckBox4.Checked = False And TextBox9.Text <= Integer.MaxValue And TextBox9.Text >= 1 And CheckBox8.Checked = True Then
            t2.Text = "xp " & TextBox9.Text & " " & t1.Text
        End If

        If CheckBox4.Checked = True And TextBox9.Text <= Integer.MaxValue And TextBox9.Text >= 1 And CheckBox8.Checked = True Then
            t2.Text = "/xp " & TextBox9.Text & " " & t1.Text
        End If

    End Sub

    Private Sub Label10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label10.Click
        Label10.Visible = False
    End Sub

    ''' <summary>
    ''' Only digits, '.', Escape and Backspace get through. Every other typed character is
    ''' discarded before it reaches the box.
    ''' </summary>
    Private Sub TextBox9_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TextBox9.KeyPress
        ' Char.IsNumber accepts any Unicode number character, not only 0-9, so characters such as
        ' full-width digits also pass. Only keystrokes are filtered, and pasted text still reaches
        ' the box, so Button12 re-checks the whole text with IsNumeric before using it.
        If Not [Char].IsNumber(e.KeyChar) And
            e.KeyChar <> "."c And
            e.KeyChar <> ChrW(Keys.Escape) And
            e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' l1 holds the gamerule value that Button16 reads: "1" means true and "0" means false. This
    ''' handler increments and caps at "1" ("1" + 1 = 2, reset to "1"), marks itself green-yellow
    ''' and resets Button15 to Button1's color.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button14.Click
        l1.Text = l1.Text + 1
        If l1.Text = "2" Then
            l1.Text = "1"
        End If
        Button14.BackColor = Color.GreenYellow
        Button15.BackColor = Button1.BackColor
    End Sub

    ''' <summary>
    ''' Mirror of Button14: decrements with a floor of "0" ("0" - 1 = -1, reset to "0"), marks
    ''' itself red and resets Button14.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button15.Click
        l1.Text = l1.Text - 1
        If l1.Text = "-1" Then
            l1.Text = "0"
        End If
        Button15.BackColor = Color.Red
        Button14.BackColor = Button1.BackColor
    End Sub

    ''' <summary>
    ''' Copies the gamerule output, shows Label11 and plays the sound when so1 is checked.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button17.Click
        If Not TextBox11.Text = "" Then
            Clipboard.SetText(TextBox11.Text)
            Label11.Visible = True
            If so1.Checked = True Then
                My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
            End If
        End If
    End Sub

    Private Sub Label11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label11.Click
        Label11.Visible = False
    End Sub

    Private Sub Label12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label12.Click
        Label12.Visible = False
    End Sub

    ''' <summary>
    ''' Builds a gamerule command from the selected rule box c1-c7 and the l1 value. The
    ''' empty-selection message does not return, but with no box checked none of the branches below
    ''' match, so TextBox11 keeps its text. Only l1 values "0" and "1" produce output. Example: c3
    ''' checked, '/' on and l1 "1" give "/gamerule keepInventory true".
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button16.Click
        If c1.Checked = False And c2.Checked = False And c3.Checked = False And c4.Checked = False And c5.Checked = False And c6.Checked = False And c7.Checked = False Then
            MessageBox.Show("コマンドタイプを選択してください", "選択されていません", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' Each rule has four branches, one per combination of '/' prefix and l1 value, and within
        ' a rule these conditions exclude each other.
        If c1.Checked = True And CheckBox4.Checked = True And l1.Text = "0" Then
            TextBox11.Text = "/gamerule doDaylightCycle false"
        End If

        If c1.Checked = True And CheckBox4.Checked = False And l1.Text = "0" Then
            TextBox11.Text = "gamerule doDaylightCycle false"
        End If

        If c1.Checked = True And CheckBox4.Checked = True And l1.Text = "1" Then
            TextBox11.Text = "/gamerule doDaylightCycle true"
        End If

        If c1.Checked = True And CheckBox4.Checked = False And l1.Text = "1" Then
            TextBox11.Text = "gamerule doDaylightCycle true"
        End If

        If c2.Checked = True And CheckBox4.Checked = True And l1.Text = "0" Then
            TextBox11.Text = "/gamerule doTileDrops false"
        End If

        If c2.Checked = True And CheckBox4.Checked = False And l1.Text = "0" Then
            TextBox11.Text = "gamerule doTileDrops false"
        End If

        If c2.Checked = True And CheckBox4.Checked = True And l1.Text = "1" Then
            TextBox11.Text = "/gamerule doTileDrops true"
        End If

        If c2.Checked = True And CheckBox4.Checked = False And l1.Text = "1" Then
            TextBox11.Text = "gamerule doTileDrops true"
        End If

        If c3.Checked = True And CheckBox4.Checked = True And l1.Text = "0" Then
            TextBox11.Text = "/gamerule keepInventory false"
        End If

        If c3.Checked = True And CheckBox4.Checked = False And l1.Text = "0" Then
            TextBox11.Text = "gamerule keepInventory false"
        End If

        If c3.Checked = True And CheckBox4.Checked = True And l1.Text = "1" Then
            TextBox11.Text = "/gamerule keepInventory true"
        End If

        If c3.Checked = True And CheckBox4.Checked = False And l1.Text = "1" Then
            TextBox11.Text = "gamerule keepInventory true"
        End If

        If c4.Checked = True And CheckBox4.Checked = True And l1.Text = "0" Then
            TextBox11.Text = "/gamerule commandBlockOutput false"
        End If

        If c4.Checked = True And CheckBox4.Checked = False And l1.Text = "0" Then
            TextBox11.Text = "gamerule commandBlockOutput false"
        End If

        If c4.Checked = True And CheckBox4.Checked = True And l1.Text = "1" Then
            TextBox11.Text = "/gamerule commandBlockOutput true"
        End If

        If c4.Checked = True And CheckBox4.Checked = False And l1.Text = "1" Then
            TextBox11.Text = "gamerule commandBlockOutput true"
        End If

        If c5.Checked = True And CheckBox4.Checked = True And l1.Text = "0" Then
            TextBox11.Text = "/gamerule doMobSpawning false"
        End If

        If c5.Checked = True And CheckBox4.Checked = False And l1.Text = "0" Then
            TextBox11.Text = "gamerule doMobSpawning false"
        End If

        If c5.Checked = True And CheckBox4.Checked = True And l1.Text = "1" Then
            TextBox11.Text = "/gamerule doMobSpawning true"
        End If

        If c5.Checked = True And CheckBox4.Checked = False And l1.Text = "1" Then
            TextBox11.Text = "gamerule doMobSpawning true"
        End If

        If c6.Checked = True And CheckBox4.Checked = True And l1.Text = "0" Then
            TextBox11.Text = "/gamerule doMobLoot false"
        End If

        If c6.Checked = True And CheckBox4.Checked = False And l1.Text = "0" Then
            TextBox11.Text = "gamerule doMobLoot false"
        End If

        If c6.Checked = True And CheckBox4.Checked = True And l1.Text = "1" Then
            TextBox11.Text = "/gamerule doMobLoot true"
        End If

        If c6.Checked = True And CheckBox4.Checked = False And l1.Text = "1" Then
            TextBox11.Text = "gamerule doMobLoot true"
        End If

        If c7.Checked = True And CheckBox4.Checked = True And l1.Text = "0" Then
            TextBox11.Text = "/gamerule doFireTick false"
        End If

        If c7.Checked = True And CheckBox4.Checked = False And l1.Text = "0" Then
            TextBox11.Text = "gamerule doFireTick false"
        End If

        If c7.Checked = True And CheckBox4.Checked = True And l1.Text = "1" Then
            TextBox11.Text = "/gamerule doFireTick true"
        End If

        If c7.Checked = True And CheckBox4.Checked = False And l1.Text = "1" Then
            TextBox11.Text = "gamerule doFireTick true"
        End If
    End Sub


    ''' <summary>
    ''' c1-c6 follow the CheckBox1-3 pattern: checking one clears every other rule box, including
    ''' c7, so it is left as the only rule selected.
    ''' </summary>
    Private Sub c1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles c1.CheckedChanged
        If c1.Checked Then
            c2.Checked = False
            c3.Checked = False
            c4.Checked = False
            c5.Checked = False
            c6.Checked = False
            c7.Checked = False
        End If
    End Sub

    Private Sub c2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles c2.CheckedChanged
        If c2.Checked Then
            c1.Checked = False
            c3.Checked = False
            c4.Checked = False
            c5.Checked = False
            c6.Checked = False
            c7.Checked = False
        End If
    End Sub

    Private Sub c3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles c3.CheckedChanged
        If c3.Checked Then
            c1.Checked = False
            c2.Checked = False
            c4.Checked = False
            c5.Checked = False
            c6.Checked = False
            c7.Checked = False
        End If
    End Sub

    Private Sub c4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles c4.CheckedChanged
        If c4.Checked Then
            c1.Checked = False
            c2.Checked = False
            c3.Checked = False
            c5.Checked = False
            c6.Checked = False
            c7.Checked = False
        End If
    End Sub

    Private Sub c5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles c5.CheckedChanged
        If c5.Checked Then
            c1.Checked = False
            c2.Checked = False
            c3.Checked = False
            c4.Checked = False
            c6.Checked = False
            c7.Checked = False
        End If
    End Sub

    Private Sub c6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles c6.CheckedChanged
        If c6.Checked Then
            c1.Checked = False
            c2.Checked = False
            c3.Checked = False
            c4.Checked = False
            c5.Checked = False
            c7.Checked = False
        End If
    End Sub

End Class
