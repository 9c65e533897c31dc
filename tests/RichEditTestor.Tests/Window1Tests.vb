''' <summary>
''' Each job of Window1 as Program.Main starts it, driven through the controls' own events.
''' </summary>
Public Class Window1Tests

    ''' <summary>
    ''' Editors and Fields pair by index: Fields(i) is the read-only box meant to show the text of
    ''' Editors(i), and the tests below rely on that order.
    ''' </summary>
    Private Shared ReadOnly Editors As String() = {"TextBox1", "TinyEditor1", "TinyMCE1"}
    Private Shared ReadOnly Fields As String() = {"lblTextBoxChanges", "lblTinyEditorChanges", "lblTinyMCEChanges"}

    ''' <summary>
    ''' Calls the startup as the host does and returns the window that it showed.
    ''' </summary>
    Private Shared Function Start() As RichEditTestor.Window1
        ' Runs Program.Main by reflection, as the host does, then takes the newest Window1 in
        ' OpenForms, so each test gets the window its own call just showed.
        GetType(RichEditTestor.Window1).Assembly.GetType("RichEditTestor.Program").GetMethod("Main").Invoke(Nothing, Nothing)
        Return Application.OpenForms.OfType(Of RichEditTestor.Window1)().Last()
    End Function

    Private Shared Sub Raise(target As Object, method As String, e As EventArgs)
        ' Calls a protected On* method by reflection so that the control raises its events as if a
        ' user acted; on the Wisej TextBox this raises both the base and the shadowing events.
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Private Shared Function FieldTexts(w As Form) As String()
        Return Fields.Select(Function(f) w.Controls(f).Text).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTheEditorsAndTheirReadOnlyFields()
        Using w = Start()
            Assert.True(w.Visible)
            Assert.All(Editors, Sub(n) Assert.IsAssignableFrom(Of Wisej.Web.TextBox)(w.Controls(n)))
            Assert.All(Fields, Sub(f) Assert.True(DirectCast(w.Controls(f), TextBox).ReadOnly))
        End Using
    End Sub

    <Fact>
    Public Sub KeysInEachEditorAndEnteringTinyMCEShowNoticesInOrder()
        ' The real writer is kept so that Finally restores it even if a handler throws, since
        ' AlertBox.Show prints each notice to Console.
        Dim console = System.Console.Out
        Using w = Start(), output As New IO.StringWriter()
            System.Console.SetOut(output)
            Try
                For Each n In Editors
                    Raise(w.Controls(n), "OnKeyDown", New KeyEventArgs(Keys.A))
                    Raise(w.Controls(n), "OnKeyPress", New KeyPressEventArgs("a"c))
                    Raise(w.Controls(n), "OnKeyUp", New KeyEventArgs(Keys.A))
                Next
                w.ActiveControl = w.Controls("TinyMCE1")
            Finally
                System.Console.SetOut(console)
            End Try
            ' RemoveEmptyEntries drops blank lines, so only notice lines are compared, in the
            ' order they were written.
            Assert.Equal({"TextBox keydown", "TextBox keypress", "TextBox keyup",
                          "TinyEditor keydown", "TinyEditor keypress", "TinyEditor keyup",
                          "MCE keydown", "MCE keypress", "MCE keyup", "MCE enter"},
                         output.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries))
        End Using
    End Sub

    <Fact>
    Public Sub EachEditorsTextAppearsInItsOwnFieldAlone()
        Using w = Start()
            For i = 0 To 2
                w.Controls(Editors(i)).Text = Editors(i)
                Dim last = i
                ' After editor i is set, fields 0 to i hold their editors' names and the rest stay
                ' empty; at i = 1 the expected texts are {"TextBox1", "TinyEditor1", ""}.
                Assert.Equal(Editors.Select(Function(n, j) If(j <= last, n, "")), FieldTexts(w))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TimerTickCopiesAllTextsOnlyWhenTheBoxIsChecked()
        Using w = Start()
            Dim timer = GetType(RichEditTestor.Window1).GetProperty("Timer1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(w)
            For i = 0 To 2
                w.Controls(Editors(i)).Text = Editors(i)
                ' Fields are cleared after the texts change, so only a tick can fill them again.
                w.Controls(Fields(i)).Text = ""
            Next
            Raise(timer, "OnTick", EventArgs.Empty)
            Assert.Equal({"", "", ""}, FieldTexts(w))
            DirectCast(w.Controls("chkUserTimer"), CheckBox).Checked = True
            Raise(timer, "OnTick", EventArgs.Empty)
            Assert.Equal(Editors, FieldTexts(w))
        End Using
    End Sub
End Class
