Imports System.Drawing.Printing

''' <summary>
''' Prints Form1's solution page. Page answers the Print dialog and then an untitled window, and
''' renders the document through a preview controller. The page must hold text above the picture
''' area and a picture that depends on the choice made: OK puts the dark curve there, while Cancel
''' leaves Graphing1's sketch with no dark pixels. A real print must add a file to the PDF folder in
''' the user's home.
''' </summary>
Public Class PrintTests
    Private Shared Function Page(ByVal f As Equation_Untie.Form1, ByVal choice As DialogResult) As Bitmap
        ' The first window is answered with the given choice and the untitled one after it with
        ' Cancel; both captions are checked.
        Assert.Equal({"Print", ""}, Answer(Sub() f.Prnt.PerformClick(), Reply(choice), Reply(DialogResult.Cancel)))
        Dim preview As New PreviewPrintController
        f.Document.PrintController = preview
        f.Document.Print()
        Return CType(preview.GetPreviewPageInfo()(0).Image, Bitmap)
    End Function

    <Fact>
    Sub The_page_holds_the_solution_and_the_chosen_picture_and_prints_to_PDF()
        Using f = ShowForm1()
            f.TxtEqutn.Text = "X²-6"
            f.Untie.PerformClick()
            Dim frm = Equation_Untie.My.MyProject.Forms.PrntFrm
            Dim img = Page(f, DialogResult.OK)
            Assert.Equal({"""x²-6""", "= 0 ; x ϵ {-2.45,2.45}", "2x"}, {frm.LblShw.Text, frm.equal.Text, frm.derivative.Text})
            ' Scales PictureBox1's place on PrntFrm to the page image in proportion, then moves
            ' the area 40 pixels down.
            Dim area As New Rectangle(img.Width * frm.PictureBox1.Left \ frm.Width, img.Height * frm.PictureBox1.Top \ frm.Height + 40, 500, 340)
            Assert.True(DarkPixels(img, area) > 300)
            Assert.True(DarkPixels(img, New Rectangle(0, 0, img.Width, area.Top)) > 300)

            Dim pdfs = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
            Dim before = If(IO.Directory.Exists(pdfs), IO.Directory.GetFiles(pdfs).Length, 0)
            f.Document.PrintController = New StandardPrintController
            f.Document.Print()
            Dim waited = Stopwatch.StartNew
            ' Polls every half second for up to 30 seconds until the folder has more files than
            ' before.
            While waited.Elapsed.TotalSeconds < 30 AndAlso (Not IO.Directory.Exists(pdfs) OrElse IO.Directory.GetFiles(pdfs).Length = before)
                Threading.Thread.Sleep(500)
            End While
            Assert.True(IO.Directory.GetFiles(pdfs).Length > before)

            img = Page(f, DialogResult.Cancel)
            Assert.Same(f.Graphing1.PB.Image, frm.PictureBox1.BackgroundImage)
            ' With Cancel no curve is drawn, so the picture area has no dark pixel.
            Assert.Equal(0, DarkPixels(img, area))
        End Using
    End Sub
End Class
