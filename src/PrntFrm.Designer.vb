<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrntFrm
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
        Me.derivative = New System.Windows.Forms.Label
        Me.cmplxrt2 = New System.Windows.Forms.Label
        Me.cmplxrt1 = New System.Windows.Forms.Label
        Me.sym = New System.Windows.Forms.Label
        Me.mono = New System.Windows.Forms.Label
        Me.Range = New System.Windows.Forms.Label
        Me.even_odd = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LblShw = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.bigger = New System.Windows.Forms.Label
        Me.equal = New System.Windows.Forms.Label
        Me.smaller = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.pbars = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'derivative
        '
        Me.derivative.AutoSize = True
        Me.derivative.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.derivative.Location = New System.Drawing.Point(127, 368)
        Me.derivative.Name = "derivative"
        Me.derivative.Size = New System.Drawing.Size(394, 23)
        Me.derivative.TabIndex = 15
        Me.derivative.Text = "00000000000000000000000000000000"
        '
        'cmplxrt2
        '
        Me.cmplxrt2.AutoSize = True
        Me.cmplxrt2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmplxrt2.Location = New System.Drawing.Point(178, 330)
        Me.cmplxrt2.Name = "cmplxrt2"
        Me.cmplxrt2.Size = New System.Drawing.Size(249, 19)
        Me.cmplxrt2.TabIndex = 13
        Me.cmplxrt2.Text = "000000000000000000000000"
        '
        'cmplxrt1
        '
        Me.cmplxrt1.AutoSize = True
        Me.cmplxrt1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmplxrt1.Location = New System.Drawing.Point(178, 301)
        Me.cmplxrt1.Name = "cmplxrt1"
        Me.cmplxrt1.Size = New System.Drawing.Size(249, 19)
        Me.cmplxrt1.TabIndex = 12
        Me.cmplxrt1.Text = "000000000000000000000000"
        '
        'sym
        '
        Me.sym.AutoSize = True
        Me.sym.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sym.Location = New System.Drawing.Point(142, 270)
        Me.sym.Name = "sym"
        Me.sym.Size = New System.Drawing.Size(161, 13)
        Me.sym.TabIndex = 10
        Me.sym.Text = "0000000000000000000000"
        '
        'mono
        '
        Me.mono.AutoSize = True
        Me.mono.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mono.Location = New System.Drawing.Point(140, 232)
        Me.mono.Name = "mono"
        Me.mono.Size = New System.Drawing.Size(206, 26)
        Me.mono.TabIndex = 8
        Me.mono.Text = " 0000000000000000000000000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0000000000000000000000000000"
        '
        'Range
        '
        Me.Range.AutoSize = True
        Me.Range.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Range.Location = New System.Drawing.Point(112, 202)
        Me.Range.Name = "Range"
        Me.Range.Size = New System.Drawing.Size(143, 13)
        Me.Range.TabIndex = 6
        Me.Range.Text = " 0000000000000000000"
        '
        'even_odd
        '
        Me.even_odd.AutoSize = True
        Me.even_odd.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.even_odd.Location = New System.Drawing.Point(34, 407)
        Me.even_odd.Name = "even_odd"
        Me.even_odd.Size = New System.Drawing.Size(14, 19)
        Me.even_odd.TabIndex = 64
        Me.even_odd.Text = " "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(34, 301)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(138, 19)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Complex roots :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(34, 265)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 19)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Symmetry :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(34, 227)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 19)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Monotony :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(34, 196)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 19)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Range :"
        '
        'LblShw
        '
        Me.LblShw.BackColor = System.Drawing.Color.Transparent
        Me.LblShw.FlatAppearance.BorderSize = 2
        Me.LblShw.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LblShw.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.LblShw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblShw.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblShw.Location = New System.Drawing.Point(139, 56)
        Me.LblShw.Name = "LblShw"
        Me.LblShw.Size = New System.Drawing.Size(298, 33)
        Me.LblShw.TabIndex = 0
        Me.LblShw.Text = "666666666666666666666"
        Me.LblShw.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.LblShw.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.DimGray
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(34, 130)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "ƒ(x) :"
        '
        'bigger
        '
        Me.bigger.AutoSize = True
        Me.bigger.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.bigger.ForeColor = System.Drawing.Color.Black
        Me.bigger.Location = New System.Drawing.Point(123, 173)
        Me.bigger.MaximumSize = New System.Drawing.Size(292, 23)
        Me.bigger.Name = "bigger"
        Me.bigger.Size = New System.Drawing.Size(36, 23)
        Me.bigger.TabIndex = 4
        Me.bigger.Text = "-ve"
        '
        'equal
        '
        Me.equal.AutoSize = True
        Me.equal.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.equal.ForeColor = System.Drawing.Color.Black
        Me.equal.Location = New System.Drawing.Point(123, 131)
        Me.equal.MaximumSize = New System.Drawing.Size(292, 23)
        Me.equal.Name = "equal"
        Me.equal.Size = New System.Drawing.Size(40, 23)
        Me.equal.TabIndex = 3
        Me.equal.Text = "= 0"
        '
        'smaller
        '
        Me.smaller.AutoSize = True
        Me.smaller.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.smaller.ForeColor = System.Drawing.Color.Black
        Me.smaller.Location = New System.Drawing.Point(123, 90)
        Me.smaller.MaximumSize = New System.Drawing.Size(292, 23)
        Me.smaller.Name = "smaller"
        Me.smaller.Size = New System.Drawing.Size(43, 23)
        Me.smaller.TabIndex = 2
        Me.smaller.Text = "+ve"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label16.Location = New System.Drawing.Point(110, 365)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 24)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "="
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Derivative_black
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(38, 350)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(72, 55)
        Me.PictureBox3.TabIndex = 72
        Me.PictureBox3.TabStop = False
        '
        'pbars
        '
        Me.pbars.BackgroundImage = My.Resources.Resources.arrows_black
        Me.pbars.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbars.Location = New System.Drawing.Point(88, 97)
        Me.pbars.Name = "pbars"
        Me.pbars.Size = New System.Drawing.Size(30, 95)
        Me.pbars.TabIndex = 59
        Me.pbars.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Gray
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(13, 410)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(550, 400)
        Me.PictureBox1.TabIndex = 73
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(127, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(323, 59)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Equation Untie"
        '
        'PrntFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(577, 816)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.derivative)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.cmplxrt2)
        Me.Controls.Add(Me.cmplxrt1)
        Me.Controls.Add(Me.sym)
        Me.Controls.Add(Me.mono)
        Me.Controls.Add(Me.Range)
        Me.Controls.Add(Me.even_odd)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pbars)
        Me.Controls.Add(Me.LblShw)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.bigger)
        Me.Controls.Add(Me.equal)
        Me.Controls.Add(Me.smaller)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PrntFrm"
        Me.Text = "PrntFrm"
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents derivative As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents cmplxrt2 As System.Windows.Forms.Label
    Friend WithEvents cmplxrt1 As System.Windows.Forms.Label
    Friend WithEvents sym As System.Windows.Forms.Label
    Friend WithEvents mono As System.Windows.Forms.Label
    Friend WithEvents Range As System.Windows.Forms.Label
    Friend WithEvents even_odd As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pbars As System.Windows.Forms.PictureBox
    Friend WithEvents LblShw As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents bigger As System.Windows.Forms.Label
    Friend WithEvents equal As System.Windows.Forms.Label
    Friend WithEvents smaller As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
