''' <summary>
''' Plots polynomial curves and complex numbers on a 550 by 400 pixel panel whose origin sits at
''' pixel (275, 200), with nine tick labels on each half-axis spaced 27.5 pixels in x and 20 pixels
''' in y. Each Graph call picks a label scale, fills XLblValues, YLblValues and the label texts
''' through Install_X and Install_Y, samples the curve into the shared point array Pnt at a step
''' from slct_stp, places or hides the root and vertex markers, then calls Graph_Paint. Graph_Paint
''' draws Pnt straight onto Panel1 and also runs from Panel1's Paint event, so Pnt and the drawing
''' flags must stay valid between calls. Cmplx_Grph draws a single vector plus an arc instead of a
''' curve. The mouse handler turns pixels back into values using the edge values kept in
''' Pblc_locationX and pblc_locationY, and the menu handlers save or copy the form as an image.
''' </summary>
Public Class Lattice

    ''' <summary>
    ''' Shared random source for the tick at which a key value is placed, so repeated plots of the
    ''' same function can get different label scales.
    ''' </summary>
    Dim Rnd As New Random

    ''' <summary>
    ''' Tick number at which the chosen x reference value lands, making the x scale value_Rnd * 27.5
    ''' pixels per that value; the linear case sets it to 0 when c is 0 so the root marker lands on
    ''' the origin.
    ''' </summary>
    Dim value_Rnd As Integer        ' value for number of labels in Normal graph
    ''' <summary>
    ''' Same role as value_Rnd for the y axis, in steps of 20 pixels.
    ''' </summary>
    Dim value_Rnd2 As Integer       ' value for number of labels in rational graph

    ''' <summary>
    ''' Entry i belongs to tick i + 1, 27.5 pixels per tick from the origin, so XLblValues(8) +
    ''' XLblValues(0) is the value at the panel edge 275 pixels away.
    ''' </summary>
    Dim XLblValues(8) As Double     ' to holds the Values Calculation of Lbls
    ''' <summary>
    ''' Twenty pixels per tick, so YLblValues(8) + YLblValues(0) is the value 200 pixels above the
    ''' origin.
    ''' </summary>
    Dim YLblValues(8) As Double     ' to holds the Values Calculation of Lbls

    Private pnl As System.Windows.Forms.Panel

    ''' <summary>
    ''' Polyline in Panel1 pixel coordinates drawn by Graph_Paint; every Graph call replaces it, and
    ''' Lattice_Load seeds it with two points so a paint before any graph has a line to draw.
    ''' </summary>
    Public Pnt(0) As System.Drawing.PointF

    ' Graphing Rnd workout vbls
    Public Pblc_locationX As Double = 10
    ''' <summary>
    ''' Values at the right and top panel edges, set after each graph; lattice_MouseMove divides
    ''' them by 275 and 200 pixels to read pointer positions. The starting value 10 matches the
    ''' load-time labels 1 to 9.
    ''' </summary>
    Public pblc_locationY As Double = 10
    ''' <summary>
    ''' Sampling runs from -max_x to max_x, which in every case is ten x ticks, one step beyond the
    ''' last label.
    ''' </summary>
    Dim max_x As Double
    ''' <summary>
    ''' Magnitude of the function at the sampling edge, used by the quadratic cases as the value of
    ''' a y tick.
    ''' </summary>
    Dim max_Y As Double
    ''' <summary>
    ''' Single, while the loop counters that step by it are Double.
    ''' </summary>
    Dim stp As Single
    ''' <summary>
    ''' Scratch values for the point being sampled, shared by both Graph overloads.
    ''' </summary>
    Dim X_loc As Double
    Dim Y_loc As Double
    Dim Y_value As Double

    ' Recorded Properties
    Public Label_Color As Color = Color.Blue
    ''' <summary>
    ''' Read on every Graph_Paint, so a change shows on the next paint. Cmplx_Grph overwrites
    ''' Line_color, Line_Thickness, Show_PointerLocation and show_roots, and the Graph overloads do
    ''' not set them back.
    ''' </summary>
    Public Line_color As Color = Color.Black
    Public Show_Labels As Boolean = True        ' to show/hide labels
    ''' <summary>
    ''' When False, lattice_MouseMove clears the pointer tooltip instead of showing coordinates.
    ''' </summary>
    Public Show_PointerLocation As Boolean = True
    Public Line_Thickness As Double = 2         ' to hold line thicknesses
    ''' <summary>
    ''' Checked only at the end of the Func_type overload, after the cases set marker visibility, so
    ''' False hides all three markers whatever the case chose.
    ''' </summary>
    Public show_roots As Boolean = True         ' to indicate if roots are visible or invisible

    ''' <summary>
    ''' Painted first on every Graph_Paint and set as Panel1's background on load.
    ''' </summary>
    Private Back_Image As System.Drawing.Image = My.Resources.Lattice_White_BG_

    ' Private vbls used in graphing
    Private Is_Complex As Boolean = False   ' a boolean to tell the paint subroutine to draw arc or not
    ''' <summary>
    ''' Argument in degrees, set by Cmplx_Grph and used as the arc sweep while Is_Complex is True.
    ''' </summary>
    Private angle As Single       ' a vbl for the argument of the complex number

    ''' <summary>
    ''' The quadratic members tell the Graph overload whether there are two real roots, one double
    ''' root or none; the chosen case computes roots or the vertex as if that held, so the caller
    ''' must pass the kind matching the discriminant.
    ''' </summary>
    Public Enum Func_type
        Constant = 1
        Linear = 2
        Quad_2R = 3
        Quad_1R = 4
        quad_Cmplx = 5
    End Enum

#Region "Carry_Out_Graphing_Function"
    ' this function gets the data of the quadratic function and draw it for you
    Public Function Graph(ByVal a As Double, ByVal b As Double, ByVal c As Double, _
                          ByVal XMax As Integer, ByVal YMax As Double)
        ' XMax and YMax become the ninth label on their axes, so x = XMax lands 247.5 pixels right
        ' of the origin and y = YMax 180 pixels above it. Any exception is reported in a message
        ' box instead of being thrown.
        Try

            ' A zero maximum would make every scale factor divide by zero, so the call stops
            ' before Pnt or the labels change.
            If XMax = 0 Or YMax = 0 Then
                MessageBox.Show("The Maximum Value of X-axis or Y-axis can't be Zero", "Equation Untie", _
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Function
            End If
            'clear the drawing
            Pnt = New System.Drawing.PointF(0) {}
            ' Pnt has just been reset to one empty slot for the loop to fill; the arc flag left by
            ' Cmplx_Grph is cleared so no arc is drawn over the curve.
            Is_Complex = False

            ' Setting x and y labels
            Install_X(Math.Abs(XMax), 9)
            ' Negative maxima are taken as magnitudes; XMax = 18 gives x labels 2, 4, ..., 18.
            Install_Y(Math.Abs(YMax), 9)
            ' Workout statements
            stp = slct_stp(Math.Abs(XLblValues(0)))
            ' The step comes from the first label, and max_x reaches one label step past XMax.
            ' With XMax = 18: first label 2, stp = 0.1, max_x = 20, and X_loc runs from 0 to 550
            ' over about 400 points.
            max_x = Math.Abs(XMax) + XLblValues(0)
            Dim z As Double
            For z = (-1 * max_x) To max_x Step stp
                X_loc = 275 + ((z * 9 * 27.5) / Math.Abs(XMax))
                Y_value = (a * (z ^ 2)) + (b * z) + c
                Y_loc = 200 - ((Y_value * 9 * 20) / Math.Abs(YMax))
                'draw the point 
                Dim p_lngth As Integer = Pnt.Length
                ' Each pass writes the last slot and then grows the array by one, so after the
                ' loop one unwritten slot remains. CInt rounds to whole pixels before the Point is
                ' widened to PointF.
                Pnt(p_lngth - 1) = _
                                New Point(CInt(X_loc), CInt(Y_loc))
                ReDim Preserve Pnt(p_lngth)
            Next
            ' Fills the leftover last slot with a copy of the final point; left empty it would be
            ' (0, 0) and DrawLines would run a segment to the panel corner.
            Pnt(Pnt.Length - 1) = Pnt(Pnt.Length - 2)

            ' setting the location of roots and vertex buttons
            BtnR1.Visible = False       ' here, roots can be complex
            BtnR2.Visible = False
            BtnV.Visible = False
            ' Ten label steps on each axis, e.g. 20 for XMax = 18, which lattice_MouseMove maps to
            ' 275 pixels.
            Pblc_locationX = XLblValues(8) + XLblValues(0)
            pblc_locationY = YLblValues(8) + YLblValues(0)
            Graph_Paint()

        Catch ex As Exception
            MessageBox.Show("Error encountered while graphing function, please try again.", _
                                "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ' This function draws the function with the case of linear, quadratic, constants and ...
    Public Function Graph(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal Type As Func_type) As Boolean

        ' clear the drawing
        Pnt = New System.Drawing.PointF(0) {}
        Is_Complex = False


        ' Each case computes roots or the vertex, chooses label scales, fills Pnt and sets the
        ' markers and their tooltips; the shared tail records edge values, applies show_roots and
        ' paints. An exception shows a message box and keeps whatever a case had already changed.
        Try
            ' select the drawing according to the function's type
            Select Case Type
                ' Horizontal line y = c: x labels stay 1 to 9 and only two points are drawn, at
                ' the left and right panel edges.
                Case Func_type.Constant
                    ' Getting value Multiples & Labels Values for X-Axis
                    Install_X(1, 1)

                    ' Get the max value of y and so on
                    Pnt = New System.Drawing.PointF(1) {}
                    If c <> 0 Then
                        ' Setting labels values for y axis & 
                        value_Rnd = Rnd.Next(1, 9)
                        ' |c| goes on a random tick from 1 to 8, since Next excludes its upper
                        ' bound. For c = -6 and value_Rnd = 3 the y labels are 2, 4, ..., 18 and
                        ' the line is drawn at y = 200 + 60 = 260.
                        Install_Y(Math.Abs(c), value_Rnd)
                        ' drawing without negative sign
                        If c < 0 Then
                            ' Labels show only magnitudes, so the sign goes onto the tick index to
                            ' put a negative constant below the axis.
                            value_Rnd *= -1
                        End If

                        'Drawing the constant
                        Y_loc = 200 - (value_Rnd * 20)
                        Pnt(0) = New Point(0, CInt(Y_loc))
                        Pnt(1) = New Point(550, CInt(Y_loc))

                        'Enable the vertex button
                        Dim vx As Double = 0
                        Dim vy As Double = c
                        ToolTip1.SetToolTip(BtnV, "(" & vx.ToString("0.####") & " , " & vy.ToString("0.####") & ")")
                        ' The marker sits on the y axis at the line's height; the 3-pixel offsets
                        ' used for every marker put its corner up and left of the point.
                        BtnV.Location = New Point(275 - 3, CInt(Y_loc - 3))
                    Else
                        ' With c = 0 the line is the x axis itself, so both axes keep the default
                        ' labels.
                        Install_Y(1, 1)
                        ' drawing the line of x-axis
                        Pnt(0) = New Point(0, 200)
                        Pnt(1) = New Point(550, 200)

                        'Enable the vertex button
                        Dim vx As Double = 0
                        Dim vy As Double = 0
                        ToolTip1.SetToolTip(BtnV, "(" & vx.ToString("0.####") & " , " & vy.ToString("0.####") & ")")
                        BtnV.Location = New Point(272, 200 - 3)
                    End If


                    ' For a constant only the vertex marker, at (0, c), is shown.
                    BtnR1.Visible = False
                    BtnR2.Visible = False
                    BtnV.Visible = True

                ' Line b*x + c: R1 is the x-intercept and R2 the y-intercept, each put on its own
                ' random tick so both markers fall inside the labelled range. The sampled values
                ' below still include the a term.
                Case Func_type.Linear

                    ' calculate the roots of the linear funtion
                    Dim R1 As Double = -c / b
                    Dim R2 As Double = c

                    ' setting the location of roots and vertex buttons
                    Dim r1x As Double = (-c / b)
                    Dim r1y As Double = 0
                    ' BtnR1 shows the x-intercept and BtnR2 the y-intercept (0, c).
                    ToolTip1.SetToolTip(BtnR1, "(" & r1x.ToString("0.####") & " , " & r1y.ToString("0.####") & ")")
                    Dim r2x As Double = 0
                    Dim r2y As Double = c
                    ToolTip1.SetToolTip(BtnR2, "(" & r2x.ToString("0.####") & " , " & r2y.ToString("0.####") & ")")


                    'finding maximum value so i can setup the labels equaly 
                    ' getting value Multiples & Labels Values for X-Axis
                    If R2 <> 0 Then
                        value_Rnd = Rnd.Next(1, 9)
                        ' Example: c = 4, b = -2 gives R1 = 2 and R2 = 4; with value_Rnd = 3 the x
                        ' labels are 0.67, 1.33, 2, ..., 6 and the root sits 82.5 pixels right of
                        ' the origin.
                        Install_X(Math.Abs(R1), value_Rnd)
                        ' Setting labels values for y axis & 
                        value_Rnd2 = Rnd.Next(1, 9)
                        Install_Y(Math.Abs(R2), value_Rnd2)
                    Else
                        ' With c = 0 both intercepts are at the origin and cannot set a scale, so
                        ' one x unit per tick is used and 1, 100, 1000 or 10000 y units per tick
                        ' as |b| passes 10, 100 and 1000. R1, R2 and the tick indices are
                        ' overwritten to describe that scale for the formulas below.
                        If R2 = 0 And (Math.Abs(b) <= 10) Then
                            Install_X(1, 1)
                            Install_Y(1, 1)
                            value_Rnd = 1
                            R1 = 1
                            value_Rnd2 = 1
                            R2 = 1
                        ElseIf R2 = 0 And (Math.Abs(b) <= 100) Then
                            Install_X(1, 1)
                            Install_Y(100, 1)
                            value_Rnd = 1
                            R1 = 1
                            value_Rnd2 = 1
                            R2 = 100
                        ElseIf R2 = 0 And (Math.Abs(b) <= 1000) Then
                            Install_X(1, 1)
                            Install_Y(1000, 1)
                            value_Rnd = 1
                            R1 = 1
                            value_Rnd2 = 1
                            R2 = 1000
                        Else
                            Install_X(1, 1)
                            Install_Y(10000, 1)
                            value_Rnd = 1
                            R1 = 1
                            value_Rnd2 = 1
                            R2 = 10000
                        End If
                    End If

                    ' calculate the popints 
                    ' The work out statement
                    max_x = XLblValues(8) + XLblValues(0)
                    ' The step follows the x-intercept's size; after the c = 0 branch R1 is 1,
                    ' giving a step of 0.1.
                    stp = slct_stp(Math.Abs(R1))
                    Dim z As Double
                    For z = (-1 * max_x) To max_x Step stp
                        ' R1 maps to tick value_Rnd in x, and |R2| to tick value_Rnd2 in y at 20
                        ' pixels per tick.
                        X_loc = 275 + ((z * value_Rnd * 27.5) / Math.Abs(R1))
                        Y_value = (a * (z ^ 2)) + (b * z) + c
                        Y_loc = 200 - ((Y_value * value_Rnd2 * 20) / Math.Abs(R2))
                        'draw the point 
                        Dim p_lngth As Integer = Pnt.Length
                        Pnt(p_lngth - 1) = _
                                        New Point(CInt(X_loc), CInt(Y_loc))
                        ReDim Preserve Pnt(p_lngth)

                    Next
                    Pnt(Pnt.Length - 1) = Pnt(Pnt.Length - 2)
                    'setting the location 
                    If c = 0 Then
                        ' With c = 0 the root is at the origin, so a zero tick index makes BtnR1's
                        ' offset 0 and puts it there.
                        value_Rnd = 0
                    End If
                    ' R1 * value_Rnd * 27.5 / |R1| keeps only R1's sign, so the marker lands
                    ' exactly value_Rnd ticks left or right; BtnR2 likewise lands value_Rnd2 ticks
                    ' above or below the origin.
                    BtnR1.Location = New Point(CInt(272 + ((R1 * value_Rnd * 27.5) / Math.Abs(R1))), 200 - 3)
                    BtnR2.Location = New Point(272, CInt(200 - 3 - ((R2 * value_Rnd2 * 20) / Math.Abs(R2))))
                    BtnR1.Visible = True
                    ' The intercept marker shows only when c is nonzero, when it is a point apart
                    ' from the root.
                    If c <> 0 Then
                        BtnR2.Visible = True
                    End If
                    BtnV.Visible = False

                ' The double root is also the vertex at -b / (2a); its y value is taken as 0
                ' rather than computed.
                Case Func_type.Quad_1R

                    ' calculating the vertx of funtion
                    Dim vx As Double = (-b / (2 * a))

                    ' A root at 0 cannot set an x scale, so x labels stay 1 to 9 and y is scaled
                    ' so the value at x = 9 sits on the ninth y tick, 180 pixels from the axis.
                    If vx = 0 Then
                        ' getting value Multiples & Labels Values for X-Axis
                        max_Y = Math.Abs(a * (9 ^ 2) + b * 9 + c)
                        Install_X(1, 1)
                        Install_Y(max_Y)
                        ' Twenty-one integer samples from -10 to 10 fill Pnt(0) to Pnt(20)
                        ' directly, one per tick, reaching x = 550 at i = 10, so no leftover slot
                        ' needs filling.
                        ReDim Pnt(20)
                        Dim i As Integer
                        For i = -10 To 10
                            X_loc = 275 + i * 27.5
                            Y_value = (a * (i ^ 2)) + (b * i) + c
                            Y_loc = 200 - ((Y_value * 180) / max_Y)
                            'draw the point 
                            Pnt(10 + i) = New Point(CInt(X_loc), CInt(Y_loc))
                        Next
                        'setting the location of vertex button
                        vx = 0
                        Dim vy As Double = 0
                        ToolTip1.SetToolTip(BtnV, "(" & vx.ToString("0.####") & " , " & vy.ToString("0.####") & ")")
                        BtnV.Location = New Point(272, 200 - 3)
                    Else
                        ' Setting labels values for y axis & 
                        If (Math.Abs(vx) <= 5) Then
                            ' Roots within 5 of the origin go on tick 1 or 2, farther ones on tick
                            ' 3 to 6, keeping the root inside the nine labels.
                            value_Rnd = Rnd.Next(1, 3)
                        Else
                            value_Rnd = Rnd.Next(3, 7)
                        End If
                        ' Pixels between the origin and the root.
                        Dim x_unit As Double = value_Rnd * 27.5
                        Install_X(Math.Abs(vx), value_Rnd)

                        ' get max_y value
                        max_x = XLblValues(8) + XLblValues(0)
                        ' The magnitude at the right edge, ten ticks out, becomes the ninth y
                        ' label, so the curve there is drawn 180 pixels from the axis.
                        max_Y = (a * (max_x ^ 2)) + (b * max_x) + c
                        max_Y = Math.Abs(max_Y)
                        Install_Y(max_Y)

                        ' Workout statements
                        stp = slct_stp(Math.Abs(vx))
                        For cntr As Double = (max_x * -1) To max_x Step stp
                            X_loc = 275 + ((cntr * x_unit) / Math.Abs(vx))
                            Y_value = (a * (cntr ^ 2)) + (b * cntr) + c
                            ' Y uses 180 / max_Y to match the labels from the one-argument
                            ' Install_Y, not value_Rnd2.
                            Y_loc = 200 - ((Y_value * 180) / max_Y)
                            'draw the point 
                            Dim p_lngth As Integer = Pnt.Length
                            Pnt(p_lngth - 1) = _
                                            New Point(CInt(X_loc), CInt(Y_loc))
                            ReDim Preserve Pnt(p_lngth)
                        Next
                        Pnt(Pnt.Length - 1) = Pnt(Pnt.Length - 2)

                        'setting the location of vertex button
                        Dim vy As Double = 0
                        ToolTip1.SetToolTip(BtnV, "(" & vx.ToString("0.####") & " , " & vy.ToString("0.####") & ")")
                        ' vx * x_unit / |vx| is plus or minus x_unit, so the marker lands
                        ' value_Rnd ticks left or right of the origin.
                        BtnV.Location = New Point(CInt(272 + (vx * x_unit / Math.Abs(vx))), 200 - 3)
                    End If

                    BtnR1.Visible = False
                    BtnR2.Visible = False
                    BtnV.Visible = True


                ' Roots from the quadratic formula; with a < 0 the + root is the smaller one, so
                ' the roots are sorted below and BtnR1 always gets the larger.
                Case Func_type.Quad_2R
                    ' Calculating the roots of function
                    Dim r1x As Double = (-b) + Math.Sqrt(b ^ 2 - 4 * a * c)
                    r1x = r1x / (2 * a)
                    Dim r2x As Double = (-b) - Math.Sqrt(b ^ 2 - 4 * a * c)
                    r2x = r2x / (2 * a)

                    ' calculating the Vertex
                    Dim vx As Double = (-b / (2 * a))
                    Dim vy As Double = (a * (vx ^ 2)) + (b * vx) + c

                    ' finding the maximum value of x and see which value comes first
                    Dim r_max As Double
                    Dim r_min As Double
                    If r1x > r2x Then
                        r_max = r1x
                        r_min = r2x
                    Else
                        r_max = r2x
                        r_min = r1x
                    End If

                    ' setting the vertex location 
                    Dim r1y As Double = 0
                    Dim r2y As Double = 0
                    ToolTip1.SetToolTip(BtnR1, "(" & r_max.ToString("0.####") & " , " & r1y.ToString("0.####") & ")")
                    ToolTip1.SetToolTip(BtnR2, "(" & r_min.ToString("0.####") & " , " & r2y.ToString("0.####") & ")")
                    ToolTip1.SetToolTip(BtnV, "(" & vx.ToString("0.####") & " , " & vy.ToString("0.####") & ")")


                    ' The signed vertex value has already gone into the tooltip. From here vy is a
                    ' magnitude used as the y scale.
                    vy = Math.Abs(vy)
                    If (Math.Abs(vy) <= 5) Then       ' Setting labels values for y axis & 
                        ' The tick for |vy|: 1 or 2 for a vertex within 5 of the axis, 3 to 6
                        ' otherwise.
                        value_Rnd2 = Rnd.Next(1, 3)
                    Else
                        value_Rnd2 = Rnd.Next(3, 7)
                    End If

                    Dim max_r As Double
                    ' When the roots share a sign, lie within 5 of each other and r1x exceeds 100,
                    ' the larger root goes on tick 6 or 7, and the larger of the two edge
                    ' magnitudes replaces vy as the y reference on tick 9, the last label.
                    If (r1x * r2x) >= 0 And Math.Abs(r1x - r2x) < 5 And r1x > 100 Then     ' getting the app to change its labels and stp according to roots
                        ' getting value Multiples & Labels Values for X-Axis
                        max_r = Get_Bigger(r1x, r2x)
                        value_Rnd = Rnd.Next(6, 8)
                        Install_X(max_r, value_Rnd)

                        ' get max_y value
                        max_x = XLblValues(8) + XLblValues(0)
                        max_Y = Get_Bigger(a * (max_x ^ 2) + b * max_x + c, _
                                           a * ((-1 * max_x) ^ 2) + b * (-1 * max_x) + c)
                        max_Y = Math.Abs(max_Y)
                        vy = max_Y

                        value_Rnd2 = 9
                    Else
                        ' getting value Multiples & Labels Values for X-Axis & giving the graphing values
                        max_r = (Math.Abs(r1x) + Math.Abs(r2x)) / 2
                        value_Rnd = 5
                        ' Otherwise the mean root magnitude sits on tick 5. Roots 1 and -3 give
                        ' max_r = 2, x labels 0.4, 0.8, ..., 3.6 and max_x = 4.
                        Install_X(max_r, 5)
                    End If
                    ' In the default branch |vy| lands on tick value_Rnd2; in the far-roots branch
                    ' the edge magnitude lands on tick 9.
                    Install_Y(vy, value_Rnd2)

                    ' Workout graphing points 
                    max_x = XLblValues(8) + XLblValues(0)
                    ' The step follows the larger root magnitude, e.g. 0.1 for roots 1 and -3.
                    stp = slct_stp(Get_Bigger(r1x, r2x))
                    For cntr As Double = (-1 * max_x) To max_x Step stp
                        ' max_r sits at tick value_Rnd in x and vy at tick value_Rnd2 in y, the
                        ' same scales the labels were built with.
                        X_loc = 275 + ((cntr * (value_Rnd * 27.5)) / Math.Abs(max_r))
                        Y_value = (a * (cntr ^ 2)) + (b * cntr) + c
                        Y_loc = 200 - ((Y_value * value_Rnd2 * 20) / Math.Abs(vy))
                        'draw the point 
                        Dim p_lngth As Integer = Pnt.Length
                        Pnt(p_lngth - 1) = _
                                        New Point(CInt(X_loc), CInt(Y_loc))
                        ReDim Preserve Pnt(p_lngth)
                    Next

                    Pnt(Pnt.Length - 1) = Pnt(Pnt.Length - 2)

                    ' setting the location of roots and vertex buttons
                    BtnR1.Location = New Point(CInt(272 + ((r_max * (value_Rnd * 27.5)) / Math.Abs(max_r))), 200 - 3)
                    ' Root markers share the curve's x scale. Roots 1 and -3 with max_r = 2 and
                    ' value_Rnd = 5 put BtnR1 at 272 + 68.75 and BtnR2 at 272 - 206.25, about 341
                    ' and 66.
                    BtnR2.Location = New Point(CInt(272 + ((r_min * (value_Rnd * 27.5)) / Math.Abs(max_r))), 200 - 3)
                    ' The vertex marker goes on the curve's own y scale, vy. For example, a vertex
                    ' value of -4 with vy = 4 and value_Rnd2 = 2 gives y = 197 + 40 = 237.
                    BtnV.Location = New Point(CInt(272 + ((vx * (value_Rnd * 27.5)) / Math.Abs(max_r))), _
                                              CInt(200 - 3 - (((a * (vx ^ 2)) + (b * vx) + c) * value_Rnd2 * 20) / Math.Abs(vy)))
                    BtnR1.Visible = True
                    BtnR2.Visible = True
                    BtnV.Visible = True

                ' No real roots, so only the vertex is marked and it sets both scales. The y scale
                ' divides by |vy|, which is nonzero because such a parabola never reaches 0.
                Case Func_type.quad_Cmplx
                    ' calculating the vertx of funtion
                    Dim vx As Double = (-b / (2 * a))
                    Dim vy As Double = (a * (vx ^ 2)) + (b * vx) + c

                    ' setting the vertex location 
                    ToolTip1.SetToolTip(BtnV, "(" & vx.ToString("0.####") & " , " & vy.ToString("0.####") & ")")

                    ' get the right calculation
                    vy = Math.Abs(vy)
                    ' The vertex x goes on tick 3 to 6 by default.
                    value_Rnd = Rnd.Next(3, 7)
                    If vx = 0 Then
                        value_Rnd = 1
                        ' With the vertex on the y axis, vx cannot set a scale, so it is replaced
                        ' by a power of ten picked from |c / a| and put on tick 1. For c / a = 50,
                        ' vx becomes 1 and the x labels are 1 to 9.
                        Dim c_a As Double = Math.Abs(c / a)
                        If c_a <= 0.01 Then
                            vx = 0.01
                        ElseIf c_a <= 1 Then
                            vx = 0.1
                        ElseIf c_a <= 100 Then
                            vx = 1
                        ElseIf c_a <= 10000 Then
                            vx = 10
                        ElseIf c_a <= 1000000 Then
                            vx = 100
                        Else
                            vx = 1
                        End If
                        Install_X(vx, value_Rnd)
                    Else
                        ' A vertex within 1 of the origin goes on tick 1.
                        If (Math.Abs(vx) <= 1) Then
                            value_Rnd = 1
                        End If
                        ' Install_X takes the magnitude, so a negative vx still gives positive
                        ' labels.
                        Install_X(vx, value_Rnd)
                    End If

                    ' setting labels values for y axis & 
                    value_Rnd2 = Rnd.Next(3, 7)
                    ' |vy| goes on a random y tick from 3 to 6.
                    Install_Y(vy, value_Rnd2)

                    ' Workout statements
                    max_x = XLblValues(8) + XLblValues(0)
                    ' After the replacement above, |vx| here is the chosen power of ten when the
                    ' vertex is on the y axis.
                    stp = slct_stp(Math.Abs(vx))
                    For cntr As Double = (-1 * max_x) To max_x Step stp
                        X_loc = 275 + ((cntr * value_Rnd * 27.5) / Math.Abs(vx))
                        Y_value = (a * (cntr ^ 2)) + (b * cntr) + c
                        Y_loc = 200 - ((Y_value * value_Rnd2 * 20) / vy)
                        'draw the point 
                        Dim p_lngth As Integer = Pnt.Length
                        Pnt(p_lngth - 1) = _
                                        New Point(CInt(X_loc), CInt(Y_loc))
                        ReDim Preserve Pnt(p_lngth)
                    Next

                    Pnt(Pnt.Length - 1) = Pnt(Pnt.Length - 2)

                    ' setting the location of vertex button
                    X_loc = 275 + (((-b / (2 * a)) * value_Rnd * 27.5) / Math.Abs(vx))
                    ' The vertex is recomputed from -b / (2a) because vx may now hold a scale
                    ' value; when the true vertex x is 0 the marker goes to x = 275.
                    Y_value = (a * ((-b / (2 * a)) ^ 2)) + (b * (-b / (2 * a))) + c
                    Y_loc = 200 - ((Y_value * value_Rnd2 * 20) / vy)
                    BtnV.Location = New Point(CInt(X_loc - 3), CInt(Y_loc - 3))
                    BtnR1.Visible = False
                    BtnR2.Visible = False
                    BtnV.Visible = True

            End Select

            ' setting the location of roots & Vertex
            Pblc_locationX = XLblValues(8) + XLblValues(0)
            ' Both edge values are ten label steps, the values at 275 and 200 pixels from the
            ' origin.
            pblc_locationY = YLblValues(8) + YLblValues(0)
            BtnR1.Focus()
            BtnV.Focus()
            ' To show or not to show the roots
            If show_roots = False Then
                BtnR1.Visible = False
                BtnR2.Visible = False
                BtnV.Visible = False
            End If

            Graph_Paint()

        Catch ex As Exception
            MessageBox.Show("Error encountered while graphing function, please try again.", _
                            "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Function

    ''' <summary>
    ''' Redraws the whole plot from shared state: label panel visibility and colour, background, the
    ''' Pnt polyline, and for complex plots an arc. Any exception is caught and ignored.
    ''' </summary>
    Private Sub Graph_Paint()
        ' Drawing the function
        Try

            ' show or hide labels
            If Not Show_Labels Then
                ' Panels 2 to 5 are the ones whose controls Change_LabelColor recolours.
                Panel2.Visible = False
                Panel3.Visible = False
                Panel4.Visible = False
                Panel5.Visible = False
            Else
                Panel2.Visible = True
                Panel3.Visible = True
                Panel4.Visible = True
                Panel5.Visible = True
            End If
            Change_LabelColor()

            Dim p As System.Drawing.Pen    ' Main Drawing Color
            ' A fresh Graphics for Panel1 each time, disposed once the line is drawn.
            Dim g As Graphics = Panel1.CreateGraphics
            ' The drawing goes straight onto Panel1 through CreateGraphics and is not kept, so it
            ' has to be redone on every Paint of Panel1. Sending Panel1 back keeps the label panels
            ' and markers above it.
            Panel1.SendToBack()     ' we must clear the paper before use it
            ' Clearing and repainting the background removes the previous curve before the new one
            ' is drawn.
            g.Clear(Color.White)
            g.DrawImage(Back_Image, 0, 0)
            p = New System.Drawing.Pen(Line_color, CSng(Line_Thickness))
            ' DrawLines joins consecutive entries of Pnt, so the curve is a chain of straight
            ' segments between samples.
            g.DrawLines(p, Pnt)
            g.Flush()
            p.Dispose() : g.Dispose()

            ' Drawing Arc if its complex
            If Is_Complex Then
                ' The arc is centred on the origin pixel (275, 200) with radius 28; GDI+ sweeps
                ' positive angles clockwise, so -angle sweeps counterclockwise from the positive x
                ' axis, as the argument runs.
                Dim g2 As Graphics = Panel1.CreateGraphics
                p = New System.Drawing.Pen(Color.Salmon, 2)
                g2.DrawArc(p, 247, 172, 56, 56, 0, -1 * angle)
                g2.Flush()
                p.Dispose() : g2.Dispose()
            End If
        Catch : End Try
    End Sub
#End Region

#Region "Installing_X&Y_Labels"

    ''' <summary>
    ''' Returns the largest of the absolute values; C defaults to 0, so with two arguments it is the
    ''' larger magnitude of A and B, e.g. Get_Bigger(-5, 3) = 5.
    ''' </summary>
    Private Function Get_Bigger(ByVal A As Double, ByVal B As Double, _
                        Optional ByVal C As Double = 0) As Double
        A = Math.Abs(A)
        B = Math.Abs(B)
        C = Math.Abs(C)
        If A > B Then
            If A > C Then
                Return A
            Else
                Return C
            End If
        ElseIf B > C Then
            Return B
        Else
            Return C
        End If
    End Function

    'Installing X Labels
    Private Sub Install_X(ByVal Sub_Value As Double, ByVal Slctd_Lbl As Integer)
        ' Tick i + 1 gets (i + 1) * |Sub_Value| / Slctd_Lbl, so Sub_Value itself lands on tick
        ' Slctd_Lbl; (2, 3) gives 0.67, 1.33, 2, ..., 6. The "#.##" format rounds and drops a
        ' leading zero, so 0.6667 shows as .67, while tooltips show the unrounded value.
        ' Exceptions are ignored.
        Try
            ' geting the values of X-Labels
            For i As Integer = 0 To 8
                XLblValues(i) = ((i + 1) * Math.Abs(Sub_Value)) / Slctd_Lbl
            Next
            ' instaling values to the right
            XP1.Text = XLblValues(0).ToString("#.##") : XP2.Text = XLblValues(1).ToString("#.##")
            XP3.Text = XLblValues(2).ToString("#.##") : XP4.Text = XLblValues(3).ToString("#.##")
            XP5.Text = XLblValues(4).ToString("#.##") : XP6.Text = XLblValues(5).ToString("#.##")
            XP7.Text = XLblValues(6).ToString("#.##") : XP8.Text = XLblValues(7).ToString("#.##")
            XP9.Text = XLblValues(8).ToString("#.##")
            ToolTip1.SetToolTip(XP1, XLblValues(0)) : ToolTip1.SetToolTip(XP2, XLblValues(1))
            ToolTip1.SetToolTip(XP3, XLblValues(2)) : ToolTip1.SetToolTip(XP4, XLblValues(3))
            ToolTip1.SetToolTip(XP5, XLblValues(4)) : ToolTip1.SetToolTip(XP6, XLblValues(5))
            ToolTip1.SetToolTip(XP7, XLblValues(6)) : ToolTip1.SetToolTip(XP8, XLblValues(7))
            ToolTip1.SetToolTip(XP9, XLblValues(8))

            ' Instaling values to the left
            XN1.Text = CDbl(XP1.Text) * -1 : XN2.Text = CDbl(XP2.Text) * -1
            ' Negative labels are parsed back from the positive label text, so they keep its
            ' two-decimal rounding (.67 becomes -0.67), whereas their tooltips negate the
            ' unrounded values.
            XN3.Text = CDbl(XP3.Text) * -1 : XN4.Text = CDbl(XP4.Text) * -1
            XN5.Text = CDbl(XP5.Text) * -1 : XN6.Text = CDbl(XP6.Text) * -1
            XN7.Text = CDbl(XP7.Text) * -1 : XN8.Text = CDbl(XP8.Text) * -1
            XN9.Text = CDbl(XP9.Text) * -1
            ToolTip1.SetToolTip(XN1, -1 * XLblValues(0)) : ToolTip1.SetToolTip(XN2, -1 * XLblValues(1))
            ToolTip1.SetToolTip(XN3, -1 * XLblValues(2)) : ToolTip1.SetToolTip(XN4, -1 * XLblValues(3))
            ToolTip1.SetToolTip(XN5, -1 * XLblValues(4)) : ToolTip1.SetToolTip(XN6, -1 * XLblValues(5))
            ToolTip1.SetToolTip(XN7, -1 * XLblValues(6)) : ToolTip1.SetToolTip(XN8, -1 * XLblValues(7))
            ToolTip1.SetToolTip(XN9, -1 * XLblValues(8))
        Catch : End Try
    End Sub

    'Installing Y Labels
    Private Sub Install_Y(ByVal Sub_Value As Double, ByVal Slctd_Lbl As Integer)
        ' Same layout as Install_X for the y axis: Sub_Value lands on tick Slctd_Lbl, 20 pixels
        ' per tick, with rounded text and exact tooltips.
        Try
            ' Geting the values
            For i As Integer = 0 To 8
                YLblValues(i) = ((i + 1) * Math.Abs(Sub_Value)) / Slctd_Lbl
            Next
            ' Installing the values to the up
            YP1.Text = YLblValues(0).ToString("#.##") : YP2.Text = YLblValues(1).ToString("#.##")
            YP3.Text = YLblValues(2).ToString("#.##") : YP4.Text = YLblValues(3).ToString("#.##")
            YP5.Text = YLblValues(4).ToString("#.##") : YP6.Text = YLblValues(5).ToString("#.##")
            YP7.Text = YLblValues(6).ToString("#.##") : YP8.Text = YLblValues(7).ToString("#.##")
            YP9.Text = YLblValues(8).ToString("#.##")
            ToolTip1.SetToolTip(YP1, YLblValues(0)) : ToolTip1.SetToolTip(YP2, YLblValues(1))
            ToolTip1.SetToolTip(YP3, YLblValues(2)) : ToolTip1.SetToolTip(YP4, YLblValues(3))
            ToolTip1.SetToolTip(YP5, YLblValues(4)) : ToolTip1.SetToolTip(YP6, YLblValues(5))
            ToolTip1.SetToolTip(YP7, YLblValues(6)) : ToolTip1.SetToolTip(YP8, YLblValues(7))
            ToolTip1.SetToolTip(YP9, YLblValues(8))

            ' Installing the values to the down
            YN1.Text = CDbl(YP1.Text) * -1 : YN2.Text = CDbl(YP2.Text) * -1
            YN3.Text = CDbl(YP3.Text) * -1 : YN4.Text = CDbl(YP4.Text) * -1
            YN5.Text = CDbl(YP5.Text) * -1 : YN6.Text = CDbl(YP6.Text) * -1
            YN7.Text = CDbl(YP7.Text) * -1 : YN8.Text = CDbl(YP8.Text) * -1
            YN9.Text = CDbl(YP9.Text) * -1
            ToolTip1.SetToolTip(YN1, -1 * YLblValues(0)) : ToolTip1.SetToolTip(YN2, -1 * YLblValues(1))
            ToolTip1.SetToolTip(YN3, -1 * YLblValues(2)) : ToolTip1.SetToolTip(YN4, -1 * YLblValues(3))
            ToolTip1.SetToolTip(YN5, -1 * YLblValues(4)) : ToolTip1.SetToolTip(YN6, -1 * YLblValues(5))
            ToolTip1.SetToolTip(YN7, -1 * YLblValues(6)) : ToolTip1.SetToolTip(YN8, -1 * YLblValues(7))
            ToolTip1.SetToolTip(YN9, -1 * YLblValues(8))
        Catch ex As Exception
        End Try
    End Sub

    ' Instaling Y axis's values in a quad Function
    Private Sub Install_Y(ByVal Max_Value As Double)
        ' The divisor is fixed at 9, so Max_Value is the ninth and top label; the Quad_1R case
        ' pairs it with a y scale of 180 / max_Y pixels.
        Try
            ' Geting the values
            For i As Integer = 0 To 8
                YLblValues(i) = ((i + 1) * Math.Abs(Max_Value)) / 9
            Next
            ' Installing the values to the up
            YP1.Text = YLblValues(0).ToString("#.##") : YP2.Text = YLblValues(1).ToString("#.##")
            YP3.Text = YLblValues(2).ToString("#.##") : YP4.Text = YLblValues(3).ToString("#.##")
            YP5.Text = YLblValues(4).ToString("#.##") : YP6.Text = YLblValues(5).ToString("#.##")
            YP7.Text = YLblValues(6).ToString("#.##") : YP8.Text = YLblValues(7).ToString("#.##")
            YP9.Text = YLblValues(8).ToString("#.##")
            ToolTip1.SetToolTip(YP1, YLblValues(0)) : ToolTip1.SetToolTip(YP2, YLblValues(1))
            ToolTip1.SetToolTip(YP3, YLblValues(2)) : ToolTip1.SetToolTip(YP4, YLblValues(3))
            ToolTip1.SetToolTip(YP5, YLblValues(4)) : ToolTip1.SetToolTip(YP6, YLblValues(5))
            ToolTip1.SetToolTip(YP7, YLblValues(6)) : ToolTip1.SetToolTip(YP8, YLblValues(7))
            ToolTip1.SetToolTip(YP9, YLblValues(8))

            ' Installing the values to the down
            YN1.Text = CDbl(YP1.Text) * -1 : YN2.Text = CDbl(YP2.Text) * -1
            YN3.Text = CDbl(YP3.Text) * -1 : YN4.Text = CDbl(YP4.Text) * -1
            YN5.Text = CDbl(YP5.Text) * -1 : YN6.Text = CDbl(YP6.Text) * -1
            YN7.Text = CDbl(YP7.Text) * -1 : YN8.Text = CDbl(YP8.Text) * -1
            YN9.Text = CDbl(YP9.Text) * -1
            ToolTip1.SetToolTip(YN1, -1 * YLblValues(0)) : ToolTip1.SetToolTip(YN2, -1 * YLblValues(1))
            ToolTip1.SetToolTip(YN3, -1 * YLblValues(2)) : ToolTip1.SetToolTip(YN4, -1 * YLblValues(3))
            ToolTip1.SetToolTip(YN5, -1 * YLblValues(4)) : ToolTip1.SetToolTip(YN6, -1 * YLblValues(5))
            ToolTip1.SetToolTip(YN7, -1 * YLblValues(6)) : ToolTip1.SetToolTip(YN8, -1 * YLblValues(7))
            ToolTip1.SetToolTip(YN9, -1 * YLblValues(8))
        Catch : End Try
    End Sub

#End Region

    ''' <summary>
    ''' Gives a step about a tenth of the value's size: up to 0.0009 gives 0.00001, then each
    ''' tenfold band up to 9 gives 0.0001, 0.001, 0.01 and 0.1, and anything above 9 gives 1. A
    ''' value of 0.5 yields 0.01; a value of 50 yields 1.
    ''' </summary>
    Private Function slct_stp(ByVal slctd_value As Double) As Single
        Try
            ' selecting the stp used in graphing
            If slctd_value <= 0.0009 Then
                Return 0.00001
            ElseIf slctd_value <= 0.009 Then
                Return 0.0001
            ElseIf slctd_value <= 0.09 Then
                Return 0.001
            ElseIf slctd_value <= 0.9 Then
                Return 0.01
            ElseIf slctd_value <= 9 Then
                Return 0.1
            Else
                Return 1
            End If
        Catch : End Try
    End Function

    ''' <summary>
    ''' Inverts the plotting scale: pixel offsets from (275, 200) are multiplied by edge value / 275
    ''' in x and edge value / -200 in y, negative because screen y grows downward. After Graph with
    ''' XMax = 18 the x edge value is 20, so a pointer at x = 330 reads (330 - 275) * 20 / 275 = 4.
    ''' </summary>
    Private Sub lattice_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove, MyBase.MouseMove
        If Show_PointerLocation Then
            Dim txt As String
            Dim pointerlocationX As Double = (e.Location.X - 275) * (Pblc_locationX / 275)
            Dim pointerlocationY As Double = (e.Location.Y - 200) * (pblc_locationY / -200)
            txt = pointerlocationX.ToString("0.####") & " , " & pointerlocationY.ToString("0.####")
            ToolTip1.SetToolTip(sender, txt)
            Exit Sub
        End If
        ToolTip1.SetToolTip(sender, Nothing)
    End Sub

    ''' <summary>
    ''' Sets up a blank plot: two coincident points so Graph_Paint has a line to draw, labels 1 to 9
    ''' on both axes, Panel1 filling the 550 by 400 area at the back with the background image, and
    ''' the label panels in front.
    ''' </summary>
    Private Sub Lattice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReDim Pnt(1)
        Pnt(0) = New Point(0, 0)
        Pnt(1) = New Point(0, 0)
        ' setting the values right
        Install_X(1, 1)
        Install_Y(1, 1)
        Panel1.Location = New Point(0, 0)
        Panel1.Size = New Size(550, 400)
        Panel1.Visible = True
        Panel1.SendToBack()
        Panel1.BackgroundImage = Back_Image

        Panel2.BringToFront()
        Panel3.BringToFront()
        Panel4.BringToFront()
        Panel5.BringToFront()
    End Sub

    'ROUTE Changing User Label's Color 
    Public Sub Change_LabelColor()
        ' Sets ForeColor on every child of the four label panels through late binding, so each
        ' child needs a ForeColor property; Graph_Paint calls it on every paint, so a new
        ' Label_Color shows after the next repaint.
        For Each lbl As Object In Panel2.Controls
            lbl.forecolor = Label_Color
        Next

        For Each lbl As Object In Panel3.Controls
            lbl.forecolor = Label_Color
        Next

        For Each lbl As Object In Panel4.Controls
            lbl.forecolor = Label_Color
        Next

        For Each lbl As Object In Panel5.Controls
            lbl.forecolor = Label_Color
        Next
    End Sub

