<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Graphing
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Graphing))
        Me.LblP1 = New System.Windows.Forms.Label
        Me.LblP2 = New System.Windows.Forms.Label
        Me.LblV = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.V = New System.Windows.Forms.PictureBox
        Me.P2 = New System.Windows.Forms.PictureBox
        Me.P1 = New System.Windows.Forms.PictureBox
        Me.PB = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SFD = New System.Windows.Forms.SaveFileDialog
        CType(Me.V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LblP1
        '
        Me.LblP1.AutoSize = True
        Me.LblP1.BackColor = System.Drawing.Color.White
        Me.LblP1.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LblP1.Location = New System.Drawing.Point(302, 99)
        Me.LblP1.Name = "LblP1"
        Me.LblP1.Size = New System.Drawing.Size(47, 17)
        Me.LblP1.TabIndex = 3
        Me.LblP1.Text = "Label1"
        '
        'LblP2
        '
        Me.LblP2.AutoSize = True
        Me.LblP2.BackColor = System.Drawing.Color.White
        Me.LblP2.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LblP2.Location = New System.Drawing.Point(302, 139)
        Me.LblP2.Name = "LblP2"
        Me.LblP2.Size = New System.Drawing.Size(47, 17)
        Me.LblP2.TabIndex = 4
        Me.LblP2.Text = "Label2"
        '
        'LblV
        '
        Me.LblV.AutoSize = True
        Me.LblV.BackColor = System.Drawing.Color.White
        Me.LblV.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.LblV.Location = New System.Drawing.Point(302, 184)
        Me.LblV.Name = "LblV"
        Me.LblV.Size = New System.Drawing.Size(47, 17)
        Me.LblV.TabIndex = 5
        Me.LblV.Text = "Label3"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.ReshowDelay = 200
        Me.ToolTip1.ShowAlways = True
        '
        'V
        '
        Me.V.BackColor = System.Drawing.Color.Transparent
        Me.V.BackgroundImage = CType(resources.GetObject("V.BackgroundImage"), System.Drawing.Image)
        Me.V.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.V.Location = New System.Drawing.Point(73, 267)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(10, 10)
        Me.V.TabIndex = 2
        Me.V.TabStop = False
        '
        'P2
        '
        Me.P2.BackColor = System.Drawing.Color.Transparent
        Me.P2.BackgroundImage = CType(resources.GetObject("P2.BackgroundImage"), System.Drawing.Image)
        Me.P2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P2.Location = New System.Drawing.Point(73, 184)
        Me.P2.Name = "P2"
        Me.P2.Size = New System.Drawing.Size(10, 10)
        Me.P2.TabIndex = 1
        Me.P2.TabStop = False
        '
        'P1
        '
        Me.P1.BackColor = System.Drawing.Color.Transparent
        Me.P1.BackgroundImage = Global.Equation_Untie.My.Resources.Resources.Dot
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.P1.Location = New System.Drawing.Point(73, 99)
        Me.P1.Name = "P1"
        Me.P1.Size = New System.Drawing.Size(10, 10)
        Me.P1.TabIndex = 0
        Me.P1.TabStop = False
        '
        'PB
        '
        Me.PB.BackColor = System.Drawing.Color.Transparent
        Me.PB.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PB.Location = New System.Drawing.Point(132, 267)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(147, 94)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB.TabIndex = 6
        Me.PB.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearToolStripMenuItem, Me.SaveImageToolStripMenuItem, Me.CopyToClipboardToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(170, 70)
        '
        'ClearToolStripMenuItem
        '
        Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
        Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ClearToolStripMenuItem.Text = "Clear"
        '
        'SaveImageToolStripMenuItem
        '
        Me.SaveImageToolStripMenuItem.Name = "SaveImageToolStripMenuItem"
        Me.SaveImageToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SaveImageToolStripMenuItem.Text = "Save as Image.."
        '
        'CopyToClipboardToolStripMenuItem
        '
        Me.CopyToClipboardToolStripMenuItem.Name = "CopyToClipboardToolStripMenuItem"
        Me.CopyToClipboardToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.CopyToClipboardToolStripMenuItem.Text = "Copy to clipboard"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.Equation_Untie.My.Resources.Resources.EU_Logo
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox1.Location = New System.Drawing.Point(305, 0)
        Me.PictureBox1.MaximumSize = New System.Drawing.Size(245, 35)
        Me.PictureBox1.MinimumSize = New System.Drawing.Size(245, 35)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(245, 35)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'SFD
        '
        Me.SFD.FileName = "EUpic.jpg"
        Me.SFD.Filter = "JPEG Image|*.jpg"
        Me.SFD.Title = "Save Image"
        '
        'Graphing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = Global.Equation_Untie.My.Resources.Resources.grades
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.LblV)
        Me.Controls.Add(Me.LblP2)
        Me.Controls.Add(Me.LblP1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.V)
        Me.Controls.Add(Me.P2)
        Me.Controls.Add(Me.P1)
        Me.Controls.Add(Me.PB)
        Me.DoubleBuffered = True
        Me.Name = "Graphing"
        Me.Size = New System.Drawing.Size(550, 400)
        CType(Me.V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents P1 As System.Windows.Forms.PictureBox
    Friend WithEvents P2 As System.Windows.Forms.PictureBox
    Friend WithEvents V As System.Windows.Forms.PictureBox
    Friend WithEvents LblP1 As System.Windows.Forms.Label
    Friend WithEvents LblP2 As System.Windows.Forms.Label
    Friend WithEvents LblV As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents PB As System.Windows.Forms.PictureBox
    Friend WithEvents SaveImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog

End Class
