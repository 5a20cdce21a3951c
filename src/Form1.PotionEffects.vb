' Keeps a row of twenty-four checkboxes, e1 to e24, acting as a single-choice group and drives the
' input fields that depend on that choice. The handlers for e11 through e23 act only when their
' box becomes checked: each enables Text1 and TextBox16, clears every other box in the row, and
' writes its own number into Label30, which then holds the current choice as text. e24 also clears
' the rest, but it writes "0", disables both text boxes and resets them to "1". CheckBox13 and
' CheckBox14 form a separate pair whose handlers set each other, so after any change to either box
' exactly one of them is checked; while CheckBox13 is on, TextBox17 is locked to "@p". TextBox16
' filters keystrokes down to digits, "." and two control keys.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The row of choice boxes. WithEvents is what lets the Handles clauses below bind each box's
    ''' CheckedChanged. Within e11 to e24, checking one box unchecks all the others from e1 to e24.
    ''' </summary>
    Friend WithEvents e24 As System.Windows.Forms.CheckBox
    Friend WithEvents e23 As System.Windows.Forms.CheckBox
    Friend WithEvents e22 As System.Windows.Forms.CheckBox
    Friend WithEvents e21 As System.Windows.Forms.CheckBox
    Friend WithEvents e20 As System.Windows.Forms.CheckBox
    Friend WithEvents e19 As System.Windows.Forms.CheckBox
    Friend WithEvents e18 As System.Windows.Forms.CheckBox
    Friend WithEvents e17 As System.Windows.Forms.CheckBox
    Friend WithEvents e16 As System.Windows.Forms.CheckBox
    Friend WithEvents e15 As System.Windows.Forms.CheckBox
    Friend WithEvents e14 As System.Windows.Forms.CheckBox
    Friend WithEvents e13 As System.Windows.Forms.CheckBox
    Friend WithEvents e12 As System.Windows.Forms.CheckBox
    Friend WithEvents e11 As System.Windows.Forms.CheckBox
    Friend WithEvents e10 As System.Windows.Forms.CheckBox
    Friend WithEvents e9 As System.Windows.Forms.CheckBox
    Friend WithEvents e8 As System.Windows.Forms.CheckBox
    Friend WithEvents e7 As System.Windows.Forms.CheckBox
    Friend WithEvents e6 As System.Windows.Forms.CheckBox
    Friend WithEvents e5 As System.Windows.Forms.CheckBox
    Friend WithEvents e4 As System.Windows.Forms.CheckBox
    Friend WithEvents e3 As System.Windows.Forms.CheckBox
    Friend WithEvents e2 As System.Windows.Forms.CheckBox
    Friend WithEvents e1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox16 and Text1 are enabled by the choices e11 to e23, and disabled and set to "1" by
    ''' e24.
    ''' </summary>
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Label30 carries the selected box's number as a string, for example "17" after e17 is checked
    ''' or "0" after e24.
    ''' </summary>
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs on every change of e11, including when another handler clears it. The If turns the
    ''' False case into a no-op, so clearing e11 from a sibling handler does nothing here.
    ''' </summary>
    Private Sub e11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e11.CheckedChanged

        If e11.Checked = True Then

            Text1.Enabled = True
            TextBox16.Enabled = True

            ' Each assignment below that actually turns a box off raises that box's
            ' CheckedChanged. For e12 to e24, that handler sees False and returns, so the clearing
            ' does not cascade.
            e1.Checked = False
            e2.Checked = False
            e3.Checked = False
            e4.Checked = False
            e5.Checked = False
            e6.Checked = False
            e7.Checked = False
            e8.Checked = False
            e9.Checked = False
            e10.Checked = False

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

            ' Label30 is written only when a box turns on. If e11 is later unchecked by hand
            ' without another pick, Label30 keeps "11" and both text boxes stay enabled, even
            ' though no box in the row is checked.
            Label30.Text = "11"

        End If

    End Sub

    ''' <summary>
    ''' Example: with e11 checked, checking e12 first enables the two text boxes. It then sets e11
    ''' to False, which raises e11_CheckedChanged; that handler finds e11 false and returns at once.
    ''' Finally Label30 becomes "12".
    ''' </summary>
    Private Sub e12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e12.CheckedChanged
        If e12.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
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

            Label30.Text = "12"

        End If
    End Sub

    ''' <summary>
    ''' The clearing list skips e13 itself, because setting the box being handled to False would
    ''' undo the click that just checked it.
    ''' </summary>
    Private Sub e13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e13.CheckedChanged
        If e13.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
            e12.Checked = False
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

            Label30.Text = "13"

        End If
    End Sub

    ''' <summary>
    ''' Text1 and TextBox16 are enabled before the others are cleared. Clearing e24 here does not
    ''' run e24's disable-and-reset branch, because e24's handler acts only when its box is True.
    ''' </summary>
    Private Sub e14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e14.CheckedChanged
        If e14.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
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

            Label30.Text = "14"

        End If
    End Sub

    ''' <summary>
    ''' CheckedChanged fires only when the value really changes. Checking e15 when it is already
    ''' checked therefore reruns nothing here.
    ''' </summary>
    Private Sub e15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e15.CheckedChanged
        If e15.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False

            Label30.Text = "15"

        End If
    End Sub

    ''' <summary>
    ''' Example: after e24 has reset both text boxes, checking e16 enables them again but leaves
    ''' their text at "1"; only e24 writes those values.
    ''' </summary>
    Private Sub e16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e16.CheckedChanged
        If e16.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e17.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False

            Label30.Text = "16"

        End If
    End Sub

    ''' <summary>
    ''' The clearing list here, and in each sibling, covers e1 to e24 minus the box itself. Adding a
    ''' box to the row means adding it to every handler's list and giving it a handler of its own.
    ''' </summary>
    Private Sub e17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e17.CheckedChanged
        If e17.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e18.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False

            Label30.Text = "17"

        End If
    End Sub

    Private Sub e18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e18.CheckedChanged
        If e18.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e19.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False

            ' Label30 receives the number as a string literal, so anything reading the choice has
            ' to parse "18" back to get a numeric value.
            Label30.Text = "18"

        End If
    End Sub

    Private Sub e19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e19.CheckedChanged
        If e19.Checked = True Then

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
            e10.Checked = False

            e11.Checked = False
            e12.Checked = False
            e13.Checked = False
            e14.Checked = False
            e15.Checked = False
            e16.Checked = False
            e17.Checked = False
            e18.Checked = False
            e20.Checked = False
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False

            Label30.Text = "19"

        End If
    End Sub

    ''' <summary>
    ''' Same enable, clear and record sequence as the neighbouring boxes; only the skipped box and
    ''' the written number differ.
    ''' </summary>
    Private Sub e20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e20.CheckedChanged
        If e20.Checked = True Then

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
            e21.Checked = False
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False

            Label30.Text = "20"

        End If
    End Sub

    Private Sub e21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e21.CheckedChanged
        If e21.Checked = True Then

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
            e22.Checked = False
            e23.Checked = False
            e24.Checked = False

            Label30.Text = "21"

        End If
    End Sub

    Private Sub e22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e22.CheckedChanged
        If e22.Checked = True Then
            ' e22 enables the text boxes exactly as e11 to e21 do. Only e24 differs, since it is
            ' the one choice in this file that turns them off.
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
            e23.Checked = False
            e24.Checked = False

            Label30.Text = "22"

        End If
    End Sub

    Private Sub e23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e23.CheckedChanged
        If e23.Checked = True Then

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
            e24.Checked = False

            Label30.Text = "23"

        End If
    End Sub

    ''' <summary>
    ''' The reset choice. Unlike its siblings, it enables nothing. Unchecking it by hand leaves both
    ''' text boxes disabled until another box from e11 to e23 is checked.
    ''' </summary>
    Private Sub e24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles e24.CheckedChanged
        If e24.Checked = True Then

            e1.Checked = False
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

            Label30.Text = "0"

            ' The text values are written after disabling, so the locked boxes show "1" whatever
            ' was typed before. A later choice re-enables them with that "1" still in place.
            Text1.Enabled = False
            TextBox16.Enabled = False
            Text1.Text = "1"
            TextBox16.Text = "1"

        End If
    End Sub


    '数字
    Private Sub TextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        ' This lets through Char.IsNumber characters, ".", Escape and Backspace. Char.IsNumber also
        ' accepts Unicode numerics beyond 0-9, such as fullwidth digits. The "." key is never
        ' limited to one use, so "1.2.3" can be typed.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> "."c And e.KeyChar <> ChrW(Keys.Escape) And e.KeyChar <> ChrW(Keys.Back) Then
            ' Setting Handled marks the key as processed, so the TextBox never inserts the
            ' rejected character.
            e.Handled = True
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = True Then
            CheckBox14.Checked = False
            TextBox17.Text = "@p"
            TextBox17.Enabled = False
            Label28.Visible = False
        End If
        ' This second If reads CheckBox13 afresh. After the first block ran, the box is still
        ' True, so this block is skipped. Unchecking CheckBox13 forces CheckBox14 on, so a click
        ' never leaves both off. TextBox17 is unlocked here but keeps "@p" until the user edits
        ' it.
        If CheckBox13.Checked = False Then
            CheckBox14.Checked = True
            TextBox17.Enabled = True
            Label28.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Mirror of CheckBox13's handler: each handler writes the other box's state. The mutual calls
    ''' stop after one step because assigning a CheckBox the value it already holds does not raise
    ''' CheckedChanged.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = True Then
            CheckBox13.Checked = False
            TextBox17.Enabled = True
            Label28.Visible = True
        End If
        If CheckBox14.Checked = False Then
            ' Turning CheckBox14 off re-checks CheckBox13, which raises CheckBox13's handler. That
            ' handler sets CheckBox14 False (already false, so no event) and applies the same
            ' locked "@p" state as the lines below.
            CheckBox13.Checked = True
            TextBox17.Enabled = False
            TextBox17.Text = "@p"
            Label28.Visible = False
        End If
    End Sub
End Class
