<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Console
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lb_console = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ModCheckFolder1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'lb_console
        '
        Me.lb_console.BackColor = System.Drawing.SystemColors.Control
        Me.lb_console.FormattingEnabled = True
        Me.lb_console.Location = New System.Drawing.Point(-1, 4)
        Me.lb_console.Name = "lb_console"
        Me.lb_console.Size = New System.Drawing.Size(389, 303)
        Me.lb_console.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(-1, 307)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(389, 20)
        Me.TextBox1.TabIndex = 1
        '
        'ModCheckFolder1
        '
        Me.ModCheckFolder1.FileName = "I3D"
        Me.ModCheckFolder1.Filter = "*.I3D|*.i3d"
        Me.ModCheckFolder1.Title = "Wähle jetzt Bitte die I3D aus!"
        '
        'Console
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(388, 327)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.lb_console)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Console"
        Me.Text = "SimuTools - Console"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lb_console As System.Windows.Forms.ListBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ModCheckFolder1 As System.Windows.Forms.OpenFileDialog
End Class
