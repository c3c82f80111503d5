Public Class SolveTests
    <Fact>
    Sub Untie_solves_a_quadratic_with_two_roots()
        Dim f = ShowForm1()
        Try
            Press(f.TxtEqutn, "X-3x+2")
            f.Button2.PerformClick()
            Assert.Equal("= 0 ; x ϵ {1,2}", f.equal.Text)
        Finally
            f.Dispose()
        End Try
    End Sub
End Class
