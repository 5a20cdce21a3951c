''' <summary>The rules that several tabs share: paired switches, counters and key filters.</summary>
Public Class RuleTests
    Inherits FormTest

    <Fact>
    Public Sub PairedSwitchesEnableTheNameBoxOrResetItToSelf()
        ' Each tuple is the self switch, the other switch and the name box they govern; all four
        ' pairs must keep the same rules.
        For Each pair In {(Main.CheckBox9, Main.CheckBox10, Main.TextBox22), (Main.CheckBox11, Main.CheckBox12, Main.TextBox8),
                          (Main.CheckBox13, Main.CheckBox14, Main.TextBox17), (Main.v2, Main.v1, Main.TextBox18)}
            Dim self = pair.Item1, other = pair.Item2, name = pair.Item3
            other.Checked = True
            Assert.False(self.Checked)
            Assert.True(name.Enabled)
            name.Text = "Alex"
            ' Ticking self unticks other, disables the name box and overwrites whatever was typed
            ' with @p.
            self.Checked = True
            Assert.False(other.Checked)
            Assert.False(name.Enabled)
            Assert.Equal("@p", name.Text)
            ' The pair never stays both unticked: clearing one ticks the other.
            self.Checked = False
            Assert.True(other.Checked)
            other.Checked = False
            Assert.True(self.Checked)
        Next
    End Sub

    <Fact>
    Public Sub CountersStayFrom1To64()
        For Each counter In {(Main.f1, Main.Button28, Main.Button27), (Main.z1, Main.Button33, Main.Button34)}
            ' The decrement button stops at 1 and the increment button stops at 64.
            Click(counter.Item3)
            Assert.Equal("1", counter.Item1.Text)
            Click(counter.Item2)
            Assert.Equal("2", counter.Item1.Text)
            counter.Item1.Text = "64"
            Click(counter.Item2)
            Assert.Equal("64", counter.Item1.Text)
        Next
    End Sub

    <Fact>
    Public Sub NumberBoxesTakeOnlyDigitsPointEscapeAndBackspace()
        For Each box In {Main.TextBox9, Main.TextBox12, Main.TextBox16, Main.Text1}
            ' ChrW(27) is Escape and ChrW(8) is Backspace; Accepts counts a key as let through
            ' when the KeyPress handler leaves Handled false.
            For Each key In "7." & ChrW(27) & ChrW(8)
                Assert.True(Accepts(box, key))
            Next
            For Each key In "a-"
                Assert.False(Accepts(box, key))
            Next
        Next
    End Sub
End Class
