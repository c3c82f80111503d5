Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows from a test as a user would: shows Form1, types into its boxes,
''' and answers the message boxes and dialogs that the program opens.
''' </summary>
Module Ui
    ''' <summary>A shown main window, with the About splash already gone.</summary>
    Function ShowForm1() As Equation_Untie.Form1
        Dim f As New Equation_Untie.Form1
        f.Show()
        Application.DoEvents()
        Invoke(f, "Start_Tick", Nothing, EventArgs.Empty)
        Return f
    End Function

    ''' <summary>Calls one of the program's own private handlers.</summary>
    Function Invoke(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Return target.GetType.GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' Presses each key in a text box: its KeyPress handlers run, and a key that they leave is
    ''' typed at the caret.
    ''' </summary>
    Sub Press(ByVal box As TextBox, ByVal keys As String)
        For Each k As Char In keys
            Dim e As New KeyPressEventArgs(k)
            GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
            If e.KeyChar = ChrW(8) Then
                If box.SelectionStart > 0 Then box.Text = box.Text.Remove(box.SelectionStart - 1, 1) : box.Select(box.TextLength, 0)
            ElseIf e.KeyChar <> ChrW(0) Then
                box.SelectedText = e.KeyChar
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the action; each modal window it opens, the newest first, is handed in turn to the next step, which does
    ''' what a user would there. Returns the captions of the windows handled.
    ''' </summary>
    Function Answer(ByVal action As Action, ParamArray steps() As Action(Of Form)) As List(Of String)
        Dim captions As New List(Of String)
        Dim handled As New List(Of Form)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               Dim last As Form = Nothing
                               For Each f As Form In Application.OpenForms
                                   If f.Modal AndAlso f.Visible Then last = f
                               Next
                               If last IsNot Nothing AndAlso Not handled.Contains(last) AndAlso captions.Count < steps.Length Then
                                   handled.Add(last)
                                   captions.Add(last.Text)
                                   steps(captions.Count - 1)(last)
                               End If
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return captions
    End Function

    ''' <summary>
    ''' Moves the X pointer to a point of the control and clicks the mouse button there (1 left,
    ''' 3 right), as a user's hand would, then lets the program answer. A menu that holds the
    ''' program in a loop of its own is closed with Escape after two seconds.
    ''' </summary>
    Sub ClickAt(ByVal c As Control, ByVal p As Point, ByVal button As Integer)
        Dim s = c.PointToScreen(p)
        Dim guard As New Timer With {.Interval = 2000}
        AddHandler guard.Tick, Sub()
                                   guard.Stop()
                                   Process.Start("xdotool", "key Escape").WaitForExit()
                               End Sub
        guard.Start()
        Using x = Process.Start("xdotool", String.Format("mousemove {0} {1} click {2}", s.X, s.Y, button))
            While Not x.HasExited
                Application.DoEvents()
            End While
        End Using
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(25)
        Next
        guard.Stop()
    End Sub

    ''' <summary>A step that closes the window with the given answer.</summary>
    Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>How many pixels of the image are dark, as the curve is.</summary>
    Function DarkPixels(ByVal img As Bitmap, ByVal area As Rectangle) As Integer
        Dim n As Integer
        For x As Integer = area.Left To Math.Min(area.Right, img.Width) - 1
            For y As Integer = area.Top To Math.Min(area.Bottom, img.Height) - 1
                If img.GetPixel(x, y).GetBrightness < 0.3 Then n += 1
            Next
        Next
        Return n
    End Function
End Module
