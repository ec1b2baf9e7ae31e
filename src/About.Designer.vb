<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Me.aboutText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'aboutText
        '
        Me.aboutText.Location = New System.Drawing.Point(12, 12)
        Me.aboutText.Name = "aboutText"
        Me.aboutText.Size = New System.Drawing.Size(216, 76)
        Me.aboutText.Text = "Hex Colors" & vbCrLf & vbCrLf & "Mixes a colour from red, green and blue sliders and shows its #RRGGBB code."
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(240, 100)
        Me.Controls.Add(Me.aboutText)
        Me.Name = "About"
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents aboutText As System.Windows.Forms.Label

End Class
