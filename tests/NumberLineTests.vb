''' <summary>
''' Drives NumberLine alone on a bare host form. Each represent_Quadratic call sets the background
''' picture and shows only the root labels for its case: Label2 and Label3 rounded to two places,
''' Label1 alone, or none. represent_linear shows Label1, and a zero first argument leaves both the
''' picture and the label as they were.
''' </summary>
Public Class NumberLineTests
    <Fact>
    Sub Each_case_shows_its_picture_and_root_labels()
        Using host As New Form
            Dim n As New Equation_Untie.NumberLine
            host.Controls.Add(n)
            host.Show()
            n.represent_Quadratic(1, -1, 2.456, 9)
            Assert.Equal({"-1", "2.46"}, {n.Label2.Text, n.Label3.Text})
            Assert.True(n.Label2.Visible AndAlso n.Label3.Visible AndAlso Not n.Label1.Visible)
            Dim picture = n.BackgroundImage
            n.represent_Quadratic(-1, 3, 3, 0)
            Assert.Equal("3", n.Label1.Text)
            Assert.True(n.Label1.Visible AndAlso Not n.Label2.Visible)
            ' A different case builds a new picture object instead of redrawing the old one.
            Assert.NotSame(picture, n.BackgroundImage)
            n.represent_Quadratic(1, 0, 0, -4)
            Assert.False(n.Label1.Visible OrElse n.Label2.Visible OrElse n.Label3.Visible)
            n.represent_linear(-2, 0.5)
            Assert.Equal("0.5", n.Label1.Text)
            Assert.True(n.Label1.Visible)
            picture = n.BackgroundImage
            n.represent_linear(0, 7)
            Assert.Same(picture, n.BackgroundImage)
            Assert.Equal("0.5", n.Label1.Text)
        End Using
    End Sub
End Class
