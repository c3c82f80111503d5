''' <summary>
''' Checks Graphing1, the sketch on tab 1. After Untie, selecting the tab with a real mouse click
''' places the P1, P2 and V markers and their tooltips for the equation, and Clear removes the image
''' and hides them. The Draw methods are then called directly: each returns the monotony text and
''' places or hides markers by case.
''' </summary>
Public Class SketchTests
    <Fact>
    Sub The_sketch_places_its_markers_by_case_and_Clear_empties_it()
        Using f = ShowForm1()
            Dim g = f.Graphing1
            f.TxtEqutn.Text = "X²-5X+6"
            f.Untie.PerformClick()
            Dim tab = f.TabControl1.GetTabRect(1)
            ' Clicks the middle of the tab header through xdotool, so selection goes through the
            ' tab control's own mouse handling.
            ClickAt(f.TabControl1, New Point(tab.X + tab.Width \ 2, tab.Y + tab.Height \ 2), 1)
            Assert.Same(f.TabControl1.TabPages(1), f.TabControl1.SelectedTab)
            Assert.Equal(New Point(459, 196), g.P1.Location)
            Assert.Equal(New Point(411, 275), g.V.Location)
            Assert.True(g.P1.Visible AndAlso g.P2.Visible AndAlso g.V.Visible)
            ' X²-5X+6 has roots 3 and 2 and its vertex at x = 2.5, where y = 6.25 - 12.5 + 6 =
            ' -0.25.
            Assert.Equal({"(3,0)", "(2,0)", "(2.5,-0.25)"}, {g.ToolTip1.GetToolTip(g.P1), g.ToolTip1.GetToolTip(g.P2), g.ToolTip1.GetToolTip(g.V)})
            Assert.NotNull(g.PB.Image)
            g.ClearToolStripMenuItem.PerformClick()
            Assert.Null(g.PB.Image)
            Assert.False(g.P1.Visible OrElse g.V.Visible)
        End Using
    End Sub

    <Fact>
    Sub Each_draw_picks_its_case_and_monotony()
        Using f = ShowForm1()
            f.TabControl1.SelectTab(1)
            Dim g = f.Graphing1
            ' The vertex is at x = -b/2a = 3/(-2) = -1.5, and a negative a means increase before
            ' it and decrease after.
            Assert.Equal("Increase ; x ϵ ]-∞,-1.5[" & vbNewLine & "Decrease ; x ϵ ]-1.5,∞[", g.Draw_Quad(-1, -3, -2))
            Assert.Equal(New Point(135, 132), g.V.Location)
            g.Draw_Quad(-1, 5, -6)
            Assert.True(g.P1.Left > g.P2.Left)
            Assert.Equal({"(3,0)", "(2,0)"}, {g.ToolTip1.GetToolTip(g.P1), g.ToolTip1.GetToolTip(g.P2)})
            ' A double root at 1 leaves P1 hidden.
            Assert.Equal("Decrease ; x ϵ ]-∞,1[" & vbNewLine & "Increase ; x ϵ ]1,∞[", g.Draw_Quad(1, -2, 1))
            Assert.False(g.P1.Visible)
            ' The tuple calls Draw_SemiQuad first, then reads V's new location.
            Assert.Equal(New Point(271, 277), (g.Draw_SemiQuad(1, -4), g.V.Location).Item2)
            Assert.Equal("(2,0)", g.ToolTip1.GetToolTip(g.P1))
            Assert.Equal("Increase ; x ϵ ]-∞,0[" & vbNewLine & "Decrease ; x ϵ ]0,∞[", g.Draw_SemiQuad(-1, -4))
            Assert.False(g.P1.Visible)
            Assert.Equal("Decrease in R", g.Draw_Linear(-2, 4))
            Assert.Equal(New Point(271, 75), g.P1.Location)
            Assert.False(g.V.Visible)
            Assert.Equal("Increase in R", g.Draw_Linear(3, 0))
            ' Draw_Linear(3, 0) shows V and hides P1.
            Assert.True(g.V.Visible AndAlso Not g.P1.Visible)
            Assert.Equal("Constant in R", g.Draw_Constant(-2))
            Assert.Equal(New Point(271, 301), g.V.Location)
        End Using
    End Sub
End Class
