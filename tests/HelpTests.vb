''' <summary>
''' Opens the help dialog twice through Answer. Each time the step picks three nodes by key in
''' TreeView1, records the text each shows, and presses OK. Node3 shows no text. After each close
''' Form1 must be enabled again, and the second opening is checked for its caption.
''' </summary>
Public Class HelpTests
    <Fact>
    Sub Each_topic_shows_its_text_and_OK_gives_the_main_window_back()
        Using f = ShowForm1()
            Dim texts As New List(Of String)
            Dim pick = Sub(w As Form)
                           Dim h = CType(w, Equation_Untie.HelpDialog)
                           For Each name In {"1", "5", "Node3"}
                               ' Find with True searches nested nodes too, so a topic under
                               ' another node is still reached by its key.
                               h.TreeView1.SelectedNode = h.TreeView1.Nodes.Find(name, True)(0)
                               texts.Add(h.TextBox1.Text)
                           Next
                           h.OK_Button.PerformClick()
                       End Sub
            Answer(Sub() f.Help.PerformClick(), pick)
            Assert.StartsWith("First you have to write the equation in one of these forms:" & vbCrLf & vbTab & "-c | example : 9", texts(0))
            Assert.StartsWith("There are couple of more options available for you, one of them is printing.", texts(1))
            Assert.Equal("", texts(2))
            Assert.True(f.Enabled)
            Assert.Equal({"Help - Equation Untie"}, Answer(Sub() f.Help.PerformClick(), pick))
            Assert.True(f.Enabled)
        End Using
    End Sub
End Class
