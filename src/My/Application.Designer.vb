Namespace My
    ''' <summary>
    ''' The program starts through My.Application, whose main window is Form1.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Equation_Untie.Form1
        End Sub
    End Class
End Namespace
