<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_Graph_Sketch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Graph_Button = New System.Windows.Forms.Button()
        Me.Sketch_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Graph_Button
        '
        Me.Graph_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Graph_Button.Location = New System.Drawing.Point(12, 12)
        Me.Graph_Button.Name = "Graph_Button"
        Me.Graph_Button.Size = New System.Drawing.Size(90, 30)
        Me.Graph_Button.TabIndex = 0
        Me.Graph_Button.Text = "Graph"
        '
        'Sketch_Button
        '
        Me.Sketch_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Sketch_Button.Location = New System.Drawing.Point(112, 12)
        Me.Sketch_Button.Name = "Sketch_Button"
        Me.Sketch_Button.Size = New System.Drawing.Size(90, 30)
        Me.Sketch_Button.TabIndex = 1
        Me.Sketch_Button.Text = "Sketch"
        '
        'Dialog_Graph_Sketch
        '
        Me.AcceptButton = Me.Graph_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Sketch_Button
        Me.ClientSize = New System.Drawing.Size(214, 54)
        Me.Controls.Add(Me.Sketch_Button)
        Me.Controls.Add(Me.Graph_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_Graph_Sketch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Graph_Button As System.Windows.Forms.Button
    Friend WithEvents Sketch_Button As System.Windows.Forms.Button
End Class
