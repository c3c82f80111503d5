''' <summary>
''' Tests the complex-number tab. Each case selects tab 2, types a number into TxtCmplx, and clicks
''' BtnPlt through Plot. It then reads the modulus in Abs_z and the angle in Theta, given in
''' degrees, minutes and seconds from 0° up to 360°. A complex root clicked on the main page must
''' carry its value to this tab and plot it. Malformed input either sets Err or is refused key by
''' key.
''' </summary>
Public Class ComplexTests
    ''' <summary>
    ''' Goes through the button's own click, so every check after a call reads what the plot handler
    ''' wrote.
    ''' </summary>
    Private Shared Sub Plot(ByVal f As Equation_Untie.Form1, ByVal number As String)
        f.TxtCmplx.Text = number
        f.BtnPlt.PerformClick()
    End Sub

    <Fact>
    Sub Plot_gives_the_modulus_and_the_angle_and_draws_the_point()
        Using f = ShowForm1()
            f.TabControl1.SelectTab(2)
            Plot(f, "3+4i")
            ' 3+4i gives √(9+16) = 5 and atan(4/3) = 53.1301°, which is 53°7'48.368".
            Assert.Equal({"5", "53°7'48.368""", "3+4i"}, {f.Abs_z.Text, f.Theta.Text, f.LblCmplx.Text})
            Dim p = f.Lattice2.Pnt(1)
            ' The plot button sits 3 pixels left of and above the plotted point in Pnt(1).
            Assert.Equal(f.Lattice2.BtnCmplx.Location, New Point(CInt(p.X) - 3, CInt(p.Y) - 3))
            Assert.True(p.X > 275 AndAlso p.Y < 200)
        End Using
    End Sub

    <Fact>
    Sub Each_written_form_of_a_number_is_read()
        Using f = ShowForm1()
            f.TabControl1.SelectTab(2)
            Plot(f, "-2-i")
            ' -2-i lies in the third quadrant, so its angle is 180° + 26.565° = 206°33'54.184"
            ' rather than a negative value; its modulus is √5 = 2.236068.
            Assert.Equal({"2.236068", "206°33'54.184"""}, {f.Abs_z.Text, f.Theta.Text})
            Plot(f, "-3-4i")
            Assert.Equal("233°7'48.368""", f.Theta.Text)
            Plot(f, "2+i")
            Assert.Equal("26°33'54.184""", f.Theta.Text)
            Plot(f, "3-4i")
            Assert.Equal("306°52'11.632""", f.Theta.Text)
            Plot(f, "5i")
            Assert.Equal({"5", "90°"}, {f.Abs_z.Text, f.Theta.Text})
            Plot(f, "-i")
            Assert.Equal({"1", "270°"}, {f.Abs_z.Text, f.Theta.Text})
            f.TxtCmplx.Text = "-2i"
            ' Typing p in the box plots the number just as the button does.
            Press(f.TxtCmplx, "p")
            Assert.Equal({"2", "270°"}, {f.Abs_z.Text, f.Theta.Text})
        End Using
    End Sub

    <Fact>
    Sub An_invalid_number_shows_an_error()
        Using f = ShowForm1()
            f.TabControl1.SelectTab(2)
            ' A real part with no imaginary part is refused, and so is a zero real part written
            ' out as 0+4i or a bare 0i.
            For Each number In {"3+4", "0+4i", "0i"}
                f.Err.Text = ""
                Plot(f, number)
                Assert.Equal("The complex number you intered is not a valid number.", f.Err.Text)
            Next
            f.TxtCmplx.Text = ""
            ' The key filter keeps -3+i and refuses every key after it: the 4, the second i and
            ' the x.
            Press(f.TxtCmplx, "-3+i4ix")
            Assert.Equal("-3+i", f.TxtCmplx.Text)
        End Using
    End Sub

    <Fact>
    Sub A_complex_root_is_plotted_when_clicked()
        Using f = ShowForm1()
            f.TxtEqutn.Text = "X²+2X+5"
            f.Untie.PerformClick()
            Invoke(f, "cmplxrt_Click", f.cmplxrt1, EventArgs.Empty)
            Assert.Equal(2, f.TabControl1.SelectedIndex)
            Assert.Equal({"-1+2i", "2.236068", "116°33'54.184"""}, {f.TxtCmplx.Text, f.Abs_z.Text, f.Theta.Text})
        End Using
    End Sub
End Class
