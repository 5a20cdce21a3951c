' Builds text commands for clearing effects, teleporting and setting the time, and writes each one
' into an output text box; copy buttons then put that text on the clipboard. CheckBox4 is read by
' every builder and, when checked, adds a leading slash to the command. Two check-box pairs, v1/v2
' and CheckBox9/CheckBox10, each set their partner to the opposite state, which switches a target
' box between a typed name and a fixed "@p". A copy button copies only after a builder has filled
' its box. j1 holds a 0/1 counter as text that switches how the window may be resized.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents v2 As System.Windows.Forms.CheckBox
    Friend WithEvents v1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Marks every other key as handled, so only digits, '.', Escape and Backspace reach the box.
    ''' Char.IsNumber also accepts other Unicode numeric characters, not only 0-9.
    ''' </summary>
    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress

        ''数字のみを入力できるテキストボックスの設定
        If Char.IsNumber(e.KeyChar) = False And
            e.KeyChar <> "."c And
            e.KeyChar <> ChrW(Keys.Escape) And
            e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = True
        End If

    End Sub
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click

        ' An empty name leaves TextBox15 as it was and paints the box red; TextBox18_TextChanged
        ' turns it white again once text is entered.
        If TextBox18.Text = "" Then '///名前未記入
            MessageBox.Show("プレイヤー名を入力して下さい", "指定エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox18.BackColor = Color.Red
        End If
        ' For example, name "abc" with CheckBox4 checked gives "/effect abc clear", and unchecked
        ' gives "effect abc clear".
        If TextBox18.Text <> "" And CheckBox4.Checked = True Then
            TextBox15.Text = "/effect " & TextBox18.Text & " clear"
        End If
        If TextBox18.Text <> "" And CheckBox4.Checked = False Then
            TextBox15.Text = "effect " & TextBox18.Text & " clear"
        End If
    End Sub
    ''' <summary>
    ''' Setting v2 here raises v2_CheckedChanged, which sets v1 to the value it already has, so no
    ''' further event fires and the loop stops after one round.
    ''' </summary>
    Private Sub v1_CheckedChanged(sender As Object, e As EventArgs) Handles v1.CheckedChanged

        If v1.Checked = True Then
            TextBox18.Enabled = True
            v2.Checked = False
        End If
        If v1.Checked = False Then
            TextBox18.Enabled = False
            TextBox18.Text = "@p"
            v2.Checked = True
        End If
    End Sub
    Private Sub v2_CheckedChanged(sender As Object, e As EventArgs) Handles v2.CheckedChanged

        If v2.Checked = True Then
            v1.Checked = False
            TextBox18.Enabled = False
            TextBox18.Text = "@p"
        End If
        If v2.Checked = False Then
            v1.Checked = True
            TextBox18.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Clipboard.SetText throws on an empty string, so the check also keeps that from happening;
    ''' the sound plays only when so1 is checked.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click

        If TextBox15.Text <> "" Then
            Clipboard.SetText(TextBox15.Text)
            If so1.Checked = True Then My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
        End If
    End Sub
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click

        If TextBox23.Text <> "" Then
            Clipboard.SetText(TextBox23.Text)
            If so1.Checked = True Then My.Computer.Audio.Play(My.Resources.a, AudioPlayMode.Background)
        End If
    End Sub
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged

        If CheckBox9.Checked = True Then
            CheckBox10.Checked = False
            TextBox22.Enabled = False
        End If
        If CheckBox9.Checked = False Then
            CheckBox10.Checked = True
            TextBox22.Enabled = True
        End If
    End Sub
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged

        If CheckBox10.Checked = True Then
            CheckBox9.Checked = False
            TextBox22.Enabled = True
        End If
        If CheckBox10.Checked = False Then
            CheckBox9.Checked = True
            TextBox22.Enabled = False
            TextBox22.Text = "@p"

        End If
    End Sub
    ''' <summary>
    ''' Blank coordinates are filled with 0, 64 and 0 and written back into their boxes before the
    ''' command is built.
    ''' </summary>
    Private Sub tw1_Click(sender As Object, e As EventArgs) Handles Tw1.Click

        If TextBox19.Text = "" Then
            TextBox19.Text = "0"
        End If
        If TextBox20.Text = "" Then
            TextBox20.Text = "64"
        End If
        If TextBox21.Text = "" Then
            TextBox21.Text = "0"
        End If

        ' With target "@p", blank boxes and CheckBox4 checked, this gives "/tp @p 0 64 0".
        If CheckBox4.Checked = True Then TextBox23.Text = "/tp " & TextBox22.Text & " " & TextBox19.Text & " " & TextBox20.Text & " " & TextBox21.Text
        If CheckBox4.Checked = False Then TextBox23.Text = "tp " & TextBox22.Text & " " & TextBox19.Text & " " & TextBox20.Text & " " & TextBox21.Text
    End Sub
    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged

        If TextBox18.Text <> "" Then
            TextBox18.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' VB turns the text into a number, adds 1 and stores it back as text, so "0" becomes "1" and
    ''' "1" becomes "2", which is reset to "0". Non-numeric text in j1 makes this throw.
    ''' </summary>
    Private Sub Button23_Click_1(sender As Object, e As EventArgs) Handles Button23.Click

        j1.Text = j1.Text + 1

        If j1.Text = "2" Then
            j1.Text = "0"
        End If

        ' In state 1 the window can be maximized and can only grow. The caption names the action
        ' the next click will take.
        If j1.Text = "1" Then
            Me.Width = 827
            Me.Height = 742
            Me.MaximizeBox = True
            Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly
            Button23.Text = "ウィンドウサイズの固定"
        End If

        ' State 0 turns off maximize and lets the form shrink to fit; both states reset the size
        ' to 827 by 742.
        If j1.Text = "0" Then
            Me.MaximizeBox = False
            Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
            Me.Width = 827
            Me.Height = 742
            Button23.Text = "ウィンドウサイズの固定を解除"
        End If
    End Sub
    ''' <summary>
    ''' Uses the same 827 by 742 size that both Button23 states apply.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Width = 827
        Me.Height = 742
    End Sub


    ''' <summary>
    ''' Each time preset writes the command into TextBox13 and the matching tick value into
    ''' TextBox12; CheckBox4 chooses whether the command gets a slash.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click

        If CheckBox4.Checked = False Then
            TextBox13.Text = "time set 0"
        End If

        If CheckBox4.Checked = True Then
            TextBox13.Text = "/time set 0"
        End If
        TextBox12.Text = "0"
    End Sub

    ''' <summary>
    ''' The command uses the keyword "day", while TextBox12 shows it as 1000.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click

        If CheckBox4.Checked = True Then
            TextBox13.Text = "/time set day"
        End If

        If CheckBox4.Checked = False Then
            TextBox13.Text = "time set day"
        End If
        TextBox12.Text = "1000"
    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        If CheckBox4.Checked = False Then
            TextBox13.Text = "time set 6000"
        End If

        If CheckBox4.Checked = True Then
            TextBox13.Text = "/time set 6000"
        End If
        TextBox12.Text = "6000"
    End Sub

    ''' <summary>
    ''' The command uses the keyword "night", while TextBox12 shows it as 13000.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        If CheckBox4.Checked = True Then
            TextBox13.Text = "/time set night"
        End If
        If CheckBox4.Checked = False Then
            TextBox13.Text = "time set night"
        End If
        TextBox12.Text = "13000"
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        If CheckBox4.Checked = True Then
            TextBox13.Text = "/time set 18000"
        End If
        If CheckBox4.Checked = False Then
            TextBox13.Text = "time set 18000"
        End If
        TextBox12.Text = "18000"
    End Sub

    ''' <summary>
    ''' Writes the same command as PictureBox4, but TextBox12 gets 24000 instead of 0.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        If CheckBox4.Checked = False Then
            TextBox13.Text = "time set 0"
        End If
        If CheckBox4.Checked = True Then
            TextBox13.Text = "/time set 0"
        End If
        TextBox12.Text = "24000"
    End Sub
End Class
