''' <summary>
''' Shows a number-line picture and root labels for a linear or quadratic case by swapping the
''' form's background image and the visibility and text of three labels. represent_linear picks
''' between two images by the sign of b and shows R in Label1. represent_Quadratic picks by the sign
''' of sn how many labels show, then by the sign of a which image to use.
''' </summary>
Public Class NumberLine

    Public Sub represent_linear(ByVal b As Double, ByVal R As Double)
        ' When b is zero neither branch runs, so the image and labels keep whatever an earlier
        ' call set.
        If b > 0 Then
            Me.BackgroundImage = My.Resources.NL1
            ' The "0.##" format keeps at most two decimals and drops trailing zeros, so 2.5 shows
            ' "2.5" and 1.006 shows "1.01".
            Label1.Text = R.ToString("0.##")
            Label1.Visible = True
            Label2.Visible = False
            Label3.Visible = False
        ElseIf b < 0 Then
            Me.BackgroundImage = My.Resources.NL2
            Label1.Text = R.ToString("0.##")
            Label1.Visible = True
            Label2.Visible = False
            Label3.Visible = False
        End If

    End Sub

    Public Sub represent_Quadratic(ByVal a As Double, ByVal r1 As Double, ByVal r2 As Double, ByVal sn As Double)
        If sn > 0 Then
            Label1.Visible = False
            Label2.Visible = True
            Label3.Visible = True
            ' When a is zero no case matches, so the visibility has already changed but the image
            ' and label texts stay from an earlier call.
            Select Case a
                Case Is > 0
                    Me.BackgroundImage = My.Resources.NL3
                    Label2.Text = r1.ToString("0.##")
                    Label3.Text = r2.ToString("0.##")

                Case Is < 0
                    Me.BackgroundImage = My.Resources.NL4
                    Label2.Text = r1.ToString("0.##")
                    Label3.Text = r2.ToString("0.##")
            End Select
        ElseIf sn < 0 Then
            Label1.Visible = False
            Label2.Visible = False
            Label3.Visible = False
            Select Case a
                Case Is > 0
                    'Equation Does not touche X-axis
                    Me.BackgroundImage = My.Resources.NL5
                Case Is < 0
                    'Equation Does not touche X-axis
                    Me.BackgroundImage = My.Resources.NL6
            End Select
        ElseIf sn = 0 Then
            ' When sn is zero only r1 is shown, in Label1, and r2 is ignored.
            Label1.Visible = True
            Label2.Visible = False
            Label3.Visible = False
            Select Case a
                Case Is > 0
                    Me.BackgroundImage = My.Resources.NL7
                    Label1.Text = r1.ToString("0.##")
                Case Is < 0
                    Me.BackgroundImage = My.Resources.NL8
                    Label1.Text = r1.ToString("0.##")
            End Select
        End If

    End Sub
End Class
