Imports System.ComponentModel

Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub TheStartOpensForm1WithItsTenTabsAndTheAboutText()
        Dim window As Form = Nothing
        Dim tabs As String() = Nothing
        ' Run with no arguments starts the program; the opened window is inspected from inside its
        ' own message loop and then closed so that Run returns.
        WhenOpen(Sub() Command_supporter.My.MyProject.Application.Run(New String() {}),
                 Sub(opened)
                     window = opened
                     tabs = Main.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text).ToArray()
                     opened.Close()
                 End Sub)

        Assert.Same(Main, window)
        Assert.Equal({"Potion", "Items", "Weather", "Xp", "Gamemode", "Gamerules", "Time", "Teleport", "Setting", "About"}, tabs)
        ' The expected About text is read from Form1's resources; it must mention 1.7.10 and equal
        ' the rich text box.
        Dim about = New ComponentResourceManager(GetType(Command_supporter.Form1)).GetString("RichTextBox1.Text")
        Assert.Contains("1.7.10", about)
        Assert.Equal(about, Main.RichTextBox1.Text)
    End Sub
End Class
