' Shows the graph of a constant, linear or quadratic function. It picks one of many prebuilt
' pictures for the PB picture box from the signs of the coefficients and of the values derived
' from them, then moves the P1, P2 and V marker controls over the points of interest and gives
' each a coordinate tooltip. Each Draw_ function recomputes the shared fields, takes one branch,
' calls show_V or show_all to set marker visibility, and returns text saying where the function
' increases or decreases. The form's menu clears the picture, saves the form as a JPEG, or copies
' it to the clipboard.
Imports System.Math
Public Class Graphing
    'Variables for our Calculations
    Private prd, disc, Vx, Vy, R1, R2, Y1, Y2 As Double
    ''' <summary>
    ''' Monotonicity text returned by every Draw_ function. Because it is a field, a call that
    ''' matches no branch returns the text left by the previous call, and that call's picture and
    ''' markers also stay as they were.
    ''' </summary>
    Private mono As String

    ''' <summary>
    ''' a must not be zero. For a = 1, b = -5, c = 6: disc = 1, R1 = 3, R2 = 2, prd = 6, Vx = 2.5
    ''' and Vy = -0.25, which matches Case1.
    ''' </summary>
    Function Draw_Quad(ByVal a As Double, ByVal b As Double, ByVal c As Double) As String
        'Calculate Discriminant, Prod of Roots, R1, R2 
        disc = b ^ 2 - 4 * a * c
        ' When disc < 0, Sqrt returns NaN, so R1, R2 and prd are NaN and every comparison on them
        ' is False. That is why the branches for negative disc never test prd.
        R1 = (-b + Sqrt(disc)) / (2 * a) : Y1 = 0 : R2 = (-b - Sqrt(disc)) / (2 * a) : Y2 = 0
        ' The sign of the product of the roots splits the disc > 0 cases. Positive means both
        ' roots lie on one side of zero, and Vx then says which side. Negative means one root on
        ' each side. Zero means one root is the origin. Example a = 1, b = -2, c = -3: roots 3 and
        ' -1, prd = -3, Vx = 1, Vy = -4, which selects case 17.
        prd = (R1 * R2)
        ' The vertex is taken from a and b directly rather than from the roots, so it stays real
        ' when disc < 0.
        Vx = (-b) / (2 * a) : Vy = a * Vx ^ 2 + b * Vx + c
        'Draw based on necessary conditions

        'Case1 
        If disc > 0 And a > 0 And prd > 0 And Vx > 0 Then


            ' Marker positions are pixel coordinates fitted to the chosen picture. Root markers
            ' always sit on row 196, and in every branch of this function and Draw_SemiQuad, P1 is
            ' placed to the right of P2. The tooltip code after the branches relies on that order.
            P1.Location = New Point(459, 196)
            P2.Location = New Point(360, 196)
            V.Location = New Point(411, 275)
            show_all()
            PB.Image = My.Resources.Case1
            ' For a > 0 the parabola opens upward, so the text says it decreases left of the
            ' vertex and increases right of it. Every a < 0 branch swaps the two words, so the
            ' text depends only on the sign of a.
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["

            'Case 2
        ElseIf disc = 0 And a > 0 And Vx > 0 And Vy = 0 Then

            ' With disc = 0 the single root equals Vx, so only the vertex marker is shown, on row
            ' 196. The Vy = 0 test is exact. For example, a = 1, b = -2, c = 1 gives disc = 0, Vx
            ' = 1, Vy = 0 and lands here.
            V.Location = New Point(413, 196)
            show_V()
            PB.Image = My.Resources.Case2
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            'Case 3
        ElseIf disc < 0 And a > 0 And Vx > 0 And Vy > 0 Then
            ' With disc < 0 the roots are NaN, so show_V hides both root markers and only the
            ' vertex is placed. The sign of Vy decides whether it is drawn above or below row 196,
            ' at 169 here against 373 in case 7.
            V.Location = New Point(411, 169)

            show_V()
            PB.Image = My.Resources.Case3
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            'case 4
        ElseIf disc > 0 And a < 0 And prd > 0 And Vx > 0 Then

            ' For a < 0, dividing by 2 * a reverses the order, so R1 < R2 here. Example a = -1, b
            ' = 5, c = -6: R1 = 2, R2 = 3, prd = 6, Vx = 2.5, Vy = 0.25.
            P1.Location = New Point(457, 196)
            P2.Location = New Point(350, 196)
            V.Location = New Point(400, 106)
            show_all()
            PB.Image = My.Resources.Case4
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
            'Case 5
        ElseIf disc = 0 And a < 0 And Vx > 0 And Vy = 0 Then
            V.Location = New Point(408, 196)
            show_V()
            PB.Image = My.Resources.Case5
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
            'Case 6
        ElseIf disc < 0 And a < 0 And Vx > 0 And Vy > 0 Then
            V.Location = New Point(403, 8)

            show_V()
            PB.Image = My.Resources.Case6
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["

            'case 7
        ElseIf disc < 0 And a > 0 And Vx > 0 And Vy < 0 Then
            V.Location = New Point(412, 373)

            show_V()
            PB.Image = My.Resources.Case7
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["

            'Case 8
        ElseIf disc < 0 And a < 0 And Vx > 0 And Vy < 0 Then
            V.Location = New Point(403, 211)

            show_V()
            PB.Image = My.Resources.Case8
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["

            'case 9
        ElseIf disc > 0 And a < 0 And prd > 0 And Vx < 0 Then
            ' Both roots are negative here. Example a = -1, b = -5, c = -6: roots -3 and -2, prd =
            ' 6, Vx = -2.5. The markers move to the left part of the picture.
            P1.Location = New Point(181, 196)
            P2.Location = New Point(91, 196)
            V.Location = New Point(135, 132)
            show_all()

            PB.Image = My.Resources.case9
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
            'case 10
        ElseIf disc > 0 And a > 0 And prd > 0 And Vx < 0 Then
            P1.Location = New Point(188, 196)
            P2.Location = New Point(93, 196)
            V.Location = New Point(142, 266)
            show_all()
            PB.Image = My.Resources.case10
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            'Case 11
        ElseIf disc = 0 And a > 0 And Vx < 0 And Vy = 0 Then
            V.Location = New Point(130, 196)
            show_V()
            PB.Image = My.Resources.case11
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["

            'Case 12
        ElseIf disc = 0 And a < 0 And Vx < 0 And Vy = 0 Then
            V.Location = New Point(126, 196)

            show_V()
            PB.Image = My.Resources.case12
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["

            'case 13
        ElseIf disc < 0 And a > 0 And Vx < 0 And Vy > 0 Then
            V.Location = New Point(131, 177)

            show_V()
            PB.Image = My.Resources.case13
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            'case 14
        ElseIf disc < 0 And a < 0 And Vx < 0 And Vy > 0 Then
            V.Location = New Point(120, 13)

            show_V()
            PB.Image = My.Resources.case14
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["

            'case 15
        ElseIf disc < 0 And a < 0 And Vx < 0 And Vy < 0 Then
            V.Location = New Point(123, 216)

            show_V()
            PB.Image = My.Resources.case15
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
            'Case 16
        ElseIf disc < 0 And a > 0 And Vx < 0 And Vy < 0 Then
            V.Location = New Point(131, 382)

            show_V()
            PB.Image = My.Resources.case16
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["

            'case 17
        ElseIf disc > 0 And a > 0 And prd < 0 And Vx > 0 Then
            ' Negative prd means the roots straddle zero. Vx only chooses which picture and marker
            ' offsets apply.
            P1.Location = New Point(332, 196)
            P2.Location = New Point(245, 196)
            V.Location = New Point(290, 257)

            show_all()

            PB.Image = My.Resources.case17
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            'case 18
        ElseIf disc > 0 And a < 0 And prd < 0 And Vx > 0 Then
            P1.Location = New Point(341, 196)
            P2.Location = New Point(228, 196)
            V.Location = New Point(281, 95)
            show_all()

            PB.Image = My.Resources.case18
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["

            'case 19
        ElseIf disc > 0 And a > 0 And prd < 0 And Vx < 0 Then
            P1.Location = New Point(296, 196)
            P2.Location = New Point(209, 196)
            V.Location = New Point(253, 256)

            show_all()

            PB.Image = My.Resources.case19
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["

            'Case 20
        ElseIf disc > 0 And a < 0 And prd < 0 And Vx < 0 Then
            P1.Location = New Point(305, 196)
            P2.Location = New Point(192, 196)
            V.Location = New Point(246, 95)
            show_all()

            PB.Image = My.Resources.case20
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
            'case 27
        ElseIf disc > 0 And a > 0 And prd = 0 And Vx < 0 Then
            ' prd = 0 means one root is exactly zero. Example a = 1, b = 2, c = 0: R1 = 0, R2 =
            ' -2, and the product is -0, which still compares equal to 0. Vx = -1, so this is case
            ' 27. The zero root lands on column 271, the same column Draw_Linear uses for its
            ' y-intercept marker.
            P1.Location = New Point(271, 196)
            P2.Location = New Point(168, 196)
            V.Location = New Point(222, 279)
            show_all()
            PB.Image = My.Resources.case27
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["

            'case 28
        ElseIf disc > 0 And a > 0 And prd = 0 And Vx > 0 Then
            P1.Location = New Point(373, 196)
            P2.Location = New Point(271, 196)
            V.Location = New Point(324, 279)
            show_all()
            PB.Image = My.Resources.case28
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            'Case 29
        ElseIf disc > 0 And a < 0 And prd = 0 And Vx > 0 Then
            P1.Location = New Point(372, 196)
            P2.Location = New Point(271, 196)
            V.Location = New Point(321, 118)
            show_all()
            PB.Image = My.Resources.case29
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
            'Case 30
        ElseIf disc > 0 And a < 0 And prd = 0 And Vx < 0 Then
            ' No branch in this chain tests Vx = 0, so input with b = 0 matches nothing here.
            ' Draw_SemiQuad takes that form.
            P1.Location = New Point(271, 196)
            P2.Location = New Point(172, 196)
            V.Location = New Point(221, 118)
            show_all()
            PB.Image = My.Resources.case30
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["


        End If


        'Set ToolTip

        If R1 > R2 Then

            ' P1 is the right-hand marker, so it gets the larger root. For a > 0 that is R1. For a
            ' < 0 it is R2, and the Else branch runs. When disc < 0 the NaN comparison is False,
            ' so the Else branch sets tooltips on markers show_V has hidden. Y1 and Y2 are always
            ' 0.
            ToolTip1.SetToolTip(P1, "(" & R1.ToString("0.##") & "," & Y1 & ")")
            ToolTip1.SetToolTip(P2, "(" & R2.ToString("0.##") & "," & Y2 & ")")

        Else

            ToolTip1.SetToolTip(P1, "(" & R2.ToString("0.##") & "," & Y2 & ")")
            ToolTip1.SetToolTip(P2, "(" & R1.ToString("0.##") & "," & Y1 & ")")

        End If

        ' The vertex tooltip is set on every call, including one that matched no branch.
        ToolTip1.SetToolTip(V, "(" & Vx.ToString("0.##") & "," & Vy.ToString("0.##") & ")")

        Return mono
    End Function

    ''' <summary>
    ''' Handles a x^2 + c, whose vertex is always (0, c) and whose roots are plus and minus Sqrt(-c
    ''' / a). Example a = 1, c = -4: R1 = 2, R2 = -2, Vy = -4, case 21. When a and c share a sign,
    ''' -c / a is negative and Sqrt gives NaN, so those branches show only V.
    ''' </summary>
    Function Draw_SemiQuad(ByVal a As Double, ByVal c As Double) As String


        R1 = Sqrt(-c / a) : R2 = -1 * Sqrt(-c / a)
        Vx = 0 : Vy = c
        ' case 1 
        If a > 0 And c < 0 Then
            P1.Location = New Point(318, 196)
            P2.Location = New Point(218, 196)
            V.Location = New Point(271, 277)
            show_all()

            PB.Image = My.Resources.case21

            ' Vx is 0 in this function, so the text reads ]-∞,0[ and then ]0,∞[.
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            ' case 2
        ElseIf a > 0 And c > 0 Then
            V.Location = New Point(271, 172)

            show_V()

            PB.Image = My.Resources.case22
            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["
            ' Case 3
        ElseIf a < 0 And c < 0 Then
            V.Location = New Point(270, 214)
            show_V()

            PB.Image = My.Resources.case23
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["

            'case 4
        ElseIf a < 0 And c > 0 Then
            P1.Location = New Point(325, 196)
            P2.Location = New Point(220, 196)
            V.Location = New Point(271, 113)
            show_all()
            PB.Image = My.Resources.case24
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
            ' case 25
        ElseIf a > 0 And c = 0 Then
            ' With c = 0 the only root is the origin, so only V is shown. It sits at the same spot
            ' Draw_Linear uses for the origin.
            V.Location = New Point(269, 194)
            show_V()
            PB.Image = My.Resources.case25

            mono = "Decrease ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Increase ; x ϵ ]" & Vx & ",∞["


        ElseIf a < 0 And c = 0 Then
            V.Location = New Point(269, 194)
            show_V()
            PB.Image = My.Resources.case26
            mono = "Increase ; x ϵ ]-∞," & Vx.ToString("0.###") & "[" & vbNewLine & "Decrease ; x ϵ ]" & Vx & ",∞["
        End If

        ' These tooltips are set even when the root markers are hidden. R1 is never negative and
        ' P1 is the right-hand marker, so no ordering test is needed here, unlike in Draw_Quad.
        ToolTip1.SetToolTip(P1, "(" & R1.ToString("0.##") & "," & 0 & ")")
        ToolTip1.SetToolTip(P2, "(" & R2.ToString("0.##") & "," & 0 & ")")
        ToolTip1.SetToolTip(V, "(" & Vx.ToString("0.##") & "," & Vy & ")")

        Return mono
    End Function

    ''' <summary>
    ''' Handles y = m x + c. P1 marks the y-intercept (0, c) on column 271 and P2 marks the
    ''' x-intercept (-c / m, 0) on row 196. Example m = -2, c = 4: tooltips (0,4) and (2,0), picture
    ''' Linier1. m = 0 matches no branch.
    ''' </summary>
    Function Draw_Linear(ByVal m As Double, ByVal c As Double) As String


        Vx = c : Vy = -c / m

        If m < 0 And c > 0 Then
            P1.Location = New Point(271, 75)
            P2.Location = New Point(392, 196)
            PB.Image = My.Resources.Linier1
            show_all()
            ' show_all also makes V visible, so V is hidden again right after it. When c is
            ' non-zero, the intercepts are the only points marked.
            V.Visible = False
            mono = "Decrease in R"


        ElseIf m < 0 And c < 0 Then
            P1.Location = New Point(271, 318)
            P2.Location = New Point(146, 196)
            PB.Image = My.Resources.Linier2
            show_all()
            V.Visible = False
            mono = "Decrease in R"
        ElseIf m > 0 And c < 0 Then
            P1.Location = New Point(271, 318)
            P2.Location = New Point(394, 196)
            PB.Image = My.Resources.Linier3
            show_all()
            V.Visible = False
            mono = "Increase in R"
        ElseIf m > 0 And c > 0 Then
            P1.Location = New Point(271, 74)
            P2.Location = New Point(149, 196)
            PB.Image = My.Resources.Linier4
            show_all()
            V.Visible = False
            mono = "Increase in R"
        ElseIf m > 0 And c = 0 Then
            ' With c = 0 the line passes through the origin, so both intercepts coincide and only
            ' V is shown there.
            V.Location = New Point(269, 194)
            PB.Image = My.Resources.Linier5
            show_V()
            mono = "Increase in R"
        ElseIf m < 0 And c = 0 Then
            V.Location = New Point(269, 194)
            PB.Image = My.Resources.Linier6
            show_V()
            mono = "Decrease in R"
        End If

        ToolTip1.SetToolTip(P1, "(" & 0 & "," & Vx.ToString("0.##") & ")")
        ToolTip1.SetToolTip(P2, "(" & Vy.ToString("0.##") & "," & 0 & ")")
        ' V always reports the origin, but it is visible only in the c = 0 branches.
        ToolTip1.SetToolTip(V, "(" & 0 & "," & 0 & ")")
        Return mono
    End Function

    ''' <summary>
    ''' Handles y = c with a single marker on the vertical axis. c = 0 matches neither branch, so
    ''' the picture and marker keep their previous state while the text and tooltip still update.
    ''' </summary>
    Function Draw_Constant(ByVal c As Double) As String
        If c > 0 Then
            V.Location = New Point(271, 91)
            show_V()
            PB.Image = My.Resources.Const1
        ElseIf c < 0 Then
            V.Location = New Point(271, 301)
            show_V()
            PB.Image = My.Resources.Const2
        End If
        mono = "Constant in R"
        ' The tooltip writes c with the default conversion, unformatted.
        ToolTip1.SetToolTip(V, "(" & 0 & "," & c & ")")
        Return mono
    End Function

    ''' <summary>
    ''' Hides both root markers and shows the vertex. Callers that need no vertex hide V afterwards,
    ''' as Draw_Linear and the Clear handler do.
    ''' </summary>
    Private Sub show_V()
        P1.Visible = False
        P2.Visible = False
        V.Visible = True
    End Sub
    ''' <summary>
    ''' Shows all three markers. Each caller sets their locations earlier in the same branch.
    ''' </summary>
    Private Sub show_all()
        P1.Visible = True
        P2.Visible = True
        V.Visible = True
    End Sub
    Private Sub Graph_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Markers stay hidden until a Draw_ function shows them with its picture, which may come
        ' first: Load runs only when the tab is first shown. The labels stay hidden.
        If PB.Image Is Nothing Then P1.Visible = False : P2.Visible = False : V.Visible = False
        LblP1.Visible = False : LblP2.Visible = False : LblV.Visible = False


        ' Stretches the picture box over the whole form from its top-left corner, so the pictured
        ' graph fills the form.
        PB.Size = Me.Size
        PB.Location = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' Removes both the image and the background image, then hides all three markers: show_V hides
    ''' P1 and P2, and V is hidden after it. The tooltips and shared fields stay as they were.
    ''' </summary>
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        PB.Image = Nothing
        PB.BackgroundImage = Nothing
        show_V()
        V.Visible = False

    End Sub

    'Save Image 
    Private Sub SaveImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveImageToolStripMenuItem.Click
        ' Only an OK result from the dialog leads to a save.
        If SFD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A name containing any of these extensions anywhere in its path is kept as it is.
            ' Otherwise .jpg is appended, so "plot" becomes "plot.jpg". The file is written as
            ' JPEG whatever the name.
            If SFD.FileName.Contains(".jpg") = False And _
                SFD.FileName.Contains(".jpeg") = False And _
                SFD.FileName.Contains(".jpe") = False And _
                SFD.FileName.Contains(".jif") = False And _
                SFD.FileName.Contains(".jfif") = False And _
                SFD.FileName.Contains(".jfi") = False Then

                SFD.FileName = SFD.FileName & ".jpg"

            End If


            'Saving
            FrmImage.SaveFormImage(Me, SFD.FileName, False, System.Drawing.Imaging.ImageFormat.Jpeg)

        End If
        ' This runs after both a save and a cancel, so the next dialog always starts from this
        ' default name.
        SFD.FileName = "EUpic.jpg"
    End Sub

    'Copy Image 
    Private Sub CopyToClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToClipboardToolStripMenuItem.Click
        'Get Image
        FrmImage.m_PrintBitmap = FrmImage.GetFormImage(Me, False)
        'Put in  the clipboard
        My.Computer.Clipboard.SetImage(FrmImage.m_PrintBitmap)
        'Notify 
        Beep()
    End Sub

End Class
