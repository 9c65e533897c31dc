<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Window1
    Inherits Wisej.Web.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Web Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TinyEditor1 As Wisej.Web.Ext.TinyEditor.TinyEditor
    Friend WithEvents TinyMCE1 As Wisej.Web.Ext.TinyMCE.TinyMCE
    Friend WithEvents Label1 As Wisej.Web.Label
    Friend WithEvents Label2 As Wisej.Web.Label
    Friend WithEvents lblTinyEditorChanges As Wisej.Web.TextBox
    Friend WithEvents Label3 As Wisej.Web.Label
    Friend WithEvents lblTinyMCEChanges As Wisej.Web.TextBox
    Friend WithEvents Label4 As Wisej.Web.Label
    Friend WithEvents chkUserTimer As Wisej.Web.CheckBox
    Friend WithEvents Timer1 As Wisej.Web.Timer
    Friend WithEvents TextBox1 As Wisej.Web.TextBox
    Friend WithEvents Label5 As Wisej.Web.Label
    Friend WithEvents Label6 As Wisej.Web.Label
    Friend WithEvents lblTextBoxChanges As Wisej.Web.TextBox
End Class