#Region "Saving_Related Things"
    ' this subroutine is used to paint in the righet panel in saving
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        ' Runs the full Graph_Paint, label visibility and colouring included, on every repaint of
        ' Panel1.
        Graph_Paint()
    End Sub

    ' this subroutien is to calculate the values of lattice to complex number
    Public Function Cmplx_Grph(ByVal a As Double, ByVal b As Double) As Single
        ' Draws a + bi as a vector from the origin; both axes share one scale, with the larger of
        ' |a| and |b| on tick 5 to 7. For a = 3, b = 4, value_Rnd = 5 the labels run 0.8 to 7.2
        ' and the tip lands at about (378, 100).
        value_Rnd = Rnd.Next(5, 8)
        ReDim Pnt(1)
        Pnt(0) = New Point(275, 200)
        ' figuring out the maximum value
        Dim max_value As Double
        max_value = Math.Max(Math.Abs(a), Math.Abs(b))
        Install_X(max_value, value_Rnd)
        Install_Y(max_value, value_Rnd)
        ' These locals shadow the fields of the same name and hold offsets from the origin, with Y
        ' positive upward.
        Dim X_loc As Double = a * value_Rnd * 27.5 / Math.Abs(max_value)
        Dim Y_loc As Double = b * value_Rnd * 20 / Math.Abs(max_value)
        Pnt(1) = New Point(CInt(275 + X_loc), CInt(200 - Y_loc))

        Line_color = Color.Blue
        Line_Thickness = 2.5

        ' The angle comes from the pixel offsets, and the quadrant checks below shift it: second
        ' and third quadrants add 180, the fourth adds 360. For a = -1, b = 1 with value_Rnd = 5,
        ' atan(100 / -137.5) is about -36 degrees, so the result is about 144.
        angle = 180 * Math.Atan(Y_loc / X_loc) / Math.PI

        ' getting the argument
        If a >= 0 And b >= 0 Then

        ElseIf a <= 0 And b >= 0 Then
            ' When a is 0 the division yields an infinity whose arctangent is plus or minus 90
            ' degrees, so vertical vectors end at 90 or 270.
            angle += 180
        ElseIf a >= 0 And b <= 0 Then
            angle += 360
        ElseIf a <= 0 And b <= 0 Then
            angle += 180
        End If

        ' The marker sits on the vector's tip and shows the number in a + bi form.
        BtnCmplx.Visible = True     ' the visible and location of button 
        BtnCmplx.Location = New Point(CInt(Pnt(1).X - 3), CInt(Pnt(1).Y - 3))
        ToolTip1.SetToolTip(BtnCmplx, a & " + " & b & "i")
        Line_color = Color.RoyalBlue
        ' These settings outlive the call: pointer readout and markers stay off for later Graph
        ' calls until a caller turns them back on.
        Show_PointerLocation = False
        Line_Thickness = 2
        show_roots = False
        ' Makes Graph_Paint add the arc; both Graph overloads clear it.
        Is_Complex = True
        Graph_Paint()
        ' The returned angle is the same value used for the arc, in degrees.
        Return angle
    End Function
