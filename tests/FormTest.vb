Imports System.Reflection

' The forms share one display and My.Forms' default instances, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from new default instances of Form1 and Form2, the ones My.Forms gives the
''' program, and raises the controls' events as a person's clicks and keys raise them.
''' </summary>
Public MustInherit Class FormTest

    Protected ReadOnly Main As Command_supporter.Form1

    Protected Sub New()
        Command_supporter.My.MyProject.Forms.Form1 = Nothing
        Command_supporter.My.MyProject.Forms.Form2 = Nothing
        Main = Command_supporter.My.MyProject.Forms.Form1
    End Sub

    Protected Shared ReadOnly Property Colours As Command_supporter.Form2
        Get
            Return Command_supporter.My.MyProject.Forms.Form2
        End Get
    End Property

    Protected Shared Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Whether the box's key filter lets the typed key through.</summary>
    Protected Shared Function Accepts(box As TextBox, key As Char) As Boolean
        Dim args As New KeyPressEventArgs(key)
        Raise(box, "OnKeyPress", args)
        Return Not args.Handled
    End Function

    ''' <summary>Whether a person sees the control, on its own tab page brought to the front.</summary>
    Protected Function Seen(control As Control) As Boolean
        Main.Show()
        Dim page = control.Parent
        While TypeOf page IsNot TabPage
            page = page.Parent
        End While
        Main.TabControl1.SelectedTab = page
        Return control.Visible
    End Function

    ''' <summary>Ticks each box after each other one: only the last ticked stays ticked.</summary>
    Protected Shared Sub AssertOneAtATime(ParamArray boxes As CheckBox())
        For Each earlier In boxes
            For Each later In boxes
                earlier.Checked = True
                later.Checked = True
                Assert.Equal({later.Name}, boxes.Where(Function(box) box.Checked).Select(Function(box) box.Name))
            Next
        Next
    End Sub

    Private Shared Sub Raise(control As Control, method As String, args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {args})
    End Sub

    ''' <summary>
    ''' Runs the action; the first window it opens is handed to answer from inside that window's own
    ''' message loop, as a person finds it on the screen.
    ''' </summary>
    Protected Shared Sub WhenOpen(action As Action, answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   If Application.OpenForms.Count = 0 Then Return
                                   timer.Stop()
                                   answer(Application.OpenForms(Application.OpenForms.Count - 1))
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>The caption of the dialog that the action opens, answered with result; Nothing when none opens.</summary>
    Protected Shared Function Answer(result As DialogResult, action As Action) As String
        Dim caption As String = Nothing
        WhenOpen(action, Sub(dialog)
                             caption = dialog.Text
                             dialog.DialogResult = result
                         End Sub)
        Return caption
    End Function
End Class
