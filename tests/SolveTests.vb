''' <summary>
''' Checks the solution labels Untie fills on Form1: sign ranges, roots, range, symmetry, evenness,
''' derivative and monotony. One case is typed key by key and the rest are set directly through
''' Solve. Constants, lines, pure squares, real and complex roots and a double root each get their
''' own check. A wrong form fills Err, which a click or sixty-one Timer1 ticks clear.
''' </summary>
Public Class SolveTests
    Private Shared Function Solve(ByVal f As Equation_Untie.Form1, ByVal equation As String) As Equation_Untie.Form1
        f.TxtEqutn.Text = equation
        f.Untie.PerformClick()
        Return f
    End Function

    <Fact>
    Sub Untie_solves_a_quadratic_with_two_roots()
        Using f = ShowForm1()
            ' The keys become X²-3X+2, as the lower-case echo in LblShw shows; its roots are 1 and
            ' 2, and its vertex at (1.5, -0.25) gives the range and monotony.
            Press(f.TxtEqutn, "X-3x+2")
            f.Untie.PerformClick()
            Assert.Equal("= 0 ; x ϵ {1,2}", f.equal.Text)
            Assert.Equal("-ve ; x ϵ ]1,2[", f.smaller.Text)
            Assert.Equal("[-0.25,∞[", f.Range.Text)
            Assert.Equal("Decrease ; x ϵ ]-∞,1.5[" & vbNewLine & "Increase ; x ϵ ]1.5,∞[", f.mono.Text)
            Assert.Equal("2x-3", f.derivative.Text)
            Assert.Equal("""x²-3x+2""", f.LblShw.Text)
        End Using
    End Sub

    <Fact>
    Sub Each_form_gets_its_own_solution()
        Using f = ShowForm1()
            Solve(f, "5")
            Assert.Equal({"+ve ; x ϵ R", "{5}", "(0,5)", "ƒ is even", "0", "Constant in R"}, {f.bigger.Text, f.Range.Text, f.sym.Text, f.even_odd.Text, f.derivative.Text, f.mono.Text})
            Solve(f, "0")
            Assert.Equal({"= 0 ; x ϵ R", "{0}", "ƒ is even and odd"}, {f.equal.Text, f.Range.Text, f.even_odd.Text})
            Solve(f, "-2X")
            ' -2X is odd, decreasing, zero only at 0 and positive for x < 0.
            Assert.Equal({"+ve ; x ϵ ]-∞,0[", "= 0 ; x = 0", "R", "(0,0)", "ƒ is odd", "-2", "Decrease in R"}, {f.bigger.Text, f.equal.Text, f.Range.Text, f.sym.Text, f.even_odd.Text, f.derivative.Text, f.mono.Text})
            Solve(f, "2X-4")
            Assert.Equal({"+ve ; x ϵ ]2,∞[", "= 0 ; x =  2", "2", "Increase in R"}, {f.bigger.Text, f.equal.Text, f.derivative.Text, f.mono.Text})
            Solve(f, "X-4")
            Assert.Equal("= 0 ; x =  4", f.equal.Text)
            Solve(f, "-X²")
            ' -X² is negative everywhere but 0 and is symmetric about the y axis.
            Assert.Equal({"-ve ; x ϵ R - {0}", "]-∞,0]", "Y-axis", "ƒ is even", "-2x"}, {f.smaller.Text, f.Range.Text, f.sym.Text, f.even_odd.Text, f.derivative.Text})
            Solve(f, "X²+4")
            ' X²+4 has no real root, and its complex roots ±2 i are written into cmplxrt1 and
            ' cmplxrt2.
            Assert.Equal({"= 0 ; x ϵ ɸ", "[4,∞[", "2 i", "-2 i"}, {f.equal.Text, f.Range.Text, f.cmplxrt1.Text, f.cmplxrt2.Text})
            Solve(f, "2X²-8")
            ' Substring(10) drops the ten characters "-ve ; x ϵ " and keeps only the interval.
            Assert.Equal({"= 0 ; x ϵ {-2,2}", "]-2,2[", "4x"}, {f.equal.Text, f.smaller.Text.Substring(10), f.derivative.Text})
            Solve(f, "X²-2X")
            Assert.Equal({"= 0 ; x ϵ {0,2}", "[-1,∞[", "2x-2"}, {f.equal.Text, f.Range.Text, f.derivative.Text})
            Solve(f, "-X²+X+2")
            Assert.Equal({"+ve ; x ϵ ]-1,2[", "]-∞,2.25]", "-2x+1"}, {f.bigger.Text, f.Range.Text, f.derivative.Text})
            Solve(f, "X²+2X+5")
            Assert.Equal({"+ve ; x ϵ R", "-1+2 i", "-1-2 i"}, {f.bigger.Text, f.cmplxrt1.Text, f.cmplxrt2.Text})
            Solve(f, "X²-2X+1")
            ' A double root at 1 leaves the function positive everywhere else.
            Assert.Equal({"= 0 ; x ϵ {1}", "+ve ; x ϵ R - {1}", "[0,∞["}, {f.equal.Text, f.bigger.Text, f.Range.Text})
        End Using
    End Sub

    <Fact>
    Sub A_wrong_form_shows_an_error_that_a_click_or_the_cooldown_clears()
        Using f = ShowForm1()
            Solve(f, "-")
            Assert.Equal("Error: You entered the equation in wrong form.", f.Err.Text)
            Assert.Equal("", f.LblShw.Text)
            ' Clicking the error label clears it.
            Invoke(f, "Err_Click", f.Err, EventArgs.Empty)
            Assert.Equal("", f.Err.Text)
            Solve(f, "+")
            For i As Integer = 1 To 60
                Invoke(f, "Timer1_Tick", f.Timer1, EventArgs.Empty)
            Next
            ' Sixty ticks still leave the message in place; the sixty-first clears it.
            Assert.NotEqual("", f.Err.Text)
            Invoke(f, "Timer1_Tick", f.Timer1, EventArgs.Empty)
            Assert.Equal("", f.Err.Text)
        End Using
    End Sub
End Class
