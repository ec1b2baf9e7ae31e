Public Class Form1Tests
    ' Each slider step n becomes the doubled hex digit nn, and the swatch shows the same colour.
    <Fact>
    Public Sub SlidersMixTheCodeAndTheSwatch()
        Using form As New Form1()
            CType(form.Controls("redTrack"), TrackBar).Value = 15
            CType(form.Controls("greenTrack"), TrackBar).Value = 0
            CType(form.Controls("blueTrack"), TrackBar).Value = 10
            Assert.Equal("#FF00AA", form.Controls("textOutput").Text)
            Assert.Equal(Color.FromArgb(255, 0, 170).ToArgb(), form.Controls("colorOutput").BackColor.ToArgb())
        End Using
    End Sub

    ' The Help menu opens the Help window, and opens a new one after the first is closed.
    <Fact>
    Public Sub HelpMenuOpensHelpAgainAfterClose()
        Using form As New Form1()
            form.Menu.MenuItems(0).PerformClick()
            Dim first As Form = Application.OpenForms.OfType(Of Help)().Single()
            first.Close()
            form.Menu.MenuItems(0).PerformClick()
            Assert.NotSame(first, Application.OpenForms.OfType(Of Help)().Single())
        End Using
    End Sub

    <Fact>
    Public Sub AboutMenuOpensAbout()
        Using form As New Form1()
            form.Menu.MenuItems(1).PerformClick()
            Assert.Single(Application.OpenForms.OfType(Of About)())
        End Using
    End Sub
End Class
