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

    'NOTE: The following procedure is required by the Web Form Designer
    'It can be modified using the Web Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TinyEditor1 = New Wisej.Web.Ext.TinyEditor.TinyEditor()
        Me.TinyMCE1 = New Wisej.Web.Ext.TinyMCE.TinyMCE()
        Me.Label1 = New Wisej.Web.Label()
        Me.Label2 = New Wisej.Web.Label()
        Me.lblTinyEditorChanges = New Wisej.Web.TextBox()
        Me.Label3 = New Wisej.Web.Label()
        Me.lblTinyMCEChanges = New Wisej.Web.TextBox()
        Me.Label4 = New Wisej.Web.Label()
        Me.chkUserTimer = New Wisej.Web.CheckBox()
        Me.Timer1 = New Wisej.Web.Timer(Me.components)
        Me.TextBox1 = New Wisej.Web.TextBox()
        Me.Label5 = New Wisej.Web.Label()
        Me.Label6 = New Wisej.Web.Label()
        Me.lblTextBoxChanges = New Wisej.Web.TextBox()
        Me.SuspendLayout()
        '
        'chkUserTimer
        '
        Me.chkUserTimer.Location = New System.Drawing.Point(12, 340)
        Me.chkUserTimer.Name = "chkUserTimer"
        Me.chkUserTimer.Size = New System.Drawing.Size(200, 24)
        Me.chkUserTimer.TabIndex = 12
        Me.chkUserTimer.Text = "Use timer"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(300, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "TinyEditor"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 205)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(300, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "TinyMCE"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(330, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(300, 20)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "TinyEditor changes"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(330, 205)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(300, 20)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "TinyMCE changes"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(300, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "TextBox"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(330, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(300, 20)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "TextBox changes"
        '
        'lblTextBoxChanges
        '
        Me.lblTextBoxChanges.Location = New System.Drawing.Point(330, 35)
        Me.lblTextBoxChanges.Name = "lblTextBoxChanges"
        Me.lblTextBoxChanges.ReadOnly = True
        Me.lblTextBoxChanges.Size = New System.Drawing.Size(300, 22)
        Me.lblTextBoxChanges.TabIndex = 3
        '
        'lblTinyEditorChanges
        '
        Me.lblTinyEditorChanges.Location = New System.Drawing.Point(330, 93)
        Me.lblTinyEditorChanges.Multiline = True
        Me.lblTinyEditorChanges.Name = "lblTinyEditorChanges"
        Me.lblTinyEditorChanges.ReadOnly = True
        Me.lblTinyEditorChanges.Size = New System.Drawing.Size(300, 100)
        Me.lblTinyEditorChanges.TabIndex = 7
        '
        'lblTinyMCEChanges
        '
        Me.lblTinyMCEChanges.Location = New System.Drawing.Point(330, 228)
        Me.lblTinyMCEChanges.Multiline = True
        Me.lblTinyMCEChanges.Name = "lblTinyMCEChanges"
        Me.lblTinyMCEChanges.ReadOnly = True
        Me.lblTinyMCEChanges.Size = New System.Drawing.Size(300, 100)
        Me.lblTinyMCEChanges.TabIndex = 11
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 35)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(300, 22)
        Me.TextBox1.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TinyEditor1
        '
        Me.TinyEditor1.Location = New System.Drawing.Point(12, 93)
        Me.TinyEditor1.Name = "TinyEditor1"
        Me.TinyEditor1.Size = New System.Drawing.Size(300, 100)
        Me.TinyEditor1.TabIndex = 5
        '
        'TinyMCE1
        '
        Me.TinyMCE1.Location = New System.Drawing.Point(12, 228)
        Me.TinyMCE1.Name = "TinyMCE1"
        Me.TinyMCE1.Size = New System.Drawing.Size(300, 100)
        Me.TinyMCE1.TabIndex = 9
        '
        'Window1
        '
        Me.ClientSize = New System.Drawing.Size(642, 400)
        Me.Controls.Add(Me.lblTextBoxChanges)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.chkUserTimer)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblTinyMCEChanges)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblTinyEditorChanges)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TinyMCE1)
        Me.Controls.Add(Me.TinyEditor1)
        Me.Name = "Window1"
        Me.Text = "RichEditTestor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
