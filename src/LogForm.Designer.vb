<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LogForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtLogBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'txtLogBox
        '
        Me.txtLogBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtLogBox.Multiline = True
        Me.txtLogBox.Name = "txtLogBox"
        Me.txtLogBox.ReadOnly = True
        Me.txtLogBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLogBox.TabIndex = 0
        '
        'LogForm
        '
        Me.ClientSize = New System.Drawing.Size(600, 400)
        Me.Controls.Add(Me.txtLogBox)
        Me.Name = "LogForm"
        Me.Text = "Communication Log"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtLogBox As System.Windows.Forms.TextBox
End Class
