''' <summary>
''' Lets the user pick one of thirteen numbered boxes and passes that choice back to Form1. Each
''' box's CheckedChanged handler clears the other twelve when its own box becomes ticked, so ticking
''' one box makes the handler of any box it clears run in turn. Every handler ends by disabling
''' Button2 once no box is ticked, and a handler whose box was just ticked enables it. Button2's
''' click handler relies on at most one box being ticked: it writes that box's number to Form1.cd1,
''' loads the image of the same number into Form1.p1 and closes, while Button1 closes without
''' touching Form1.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Cancel path: closes without writing to Form1, so cd1 and p1 keep whatever they showed
    ''' before.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The designer ticks s0 inside InitializeComponent, so this handler first runs there. That
    ''' works only because every box and Button2 are created before any property is set.
    ''' </summary>
    Private Sub s0_CheckedChanged(sender As Object, e As EventArgs) Handles s0.CheckedChanged
        ' Setting a box to False raises that box's CheckedChanged only if it was ticked; its
        ' handler then skips its own clearing block, and its all-clear test fails because s0 is
        ' already ticked here, so Button2 is not disabled partway through.
        If s0.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            ' Enabled here, because the test below only ever disables Button2.
            Button2.Enabled = True
        End If
        ' And evaluates all thirteen tests rather than stopping early, which gives the same result
        ' since none has side effects. This is true only when the last ticked box has just been
        ' cleared, e.g. unticking s0 while nothing else is ticked leaves all thirteen False and
        ' Button2 is disabled.
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each handler follows the same pattern and must list all twelve other boxes; one left out
    ''' could stay ticked beside this one.
    ''' </summary>
    Private Sub s1_CheckedChanged(sender As Object, e As EventArgs) Handles s1.CheckedChanged
        ' Example: with s5 ticked, ticking s1 sets s5 to False below; s5's handler runs inside
        ' that assignment, skips its clearing block, finds s1 still ticked and leaves Button2
        ' alone, then control returns here and Button2 is enabled.
        If s1.Checked = True Then
            s0.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        ' Also reached when s1 is cleared by another box's handler; that box is already ticked
        ' then, so this test is False and Button2 stays enabled.
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s2_CheckedChanged(sender As Object, e As EventArgs) Handles s2.CheckedChanged
        ' The order of the clearing lines does not matter: at most one other box is ticked when
        ' this runs, so only one of these assignments raises another handler.
        If s2.Checked = True Then
            s1.Checked = False
            s0.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        ' Clearing s2 by hand when it was the only ticked box makes this True and disables
        ' Button2, so the click handler cannot run with nothing chosen through the button.
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s3_CheckedChanged(sender As Object, e As EventArgs) Handles s3.CheckedChanged
        ' Same steps as the handlers above; s0 takes s3's place in the clearing list.
        If s3.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s0.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        ' The clearing block above never changes the result here, since s3 stays ticked through
        ' it.
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s4_CheckedChanged(sender As Object, e As EventArgs) Handles s4.CheckedChanged
        ' Each box clears itself out of the others' lists only through its own handler; s4 appears
        ' in every other handler's list so ticking any of them clears it.
        If s4.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s0.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Ticking s5 when it was already ticked raises no event, so repeated clicks on one box do
    ''' nothing here.
    ''' </summary>
    Private Sub s5_CheckedChanged(sender As Object, e As EventArgs) Handles s5.CheckedChanged
        If s5.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s0.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The next box is s8, because there is no s7.
    ''' </summary>
    Private Sub s6_CheckedChanged(sender As Object, e As EventArgs) Handles s6.CheckedChanged
        ' Clearing s6 when it is the only ticked box skips this block and falls through to the
        ' all-clear test below.
        If s6.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s0.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s8_CheckedChanged(sender As Object, e As EventArgs) Handles s8.CheckedChanged
        ' The clearing list still names s6 and s0, so ticking s8 clears a choice made in any of
        ' the lower-numbered boxes.
        If s8.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s0.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s9_CheckedChanged(sender As Object, e As EventArgs) Handles s9.CheckedChanged
        ' Ticking s9 clears at most one box, which then runs its own handler before the next line
        ' here executes.
        If s9.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s0.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s10_CheckedChanged(sender As Object, e As EventArgs) Handles s10.CheckedChanged
        ' A cascade from this block goes only one level deep: a handler reached through it finds
        ' its box cleared and sets nothing further.
        If s10.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s0.Checked = False
            s12.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The list goes from s10 to s12, because there is no s11.
    ''' </summary>
    Private Sub s12_CheckedChanged(sender As Object, e As EventArgs) Handles s12.CheckedChanged
        ' Ticking s12 clears s10 and s13 like any other box; the numbering gap has no effect on
        ' the logic.
        If s12.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s0.Checked = False
            s13.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s13_CheckedChanged(sender As Object, e As EventArgs) Handles s13.CheckedChanged
        ' The same clearing list as the other handlers, with s0 standing in for s13.
        If s13.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s0.Checked = False
            s14.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    Private Sub s14_CheckedChanged(sender As Object, e As EventArgs) Handles s14.CheckedChanged
        ' Last of the thirteen handlers; any box added to the form needs its own handler and an
        ' entry in every clearing list and all-clear test.
        If s14.Checked = True Then
            s1.Checked = False
            s2.Checked = False
            s3.Checked = False
            s4.Checked = False
            s5.Checked = False
            s6.Checked = False
            s8.Checked = False
            s9.Checked = False
            s10.Checked = False
            s12.Checked = False
            s13.Checked = False
            s0.Checked = False
            Button2.Enabled = True
        End If
        If s0.Checked = False And s1.Checked = False And s2.Checked = False And s3.Checked = False And s4.Checked = False And s5.Checked = False And s6.Checked = False And s8.Checked = False And s9.Checked = False And s10.Checked = False And s12.Checked = False And s13.Checked = False And s14.Checked = False Then
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Maps the ticked box to its number, e.g. s12 gives cd1.Text "12" and My.Resources._12. The
    ''' tests are separate Ifs rather than ElseIf, and Me.Close does not leave the method, so each
    ''' later test still runs; only one branch acts because the handlers keep at most one box
    ''' ticked. If none is ticked nothing changes and the form stays open.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If s0.Checked = True Then
            Form1.cd1.Text = "0"
            ' The resource names begin with an underscore because a Visual Basic identifier cannot
            ' begin with a digit; the digits match the text written to cd1 on the line above.
            Form1.p1.Image = My.Resources._0
            ' Close comes after both writes, so Form1 already shows the new number and image when
            ' this form goes away.
            Me.Close()
        End If
        If s1.Checked = True Then
            Form1.cd1.Text = "1"
            Form1.p1.Image = My.Resources._1
            Me.Close()
        End If
        If s2.Checked = True Then
            Form1.cd1.Text = "2"
            Form1.p1.Image = My.Resources._2
            Me.Close()
        End If
        If s3.Checked = True Then
            Form1.cd1.Text = "3"
            Form1.p1.Image = My.Resources._3
            Me.Close()
        End If
        If s4.Checked = True Then
            Form1.cd1.Text = "4"
            Form1.p1.Image = My.Resources._4
            Me.Close()
        End If
        If s5.Checked = True Then
            Form1.cd1.Text = "5"
            Form1.p1.Image = My.Resources._5
            Me.Close()
        End If
        If s6.Checked = True Then
            Form1.cd1.Text = "6"
            Form1.p1.Image = My.Resources._6
            Me.Close()
        End If
        If s8.Checked = True Then
            Form1.cd1.Text = "8"
            Form1.p1.Image = My.Resources._8
            Me.Close()
        End If
        If s9.Checked = True Then
            Form1.cd1.Text = "9"
            Form1.p1.Image = My.Resources._9
            Me.Close()
        End If
        ' The two-digit values are written as text the same way, e.g. s10 gives "10" and
        ' My.Resources._10.
        If s10.Checked = True Then
            Form1.cd1.Text = "10"
            Form1.p1.Image = My.Resources._10
            Me.Close()
        End If
        If s12.Checked = True Then
            Form1.cd1.Text = "12"
            Form1.p1.Image = My.Resources._12
            Me.Close()
        End If
        If s13.Checked = True Then
            Form1.cd1.Text = "13"
            Form1.p1.Image = My.Resources._13
            Me.Close()
        End If
        ' Last test; the values this method can write are 0 to 6, 8, 9, 10, 12, 13 and 14.
        If s14.Checked = True Then
            Form1.cd1.Text = "14"
            Form1.p1.Image = My.Resources._14
            Me.Close()
        End If
    End Sub
End Class
