Public Class HelpTests
    <Fact>
    Sub Each_topic_shows_its_text()
        Using h As New Equation_Untie.HelpDialog
            h.Show()
            h.TreeView1.SelectedNode = h.TreeView1.Nodes.Find("1", True)(0)
            Assert.StartsWith("First you have to write the equation in one of these forms:" & vbCrLf & vbTab & "-c | example : 9", h.TextBox1.Text)
            h.TreeView1.SelectedNode = h.TreeView1.Nodes.Find("5", True)(0)
            Assert.StartsWith("There are couple of more options available for you, one of them is printing.", h.TextBox1.Text)
            h.TreeView1.SelectedNode = h.TreeView1.Nodes.Find("Node3", True)(0)
            Assert.Equal("", h.TextBox1.Text)
        End Using
    End Sub
End Class