#End Region

#Region "Printing & saving"

    ''' <summary>
    ''' If the chosen name contains none of the listed extensions anywhere in it, .jpg is appended,
    ''' and the image is written as JPEG through FrmImage.SaveFormImage. The dialog's file name is
    ''' reset to the default afterwards whether or not the user saved.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        Try
            If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' for file to save it as please in .jpg , .jpeg , .jpe , .jif , .jfif , .jfi
                If Not SFD.FileName.Contains(".jpg") And _
                    Not SFD.FileName.Contains(".jpeg") And _
                    Not SFD.FileName.Contains(".jpe") And _
                    Not SFD.FileName.Contains(".jif") And _
                    Not SFD.FileName.Contains(".jfif") And _
                    Not SFD.FileName.Contains(".jfi") Then
                    ' A name such as graph becomes graph.jpg.
                    SFD.FileName += ".jpg"
                End If
                FrmImage.SaveFormImage(Me, SFD.FileName, False, System.Drawing.Imaging.ImageFormat.Jpeg)
            End If
            With SFD
                .FileName = "EUpic.jpg"
            End With
        Catch ex As Exception
            MessageBox.Show("Error encountered while saving image, please try again.", _
                            "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Gets an image of the form from FrmImage.GetFormImage, keeps it in FrmImage.m_PrintBitmap,
    ''' puts it on the clipboard and beeps; any exception is silently ignored.
    ''' </summary>
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Try
            FrmImage.m_PrintBitmap = FrmImage.GetFormImage(Me, False)
            My.Computer.Clipboard.SetImage(FrmImage.m_PrintBitmap)
            Beep()
        Catch ex As Exception
        End Try
    End Sub

#End Region


End Class
