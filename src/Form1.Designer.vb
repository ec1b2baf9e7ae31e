<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.helpMenuItem = New System.Windows.Forms.MenuItem()
        Me.aboutMenuItem = New System.Windows.Forms.MenuItem()
        Me.redTrack = New System.Windows.Forms.TrackBar()
        Me.blueTrack = New System.Windows.Forms.TrackBar()
        Me.greenTrack = New System.Windows.Forms.TrackBar()
        Me.colorOutput = New System.Windows.Forms.Label()
        Me.textOutput = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.helpMenuItem)
        Me.mainMenu1.MenuItems.Add(Me.aboutMenuItem)
        '
        'helpMenuItem
        '
        Me.helpMenuItem.Text = "Help"
        '
        'aboutMenuItem
        '
        Me.aboutMenuItem.Text = "About"
        '
        'redTrack
        '
        Me.redTrack.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.redTrack.Location = New System.Drawing.Point(42, 119)
        Me.redTrack.Maximum = 15
        Me.redTrack.Name = "redTrack"
        Me.redTrack.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.redTrack.Size = New System.Drawing.Size(31, 135)
        Me.redTrack.TabIndex = 1
        '
        'blueTrack
        '
        Me.blueTrack.BackColor = System.Drawing.Color.FromArgb(192, 224, 255)
        Me.blueTrack.Location = New System.Drawing.Point(176, 119)
        Me.blueTrack.Maximum = 15
        Me.blueTrack.Name = "blueTrack"
        Me.blueTrack.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.blueTrack.Size = New System.Drawing.Size(31, 135)
        Me.blueTrack.TabIndex = 3
        '
        'greenTrack
        '
        Me.greenTrack.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.greenTrack.Location = New System.Drawing.Point(110, 119)
        Me.greenTrack.Maximum = 15
        Me.greenTrack.Name = "greenTrack"
        Me.greenTrack.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.greenTrack.Size = New System.Drawing.Size(31, 135)
        Me.greenTrack.TabIndex = 5
        '
        'colorOutput
        '
        Me.colorOutput.BackColor = System.Drawing.Color.Black
        Me.colorOutput.Location = New System.Drawing.Point(11, 12)
        Me.colorOutput.Name = "colorOutput"
        Me.colorOutput.Size = New System.Drawing.Size(217, 77)
        '
        'textOutput
        '
        Me.textOutput.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.textOutput.Location = New System.Drawing.Point(57, 94)
        Me.textOutput.Name = "textOutput"
        Me.textOutput.Size = New System.Drawing.Size(134, 21)
        Me.textOutput.Text = "#000000"
        Me.textOutput.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.textOutput)
        Me.Controls.Add(Me.colorOutput)
        Me.Controls.Add(Me.greenTrack)
        Me.Controls.Add(Me.blueTrack)
        Me.Controls.Add(Me.redTrack)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "Hex Colors"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents redTrack As System.Windows.Forms.TrackBar
    Friend WithEvents blueTrack As System.Windows.Forms.TrackBar
    Friend WithEvents greenTrack As System.Windows.Forms.TrackBar
    Friend WithEvents colorOutput As System.Windows.Forms.Label
    Friend WithEvents textOutput As System.Windows.Forms.Label
    Friend WithEvents helpMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents aboutMenuItem As System.Windows.Forms.MenuItem

End Class
