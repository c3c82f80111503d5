' Drives two tabs of the form: a complex-number plotter and a quadratic built from three sliders.
' On the complex tab, TxtCmplx's key filter limits what can be typed, BtnPlt_Click splits the text
' into real and imaginary parts with Val, and the pair goes to get_angle, Cdeg (through
' separate_integer) and Lattice2.Cmplx_Grph. Bad input instead sets Err.Text, and Err_TextChanged
' turns that into an ErrorProvider1 mark. Root labels cmplxrt1/cmplxrt2 send their text back into
' this flow when clicked. On the slider tab, each TrackBar change uses the discriminant to pick a
' Lattice.Func_type for Lattice1.Graph, and Solve writes the equation text and clicks Untie.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub TxtCmplx_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles TxtCmplx.KeyPress
        ' Any exception from the Select or indexing calls below is swallowed, and the key then
        ' passes unchanged.
        Dim ch As Char = e.KeyChar
        Try
            ' Only one "i" may ever be typed.
            If ch = "i" Then
                If TxtCmplx.Text.Contains("i") Then
                    e.KeyChar = vbNullChar
                Else
                    e.KeyChar = ch
                End If
            ElseIf ch = "+" And Not TxtCmplx.SelectionStart = 0 Then
                ' The second argument of Select is a length, so the selection starts one character
                ' before the caret. The test then blocks a sign that follows a sign or "i", or
                ' that is typed anywhere but the end. Example: "3" with the caret at 1 selects
                ' "3", and 0+1 < 1 is false, so "+" is accepted. With "3i", "i" is selected and
                ' "+" is refused.
                TxtCmplx.Select(TxtCmplx.SelectionStart - 1, TxtCmplx.SelectionStart)
                If TxtCmplx.SelectedText = "+" Or TxtCmplx.SelectedText = "-" Or TxtCmplx.SelectedText = "i" Or TxtCmplx.SelectionStart + 1 < TxtCmplx.TextLength Then
                    e.KeyChar = vbNullChar
                End If
                ' This puts the caret back at the end, because the probe above moved the
                ' selection.
                TxtCmplx.Select(TxtCmplx.TextLength, 1)
            ElseIf ch = "-" Then
                ' At position 0 this Select gets -1 and throws. The empty Catch then leaves the
                ' key alone, which is how a leading minus gets through.
                TxtCmplx.Select(TxtCmplx.SelectionStart - 1, TxtCmplx.SelectionStart)
                If TxtCmplx.SelectedText = "+" Or TxtCmplx.SelectedText = "-" Or TxtCmplx.SelectedText = "i" Or TxtCmplx.SelectionStart + 1 < TxtCmplx.TextLength Then
                    e.KeyChar = vbNullChar
                End If
                TxtCmplx.Select(TxtCmplx.TextLength, 1)
            ElseIf IsNumeric(ch) Then
                ' A digit may not follow "i". At position 0 the index -1 throws, and the digit is
                ' accepted through the Catch.
                If TxtCmplx.Text(TxtCmplx.SelectionStart - 1) = "i" Then
                    e.KeyChar = vbNullChar
                End If
            Else
                If e.KeyChar = vbBack Then
                    e.KeyChar = vbBack
                ElseIf e.KeyChar = "p" Then
                    e.KeyChar = ""
                    BtnPlt.PerformClick()
                Else
                    e.KeyChar = vbNullChar
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnPlt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlt.Click
        Dim num1#, num2#, len#
        Dim comp As String = TxtCmplx.Text
        If TxtCmplx.Text.Contains("i") Then

            '                                         Begin of calculations 


            If comp.Chars(0) = "-" And comp.Remove(0, 1).Contains("-") Then
                ' If the text is "-a-bi", dropping the first minus lets the a-bi branch find "-"
                ' after index 0. That branch rereads TxtCmplx.Text, so the sign of a is not lost.
                comp = comp.Remove(0, 1)
            End If

            If comp.Contains("+") And Not comp.IndexOf("+") = 0 And Not comp.Contains("+i") Then  ' a+bi , b not = 1

                ' Val stops at the first character it cannot read. For "3+4i", num1 = 3, and
                ' removing "3".Length characters leaves "+4i", so num2 = 4. This requires the real
                ' part to be typed exactly as num1.ToString prints it.
                num1 = Val(comp)
                num2 = Val(comp.Remove(0, num1.ToString.Length))
                ' A zero real or imaginary part is refused in this form, so "0+4i" is an error.
                If num1 = 0 Or num2 = 0 Then
                    Err.Text = "The complex number you intered is not a valid number."
                    cd = 0
                Else
                    len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                    Abs_z.Text = len.ToString("0.######")
                    Theta.Text = Cdeg(get_angle(num1, num2))
                    Lattice2.Cmplx_Grph(num1, num2)
                    LblCmplx.Text = TxtCmplx.Text
                End If

            ElseIf comp.Contains("-") And Not comp.IndexOf("-") = 0 And Not comp.Contains("-i") Then  ' a-bi , b not = 1
                comp = TxtCmplx.Text
                num1 = Val(comp)
                ' For "-3-4i", num1 = Val("-3-4i") = -3, and removing the two characters of "-3"
                ' leaves "-4i", so num2 = -4.
                num2 = Val(comp.Remove(0, num1.ToString.Length))
                If num1 = 0 Or num2 = 0 Then
                    Err.Text = "The complex number you intered is not a valid number."
                    cd = 0
                Else
                    len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                    Abs_z.Text = len.ToString("0.######")
                    Theta.Text = Cdeg(get_angle(num1, num2))
                    Lattice2.Cmplx_Grph(num1, num2)
                    LblCmplx.Text = TxtCmplx.Text
                End If

            ElseIf comp.Contains("+") And comp.IndexOf("+") And Not comp.Contains("+i") = 0 Then 'a+bi , b=1 
                num1 = Val(comp)
                num2 = 1
                Theta.Text = Cdeg(get_angle(num1, num2))
                Lattice2.Cmplx_Grph(num1, num2)
                len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                Abs_z.Text = len.ToString("0.######")
                LblCmplx.Text = TxtCmplx.Text
            ElseIf comp.Contains("-") And Not comp.IndexOf("-") = 0 And comp.Contains("-i") Then 'a-bi , bcoefficent  = 1
                ' Here the original text is reread, so "-3-i" keeps num1 = -3 even after the
                ' leading minus was dropped from comp.
                num1 = Val(TxtCmplx.Text)
                num2 = -1
                Theta.Text = Cdeg(get_angle(num1, num2))
                Lattice2.Cmplx_Grph(num1, num2)
                len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                Abs_z.Text = len.ToString("0.######")
                LblCmplx.Text = TxtCmplx.Text
            ElseIf comp.Contains("-") And comp.IndexOf("-") = 0 And comp.Replace("i", "") = "-" Then 'bi , coefficient  = -1
                num1 = 0
                num2 = -1
                Theta.Text = Cdeg(get_angle(num1, num2))
                Lattice2.Cmplx_Grph(num1, num2)
                len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                Abs_z.Text = len.ToString("0.######")
                LblCmplx.Text = TxtCmplx.Text
            ElseIf Not comp.Contains("-") And comp.Replace("i", "") = Nothing Then               'bi , coefficient  = 1
                num1 = 0
                num2 = 1
                Theta.Text = Cdeg(get_angle(num1, num2))
                Lattice2.Cmplx_Grph(num1, num2)
                len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                Abs_z.Text = len.ToString("0.######")
                LblCmplx.Text = TxtCmplx.Text
            ElseIf comp.Contains("-") And comp.IndexOf("-") = 0 And Not comp.Replace("i", "") = 0 Then  'bi , coefficient  < 0
                num1 = 0
                num2 = Val(comp)
                Theta.Text = Cdeg(get_angle(num1, num2))
                Lattice2.Cmplx_Grph(num1, num2)
                len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                Abs_z.Text = len.ToString("0.######")
                LblCmplx.Text = TxtCmplx.Text
            ElseIf Not comp.Contains("-") And Not comp.Replace("i", "") = 0 Then
                num1 = 0
                num2 = Val(comp)
                Theta.Text = Cdeg(get_angle(num1, num2))
                Lattice2.Cmplx_Grph(num1, num2)
                len = Math.Sqrt(num1 ^ 2 + num2 ^ 2)
                Abs_z.Text = len.ToString("0.######")
                LblCmplx.Text = TxtCmplx.Text
            ElseIf comp.Contains("-") And comp.IndexOf("-") = 0 And comp.Replace("i", "") = 0 Then
                Err.Text = "The complex number you intered is not a valid number."
                cd = 0
            ElseIf Not comp.Contains("-") And comp.Replace("i", "") = 0 Then
                Err.Text = "The complex number you intered is not a valid number."
                cd = 0
            End If

            '                                         End of calculations


        Else
            Err.Text = "The complex number you intered is not a valid number."
            cd = 0
        End If
    End Sub

    Private Function Cdeg(ByVal angle As Double) As String
        Try
            ' CInt rounds, so the difference is zero only for whole angles. Example: 90 gives
            ' "90°".
            If angle - (CInt(angle)) = 0 Then
                Return CInt(angle) & "°"
            End If

            ' Example for 18.43494882: the whole part is 18, 0.43494882*60 = 26.0969 gives 26
            ' minutes, and 0.0969*60 gives 5.816 seconds, so the result reads 18°26'5.816". If the
            ' minutes come out whole (12.5 gives 30), separate_integer returns Nothing, GetValue
            ' throws, and Cdeg returns Nothing.
            Dim int As Integer = separate_integer(CStr(angle)).GetValue(0)
            Dim min As Integer = separate_integer(CStr(separate_integer(CStr(angle)).GetValue(1) * 60)).GetValue(0)
            Dim second As Double = separate_integer(CStr(separate_integer(CStr(angle)).GetValue(1) * 60)).GetValue(1) * 60
            Return int & "°" & min & "'" & second.ToString("0.###") & """"

        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' The text must contain a decimal separator; otherwise Substring gets -1, throws, and the
    ''' function returns Nothing. Example "53.13" gives {53, 0.13}.
    ''' </summary>
    Private Function separate_integer(ByVal num As String) As Array  ' separates a number into its integer and decimal parts
        Try
            Dim v As Double
            Dim arr(1) As Double
            ' CStr writes the culture's decimal separator, and Val reads only ".".
            num = num.Replace(Globalization.NumberFormatInfo.CurrentInfo.NumberDecimalSeparator, ".")
            v = Val(num.Substring(0, num.IndexOf(".")))
            arr(0) = v
            ' Remove keeps the ".", so Val reads ".13" as 0.13. For negative text the fraction
            ' comes back positive: "-3.5" gives {-3, 0.5}.
            num = num.Remove(0, num.IndexOf("."))
            v = Val(num)
            arr(1) = v
            Return arr
        Catch ex As Exception
        End Try
    End Function

    Private Sub Lattice2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lattice2.Load
        ' Both picture boxes of the complex lattice are shown as soon as it loads.
        Lattice2.PictureBox1.Visible = True
        Lattice2.PictureBox2.Visible = True

    End Sub

    Private Function get_angle(ByVal a As Double, ByVal b As Double) As String
        Try
            ' Atan only covers -90..90 degrees, so the quadrant checks below move the result into
            ' 0..360. Example: a = -3, b = 4 gives -53.13 + 180 = 126.87. When a = 0, b/a is
            ' ±Infinity, which gives 90 for b > 0 and 360 - 90 = 270 for b < 0. The Double result
            ' is returned as a String, and Cdeg converts it back.
            Dim α As Double = (180 * Math.Atan(b / a)) / Math.PI
            If a >= 0 And b >= 0 Then '1st
            ElseIf a <= 0 And b >= 0 Then '2nd
                α = 180 + α
            ElseIf a >= 0 And b <= 0 Then '4th
                α = 360 + α
            ElseIf a <= 0 And b <= 0 Then '3rd
                α = 180 + α
            End If
            Return α
        Catch ex As Exception
        End Try
    End Function

    Private Sub Err_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Err.TextChanged
        ' Writing Err.Text is the only way errors reach the user. Empty text removes the mark, and
        ' any other text attaches to Err itself as the message.
        Select Case Err.Text
            Case ""
                ErrorProvider1.Clear()
            Case Else
                ErrorProvider1.SetError(sender, sender.text)
        End Select
    End Sub

    ''' <summary>
    ''' Returns the quadratic's range from the sign of a and the vertex value v. Example: a = 1, v =
    ''' -2.5 gives "[-2.5,∞[", and a = -1 gives "]-∞,-2.5]".
    ''' </summary>
    Private Function Get_Quad_Rng(ByVal a As Double, ByVal v As Double) As String
        Select Case v
            Case = 0
                If a > 0 Then
                    Return "[0,∞["
                Else
                    Return "]-∞,0]"
                End If
            Case Else
                If a > 0 Then
                    Return "[" & v.ToString("0.###") & ",∞["
                Else
                    Return "]-∞," & v.ToString("0.###") & "]"
                End If
        End Select
    End Function

    Private Sub cmplxrt1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmplxrt1.TextChanged
        ' Once a root text appears, both labels are shown, with Label14 on top.
        If sender.text <> "" Then
            Label15.Visible = True
            Label14.Visible = True
            Label14.BringToFront()
        End If
    End Sub

    Private Sub Label14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label14.Click
        Label15.Text = Nothing
        Label14.Text = Nothing
    End Sub

    Private Sub cmplxrt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmplxrt2.Click, cmplxrt1.Click
        ' This switches to the third tab and copies the root without spaces. Setting Text in code
        ' skips the KeyPress filter, so the text goes straight to BtnPlt_Click's parser.
        TabControl1.SelectTab(2)
        TxtCmplx.Text = sender.text.replace(" ", vbNullString)
        BtnPlt.PerformClick()
    End Sub

    Private Sub infoLabels_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bigger.TextChanged, smaller.TextChanged, equal.TextChanged, Range.TextChanged, even_odd.TextChanged, sym.TextChanged, mono.TextChanged, derivative.TextChanged
        ToolTip1.SetToolTip(sender, sender.text)
    End Sub
    Private Sub CmplxLabels_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmplxrt2.TextChanged, cmplxrt1.TextChanged
        ' This folds sign pairs left by formatting a negative value after a sign. Example: "2+-3i"
        ' becomes "2-3i", and "1--2i" becomes "1+2i".
        cmplxrt1.Text = cmplxrt1.Text.Replace("+-", "-").Replace("--", "+")
        cmplxrt2.Text = cmplxrt2.Text.Replace("+-", "-").Replace("--", "+")
        ToolTip1.SetToolTip(sender, sender.text)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        My.Computer.Clipboard.SetText(TxtEqutn.Text.Replace("X", "x"))
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Try
            ' All the height goes to one row and the other collapses. The Try absorbs failures
            ' such as the row styles being missing.
            TableLayoutPanel1.RowStyles.Item(0).Height = TableLayoutPanel1.Size.Height
            TableLayoutPanel1.RowStyles.Item(1).Height = 0
        Catch
        End Try
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Try
            TableLayoutPanel1.RowStyles.Item(1).Height = TableLayoutPanel1.Size.Height
            TableLayoutPanel1.RowStyles.Item(0).Height = 0
        Catch
        End Try
    End Sub

    Private Sub Max_a_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Max_a.ValueChanged
        ' The slider range is kept symmetric about zero. Example: Max_a = 10 gives -10..10.
        TrkBr_a.Minimum = Max_a.Value * (-1)
        TrkBr_a.Maximum = Max_a.Value
    End Sub
    Private Sub Max_b_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Max_b.ValueChanged
        TrkBr_b.Minimum = Max_b.Value * (-1)
        TrkBr_b.Maximum = Max_b.Value
    End Sub
    Private Sub Max_c_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Max_c.ValueChanged
        TrkBr_c.Minimum = Max_c.Value * (-1)
        TrkBr_c.Maximum = Max_c.Value
    End Sub

    Private Sub TrkBr_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrkBr_c.ValueChanged, TrkBr_b.ValueChanged, TrkBr_a.ValueChanged
        Dim a As Double = TrkBr_a.Value
        Dim b As Double = TrkBr_b.Value
        Dim c As Double = TrkBr_c.Value
        Lbl_a.Text = a
        Lbl_b.Text = b
        Lbl_c.Text = c
        ' A Double used as a condition is true when nonzero. Example: a = 1, b = 2, c = 1 gives d
        ' = 0, which selects Quad_1R. With Max_Co set, the X_Max/Y_Max overload is used instead of
        ' a type.
        If a Then
            Dim d As Double = (b ^ 2 - 4 * a * c)
            If d > 0 Then
                If Not Max_Co Then
                    Lattice1.Graph(a, b, c, Lattice.Func_type.Quad_2R)
                Else
                    Lattice1.Graph(a, b, c, Val(X_Max.Text), Val(Y_Max.Text))
                End If
            ElseIf d < 0 Then
                If Not Max_Co Then
                    Lattice1.Graph(a, b, c, Lattice.Func_type.quad_Cmplx)
                Else
                    Lattice1.Graph(a, b, c, Val(X_Max.Text), Val(Y_Max.Text))
                End If
            ElseIf d = 0 Then
                If Not Max_Co Then
                    Lattice1.Graph(a, b, c, Lattice.Func_type.Quad_1R)
                Else
                    Lattice1.Graph(a, b, c, Val(X_Max.Text), Val(Y_Max.Text))
                End If
            End If
        ElseIf b Then
            If Not Max_Co Then
                Lattice1.Graph(a, b, c, Lattice.Func_type.Linear)
            Else
                Lattice1.Graph(a, b, c, Val(X_Max.Text), Val(Y_Max.Text))
            End If
        ElseIf c Then
            If Not Max_Co Then
                Lattice1.Graph(a, b, c, Lattice.Func_type.Constant)
            Else
                Lattice1.Graph(a, b, c, Val(X_Max.Text), Val(Y_Max.Text))
            End If
        ElseIf a = b = c = 0 Then
            If Not Max_Co Then
                Lattice1.Graph(0, 0, 0, Lattice.Func_type.Linear)
            Else
                Lattice1.Graph(0, 0, 0, Val(X_Max.Text), Val(Y_Max.Text))
            End If
        End If
    End Sub

    Private Sub Rst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Rst.Click
        ' Each change of value raises TrkBr_ValueChanged. The explicit call after these
        ' assignments draws last, so Constant is what stays on screen.
        TrkBr_a.Value = 0
        TrkBr_b.Value = 0
        TrkBr_c.Value = 0
        Lattice1.Graph(0, 0, 0, Lattice.Func_type.Constant)
    End Sub

    Private Sub Solve_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Solve.Click
        Dim a As Double = TrkBr_a.Value
        Dim b As Double = TrkBr_b.Value
        Dim c As Double = TrkBr_c.Value
        TxtEqutn.Clear()
        If a Then
            ' The terms are joined with "+" and cleaned up afterwards. Example: a = 0, b = -3, c =
            ' 2 builds "+-3X+2", which becomes "-3X+2".
            TxtEqutn.Text = a & X2
        End If
        If b Then
            TxtEqutn.Text &= "+" & b & "X"
        End If
        If c Then
            TxtEqutn.Text &= "+" & c
        End If
        If a = 0 And b = 0 And c = 0 Then
            TxtEqutn.Text = "0"
        End If

        ' When a is zero the text starts with the separator "+", which is removed here.
        If TxtEqutn.Text.Chars(0) = "+" Then
            TxtEqutn.Text = TxtEqutn.Text.Remove(0, 1)
        End If
        TxtEqutn.Text = TxtEqutn.Text.Replace("+-", "-")
        Untie.PerformClick()
    End Sub

    Private Sub Feedback_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Feedback.MouseEnter
        Feedback.ForeColor = System.Drawing.Color.SkyBlue
    End Sub

    Private Sub Feedback_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Feedback.MouseLeave
        Feedback.ForeColor = Color.White
    End Sub

    Private Sub Feedback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Feedback.Click
        ' This opens the feedback form through the shell's default handler for the address.
        Process.Start("https://docs.google.com/spreadsheet/viewform?formkey=YOUR_FORM_KEY")
    End Sub
End Class
