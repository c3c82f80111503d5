''' <summary>
''' Checks the two ways of writing an equation into TxtEqutn. The first is the key filter, which
''' accepts a key only where it fits the form, turns a second X into X², and sets Err on a
''' non-allowed character. The second is the keypad buttons, which keep the same rules, insert at
''' the caret and cap the length. Copy and Clear work through a real right-click menu and button
''' clicks.
''' </summary>
Public Class WriteTests
    <Fact>
    Sub The_key_filter_builds_an_equation_and_refuses_what_does_not_fit()
        Using f = ShowForm1()
            ' A leading 0 is refused.
            Press(f.TxtEqutn, "0")
            Assert.Equal("", f.TxtEqutn.Text)
            ' The second X turns X into X², and a third is refused.
            Press(f.TxtEqutn, "XXx")
            Assert.Equal("X²", f.TxtEqutn.Text)
            ' Only the - and one x are kept: 3 after X², + after -, 0, 2 and a second x are all
            ' refused.
            Press(f.TxtEqutn, "3-+0x2x")
            Assert.Equal("X²-X", f.TxtEqutn.Text)
            ' A 0 right after the operator is refused, while later zeros are kept.
            Press(f.TxtEqutn, "+0120")
            Assert.Equal("X²-X+120", f.TxtEqutn.Text)
            Press(f.TxtEqutn, "a")
            Assert.Equal("Error: you entered a non-allowed character.", f.Err.Text)
            Press(f.TxtEqutn, ChrW(8))
            Assert.Equal("X²-X+12", f.TxtEqutn.Text)
            ' Backspace removes the last character and also clears the error.
            Assert.Equal("", f.Err.Text)
        End Using
        Using f = ShowForm1()
            Press(f.TxtEqutn, "-x")
            ' On a fresh form a leading minus is accepted.
            Assert.Equal("-X", f.TxtEqutn.Text)
        End Using
    End Sub

    <Fact>
    Sub The_keypad_writes_deletes_and_clears_and_Copy_takes_the_text()
        Using f = ShowForm1()
            ' Repeated and leading keys are refused as with typing: Num0 first, the second X², the
            ' second X and the second +.
            For Each b In {f.Num0, f.NumX2, f.NumX2, f.NumMinus, f.Num3, f.NumX, f.NumX, f.NumPlus, f.NumPlus, f.Num2, f.Num0}
                b.PerformClick()
            Next
            Assert.Equal("X²-3X+20", f.TxtEqutn.Text)
            f.NumDel.PerformClick()
            Assert.Equal("X²-3X+2", f.TxtEqutn.Text)
            Clipboard.Clear()
            ClickAt(f.TxtEqutn, New Point(20, 10), 3)
            Assert.True(f.EqtnMenuStrip1.Visible)
            Dim copy = f.CopyToolStripMenuItem.Bounds
            ClickAt(f.EqtnMenuStrip1, New Point(copy.X + copy.Width \ 2, copy.Y + copy.Height \ 2), 1)
            ' Copy puts the equation on the clipboard in lower case.
            Assert.Equal("x²-3x+2", Clipboard.GetText())
            f.TxtEqutn.Text = "X²+2"
            f.TxtEqutn.Select(3, 0)
            For Each b In {f.Num3, f.NumX, f.NumPlus}
                b.PerformClick()
            Next
            ' Keypad buttons insert at the caret rather than at the end.
            Assert.Equal("X²+3X+2", f.TxtEqutn.Text)
            f.TxtEqutn.Text &= "12345678901234"
            f.Num5.PerformClick()
            ' The text is now 7 + 14 = 21 characters, and Num5 adds nothing past that.
            Assert.Equal(21, f.TxtEqutn.TextLength)
            ClickAt(f.NumClear, New Point(f.NumClear.Width \ 2, f.NumClear.Height \ 2), 1)
            Assert.Equal("", f.TxtEqutn.Text)
            ' Clearing the box also disables Copy.
            Assert.False(f.CopyToolStripMenuItem.Enabled)
            For Each b In {f.NumX2, f.NumMinus, f.Num4}
                ClickAt(b, New Point(b.Width \ 2, b.Height \ 2), 1)
            Next
            Assert.Equal("X²-4", f.TxtEqutn.Text)
        End Using
    End Sub
End Class
