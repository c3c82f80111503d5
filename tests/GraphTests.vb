Imports System.Drawing.Imaging

''' <summary>
''' Checks the curve that Lattice1 draws after Untie. The checks cover its points in Pnt, the root
''' and vertex markers with their tooltips, the axis labels, the pointer readout, and the images
''' taken of it. Near works from Pnt alone, so a check holds whatever scale the equation picks.
''' Linear, constant and quadratic inputs get separate cases, and so do the show and maximum
''' options.
''' </summary>
Public Class GraphTests
    ''' <summary>
    ''' Whether the drawn curve passes within 2 pixels of (x, y): the distance to the nearest of
    ''' the segments between its points, however far apart the scale sets them.
    ''' </summary>
    Private Shared Function Near(ByVal l As Equation_Untie.Lattice, ByVal x As Integer, ByVal y As Integer) As Boolean
        ' Walks each pair of consecutive points; stopping at Length - 2 keeps i + 1 inside the
        ' array.
        For i As Integer = 0 To l.Pnt.Length - 2
            Dim p = l.Pnt(i)
            Dim dx As Double = l.Pnt(i + 1).X - p.X, dy As Double = l.Pnt(i + 1).Y - p.Y
            ' Projects (x, y) onto the segment and clamps t to 0..1 so the nearest point stays on
            ' it; a segment of two equal points uses its start. For p = (0,0), next = (10,0) and
            ' the point (5,3), t = 0.5 and the distance is 3, so that point is not near.
            Dim t As Double = If(dx = 0 AndAlso dy = 0, 0, Math.Max(0, Math.Min(1, ((x - p.X) * dx + (y - p.Y) * dy) / (dx * dx + dy * dy))))
            If Math.Sqrt((p.X + t * dx - x) ^ 2 + (p.Y + t * dy - y) ^ 2) <= 2 Then Return True
        Next
        Return False
    End Function

    <Fact>
    Sub The_curve_passes_through_its_root_and_vertex_markers()
        Using f = ShowForm1()
            f.TxtEqutn.Text = "X²-3X+2"
            f.Untie.PerformClick()
            Dim l = f.Lattice1
            ' X²-3X+2 has roots 2 and 1 and its vertex at x = 1.5, where y = 2.25 - 4.5 + 2 =
            ' -0.25.
            Assert.Equal("(2 , 0)", l.ToolTip1.GetToolTip(l.BtnR1))
            Assert.Equal("(1 , 0)", l.ToolTip1.GetToolTip(l.BtnR2))
            Assert.Equal("(1.5 , -0.25)", l.ToolTip1.GetToolTip(l.BtnV))
            For Each b In {l.BtnR1, l.BtnR2, l.BtnV}
                Assert.True(b.Visible)
                ' A marker's Left and Top plus 3 is the point it marks.
                Assert.True(Near(l, b.Left + 3, b.Top + 3), b.Name)
            Next
            ' The y labels follow the curve's scale: the label at the vertex marker, counted in
            ' 20-pixel steps below the axis, and the pointer readout there.
            Dim steps As Integer = (l.BtnV.Top + 3 - 200) \ 20
            Assert.Equal("-0.25", l.Controls.Find("YN" & steps, True)(0).Text)
            ' The private handler is called with the vertex marker's centre, so the tooltip on
            ' Lattice1 itself reads the y under the pointer.
            Invoke(l, "lattice_MouseMove", l, New MouseEventArgs(MouseButtons.None, 0, l.BtnV.Left + 3, l.BtnV.Top + 3, 0))
            Assert.EndsWith(" , -0.25", l.ToolTip1.GetToolTip(l))
            ' Close roots above 100 get a scale of their own: the highest point on y label 9.
            f.TxtEqutn.Text = "X²-203X+10302"
            ' The discriminant here is 203² - 4·10302 = 1, so the roots are 101 and 102. Label 9
            ' lies nine 20-pixel steps above the axis at 200, that is at y = 20.
            f.Untie.PerformClick()
            Assert.InRange(l.Pnt.Min(Function(p) p.Y), 18, 22)
            Assert.True(Near(l, l.BtnV.Left + 3, l.BtnV.Top + 3))
        End Using
    End Sub

    <Fact>
    Sub Each_kind_of_function_is_graphed_on_its_own_scale()
        Using f = ShowForm1()
            Dim l = f.Lattice1
            f.TxtEqutn.Text = "2X-4"
            f.Untie.PerformClick()
            Assert.Equal("(2 , 0)", l.ToolTip1.GetToolTip(l.BtnR1))
            ' For a line, BtnR2 marks the y-intercept (0, -4) instead of a second root.
            Assert.Equal("(0 , -4)", l.ToolTip1.GetToolTip(l.BtnR2))
            ' The root lies on the x axis at y = 200 and the intercept on the y axis at x = 275.
            Assert.True(Near(l, l.BtnR1.Left + 3, 200) AndAlso Near(l, 275, l.BtnR2.Top + 3))
            f.TxtEqutn.Text = "-6"
            f.Untie.PerformClick()
            ' A constant spans the full width, from x = 0 to 550, at the vertex marker's height;
            ' -6 puts it below the axis.
            Assert.True(Near(l, 0, l.BtnV.Top + 3) AndAlso Near(l, 550, l.BtnV.Top + 3))
            Assert.True(l.BtnV.Top + 3 > 200)
            f.TxtEqutn.Text = "X²+2X+5"
            f.Untie.PerformClick()
            Assert.Equal("(-1 , 4)", l.ToolTip1.GetToolTip(l.BtnV))
            Assert.True(Near(l, l.BtnV.Left + 3, l.BtnV.Top + 3))
            ' X²+2X+5 has discriminant 4 - 20 < 0, so no root marker shows.
            Assert.False(l.BtnR1.Visible)
        End Using
    End Sub

    <Fact>
    Sub The_options_hide_labels_and_roots_and_set_the_maxima()
        Using f = ShowForm1()
            Dim l = f.Lattice1
            f.Shw_Co_lbl_Chk.Checked = False
            f.Shw_Root_Chk.Checked = False
            f.TxtEqutn.Text = "X²-4"
            f.Untie.PerformClick()
            Assert.False(l.Panel2.Visible)
            Assert.False(l.BtnR1.Visible)
            f.Max_Co_Chk.Checked = True
            f.X_Max.Text = "0"
            f.Y_Max.Text = "16"
            ' A zero X_Max is refused: one message box titled "Equation Untie" appears and is
            ' answered OK.
            Dim captions = Answer(Sub() f.Untie.PerformClick(), Reply(DialogResult.OK))
            Assert.Equal({"Equation Untie"}, captions)
            f.X_Max.Text = "4"
            f.Untie.PerformClick()
            Assert.Equal("4", l.XP9.Text)
            Assert.Equal("16", l.YP9.Text)
            ' With label 9 standing for 16, the point (4, 12) of X²-4 lies 12/16 of nine 20-pixel
            ' steps, or 135 pixels, above the axis at 200, which is y = 65.
            Assert.True(Near(l, 522, 65))
        End Using
    End Sub

    <Fact>
    Sub Saved_and_copied_images_hold_the_curve()
        Using f = ShowForm1()
            f.TxtEqutn.Text = "X²-6"
            f.Untie.PerformClick()
            f.TabControl1.SelectTab(1)
            ' Leaving the tab and coming back repaints the curve, which FrmImage must find on
            ' screen because it reads the screen.
            f.TabControl1.SelectTab(0)
            Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "EUgraph.jpg")
            Equation_Untie.FrmImage.SaveFormImage(f.Lattice1, file, False, ImageFormat.Jpeg)
            Using img As New Bitmap(file)
                Assert.Equal(f.Lattice1.Size, img.Size)
                ' More than 300 dark pixels means the curve, drawn through CreateGraphics, is in
                ' the saved image.
                Assert.True(DarkPixels(img, New Rectangle(0, 0, 550, 400)) > 300)
            End Using
            f.Lattice1.CopyToolStripMenuItem.PerformClick()
            ' The Copy menu item leaves its image in the shared m_PrintBitmap, which is read here.
            Assert.True(DarkPixels(Equation_Untie.FrmImage.m_PrintBitmap, New Rectangle(0, 0, 550, 400)) > 300)
            Equation_Untie.FrmImage.SaveFormImage(f.Graphing1, file, False, ImageFormat.Jpeg)
            Using img As New Bitmap(file)
                ' For Graphing1 only the saved size is checked.
                Assert.Equal(f.Graphing1.Size, img.Size)
            End Using
        End Using
    End Sub
End Class
