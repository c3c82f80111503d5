''' <summary>
''' Shows help topics. Picking a node in the tree looks up one of the constant help texts by the
''' node's Name and shows it in TextBox1, after turning the escape markers in that text into real
''' line breaks and tabs. Two picture boxes open web pages in the default browser, and the OK button
''' closes the dialog.
''' </summary>
Public Class HelpDialog
    ''' <summary>
    ''' Visual Basic string literals have no escape sequences, so the \n and \t in these texts are
    ''' plain two-character markers. They only become a line break and a tab when
    ''' TreeView1_AfterSelect rewrites them, so any new help text must use the same markers or be
    ''' built with vbCrLf and vbTab directly.
    ''' </summary>
    Private Const Write_Text As String = "First you have to write the equation in one of these forms:\n\t-c | example : 9\n\t-mx | example : 2x\n\t-mx+c | example : 2x+9\n\t-ax² | example : 2x²\n\t-ax²+c | example : 2x²-9\n\t-ax²+bx | example : 2x²+9x\n\t-ax²+bx+c | example : x²+5x+6\nThen click on solve to draw the graph and get the solution with the number line.\n\nNOTE:\nYou can write the equation using the keyboard or usnig the buttons.and you can write x² by clicking on Shift + x"
    Private Const Solution_Text As String = "After clicking on solve you will get the interval in which this function belongs to, and you will get the solution and factors of the function with the number line mentioning the positive and the negative areas."
    Private Const Graph_Text As String = "After Solving the equation you'll be able to see the graph of the function whether it's a constant , linear or quadratic equation.\nAnd there are some options that might be useful which you'll find by making a right click on the graph area and these options are:\n\t-Clear: it clear the square lattice and make it empty.\n\t-Save image: It saves the image in the destination you select with JPEG extension.\n\t-Copy to clipboard: It copies the image of the current drawn function to the clipboard with JPEG extension.\n\nNOTES:\Write_Text-The lattice isn't numbered, so the drawn functions aren't with the exact dimensions of the real function, but it's drawn with the same shape and directions.\n\Solution_Text-You will find the points of the solution of the function and the vertex of the quadratic ones as Red points on the representation of the function, and you can get the coordinates of this points by moving the mouse pointer on it."
    Private Const Table_Text As String = "There are couple of more options available for you, one of them is Making a table for your equation by which you'll give the program three numbers which are :\n\t-Start with: In this text-box you will enter the number you want to start counting with. \n\t-End with: In this text-box you will enter the number you want to end counting with.\n\t-Step: In this text-box you will enter the number you want to be added to the Starting number each time until reaching the End number.\n\nAfter giving these three numbers, the program will count from thee starting number till reaching the ending number with the step you entered, and it will make substitution in every adding operation and get the value of ƒ(x) and put it the table.\n\nNOTE:\nYou can copy any cell of the table by selecting it and making a right click and clicking on Copy.This will copy the cell content as text."
    Private Const Print_Text As String = "There are couple of more options available for you, one of them is printing. And you can print the solution with the graph by clicking on print after clicking solve.And it will open a preview dialog to allow you to see the shape of the paper after printing."
    Private Const Contact_Text As String = "For contacting and feeding-back please Email me at: \n\n'author@mail.example'\n 'https://fanpage.example/equation-untie'\n 'https://profile.example/u/0/author'\n\nAll copyrights reserved for it's Developer Sam Carter 2010-2011."
    Private Const Thanks_Text As String = "Thanks for those who helped me by technical instructions or those who encouraged me and gave me enthusiasm.\n\nSpecial thanks to :\n\tMr. Peter Brown (Idea inspirator)\n\tMr. Thomas Green (Math instructor)"

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The node's Name, not its visible text, picks the topic, so a node whose Name is anything
    ''' other than "1" to "7" falls through to Case Else and empties the box. For example, selecting
    ''' a node named "4" shows Table_Text.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Select Case e.Node.Name
            Case "1"
                Me.TextBox1.Text = Write_Text
            Case "2"
                Me.TextBox1.Text = Solution_Text
            Case "3"
                Me.TextBox1.Text = Graph_Text
            Case "4"
                Me.TextBox1.Text = Table_Text
            Case "5"
                Me.TextBox1.Text = Print_Text
            Case "6"
                Me.TextBox1.Text = Contact_Text
            Case "7"
                Me.TextBox1.Text = Thanks_Text
            Case Else
                ' Setting Text to Nothing leaves the TextBox holding an empty string, so the
                ' Replace calls below still run without a null reference.
                Me.TextBox1.Text = Nothing
        End Select
        ' Done once after the Select so each branch stays a single assignment. "\n" becomes vbCrLf
        ' because a multiline TextBox needs a carriage return plus line feed to break a line, and
        ' a lone line feed does not.
        Me.TextBox1.Text = Me.TextBox1.Text.Replace("\n", vbCrLf).Replace("\t", vbTab)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Process.Start on a URL opens it in the default browser. It is the same address as in
        ' Contact_Text, so change both together.
        Process.Start("https://fanpage.example/equation-untie")
    End Sub
    ''' <summary>
    ''' Opens the second web address listed in Contact_Text, just as the PictureBox1 handler opens
    ''' the first, so this call and that text should be changed together.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Process.Start("https://profile.example/u/0/author")
    End Sub
End Class
