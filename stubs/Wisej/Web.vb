' Stand-in for the Wisej web UI framework, which is not to be had here: thin subclasses of
' the Windows Forms controls, with only the types and members that RichEditTestor uses.
Namespace Wisej.Web

    Public Class Form
        Inherits System.Windows.Forms.Form
    End Class

    Public Class Label
        Inherits System.Windows.Forms.Label
    End Class

    Public Class CheckBox
        Inherits System.Windows.Forms.CheckBox
    End Class

    Public Class Timer
        Inherits System.Windows.Forms.Timer

        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class KeyEventArgs
        Inherits System.Windows.Forms.KeyEventArgs

        Public Sub New(keyData As System.Windows.Forms.Keys)
            MyBase.New(keyData)
        End Sub
    End Class

    Public Class KeyPressEventArgs
        Inherits System.Windows.Forms.KeyPressEventArgs

        Public Sub New(keyChar As Char)
            MyBase.New(keyChar)
        End Sub
    End Class

    ''' <summary>
    ''' Raises the Windows Forms key events again with Wisej's own argument types.
    ''' </summary>
    Public Class TextBox
        Inherits System.Windows.Forms.TextBox

        Public Shadows Event KeyDown(sender As Object, e As KeyEventArgs)
        Public Shadows Event KeyPress(sender As Object, e As KeyPressEventArgs)
        Public Shadows Event KeyUp(sender As Object, e As KeyEventArgs)

        Protected Overrides Sub OnKeyDown(e As System.Windows.Forms.KeyEventArgs)
            MyBase.OnKeyDown(e)
            RaiseEvent KeyDown(Me, New KeyEventArgs(e.KeyData))
        End Sub

        Protected Overrides Sub OnKeyPress(e As System.Windows.Forms.KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            RaiseEvent KeyPress(Me, New KeyPressEventArgs(e.KeyChar))
        End Sub

        Protected Overrides Sub OnKeyUp(e As System.Windows.Forms.KeyEventArgs)
            MyBase.OnKeyUp(e)
            RaiseEvent KeyUp(Me, New KeyEventArgs(e.KeyData))
        End Sub
    End Class

    ''' <summary>
    ''' Writes each notice as a line to standard output and shows it in a strip at the foot of the
    ''' newest open form: not a window of its own, which would take the focus from the editor.
    ''' </summary>
    Public NotInheritable Class AlertBox

        Private Shared strip As System.Windows.Forms.Label

        Public Shared Sub Show(text As String)
            Console.WriteLine(text)
            Dim forms = System.Windows.Forms.Application.OpenForms
            If forms.Count = 0 Then Return
            If strip Is Nothing OrElse strip.IsDisposed Then
                strip = New System.Windows.Forms.Label With {.Dock = System.Windows.Forms.DockStyle.Bottom}
            End If
            strip.Parent = forms(forms.Count - 1)
            strip.Text = text
        End Sub
    End Class
End Namespace

Namespace Wisej.Web.Ext.TinyEditor

    ''' <summary>
    ''' The rich-text editor's plain stand-in: a multi-line text box.
    ''' </summary>
    Public Class TinyEditor
        Inherits TextBox

        Public Sub New()
            Multiline = True
        End Sub
    End Class
End Namespace

Namespace Wisej.Web.Ext.TinyMCE

    ''' <summary>
    ''' The rich-text editor's plain stand-in: a multi-line text box.
    ''' </summary>
    Public Class TinyMCE
        Inherits TextBox

        Public Sub New()
            Multiline = True
        End Sub
    End Class
End Namespace
