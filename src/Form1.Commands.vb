' Handles the controls of a form that finds where a constant, linear or quadratic expression is
' positive, negative or zero. Keypad buttons send each key through check_Input, which looks at the
' text around TxtEqutn's caret and returns the string to insert, or Nothing to refuse the key.
' Solve_Linear, Solve_Quadratic and Solve_Constant take coefficients and write the sign intervals
' into the bigger, smaller and equal labels, then copy monotony into mono. For printing,
' Prnt_Click picks the picture and opens the preview, and Document_PrintPage then draws the
' PrntFrm layout. Two timers run the splash form at start-up and the delayed disposal at close,
' and the remaining handlers pass sketch options to Lattice1.
Imports System.Drawing.Printing
Imports Microsoft.Win32


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region ":: Subs And Functions"
#Region ":: Check Input"
    ''' <summary>
    ''' Decides what a keypad key inserts at the caret of TxtEqutn. It returns the text to insert,
    ''' or Nothing when the key would break the equation's form. Some branches end without a Return,
    ''' and those also give Nothing. Any exception is swallowed and likewise gives Nothing.
    ''' </summary>
    Private Function check_Input(ByVal c As Char) As String
        Try
            Select Case c
                ' The squared term is allowed once. It is refused when either X2 or a bare "X" is
                ' already in the text.
                Case "X"
                    If TxtEqutn.Text.Contains(X2) Or TxtEqutn.Text.Contains("X") Then
                        Return Nothing
                    Else
                        Return X2
                    End If
                ' X2 is removed first so that an "X" inside it is not counted. What remains
                ' decides whether a linear "X" already exists. A term placed straight after "²" is
                ' also refused.
                Case "x"
                    If TxtEqutn.Text.Replace(X2, "").Contains("X") Or (TxtEqutn.SelectionStart <> 0 AndAlso
                                                                       TxtEqutn.Text(TxtEqutn.SelectionStart - 1) = "²") Then Return Nothing Else Return "X"
                ' The character before the caret is inspected through a selection. The caret is
                ' then put back before returning. At the start of the text "+" falls through and
                ' returns Nothing.
                Case "+"
                    If TxtEqutn.SelectionStart <> 0 Then
                        TxtEqutn.Select(TxtEqutn.SelectionStart - 1, 1)
                        ' A sign is refused after another sign or after a digit. It is allowed
                        ' after a term. For example, with "3X" and the caret at the end, the
                        ' previous character "X" is not numeric, so "+" is returned.
                        If TxtEqutn.SelectedText = "+" Or TxtEqutn.SelectedText = "-" Or IsNumeric(TxtEqutn.SelectedText) Then
                            TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                            Return Nothing
                        Else
                            TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                            Return c
                        End If
                    End If
                Case "-"
                    ' Only "-" may open the equation, so a leading negative coefficient can be
                    ' typed.
                    If TxtEqutn.SelectionStart = 0 Then Return c
                    TxtEqutn.Select(TxtEqutn.SelectionStart - 1, 1)
                    If TxtEqutn.SelectedText = "+" Or TxtEqutn.SelectedText = "-" Or IsNumeric(TxtEqutn.SelectedText) Then
                        TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                        Return Nothing
                    Else
                        TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                        Return c
                    End If
                Case "0"
                    ' Zero is accepted only straight after a digit, as in "10". At the start of
                    ' the text the branch falls through, so no leading zero can be typed.
                    If TxtEqutn.SelectionStart <> 0 Then
                        TxtEqutn.Select(TxtEqutn.SelectionStart - 1, 1)
                        If Not IsNumeric(TxtEqutn.SelectedText) Then
                            TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                            Return Nothing
                        Else
                            TxtEqutn.Select(TxtEqutn.SelectionStart + 1, 0)
                            Return "0"
                        End If
                    End If
                Case "1", "2", "3", "4", "5", "6", "7", "8", "9"
                    If TxtEqutn.SelectionStart <> 0 Then
                        ' A coefficient digit cannot follow a term; for example, "X" followed by
                        ' "2" is refused.
                        If TxtEqutn.Text(TxtEqutn.SelectionStart - 1) = "²" Or TxtEqutn.Text(TxtEqutn.SelectionStart - 1) = "X" Then
                            Return Nothing
                        Else
                            Return c
                        End If
                    Else
                        Return c
                    End If
                ' Backspace is matched here and falls out of the Select, so the function returns
                ' Nothing for it.
                Case ChrW(Keys.Back)
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
        End Try
    End Function
#End Region
#Region ":: Numbers Clicked"
    Private Sub Numbers_Click(ByVal sender As Object, ByVal e As EventArgs) _
    Handles Num0.Click, Num1.Click, Num2.Click, Num3.Click, Num4.Click, Num5.Click, Num6.Click, Num7.Click, Num8.Click,
        Num9.Click, NumPlus.Click, NumMinus.Click
        Try
            ' Keys are accepted while the text has at most 20 characters. Longer input only beeps.
            If TxtEqutn.Text.Length <= 20 Then
                ' The button caption is the key character. Whatever check_Input returns replaces
                ' the current selection at the caret.
                TxtEqutn.SelectedText = check_Input(CChar(sender.text))
                TxtEqutn.Focus()
            Else
                Beep()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub NumX2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NumX2.Click
        ' The squared-term button and the linear-term button share check_Input, but pass different
        ' characters ("X" and "x") so the two cases are told apart.
        TxtEqutn.SelectedText = check_Input("X")
        TxtEqutn.Focus()
    End Sub

    Private Sub NumX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NumX.Click
        TxtEqutn.SelectedText = check_Input("x")
        TxtEqutn.Focus()
    End Sub

    Private Sub NumClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NumClear.Click
        TxtEqutn.Clear()
        ' A caret placed now keeps the next key's Focus() from selecting, and so replacing, its text.
        TxtEqutn.Select(0, 0)
    End Sub

    Private Sub NumDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NumDel.Click
        Try
            ' Removes the last character no matter where the caret is. On empty text, Remove
            ' throws and the Catch leaves everything as it was.
            TxtEqutn.Text = TxtEqutn.Text.Remove(TxtEqutn.Text.Length - 1, 1)
            TxtEqutn.Focus()
            ' The caret is moved to the end so that the next key appends instead of replacing the
            ' focused text.
            TxtEqutn.Select(TxtEqutn.TextLength, 0)
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region ":: Solve"
#Region ":: Linear"
    ''' <summary>
    ''' Writes the sign intervals of a·x + b, which changes sign at t = -b/a. For example, a = 2 and
    ''' b = -4 give t = 2, "+ve ; x ϵ ]2,∞[" and "-ve ; x ϵ ]-∞,2[". A negative a swaps the two
    ''' intervals. When a is 0, no branch matches and the labels keep their earlier text.
    ''' </summary>
    Private Sub Solve_Linear(ByVal a As Double, ByVal b As Double)
        Try
            Dim t As Double = -b / a
            If a > 0 And Not b = 0 Then
                ' "0.##" rounds to at most two decimals, so t = 1/3 is shown as 0.33.
                bigger.Text = "+ve ; x ϵ ]" & t.ToString("0.##") & ",∞["
                smaller.Text = "-ve ; x ϵ ]-∞," & t.ToString("0.##") & "["
                equal.Text = "= 0 ; x =  " & t.ToString("0.##")
            ElseIf a < 0 And Not b = 0 Then
                bigger.Text = "+ve ; x ϵ ]-∞," & t.ToString("0.##") & "["
                smaller.Text = "-ve ; x ϵ ]" & t.ToString("0.##") & ",∞["
                equal.Text = "= 0 ; x =  " & t.ToString("0.##")
            ElseIf a > 0 And b = 0 Then
                bigger.Text = "+ve ; x ϵ ]0,∞["
                smaller.Text = "-ve ; x ϵ ]-∞,0["
                equal.Text = "= 0 ; x = 0"
            ElseIf a < 0 And b = 0 Then
                bigger.Text = "+ve ; x ϵ ]-∞,0["
                smaller.Text = "-ve ; x ϵ ]0,∞["
                equal.Text = "= 0 ; x = 0"
            End If
            mono.Text = monotony
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region ":: Quadratic"
    Private Sub Solve_Quadratic(ByVal A As Double, ByVal B As Double, ByVal C As Double)
        Dim D As Double
        Try
            ' The discriminant picks the case: two roots, none, or one double root.
            D = B ^ 2 - 4 * A * C
            If D > 0 Then
                ' r2 < r1 only when A > 0. For example A = 1, B = -3, C = 2 gives D = 1, r1 = 2,
                ' r2 = 1 and "-ve ; x ϵ ]1,2[". With A < 0 r1 is the smaller root, so it comes first.
                Dim r1 As Double = (-B + Math.Sqrt(D)) / (2 * A)
                Dim r2 As Double = (-B - Math.Sqrt(D)) / (2 * A)
                Select Case A
                    ' With A > 0 the expression is negative strictly between the roots. With A < 0
                    ' it is positive there, and the outer region gets the other sign. When A is 0,
                    ' neither Case matches and the labels are left unchanged.
                    Case Is > 0
                        bigger.Text = "+ve ; x ϵ R- [" & r2.ToString("0.##") & "," & r1.ToString("0.##") & "]"
                        smaller.Text = "-ve ; x ϵ ]" & r2.ToString("0.##") & "," & r1.ToString("0.##") & "["
                        equal.Text = "= 0 ; x ϵ {" & r2.ToString("0.##") & "," & r1.ToString("0.##") & "}"
                    Case Is < 0
                        smaller.Text = "-ve ; x ϵ R- [" & r1.ToString("0.##") & "," & r2.ToString("0.##") & "]"
                        bigger.Text = "+ve ; x ϵ ]" & r1.ToString("0.##") & "," & r2.ToString("0.##") & "["
                        equal.Text = "= 0 ; x ϵ {" & r1.ToString("0.##") & "," & r2.ToString("0.##") & "}"
                End Select
            ElseIf D < 0 Then
                ' With no real roots the expression keeps the sign of A for every x and is never
                ' zero.
                Select Case A
                    Case Is > 0
                        bigger.Text = "+ve ; x ϵ R"
                        smaller.Text = "-ve ; x ϵ ɸ"
                        equal.Text = "= 0 ; x ϵ ɸ"
                    Case Is < 0
                        bigger.Text = "+ve ; x ϵ ɸ"
                        smaller.Text = "-ve ; x ϵ R"
                        equal.Text = "= 0 ; x ϵ ɸ"
                End Select
            ElseIf D = 0 Then
                ' A double root touches zero at a single point. For example, A = 1, B = -2, C = 1
                ' gives D = 0, x = 1 and "+ve ; x ϵ R - {1}".
                Dim x As Double = (-B) / (2 * A)
                Select Case A
                    Case Is > 0
                        bigger.Text = "+ve ; x ϵ R - {" & x.ToString("0.##") & "}"
                        smaller.Text = "-ve ; x ϵ ɸ"
                        equal.Text = "= 0 ; x ϵ {" & x.ToString("0.##") & "}"
                    Case Is < 0
                        bigger.Text = "+ve ; x ϵ ɸ"
                        smaller.Text = "-ve ; x ϵ R - {" & x.ToString("0.##") & "}"
                        equal.Text = "= 0 ; x ϵ {" & x.ToString("0.##") & "}"
                End Select
            End If
            mono.Text = monotony
        Catch ex As Exception
        End Try
    End Sub
