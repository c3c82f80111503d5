<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lattice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lattice))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.XP1 = New System.Windows.Forms.Label
        Me.XP6 = New System.Windows.Forms.Label
        Me.XP2 = New System.Windows.Forms.Label
        Me.XP9 = New System.Windows.Forms.Label
        Me.XP3 = New System.Windows.Forms.Label
        Me.XP8 = New System.Windows.Forms.Label
        Me.XP4 = New System.Windows.Forms.Label
        Me.XP7 = New System.Windows.Forms.Label
        Me.XP5 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.XN9 = New System.Windows.Forms.Label
        Me.XN2 = New System.Windows.Forms.Label
        Me.XN7 = New System.Windows.Forms.Label
        Me.XN1 = New System.Windows.Forms.Label
        Me.XN8 = New System.Windows.Forms.Label
        Me.XN3 = New System.Windows.Forms.Label
        Me.XN6 = New System.Windows.Forms.Label
        Me.XN4 = New System.Windows.Forms.Label
        Me.XN5 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.YP5 = New System.Windows.Forms.Label
        Me.YP7 = New System.Windows.Forms.Label
        Me.YP6 = New System.Windows.Forms.Label
        Me.YP9 = New System.Windows.Forms.Label
        Me.YP3 = New System.Windows.Forms.Label
        Me.YP4 = New System.Windows.Forms.Label
        Me.YP2 = New System.Windows.Forms.Label
        Me.YP1 = New System.Windows.Forms.Label
        Me.YP8 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.YN1 = New System.Windows.Forms.Label
        Me.YN4 = New System.Windows.Forms.Label
        Me.YN2 = New System.Windows.Forms.Label
        Me.YN9 = New System.Windows.Forms.Label
        Me.YN3 = New System.Windows.Forms.Label
        Me.YN7 = New System.Windows.Forms.Label
        Me.YN8 = New System.Windows.Forms.Label
        Me.YN5 = New System.Windows.Forms.Label
        Me.YN6 = New System.Windows.Forms.Label
        Me.BtnR1 = New System.Windows.Forms.Button
        Me.BtnR2 = New System.Windows.Forms.Button
        Me.BtnV = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnCmplx = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SFD = New System.Windows.Forms.SaveFileDialog
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.ForeColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(25, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(140, 79)
        Me.Panel1.TabIndex = 82
        Me.Panel1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.XP1)
        Me.Panel2.Controls.Add(Me.XP6)
        Me.Panel2.Controls.Add(Me.XP2)
        Me.Panel2.Controls.Add(Me.XP9)
        Me.Panel2.Controls.Add(Me.XP3)
        Me.Panel2.Controls.Add(Me.XP8)
        Me.Panel2.Controls.Add(Me.XP4)
        Me.Panel2.Controls.Add(Me.XP7)
        Me.Panel2.Controls.Add(Me.XP5)
        Me.Panel2.Location = New System.Drawing.Point(290, 379)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(250, 20)
        Me.Panel2.TabIndex = 83
        '
        'XP1
        '
        Me.XP1.AutoSize = True
        Me.XP1.BackColor = System.Drawing.Color.Transparent
        Me.XP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP1.ForeColor = System.Drawing.Color.Blue
        Me.XP1.Location = New System.Drawing.Point(8, 5)
        Me.XP1.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP1.Name = "XP1"
        Me.XP1.Size = New System.Drawing.Size(10, 11)
        Me.XP1.TabIndex = 164
        Me.XP1.Text = "0"
        Me.XP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP6
        '
        Me.XP6.AutoSize = True
        Me.XP6.BackColor = System.Drawing.Color.Transparent
        Me.XP6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP6.ForeColor = System.Drawing.Color.Blue
        Me.XP6.Location = New System.Drawing.Point(145, 4)
        Me.XP6.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP6.Name = "XP6"
        Me.XP6.Size = New System.Drawing.Size(10, 11)
        Me.XP6.TabIndex = 160
        Me.XP6.Text = "0"
        Me.XP6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP2
        '
        Me.XP2.AutoSize = True
        Me.XP2.BackColor = System.Drawing.Color.Transparent
        Me.XP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP2.ForeColor = System.Drawing.Color.Blue
        Me.XP2.Location = New System.Drawing.Point(35, 4)
        Me.XP2.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP2.Name = "XP2"
        Me.XP2.Size = New System.Drawing.Size(10, 11)
        Me.XP2.TabIndex = 156
        Me.XP2.Text = "0"
        Me.XP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP9
        '
        Me.XP9.AutoSize = True
        Me.XP9.BackColor = System.Drawing.Color.Transparent
        Me.XP9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP9.ForeColor = System.Drawing.Color.Blue
        Me.XP9.Location = New System.Drawing.Point(227, 4)
        Me.XP9.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP9.Name = "XP9"
        Me.XP9.Size = New System.Drawing.Size(10, 11)
        Me.XP9.TabIndex = 163
        Me.XP9.Text = "0"
        Me.XP9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP3
        '
        Me.XP3.AutoSize = True
        Me.XP3.BackColor = System.Drawing.Color.Transparent
        Me.XP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP3.ForeColor = System.Drawing.Color.Blue
        Me.XP3.Location = New System.Drawing.Point(63, 4)
        Me.XP3.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP3.Name = "XP3"
        Me.XP3.Size = New System.Drawing.Size(10, 11)
        Me.XP3.TabIndex = 157
        Me.XP3.Text = "0"
        Me.XP3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP8
        '
        Me.XP8.AutoSize = True
        Me.XP8.BackColor = System.Drawing.Color.Transparent
        Me.XP8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP8.ForeColor = System.Drawing.Color.Blue
        Me.XP8.Location = New System.Drawing.Point(200, 4)
        Me.XP8.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP8.Name = "XP8"
        Me.XP8.Size = New System.Drawing.Size(10, 11)
        Me.XP8.TabIndex = 162
        Me.XP8.Text = "0"
        Me.XP8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP4
        '
        Me.XP4.AutoSize = True
        Me.XP4.BackColor = System.Drawing.Color.Transparent
        Me.XP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP4.ForeColor = System.Drawing.Color.Blue
        Me.XP4.Location = New System.Drawing.Point(90, 4)
        Me.XP4.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP4.Name = "XP4"
        Me.XP4.Size = New System.Drawing.Size(10, 11)
        Me.XP4.TabIndex = 158
        Me.XP4.Text = "0"
        Me.XP4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP7
        '
        Me.XP7.AutoSize = True
        Me.XP7.BackColor = System.Drawing.Color.Transparent
        Me.XP7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP7.ForeColor = System.Drawing.Color.Blue
        Me.XP7.Location = New System.Drawing.Point(172, 4)
        Me.XP7.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP7.Name = "XP7"
        Me.XP7.Size = New System.Drawing.Size(10, 11)
        Me.XP7.TabIndex = 161
        Me.XP7.Text = "0"
        Me.XP7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XP5
        '
        Me.XP5.AutoSize = True
        Me.XP5.BackColor = System.Drawing.Color.Transparent
        Me.XP5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.XP5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XP5.ForeColor = System.Drawing.Color.Blue
        Me.XP5.Location = New System.Drawing.Point(117, 4)
        Me.XP5.MaximumSize = New System.Drawing.Size(25, 0)
        Me.XP5.Name = "XP5"
        Me.XP5.Size = New System.Drawing.Size(10, 11)
        Me.XP5.TabIndex = 159
        Me.XP5.Text = "0"
        Me.XP5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.XN9)
        Me.Panel3.Controls.Add(Me.XN2)
        Me.Panel3.Controls.Add(Me.XN7)
        Me.Panel3.Controls.Add(Me.XN1)
        Me.Panel3.Controls.Add(Me.XN8)
        Me.Panel3.Controls.Add(Me.XN3)
        Me.Panel3.Controls.Add(Me.XN6)
        Me.Panel3.Controls.Add(Me.XN4)
        Me.Panel3.Controls.Add(Me.XN5)
        Me.Panel3.Location = New System.Drawing.Point(14, 379)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(250, 20)
        Me.Panel3.TabIndex = 84
        '
        'XN9
        '
        Me.XN9.AutoSize = True
        Me.XN9.BackColor = System.Drawing.Color.Transparent
        Me.XN9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN9.ForeColor = System.Drawing.Color.Blue
        Me.XN9.Location = New System.Drawing.Point(9, 5)
        Me.XN9.Name = "XN9"
        Me.XN9.Size = New System.Drawing.Size(10, 11)
        Me.XN9.TabIndex = 129
        Me.XN9.Text = "0"
        Me.XN9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN2
        '
        Me.XN2.AutoSize = True
        Me.XN2.BackColor = System.Drawing.Color.Transparent
        Me.XN2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN2.ForeColor = System.Drawing.Color.Blue
        Me.XN2.Location = New System.Drawing.Point(201, 5)
        Me.XN2.Name = "XN2"
        Me.XN2.Size = New System.Drawing.Size(10, 11)
        Me.XN2.TabIndex = 136
        Me.XN2.Text = "0"
        Me.XN2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN7
        '
        Me.XN7.AutoSize = True
        Me.XN7.BackColor = System.Drawing.Color.Transparent
        Me.XN7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN7.ForeColor = System.Drawing.Color.Blue
        Me.XN7.Location = New System.Drawing.Point(64, 5)
        Me.XN7.Name = "XN7"
        Me.XN7.Size = New System.Drawing.Size(10, 11)
        Me.XN7.TabIndex = 131
        Me.XN7.Text = "0"
        Me.XN7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN1
        '
        Me.XN1.AutoSize = True
        Me.XN1.BackColor = System.Drawing.Color.Transparent
        Me.XN1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN1.ForeColor = System.Drawing.Color.Blue
        Me.XN1.Location = New System.Drawing.Point(228, 5)
        Me.XN1.Name = "XN1"
        Me.XN1.Size = New System.Drawing.Size(10, 11)
        Me.XN1.TabIndex = 137
        Me.XN1.Text = "0"
        Me.XN1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN8
        '
        Me.XN8.AutoSize = True
        Me.XN8.BackColor = System.Drawing.Color.Transparent
        Me.XN8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN8.ForeColor = System.Drawing.Color.Blue
        Me.XN8.Location = New System.Drawing.Point(36, 5)
        Me.XN8.Name = "XN8"
        Me.XN8.Size = New System.Drawing.Size(10, 11)
        Me.XN8.TabIndex = 130
        Me.XN8.Text = "0"
        Me.XN8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN3
        '
        Me.XN3.AutoSize = True
        Me.XN3.BackColor = System.Drawing.Color.Transparent
        Me.XN3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN3.ForeColor = System.Drawing.Color.Blue
        Me.XN3.Location = New System.Drawing.Point(173, 5)
        Me.XN3.Name = "XN3"
        Me.XN3.Size = New System.Drawing.Size(10, 11)
        Me.XN3.TabIndex = 135
        Me.XN3.Text = "0"
        Me.XN3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN6
        '
        Me.XN6.AutoSize = True
        Me.XN6.BackColor = System.Drawing.Color.Transparent
        Me.XN6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN6.ForeColor = System.Drawing.Color.Blue
        Me.XN6.Location = New System.Drawing.Point(91, 5)
        Me.XN6.Name = "XN6"
        Me.XN6.Size = New System.Drawing.Size(10, 11)
        Me.XN6.TabIndex = 132
        Me.XN6.Text = "0"
        Me.XN6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN4
        '
        Me.XN4.AutoSize = True
        Me.XN4.BackColor = System.Drawing.Color.Transparent
        Me.XN4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN4.ForeColor = System.Drawing.Color.Blue
        Me.XN4.Location = New System.Drawing.Point(146, 5)
        Me.XN4.Name = "XN4"
        Me.XN4.Size = New System.Drawing.Size(10, 11)
        Me.XN4.TabIndex = 134
        Me.XN4.Text = "0"
        Me.XN4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XN5
        '
        Me.XN5.AutoSize = True
        Me.XN5.BackColor = System.Drawing.Color.Transparent
        Me.XN5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XN5.ForeColor = System.Drawing.Color.Blue
        Me.XN5.Location = New System.Drawing.Point(119, 5)
        Me.XN5.Name = "XN5"
        Me.XN5.Size = New System.Drawing.Size(10, 11)
        Me.XN5.TabIndex = 133
        Me.XN5.Text = "0"
        Me.XN5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.YP5)
        Me.Panel4.Controls.Add(Me.YP7)
        Me.Panel4.Controls.Add(Me.YP6)
        Me.Panel4.Controls.Add(Me.YP9)
        Me.Panel4.Controls.Add(Me.YP3)
        Me.Panel4.Controls.Add(Me.YP4)
        Me.Panel4.Controls.Add(Me.YP2)
        Me.Panel4.Controls.Add(Me.YP1)
        Me.Panel4.Controls.Add(Me.YP8)
        Me.Panel4.Location = New System.Drawing.Point(523, -2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(27, 195)
        Me.Panel4.TabIndex = 85
        '
        'YP5
        '
        Me.YP5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP5.AutoSize = True
        Me.YP5.BackColor = System.Drawing.Color.Transparent
        Me.YP5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP5.ForeColor = System.Drawing.Color.Blue
        Me.YP5.Location = New System.Drawing.Point(1, 96)
        Me.YP5.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP5.Name = "YP5"
        Me.YP5.Size = New System.Drawing.Size(10, 10)
        Me.YP5.TabIndex = 159
        Me.YP5.Text = "0"
        '
        'YP7
        '
        Me.YP7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP7.AutoSize = True
        Me.YP7.BackColor = System.Drawing.Color.Transparent
        Me.YP7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP7.ForeColor = System.Drawing.Color.Blue
        Me.YP7.Location = New System.Drawing.Point(1, 55)
        Me.YP7.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP7.Name = "YP7"
        Me.YP7.Size = New System.Drawing.Size(10, 10)
        Me.YP7.TabIndex = 161
        Me.YP7.Text = "0"
        '
        'YP6
        '
        Me.YP6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP6.AutoSize = True
        Me.YP6.BackColor = System.Drawing.Color.Transparent
        Me.YP6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP6.ForeColor = System.Drawing.Color.Blue
        Me.YP6.Location = New System.Drawing.Point(1, 76)
        Me.YP6.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP6.Name = "YP6"
        Me.YP6.Size = New System.Drawing.Size(10, 10)
        Me.YP6.TabIndex = 160
        Me.YP6.Text = "0"
        '
        'YP9
        '
        Me.YP9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP9.AutoSize = True
        Me.YP9.BackColor = System.Drawing.Color.Transparent
        Me.YP9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP9.ForeColor = System.Drawing.Color.Blue
        Me.YP9.Location = New System.Drawing.Point(1, 17)
        Me.YP9.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP9.Name = "YP9"
        Me.YP9.Size = New System.Drawing.Size(10, 10)
        Me.YP9.TabIndex = 163
        Me.YP9.Text = "0"
        '
        'YP3
        '
        Me.YP3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP3.AutoSize = True
        Me.YP3.BackColor = System.Drawing.Color.Transparent
        Me.YP3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP3.ForeColor = System.Drawing.Color.Blue
        Me.YP3.Location = New System.Drawing.Point(1, 135)
        Me.YP3.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP3.Name = "YP3"
        Me.YP3.Size = New System.Drawing.Size(10, 10)
        Me.YP3.TabIndex = 157
        Me.YP3.Text = "0"
        '
        'YP4
        '
        Me.YP4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP4.AutoSize = True
        Me.YP4.BackColor = System.Drawing.Color.Transparent
        Me.YP4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP4.ForeColor = System.Drawing.Color.Blue
        Me.YP4.Location = New System.Drawing.Point(1, 115)
        Me.YP4.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP4.Name = "YP4"
        Me.YP4.Size = New System.Drawing.Size(10, 10)
        Me.YP4.TabIndex = 158
        Me.YP4.Text = "0"
        '
        'YP2
        '
        Me.YP2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP2.AutoSize = True
        Me.YP2.BackColor = System.Drawing.Color.Transparent
        Me.YP2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP2.ForeColor = System.Drawing.Color.Blue
        Me.YP2.Location = New System.Drawing.Point(1, 154)
        Me.YP2.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP2.Name = "YP2"
        Me.YP2.Size = New System.Drawing.Size(10, 10)
        Me.YP2.TabIndex = 155
        Me.YP2.Text = "0"
        '
        'YP1
        '
        Me.YP1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP1.AutoSize = True
        Me.YP1.BackColor = System.Drawing.Color.Transparent
        Me.YP1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP1.ForeColor = System.Drawing.Color.Blue
        Me.YP1.Location = New System.Drawing.Point(1, 175)
        Me.YP1.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP1.Name = "YP1"
        Me.YP1.Size = New System.Drawing.Size(10, 10)
        Me.YP1.TabIndex = 156
        Me.YP1.Text = "0"
        '
        'YP8
        '
        Me.YP8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YP8.AutoSize = True
        Me.YP8.BackColor = System.Drawing.Color.Transparent
        Me.YP8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YP8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YP8.ForeColor = System.Drawing.Color.Blue
        Me.YP8.Location = New System.Drawing.Point(1, 36)
        Me.YP8.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YP8.Name = "YP8"
        Me.YP8.Size = New System.Drawing.Size(10, 10)
        Me.YP8.TabIndex = 162
        Me.YP8.Text = "0"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.YN1)
        Me.Panel5.Controls.Add(Me.YN4)
        Me.Panel5.Controls.Add(Me.YN2)
        Me.Panel5.Controls.Add(Me.YN9)
        Me.Panel5.Controls.Add(Me.YN3)
        Me.Panel5.Controls.Add(Me.YN7)
        Me.Panel5.Controls.Add(Me.YN8)
        Me.Panel5.Controls.Add(Me.YN5)
        Me.Panel5.Controls.Add(Me.YN6)
        Me.Panel5.Location = New System.Drawing.Point(523, 210)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(27, 173)
        Me.Panel5.TabIndex = 86
        '
        'YN1
        '
        Me.YN1.AutoSize = True
        Me.YN1.BackColor = System.Drawing.Color.Transparent
        Me.YN1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN1.ForeColor = System.Drawing.Color.Blue
        Me.YN1.Location = New System.Drawing.Point(2, 3)
        Me.YN1.MaximumSize = New System.Drawing.Size(28, 11)
        Me.YN1.Name = "YN1"
        Me.YN1.Size = New System.Drawing.Size(10, 11)
        Me.YN1.TabIndex = 154
        Me.YN1.Text = "0"
        Me.YN1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN4
        '
        Me.YN4.AutoSize = True
        Me.YN4.BackColor = System.Drawing.Color.Transparent
        Me.YN4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN4.ForeColor = System.Drawing.Color.Blue
        Me.YN4.Location = New System.Drawing.Point(2, 61)
        Me.YN4.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN4.Name = "YN4"
        Me.YN4.Size = New System.Drawing.Size(10, 10)
        Me.YN4.TabIndex = 151
        Me.YN4.Text = "0"
        Me.YN4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN2
        '
        Me.YN2.AutoSize = True
        Me.YN2.BackColor = System.Drawing.Color.Transparent
        Me.YN2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN2.ForeColor = System.Drawing.Color.Blue
        Me.YN2.Location = New System.Drawing.Point(2, 22)
        Me.YN2.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN2.Name = "YN2"
        Me.YN2.Size = New System.Drawing.Size(10, 10)
        Me.YN2.TabIndex = 153
        Me.YN2.Text = "0"
        Me.YN2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN9
        '
        Me.YN9.AutoSize = True
        Me.YN9.BackColor = System.Drawing.Color.Transparent
        Me.YN9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN9.ForeColor = System.Drawing.Color.Blue
        Me.YN9.Location = New System.Drawing.Point(2, 161)
        Me.YN9.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN9.Name = "YN9"
        Me.YN9.Size = New System.Drawing.Size(10, 10)
        Me.YN9.TabIndex = 147
        Me.YN9.Text = "0"
        Me.YN9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN3
        '
        Me.YN3.AutoSize = True
        Me.YN3.BackColor = System.Drawing.Color.Transparent
        Me.YN3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN3.ForeColor = System.Drawing.Color.Blue
        Me.YN3.Location = New System.Drawing.Point(2, 41)
        Me.YN3.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN3.Name = "YN3"
        Me.YN3.Size = New System.Drawing.Size(10, 10)
        Me.YN3.TabIndex = 152
        Me.YN3.Text = "0"
        Me.YN3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN7
        '
        Me.YN7.AutoSize = True
        Me.YN7.BackColor = System.Drawing.Color.Transparent
        Me.YN7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN7.ForeColor = System.Drawing.Color.Blue
        Me.YN7.Location = New System.Drawing.Point(2, 121)
        Me.YN7.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN7.Name = "YN7"
        Me.YN7.Size = New System.Drawing.Size(10, 10)
        Me.YN7.TabIndex = 148
        Me.YN7.Text = "0"
        Me.YN7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN8
        '
        Me.YN8.AutoSize = True
        Me.YN8.BackColor = System.Drawing.Color.Transparent
        Me.YN8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN8.ForeColor = System.Drawing.Color.Blue
        Me.YN8.Location = New System.Drawing.Point(2, 140)
        Me.YN8.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN8.Name = "YN8"
        Me.YN8.Size = New System.Drawing.Size(10, 10)
        Me.YN8.TabIndex = 146
        Me.YN8.Text = "0"
        Me.YN8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN5
        '
        Me.YN5.AutoSize = True
        Me.YN5.BackColor = System.Drawing.Color.Transparent
        Me.YN5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN5.ForeColor = System.Drawing.Color.Blue
        Me.YN5.Location = New System.Drawing.Point(2, 81)
        Me.YN5.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN5.Name = "YN5"
        Me.YN5.Size = New System.Drawing.Size(10, 10)
        Me.YN5.TabIndex = 150
        Me.YN5.Text = "0"
        Me.YN5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'YN6
        '
        Me.YN6.AutoSize = True
        Me.YN6.BackColor = System.Drawing.Color.Transparent
        Me.YN6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YN6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YN6.ForeColor = System.Drawing.Color.Blue
        Me.YN6.Location = New System.Drawing.Point(2, 101)
        Me.YN6.MaximumSize = New System.Drawing.Size(28, 10)
        Me.YN6.Name = "YN6"
        Me.YN6.Size = New System.Drawing.Size(10, 10)
        Me.YN6.TabIndex = 149
        Me.YN6.Text = "0"
        Me.YN6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnR1
        '
        Me.BtnR1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnR1.BackColor = System.Drawing.Color.Crimson
        Me.BtnR1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnR1.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.BtnR1.FlatAppearance.BorderSize = 0
        Me.BtnR1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnR1.ForeColor = System.Drawing.Color.White
        Me.BtnR1.Location = New System.Drawing.Point(80, 311)
        Me.BtnR1.Name = "BtnR1"
        Me.BtnR1.Size = New System.Drawing.Size(6, 6)
        Me.BtnR1.TabIndex = 87
        Me.BtnR1.UseVisualStyleBackColor = False
        Me.BtnR1.Visible = False
        '
        'BtnR2
        '
        Me.BtnR2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnR2.BackColor = System.Drawing.Color.Crimson
        Me.BtnR2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnR2.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.BtnR2.FlatAppearance.BorderSize = 0
        Me.BtnR2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnR2.ForeColor = System.Drawing.Color.White
        Me.BtnR2.Location = New System.Drawing.Point(27, 118)
        Me.BtnR2.Name = "BtnR2"
        Me.BtnR2.Size = New System.Drawing.Size(6, 6)
        Me.BtnR2.TabIndex = 88
        Me.BtnR2.UseVisualStyleBackColor = False
        Me.BtnR2.Visible = False
        '
        'BtnV
        '
        Me.BtnV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnV.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.BtnV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnV.FlatAppearance.BorderColor = System.Drawing.Color.Blue
        Me.BtnV.FlatAppearance.BorderSize = 0
        Me.BtnV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnV.ForeColor = System.Drawing.Color.White
        Me.BtnV.Location = New System.Drawing.Point(27, 335)
        Me.BtnV.Name = "BtnV"
        Me.BtnV.Size = New System.Drawing.Size(6, 6)
        Me.BtnV.TabIndex = 89
        Me.BtnV.UseVisualStyleBackColor = False
        Me.BtnV.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.ReshowDelay = 10
        '
        'BtnCmplx
        '
        Me.BtnCmplx.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BtnCmplx.BackColor = System.Drawing.Color.Blue
        Me.BtnCmplx.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.BtnCmplx.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.BtnCmplx.FlatAppearance.BorderSize = 0
        Me.BtnCmplx.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCmplx.ForeColor = System.Drawing.Color.White
        Me.BtnCmplx.Location = New System.Drawing.Point(78, 278)
        Me.BtnCmplx.Name = "BtnCmplx"
        Me.BtnCmplx.Size = New System.Drawing.Size(6, 6)
        Me.BtnCmplx.TabIndex = 91
        Me.BtnCmplx.UseVisualStyleBackColor = False
        Me.BtnCmplx.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Equation_Untie.My.Resources.Resources.RE
        Me.PictureBox1.Location = New System.Drawing.Point(7, 210)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox1.TabIndex = 92
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.Equation_Untie.My.Resources.Resources.Im
        Me.PictureBox2.Location = New System.Drawing.Point(284, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(50, 30)
        Me.PictureBox2.TabIndex = 93
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.CopyToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(170, 48)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.SaveToolStripMenuItem.Text = "Save as image.."
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.CopyToolStripMenuItem.Text = "Copy to clipboard"
        '
        'SFD
        '
        Me.SFD.FileName = "EUpic.jpg"
        Me.SFD.Filter = "JPEG Image|*.jpg"
        Me.SFD.Title = "Save Image"
        '
        'Lattice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BtnCmplx)
        Me.Controls.Add(Me.BtnV)
        Me.Controls.Add(Me.BtnR2)
        Me.Controls.Add(Me.BtnR1)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ForeColor = System.Drawing.Color.Transparent
        Me.Name = "Lattice"
        Me.Size = New System.Drawing.Size(550, 400)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents YP5 As System.Windows.Forms.Label
    Friend WithEvents YP7 As System.Windows.Forms.Label
    Friend WithEvents YP6 As System.Windows.Forms.Label
    Friend WithEvents YP9 As System.Windows.Forms.Label
    Friend WithEvents YP3 As System.Windows.Forms.Label
    Friend WithEvents YP4 As System.Windows.Forms.Label
    Friend WithEvents YP2 As System.Windows.Forms.Label
    Friend WithEvents YP1 As System.Windows.Forms.Label
    Friend WithEvents YP8 As System.Windows.Forms.Label
    Friend WithEvents YN1 As System.Windows.Forms.Label
    Friend WithEvents YN2 As System.Windows.Forms.Label
    Friend WithEvents YN3 As System.Windows.Forms.Label
    Friend WithEvents YN4 As System.Windows.Forms.Label
    Friend WithEvents YN5 As System.Windows.Forms.Label
    Friend WithEvents YN6 As System.Windows.Forms.Label
    Friend WithEvents YN8 As System.Windows.Forms.Label
    Friend WithEvents YN7 As System.Windows.Forms.Label
    Friend WithEvents YN9 As System.Windows.Forms.Label
    Friend WithEvents XP1 As System.Windows.Forms.Label
    Friend WithEvents XP6 As System.Windows.Forms.Label
    Friend WithEvents XP2 As System.Windows.Forms.Label
    Friend WithEvents XP9 As System.Windows.Forms.Label
    Friend WithEvents XP3 As System.Windows.Forms.Label
    Friend WithEvents XP8 As System.Windows.Forms.Label
    Friend WithEvents XP4 As System.Windows.Forms.Label
    Friend WithEvents XP7 As System.Windows.Forms.Label
    Friend WithEvents XP5 As System.Windows.Forms.Label
    Friend WithEvents XN9 As System.Windows.Forms.Label
    Friend WithEvents XN2 As System.Windows.Forms.Label
    Friend WithEvents XN7 As System.Windows.Forms.Label
    Friend WithEvents XN1 As System.Windows.Forms.Label
    Friend WithEvents XN8 As System.Windows.Forms.Label
    Friend WithEvents XN3 As System.Windows.Forms.Label
    Friend WithEvents XN6 As System.Windows.Forms.Label
    Friend WithEvents XN4 As System.Windows.Forms.Label
    Friend WithEvents XN5 As System.Windows.Forms.Label
    Friend WithEvents BtnR1 As System.Windows.Forms.Button
    Friend WithEvents BtnR2 As System.Windows.Forms.Button
    Friend WithEvents BtnV As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BtnCmplx As System.Windows.Forms.Button
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog

End Class
