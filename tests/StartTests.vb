''' <summary>
''' Builds Form1 without ShowForm1 to watch the start: About shows while Form1's opacity is 0, and
''' Start_Tick hides About and brings the opacity to 1. Closing does not dispose the form. Instead
''' About reappears and the Terminate timer is enabled, and Terminate_Tick then disposes the form.
''' </summary>
Public Class StartTests
    <Fact>
    Sub About_stands_while_the_window_fades_in_and_out()
        Dim f As New Equation_Untie.Form1
        f.Show()
        Application.DoEvents()
        Assert.True(Equation_Untie.My.MyProject.Forms.About.Visible)
        Assert.Equal(0.0, f.Opacity)
        Invoke(f, "Start_Tick", f.Start, EventArgs.Empty)
        Assert.False(Equation_Untie.My.MyProject.Forms.About.Visible)
        Assert.Equal(1.0, f.Opacity)
        f.Close()
        Assert.False(f.IsDisposed)
        Assert.True(Equation_Untie.My.MyProject.Forms.About.Visible)
        Assert.True(f.Terminate.Enabled)
        Invoke(f, "Terminate_Tick", f.Terminate, EventArgs.Empty)
        Assert.True(f.IsDisposed)
        Equation_Untie.My.MyProject.Forms.About.Close()
    End Sub
End Class
