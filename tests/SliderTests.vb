''' <summary>
''' Moves the trackbars for a, b and c; each change redraws Lattice1 without Untie. Solve writes the
''' slider values into TxtEqutn as an equation and solves it, Rst sets all three back to 0, and
''' Max_a sets TrkBr_a's range to ±Max_a.
''' </summary>
Public Class SliderTests
    <Fact>
    Sub The_sliders_redraw_the_graph_and_Solve_writes_their_equation()
        Using f = ShowForm1()
            Dim l = f.Lattice1
            f.TrkBr_a.Value = 1
            Assert.Equal("(0 , 0)", l.ToolTip1.GetToolTip(l.BtnV))
            f.TrkBr_c.Value = -4
            Assert.Equal("-4", f.Lbl_c.Text)
            Assert.Equal("(2 , 0)", l.ToolTip1.GetToolTip(l.BtnR1))
            f.TrkBr_c.Value = 4
            Assert.False(l.BtnR1.Visible)
            Assert.Equal("(0 , 4)", l.ToolTip1.GetToolTip(l.BtnV))
            f.TrkBr_c.Value = -4
            f.Solve.PerformClick()
            ' A coefficient of 1 is written out as 1X², and the zero b term is left out.
            Assert.Equal("1X²-4", f.TxtEqutn.Text)
            Assert.Equal("= 0 ; x ϵ {-2,2}", f.equal.Text)
            f.TrkBr_a.Value = 0
            f.TrkBr_b.Value = 5
            f.Solve.PerformClick()
            Assert.Equal("5X-4", f.TxtEqutn.Text)
            ' With a at 0 the equation is linear, and 5X-4 has its root at 0.8.
            Assert.Equal("(0.8 , 0)", l.ToolTip1.GetToolTip(l.BtnR1))
            f.Rst.PerformClick()
            Assert.Equal({"0", "0", "0"}, {f.Lbl_a.Text, f.Lbl_b.Text, f.Lbl_c.Text})
            Assert.Equal("(0 , 0)", l.ToolTip1.GetToolTip(l.BtnV))
            f.Max_a.Value = 5
            Assert.Equal({-5, 5}, {f.TrkBr_a.Minimum, f.TrkBr_a.Maximum})
            f.Solve.PerformClick()
            ' With all three sliders at zero the written equation is just 0.
            Assert.Equal("0", f.TxtEqutn.Text)
        End Using
    End Sub
End Class
