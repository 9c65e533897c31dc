''' <summary>
''' Mirrors and reports input from three editors: a TinyEditor, a TinyMCE and a TextBox. Each key
''' event shows an alert box naming the control and the event. Each text change copies that
''' control's text into its own label. A timer tick makes the same three copies at once, but only
''' while chkUserTimer is checked, so the labels can also refresh on a schedule.
''' </summary>
Public Class Window1
    ''' <summary>
    ''' Left empty, so toggling the checkbox has no immediate effect; its state is read only when
    ''' Timer1 ticks.
    ''' </summary>
    Private Sub chkUserTimer_CheckedChanged(sender As Object, e As EventArgs) Handles chkUserTimer.CheckedChanged

    End Sub

    Private Sub TinyEditor1_KeyDown(sender As Object, e As Wisej.Web.KeyEventArgs) Handles TinyEditor1.KeyDown
        Wisej.Web.AlertBox.Show("TinyEditor keydown")
    End Sub

    Private Sub TinyEditor1_KeyPress(sender As Object, e As Wisej.Web.KeyPressEventArgs) Handles TinyEditor1.KeyPress
        Wisej.Web.AlertBox.Show("TinyEditor keypress")
    End Sub

    Private Sub TinyEditor1_KeyUp(sender As Object, e As Wisej.Web.KeyEventArgs) Handles TinyEditor1.KeyUp
        Wisej.Web.AlertBox.Show("TinyEditor keyup")
    End Sub

    Private Sub TinyEditor1_TextChanged(sender As Object, e As EventArgs) Handles TinyEditor1.TextChanged
        lblTinyEditorChanges.Text = TinyEditor1.Text
    End Sub

    ''' <summary>
    ''' Only the TinyMCE control also reports focus entry; the other two editors alert on key events
    ''' alone.
    ''' </summary>
    Private Sub TinyMCE1_Enter(sender As Object, e As EventArgs) Handles TinyMCE1.Enter
        Wisej.Web.AlertBox.Show("MCE enter")
    End Sub

    Private Sub TinyMCE1_KeyDown(sender As Object, e As Wisej.Web.KeyEventArgs) Handles TinyMCE1.KeyDown
        Wisej.Web.AlertBox.Show("MCE keydown")
    End Sub

    Private Sub TinyMCE1_KeyPress(sender As Object, e As Wisej.Web.KeyPressEventArgs) Handles TinyMCE1.KeyPress
        Wisej.Web.AlertBox.Show("MCE keypress")
    End Sub

    Private Sub TinyMCE1_KeyUp(sender As Object, e As Wisej.Web.KeyEventArgs) Handles TinyMCE1.KeyUp
        Wisej.Web.AlertBox.Show("MCE keyup")
    End Sub

    Private Sub TinyMCE1_TextChanged(sender As Object, e As EventArgs) Handles TinyMCE1.TextChanged
        lblTinyMCEChanges.Text = TinyMCE1.Text
    End Sub


    Private Sub TextBox1_KeyDown(sender As Object, e As Wisej.Web.KeyEventArgs) Handles TextBox1.KeyDown
        Wisej.Web.AlertBox.Show("TextBox keydown")
    End Sub

    Private Sub TextBox1_KeyPress(sender As Object, e As Wisej.Web.KeyPressEventArgs) Handles TextBox1.KeyPress
        Wisej.Web.AlertBox.Show("TextBox keypress")
    End Sub

    Private Sub TextBox1_KeyUp(sender As Object, e As Wisej.Web.KeyEventArgs) Handles TextBox1.KeyUp
        Wisej.Web.AlertBox.Show("TextBox keyup")
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        lblTextBoxChanges.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Makes the same copies as the three TextChanged handlers in one pass; when the box is
    ''' unchecked, a tick changes nothing.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If chkUserTimer.Checked Then
            lblTextBoxChanges.Text = TextBox1.Text
            lblTinyEditorChanges.Text = TinyEditor1.Text
            lblTinyMCEChanges.Text = TinyMCE1.Text
        End If
    End Sub
End Class
