' Turns a typed polynomial of degree zero to two into a graph, roots and labelled properties on
' the form, and filters keystrokes so the text keeps a shape the parser can read. Keys first pass
' through TxtEqutn_KeyPress, which admits only signs, digits, the X2 marker and one linear X, each
' in a restricted position; TxtEqutn_TextChanged then strips placeholder spaces and upper-cases x.
' Untie_Click matches the text against eight equation shapes in a fixed order and extracts
' coefficients with Val. It hands them to Graphing1, the Solve_* routines and Lattice1, and stores
' them in the shared fields At, Bt and Ct. The monotony field takes whatever the Graphing1 draw
' call returns, and cd is reset to 0 whenever an entry is rejected.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shapes are tested with non-short-circuit And, so every operand runs; the empty-text check
    ''' comes first because it keeps Text(Length - 1) from throwing. Each matched branch exits, so a
    ''' later pattern only sees text that every earlier one rejected, and text matching none reaches
    ''' the error message.
    ''' </summary>
    Private Sub Untie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Untie.Click
        Dim x As String = TxtEqutn.Text
        Dim term As String
        Try
            If TxtEqutn.Text = Nothing Then
                cd = 0 : Exit Sub
            End If

            ' "0" would also match the general constant shape, so it is caught first to get its
            ' own even-and-odd and both-axes labels.
            If IsNumeric(TxtEqutn.Text) And Val(TxtEqutn.Text) = 0 Then
                Err.Text = Nothing : Solve_Constant(0.0#) : LblShw.Text = """" & TxtEqutn.Text & """"
                At = Nothing : Bt = Nothing : Ct = Nothing
                ' When Max_Co is set, every branch uses the Graph overload that takes the X_Max
                ' and Y_Max box values instead of a Func_type.
                If Not Max_Co Then
                    Lattice1.Graph(0.0#, 0.0#, Ct, Lattice.Func_type.Constant)
                Else
                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                End If
                Range.Text = "{0}" : sym.Text = "(0,0) & Y-axis" : cmplxrt1.Text = Nothing : cmplxrt2.Text = Nothing : even_odd.Text = "ƒ is even and odd" : derivative.Text = "0" : Exit Sub
            End If

            ' A plain nonzero number such as "7" gives range {7} and the point (0,7).
            If Not TxtEqutn.Text.Contains(X2) And Not TxtEqutn.Text.Contains("X") And IsNumeric(TxtEqutn.Text) Then
                monotony = Graphing1.Draw_Constant(Val(TxtEqutn.Text))
                Err.Text = Nothing : Solve_Constant(Val(TxtEqutn.Text))
                LblShw.Text = """" & TxtEqutn.Text & """" : At = Nothing : Bt = Nothing : Ct = Val(TxtEqutn.Text)
                If Not Max_Co Then
                    Lattice1.Graph(0.0#, 0.0#, Ct, Lattice.Func_type.Constant)
                Else
                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                End If
                Range.Text = "{" & Ct.ToString("0.###") & "}"
                sym.Text = "(0," & Ct.ToString("0.###") & ")" : cmplxrt1.Text = Nothing : cmplxrt2.Text = Nothing : even_odd.Text = "ƒ is even" : derivative.Text = "0" : Exit Sub
            End If

            ' The linear shape aX±b needs a linear X, a digit as the last character and a sign
            ' after the first character, so a leading minus alone does not count. An example is
            ' "2X-5".
            If Not TxtEqutn.Text.Contains(X2) And TxtEqutn.Text.Replace(X2, "").Contains("X") And IsNumeric(TxtEqutn.Text(TxtEqutn.Text.Length - 1)) And (TxtEqutn.Text.Remove(0, 1).Contains("+") Or TxtEqutn.Text.Remove(0, 1).Contains("-")) Then
                Dim a, b As Double
                ' Val reads the leading number and stops at X, so "2X-5" gives 2, while a bare "X"
                ' or "-X" reads 0 and becomes 1 or -1.
                a = Val(x)
                If a = 0 And Not x(0) = "-" Then a = 1
                If a = 0 And x(0) = "-" Then a = -1

                ' Everything after X is the constant, so "2X-5" leaves "-5" and b is -5.
                term = x.Remove(0, x.IndexOf("X") + 1)
                b = Val(term)

                monotony = Graphing1.Draw_Linear(a, b)
                Solve_Linear(a, b)

                Err.Text = Nothing
                LblShw.Text = """" & TxtEqutn.Text & """" : At = Nothing : Bt = a : Ct = b
                If Not Max_Co Then
                    Lattice1.Graph(0.0#, Bt, Ct, Lattice.Func_type.Linear)
                Else
                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                End If
                Range.Text = "R" : sym.Text = "" : cmplxrt1.Text = Nothing : cmplxrt2.Text = Nothing : even_odd.Text = "ƒ is neither even nor odd"
                derivative.Text = Bt.ToString() : Exit Sub
            End If

            ' The full quadratic needs the marker, a linear X, a digit at the end and exactly two
            ' signs after the first character. The signs are counted by the length lost when they
            ' are removed, so "-3X²+2X-1" drops its leading "-" and counts 2.
            If TxtEqutn.Text.Contains(X2) And (TxtEqutn.Text.Replace(X2, "").Contains("X")) And IsNumeric(TxtEqutn.Text(TxtEqutn.Text.Length - 1)) And (TxtEqutn.Text.Remove(0, 1).Length - (TxtEqutn.Text.Remove(0, 1).Replace("+", "").Replace("-", "").Length) = 2) Then
                Dim a, b, c As Double
                Dim pos1, pos2 As Integer
                ' pos1 sits just past "²", so the slice before it holds only the leading
                ' coefficient; "3X²-2X+1" gives a = 3.
                pos1 = x.IndexOf("²") + 1
                term = x.Substring(0, pos1).Replace(X2, "")

                a = Val(term)
                If a = 0 And Not x(0) = "-" Then a = 1
                If a = 0 And x(0) = "-" Then a = -1

                ' Blanking the marker with spaces makes IndexOf find the linear X rather than the
                ' one inside the marker. The slice between pos1 and pos2 is then the signed linear
                ' coefficient, for example "-2" in "3X²-2X+1".
                pos2 = x.Replace(X2, "  ").IndexOf("X")
                term = x.Substring(pos1, pos2 - pos1).Replace("X", "")

                ' A bare sign means an implicit coefficient.
                If term = "+" Then term = "1"
                If term = "-" Then term = "-1"

                b = Val(term)
                ' The constant is the text after the linear X, so "+1" gives c = 1.
                term = x.Replace(X2, "  ") : term = term.Remove(0, term.IndexOf("X") + 1)
                c = Val(term)

                monotony = Graphing1.Draw_Quad(a, b, c)
                Solve_Quadratic(a, b, c)

                Err.Text = Nothing
                LblShw.Text = """" & TxtEqutn.Text & """" : At = a : Bt = b : Ct = c
                If Not Max_Co Then
                    ' The sign of the discriminant picks Lattice's function type: negative for a
                    ' complex pair, zero for one root, positive for two roots.
                    Select Case b ^ 2 - 4 * At * Ct
                        Case Is < 0.0#
                            Lattice1.Graph(At, Bt, Ct, Lattice.Func_type.quad_Cmplx)
                            Dim real_r As Double
                            Dim imag_r As Double
                            ' For X²+2X+5 the discriminant is -16, real_r is -1 and imag_r is 2,
                            ' shown as "-1+2 i" and "-1-2 i".
                            real_r = -Bt / (2 * At)
                            imag_r = Sqrt(4 * At * Ct - (Bt ^ 2))
                            imag_r = imag_r / (2 * At)
                            cmplxrt1.Text = real_r.ToString("0.#########") + "+" + imag_r.ToString("0.#####") + " i"
                            cmplxrt2.Text = real_r.ToString("0.#########") + "-" + imag_r.ToString("0.#####") + " i"

                        Case Is = 0.0#
                            Lattice1.Graph(At, Bt, Ct, Lattice.Func_type.Quad_1R)
                            cmplxrt1.Text = Nothing
                            cmplxrt2.Text = Nothing

                        Case Is > 0.0#
                            Lattice1.Graph(At, Bt, Ct, Lattice.Func_type.Quad_2R)
                            cmplxrt1.Text = Nothing
                            cmplxrt2.Text = Nothing
                    End Select
                Else
                    ' The complex roots are formatted the same way here, but the graph takes the
                    ' X_Max and Y_Max overload.
                    If b ^ 2 - 4 * At * Ct < 0.0# Then
                        Dim real_r As Double
                        Dim imag_r As Double
                        real_r = -Bt / (2 * At)
                        imag_r = Sqrt(4 * At * Ct - (Bt ^ 2))
                        imag_r = imag_r / (2 * At)
                        cmplxrt1.Text = real_r.ToString("0.#########") + "+" + imag_r.ToString("0.#####") + " i"
                        cmplxrt2.Text = real_r.ToString("0.#########") + "-" + imag_r.ToString("0.#####") + " i"
                    Else
                        cmplxrt1.Text = Nothing
                        cmplxrt2.Text = Nothing
                    End If

                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                End If

                ' The vertex y and the sign of a feed Get_Quad_Rng. For "3X²-2X+1" the vertex x is
                ' 1/3 and y is 1/3 - 2/3 + 1 ≈ 0.667.
                Dim vertexX As Double = (-Bt) / (2 * At)
                Dim vertexY As Double = (At * vertexX ^ 2) + (Bt * vertexX) + Ct
                Range.Text = Get_Quad_Rng(a, vertexY)

                Dim symmetry As Double
                symmetry = (-b) / (2 * a)
                ' The axis of symmetry is -b/2a, and only a value of 0 matches the Y-axis label.
                If symmetry = 0 Then sym.Text = "Y-axis" Else sym.Text = Nothing
                even_odd.Text = "ƒ is neither even nor odd" : Dim sign As String : sign = Nothing
                ' A negative Bt prints its own minus, so "+" is added only for a positive one;
                ' "3X²-2X+1" shows "6x-2".
                If Bt > 0.0# Then sign = "+"
                derivative.Text = (2 * At).ToString & "x" & sign & Bt

                Exit Sub
            End If

            ' The shape aX²±bX has no constant, so its last character is X rather than a digit.
            If TxtEqutn.Text.Contains(X2) And TxtEqutn.Text.Replace(X2, "").Contains("X") And Not IsNumeric(TxtEqutn.Text(TxtEqutn.Text.Length - 1)) And (TxtEqutn.Text.Remove(0, 1).Contains("+") Or TxtEqutn.Text.Remove(0, 1).Contains("-")) Then
                Dim a, b, c As Double
                Dim pos1, pos2 As Integer
                pos1 = x.IndexOf("²") + 1
                term = x.Substring(0, pos1).Replace(X2, "")

                a = Val(term)
                If a = 0 And Not x(0) = "-" Then a = 1
                If a = 0 And x(0) = "-" Then a = -1

                pos2 = x.Replace(X2, "  ").IndexOf("X")
                term = x.Substring(pos1, pos2 - pos1).Replace("X", "")

                If term = "+" Then term = "1"
                If term = "-" Then term = "-1"

                b = Val(term)
                c = 0

                monotony = Graphing1.Draw_Quad(a, b, c)
                Solve_Quadratic(a, b, c)

                Err.Text = Nothing
                LblShw.Text = """" & TxtEqutn.Text & """" : At = a : Bt = b : Ct = c
                If Not Max_Co Then
                    ' With c = 0 the discriminant is b², which is positive for any nonzero b, so
                    ' two real roots are passed without testing.
                    Lattice1.Graph(At, Bt, 0, Lattice.Func_type.Quad_2R)
                Else
                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                End If
                Dim vertexX As Double = (-Bt) / (2 * At)
                Dim vertexY As Double = (At * vertexX ^ 2) + (Bt * vertexX) + Ct
                Range.Text = Get_Quad_Rng(a, vertexY)
                sym.Text = Nothing : cmplxrt1.Text = Nothing : cmplxrt2.Text = Nothing : even_odd.Text = "ƒ is neither even nor odd"
                Dim sign As String : sign = Nothing
                If Bt > 0.0# Then sign = "+"
                derivative.Text = (2 * At).ToString & "x" & sign & Bt
                Exit Sub
            End If

            ' The shape aX²±c has the marker and a final digit but no linear X. Its constant is
            ' parsed into b here, then goes to Ct while Bt is set to 0.
            If TxtEqutn.Text.Contains(X2) And (Not TxtEqutn.Text.Replace(X2, "").Contains("X")) And IsNumeric(TxtEqutn.Text(TxtEqutn.Text.Length - 1)) And (TxtEqutn.Text.Remove(0, 1).Contains("+") Or TxtEqutn.Text.Remove(0, 1).Contains("-")) Then
                Dim a, b As Double
                a = Val(x)
                If a = 0 And Not x(0) = "-" Then a = 1
                If a = 0 And x(0) = "-" Then a = -1
                ' The constant is the text after "²", so "X²+4" leaves "+4" and b is 4.
                term = x.Remove(0, x.IndexOf("²") + 1)
                b = Val(term)


                monotony = Graphing1.Draw_SemiQuad(a, b)
                Solve_Quadratic(a, 0, b)

                LblShw.Text = """" & TxtEqutn.Text & """" : At = a : Bt = 0 : Ct = b

                If Not Max_Co Then
                    ' The sign of -c/a shows whether x² = -c/a has real roots. For "X²+4" it is
                    ' -4, so the imaginary part is sqrt(16)/2 = 2, shown as "2 i" and "-2 i".
                    Select Case -Ct / a
                        Case Is < 0.0#
                            Lattice1.Graph(At, 0, Ct, Lattice.Func_type.quad_Cmplx)
                            Dim imag_r As Double
                            imag_r = Sqrt(4 * At * Ct)
                            imag_r = imag_r / (2 * At)
                            cmplxrt1.Text = imag_r.ToString("0.#####") + " i"
                            cmplxrt2.Text = (-imag_r).ToString("0.#####") & " i"

                        Case Is > 0.0#
                            Lattice1.Graph(At, 0, Ct, Lattice.Func_type.Quad_2R)
                            cmplxrt1.Text = Nothing
                            cmplxrt2.Text = Nothing

                    End Select
                Else
                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                    If -Ct / a < 0.0# Then
                        Dim imag_r As Double
                        imag_r = Sqrt(4 * At * Ct)
                        imag_r = imag_r / (2 * At)
                        cmplxrt1.Text = imag_r.ToString("0.#####") + " i"
                        cmplxrt2.Text = (-imag_r).ToString("0.#####") & " i"
                    Else
                        cmplxrt1.Text = Nothing
                        cmplxrt2.Text = Nothing
                    End If
                End If

                ' Bt is 0 here, so the vertex lies on the Y-axis at height Ct.
                Dim vertexX As Double = (-Bt) / (2 * At)
                Dim vertexY As Double = (At * vertexX ^ 2) + (Bt * vertexX) + Ct
                Range.Text = Get_Quad_Rng(a, vertexY)

                ' With no linear term the parabola is symmetric about the Y-axis, so the function
                ' is even.
                sym.Text = "Y-axis" : even_odd.Text = "ƒ is even"
                derivative.Text = (2 * At).ToString() + "x" : Exit Sub
            End If

            ' The bare aX² shape has the marker, no linear X and no final digit. Its only root is
            ' 0, so Quad_1R is passed directly.
            If TxtEqutn.Text.Contains(X2) And Not TxtEqutn.Text.Replace(X2, "").Contains("X") And Not IsNumeric(TxtEqutn.Text(TxtEqutn.Text.Length - 1)) Then
                Dim a As Double
                a = Val(x)
                If a = 0 And Not x(0) = "-" Then a = 1
                If a = 0 And x(0) = "-" Then a = -1
                monotony = Graphing1.Draw_SemiQuad(a, 0)
                Solve_Quadratic(a, 0, 0)

                Err.Text = Nothing
                LblShw.Text = """" & TxtEqutn.Text & """" : At = a : Bt = 0 : Ct = 0
                If Not Max_Co Then
                    Lattice1.Graph(At, Bt, Ct, Lattice.Func_type.Quad_1R)
                Else
                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                End If
                ' Bt and Ct are both 0, so the vertex is the origin and Get_Quad_Rng receives 0.
                Dim vertexX As Double = (-Bt) / (2 * At)
                Dim vertexY As Double = (At * vertexX ^ 2) + (Bt * vertexX) + Ct
                Range.Text = Get_Quad_Rng(a, vertexY)

                sym.Text = "Y-axis" : cmplxrt1.Text = Nothing : cmplxrt2.Text = Nothing : even_odd.Text = "ƒ is even"
                derivative.Text = (2 * At).ToString() + "x" : Exit Sub
            End If

            ' The bare aX shape passes through the origin, which is why the symmetry label reads
            ' (0,0) and the function is odd.
            If Not TxtEqutn.Text.Contains(X2) And TxtEqutn.Text.Replace(X2, "").Contains("X") And Not IsNumeric(TxtEqutn.Text(TxtEqutn.Text.Length - 1)) Then
                Dim a As Double
                a = Val(x)
                If a = 0 And Not x(0) = "-" Then a = 1
                If a = 0 And x(0) = "-" Then a = -1

                monotony = Graphing1.Draw_Linear(a, 0.0#)
                Solve_Linear(a, 0)

                Err.Text = Nothing
                LblShw.Text = """" & TxtEqutn.Text & """" : At = 0 : Bt = a : Ct = 0
                If Not Max_Co Then
                    Lattice1.Graph(At, Bt, Ct, Lattice.Func_type.Linear)
                Else
                    Lattice1.Graph(At, Bt, Ct, Val(X_Max.Text), Val(Y_Max.Text))
                End If
                Range.Text = "R"
                sym.Text = "(0,0)" : cmplxrt1.Text = Nothing : cmplxrt2.Text = Nothing : even_odd.Text = "ƒ is odd"
                derivative.Text = Bt.ToString() : Exit Sub
            End If

            ' This is reached only when no shape above matched the text.
            Err.Text = "Error: You entered the equation in wrong form." : cd = 0
        Catch ex As Exception
            ' Any exception while parsing, solving or drawing shows a message box instead of
            ' propagating.
            MessageBox.Show("Error encountered while solving the equation, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Each key is judged by the character just before the caret, and setting KeyChar to "" drops
    ''' it. Together the rules put each coefficient before its X, keep the constant last and allow
    ''' no decimal point.
    ''' </summary>
    Private Sub TxtEqutn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtEqutn.KeyPress
        Dim c As Char = e.KeyChar

        ' With Caps Lock on, every key, Backspace included, is dropped.
        If My.Computer.Keyboard.CapsLock Then
            e.KeyChar = ""
            Err.Text = "Error: You must turn off Caps Lock to write the equation."
            cd = 0 : Exit Sub
        End If
        Err.Text = Nothing

        Try
            ' The marker is refused once any X exists, so the squared term must be typed before
            ' the linear one. The key is turned into a space that TextChanged strips after AddX2
            ' has inserted the marker.
            If c = "X" Then ' Handeling the upper-case "X" entry:
                If TxtEqutn.Text.Contains(X2) Or TxtEqutn.Text.Contains("X") Then
                    e.KeyChar = ""
                    Exit Sub
                Else
                    e.KeyChar = " "
                    AddX2(TxtEqutn.SelectionStart)
                    Err.Text = Nothing
                    Exit Sub
                End If
            ElseIf c = "x" Then ' Handeling the lower-case "x" entry:
                ' A linear X may not repeat or directly follow "²". With no linear X yet and the
                ' caret at the start of the box the index is -1, and the exception is swallowed
                ' below. The key then goes through and TextChanged upper-cases it.
                If TxtEqutn.Text.Replace(X2, "").Contains("X") OrElse TxtEqutn.Text(TxtEqutn.SelectionStart - 1) = "²" Then
                    e.KeyChar = ""
                    Exit Sub
                Else
                    e.KeyChar = "X"
                    Err.Text = Nothing
                    Exit Sub
                End If
            End If

            ' "+" is refused after another sign or a digit, so a constant can only be the last
            ' term. At the start of the box it falls through to the final rejection.
            If c = "+" And Not TxtEqutn.SelectionStart = 0 Then
                'Handeling the "Sign entries:
                TxtEqutn.Select(TxtEqutn.SelectionStart - 1, 1)

                If TxtEqutn.SelectedText = "+" Or TxtEqutn.SelectedText = "-" Or IsNumeric(TxtEqutn.SelectedText) Then
                    e.KeyChar = ""
                End If

                ' The caret is put back where it was before the key lands, so signs and zeros
                ' go in at the caret.
                TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                Err.Text = Nothing
                Exit Sub
            End If
            ' There is no start guard here: at caret 0, Select(-1, 1) throws, the catch swallows
            ' it and the key passes, which is how a leading minus gets in.
            If c = "-" Then
                TxtEqutn.Select(TxtEqutn.SelectionStart - 1, 1)
                If TxtEqutn.SelectedText = "+" Or TxtEqutn.SelectedText = "-" Or IsNumeric(TxtEqutn.SelectedText) Then
                    e.KeyChar = ""
                End If
                TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                Err.Text = Nothing
                Exit Sub
            End If

            ' "0" is accepted only after a digit; as the first character it falls through and is
            ' refused, so no coefficient starts with 0.
            If c = "0" And Not TxtEqutn.SelectionStart = 0 Then
                'Handeling the "0" entry:
                TxtEqutn.Select(TxtEqutn.SelectionStart - 1, 1)

                If Not IsNumeric(TxtEqutn.SelectedText) Then
                    e.KeyChar = ""
                End If

                TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                Err.Text = Nothing
                Exit Sub
            End If

            ' Digits 1 to 9 are blocked right after "²" or "X". At caret 0, indexing -1 throws and
            ' the swallowed exception lets the key through, so a digit can start the equation.
            If IsNumeric(c) And Not c = "0" Then
                If TxtEqutn.Text(TxtEqutn.SelectionStart - 1) = "²" Or TxtEqutn.Text(TxtEqutn.SelectionStart - 1) = "X" Then e.KeyChar = ""
                Err.Text = Nothing : Exit Sub
            End If

            'Handeling "Backspace" Key:
            If e.KeyChar = vbBack Then
                Err.Text = Nothing : Exit Sub
            End If

            ' Any other key, including "." and letters, is refused here, so coefficients are
            ' always whole numbers.
            e.KeyChar = ""
            Err.Text = "Error: you entered a non-allowed character." : cd = 0
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each rewrite of Text below fires this handler again and moves the caret to the end of the
    ''' box.
    ''' </summary>
    Private Sub TxtEqutn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtEqutn.TextChanged
        Try
            'Handeling "SPACE" Entry:
            If TxtEqutn.Text.Contains(" ") Then
                TxtEqutn.Text = TxtEqutn.Text.Replace(" ", Nothing)
                TxtEqutn.Select(TxtEqutn.TextLength, 0)
            End If

            If TxtEqutn.Text.Contains("x") Then
                TxtEqutn.Text = TxtEqutn.Text.Replace("x", "X")
                TxtEqutn.Select(TxtEqutn.TextLength, 0)
            End If

            ' The Copy menu item is enabled only while the box holds text.
            If TxtEqutn.Text = Nothing Then CopyToolStripMenuItem.Enabled = False Else CopyToolStripMenuItem.Enabled = True
        Catch ex As Exception
        End Try

    End Sub

    ' ---------------------------------------- Functions -------------------------------------------------------------

    Private Sub AddX2(ByVal pos As Integer)
        ' Setting Text here fires TextChanged before the placeholder space from the X key lands.
        TxtEqutn.Text = TxtEqutn.Text.Insert(pos, X2)
        ' The caret lands right after X².
        TxtEqutn.Select(pos + X2.Length, 0)
    End Sub

    ''' <summary>
    ''' Passes a synthetic Backspace through the key filter, which only runs the Caps Lock check and
    ''' sets or clears Err.Text. The box text itself is not edited, since no key is actually typed.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            TxtEqutn_KeyPress(sender, New KeyPressEventArgs(vbBack))
        Catch ex As Exception
        End Try
    End Sub

End Class
