<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.helpText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'helpText
        '
        Me.helpText.Location = New System.Drawing.Point(12, 12)
        Me.helpText.Name = "helpText"
        Me.helpText.Size = New System.Drawing.Size(216, 106)
        Me.helpText.Text = "Move the red, green and blue sliders to mix a colour. Each slider goes from 0 to 15." & _
            vbCrLf & vbCrLf & "The swatch at the top shows the colour, and the label under it shows its code as #RRGGBB."
        '
        'Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 130)
        Me.Controls.Add(Me.helpText)
        Me.Name = "Help"
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents helpText As System.Windows.Forms.Label

End Class