#End Region
#Region ":: Constant"
    ''' <summary>
    ''' A constant has one sign everywhere. For example, c = 0 is zero for every x, so only equal
    ''' gets R.
    ''' </summary>
    Private Sub Solve_Constant(ByVal c As Double)
        Try
            If c > 0 Then
                bigger.Text = "+ve ; x ϵ R"
                smaller.Text = "-ve ; x ϵ ɸ"
                equal.Text = "= 0 ; x ϵ ɸ"
            ElseIf c < 0 Then
                bigger.Text = "+ve ; x ϵ ɸ"
                smaller.Text = "-ve ; x ϵ R"
                equal.Text = "= 0 ; x ϵ ɸ"
            Else
                bigger.Text = "+ve ; x ϵ ɸ"
                smaller.Text = "-ve ; x ϵ ɸ"
                equal.Text = "= 0 ; x ϵ R"
            End If
            mono.Text = monotony
        Catch ex As Exception
        End Try
    End Sub
#End Region
#End Region
#Region ":: Cooldown"
    ''' <summary>
    ''' cd counts ticks from 0 to 60. On the tick after it reaches 60 it resets and clears the Err
    ''' message, so an error stays on screen for 61 ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If cd >= 60 Then
            cd = 0
            Err.Text = ""
        Else
            cd += 1
        End If
    End Sub
#End Region
#Region ":: Form Load"
    ''' <summary>
    ''' Runs once: the form hidden in Form1_Load is shown, the splash About is closed, and the timer
    ''' stops itself.
    ''' </summary>
    Private Sub Start_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Start.Tick
        Try
            Me.Opacity = 100
            About.Close()
            Start.Stop()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Terminate_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Terminate.Tick
        ' Disposes the form after FormClosing has hidden it and shown the splash, so the close
        ' ends only after the timer interval.
        Me.Dispose()
        Terminate.Stop()
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' The form stays invisible while About is shown. Start_Tick makes it visible later.
            Me.Opacity = 0
            ' Mono shows its own text box menu until ContextMenu is set; then EqtnMenuStrip1 opens.
            TxtEqutn.ContextMenu = Nothing
            About.Show()
            Start.Start()
            ' ApplyChange is run now and again on every display change, through
            ' Resolution_changed.
            AddHandler SystemEvents.DisplaySettingsChanged, AddressOf Resolution_changed
            ApplyChange()
        Catch ex As Exception
            MessageBox.Show("Error encountered while loading applicaiton, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The first close request is cancelled so that the splash can be shown; Terminate_Tick
            ' then disposes the form.
            e.Cancel = True
            Me.Opacity = 0
            About.Show()
            Terminate.Start()
        Catch ex As Exception
            MessageBox.Show("Error encountered while closing application, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
#Region ":: Printing"
    Private Sub Document_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles Document.PrintPage
        Try
            ' PrntFrm is used only as a layout template. Each control's position is scaled from
            ' form size to page size. For example, X = 320 on a 640-wide form with an 850-wide
            ' page is drawn at 425. Its picture was chosen when the print button was pressed.
            'getting the same text and data. 
            PrntFrm.LblShw.Text = LblShw.Text
            PrntFrm.smaller.Text = smaller.Text
            PrntFrm.equal.Text = equal.Text
            PrntFrm.bigger.Text = bigger.Text
            PrntFrm.Range.Text = Range.Text
            PrntFrm.mono.Text = mono.Text
            PrntFrm.sym.Text = sym.Text
            PrntFrm.cmplxrt1.Text = cmplxrt1.Text
            PrntFrm.cmplxrt2.Text = cmplxrt2.Text
            PrntFrm.even_odd.Text = even_odd.Text
            PrntFrm.derivative.Text = derivative.Text
            For Each x In PrntFrm.Controls
                ' The filter checks the text of Control.ToString, which begins with the control's
                ' type name, so only labels and buttons are drawn. x is late-bound, so Text, Font
                ' and Location are resolved at run time.
                If x.ToString.Contains("Label") Or x.ToString.Contains("Button") Then _
                  e.Graphics.DrawString(x.Text, x.Font, Brushes.Black, e.PageBounds.Width * x.Location.X / PrntFrm.Width, e.PageBounds.Height * x.Location.Y / PrntFrm.Height)
            Next
            'Printing the Graph
            Dim xo, yo As Single
            xo = e.PageBounds.Width * PrntFrm.PictureBox1.Location.X / PrntFrm.Width
            yo = e.PageBounds.Height * PrntFrm.PictureBox1.Location.Y / PrntFrm.Height
            e.Graphics.DrawImage(PrntFrm.PictureBox1.BackgroundImage, xo, yo)


            xo = e.PageBounds.Width * PrntFrm.pbars.Location.X / PrntFrm.Width
            yo = e.PageBounds.Height * PrntFrm.pbars.Location.Y / PrntFrm.Height
            e.Graphics.DrawImage(PrntFrm.pbars.BackgroundImage, xo, yo)


            xo = e.PageBounds.Width * PrntFrm.PictureBox3.Location.X / PrntFrm.Width
            yo = e.PageBounds.Height * PrntFrm.PictureBox3.Location.Y / PrntFrm.Height
            e.Graphics.DrawImage(PrntFrm.PictureBox3.BackgroundImage, xo, yo)

            ' Everything fits on one page, so printing stops after this call.
            e.HasMorePages = False
        Catch ex As Exception
            MessageBox.Show("Error encountered while trying to print the document, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Prnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Prnt.Click
        Try
            If PrinterSettings.InstalledPrinters.Count > 0 Then
                ' The choice is asked and the picture taken before the preview opens: the preview
                ' renders the page from its own Paint, which a dialog inside PrintPage would run
                ' again and so start a second rendering over the first.
                'Selecting the graph/sketch selected.
                TabControl1.SelectTab(0)
                ' OK prints the sketch captured from Lattice1. Any other result selects the graph
                ' tab and prints the image of Graphing1.PB.
                If Dialog_Graph_Sketch.ShowDialog = DialogResult.OK Then
                    PrntFrm.PictureBox1.BackgroundImage = FrmImage.GetFormImage(Lattice1, True)
                Else
                    TabControl1.SelectTab(1)
                    PrntFrm.PictureBox1.BackgroundImage = Graphing1.PB.Image
                End If
                Preview.Document = Document
                Preview.ShowDialog()
            Else
                MessageBox.Show("There is no printers installed on this computer.", "printing error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            MessageBox.Show("An error encountered while trying to print." & vbNewLine & "Please try again.", "Printing error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
#Region ":: Table Display"
    Private Sub Mk_Tbl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mk_Tbl.Click
        ' The table gets the stored coefficients At, Bt and Ct and the shown equation with its
        ' quote characters removed.
        Table.ShowDialog(At, Bt, Ct, LblShw.Text.Replace(ControlChars.Quote, ""))
    End Sub
#End Region
#Region ":: TextChange"
    Private Sub LblShw_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles LblShw.TextChanged
        ' Comparing with Nothing treats empty text as Nothing too, so printing and the table are
        ' enabled only while an equation is shown.
        If sender.text <> Nothing Then
            Mk_Tbl.Enabled = True
            Prnt.Enabled = True
            ' Setting the text raises this handler once more. The second pass finds no "X", so it
            ' stops there.
            If LblShw.Text.Contains("X") Then LblShw.Text = LblShw.Text.Replace("X", "x")
        Else
            Mk_Tbl.Enabled = False
            Prnt.Enabled = False
        End If
    End Sub
#End Region
#Region ":: HELP"
    Private Sub Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help.Click
        HelpDialog.ShowDialog()
    End Sub
#End Region
#Region "::Resolution Check"
    Private Sub Resolution_changed(ByVal sender As Object, ByVal e As EventArgs)
        ApplyChange()
    End Sub
    Private Sub ApplyChange()
        Try
            ' If the screen can hold the maximum size, the window is fixed at that size and cannot
            ' be maximized. Otherwise it is maximized and the user is told about it.
            If My.Computer.Screen.Bounds.Width >= Me.MaximumSize.Width And My.Computer.Screen.Bounds.Height >= Me.MaximumSize.Height Then
                Me.MaximumSize = New Size(Me.MaximumSize.Width, Me.MaximumSize.Height)
                Me.Size = Me.MaximumSize
                Me.MaximizeBox = False
            Else
                Me.WindowState = FormWindowState.Maximized
                Me.MaximizeBox = True
                MessageBox.Show("It's Preferred that you change your screen resolution to 1280×960 to have a better view for the the program.",
                                "Resolution",
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region ":: ERR"
    Private Sub Err_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Err.Click
        ' Clicking the message clears it at once, without waiting for Timer1_Tick.
        Err.Text = Nothing
    End Sub
#End Region
#Region "::Sketching Options"
    Private Sub Shw_Co_lbl_Chk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Shw_Co_lbl_Chk.CheckedChanged
        ' Each sketch option copies the checkbox state into Lattice1. The sender is late-bound, so
        ' Checked is read at run time.
        Lattice1.Show_Labels = sender.Checked
    End Sub

    Private Sub Shw_Pointer_Chk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Shw_Pointer_Chk.CheckedChanged
        Lattice1.Show_PointerLocation = sender.Checked
    End Sub

    Private Sub Shw_Root_Chk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Shw_Root_Chk.CheckedChanged
        Lattice1.show_roots = sender.Checked
    End Sub

#End Region
#Region ":: Trackbar"
    Private Sub TrackBar_Line_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Line.Scroll
        ' The trackbar value is used directly as the line thickness of the sketch.
        Lattice1.Line_Thickness = TrackBar_Line.Value
    End Sub
#End Region
#Region ":: Coordinate Max"
    Private Sub X_Y_Max_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles X_Max.KeyPress, Y_Max.KeyPress
        ' Only digits and backspace get through. Setting KeyChar to vbNullChar drops the key, so no
        ' sign or decimal point can be typed.
        If Not IsNumeric(e.KeyChar) And e.KeyChar <> vbBack Then
            e.KeyChar = vbNullChar
        End If
    End Sub
#End Region
#Region ":: Label"
    Private Sub Label10_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label10.Click
        ' Clicking Label10 hides both Label8 and Label10.
        Label8.Visible = False
        Label10.Visible = False
    End Sub

    Private Sub Lbl_color_Pnl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lbl_color_Pnl.Click
        ' The panel's back colour mirrors the chosen label colour. A cancelled dialog leaves both
        ' unchanged.
        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Lattice1.Label_Color = ColorDialog1.Color
            Lbl_color_Pnl.BackColor = ColorDialog1.Color
        End If
    End Sub

    Private Sub Line_color_Pnl_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Line_color_Pnl.Click
        ' This works the same way as the label colour, but for the sketch's line.
        If ColorDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Lattice1.Line_color = ColorDialog1.Color
            Line_color_Pnl.BackColor = ColorDialog1.Color
        End If
    End Sub
#End Region
#Region ":: Max Co."
    Private Sub Max_Co_Chk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Max_Co_Chk.CheckedChanged
        ' Max_Co records the choice, and the X_Max and Y_Max boxes can be edited only while the
        ' box is checked.
        If Max_Co_Chk.Checked Then
            Max_Co = True
            X_Max.Enabled = True
            Y_Max.Enabled = True
        Else
            Max_Co = False
            X_Max.Enabled = False
            Y_Max.Enabled = False
        End If
    End Sub
#End Region
#End Region

End Class
