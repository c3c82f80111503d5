Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Untie = New System.Windows.Forms.Button
        Me.TxtEqutn = New System.Windows.Forms.TextBox
        Me.EqtnMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Num1 = New System.Windows.Forms.Button
        Me.Num2 = New System.Windows.Forms.Button
        Me.Num3 = New System.Windows.Forms.Button
        Me.Num4 = New System.Windows.Forms.Button
        Me.Num5 = New System.Windows.Forms.Button
        Me.Num6 = New System.Windows.Forms.Button
        Me.Num7 = New System.Windows.Forms.Button
        Me.Num8 = New System.Windows.Forms.Button
        Me.Num9 = New System.Windows.Forms.Button
        Me.Num0 = New System.Windows.Forms.Button
        Me.NumPlus = New System.Windows.Forms.Button
        Me.NumMinus = New System.Windows.Forms.Button
        Me.NumX = New System.Windows.Forms.Button
        Me.NumX2 = New System.Windows.Forms.Button
        Me.NumClear = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Prnt = New System.Windows.Forms.Button
        Me.Mk_Tbl = New System.Windows.Forms.Button
        Me.Help = New System.Windows.Forms.Button
        Me.Err = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TxtCmplx = New System.Windows.Forms.TextBox
        Me.BtnPlt = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.NumDel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Solve = New System.Windows.Forms.Button
        Me.Lbl_c = New System.Windows.Forms.Label
        Me.Lbl_b = New System.Windows.Forms.Label
        Me.Lbl_a = New System.Windows.Forms.Label
        Me.Rst = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Max_c = New System.Windows.Forms.NumericUpDown
        Me.Max_b = New System.Windows.Forms.NumericUpDown
        Me.Max_a = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.TrkBr_c = New System.Windows.Forms.TrackBar
        Me.Label18 = New System.Windows.Forms.Label
        Me.TrkBr_b = New System.Windows.Forms.TrackBar
        Me.Label17 = New System.Windows.Forms.Label
        Me.TrkBr_a = New System.Windows.Forms.TrackBar
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TrackBar_Line = New System.Windows.Forms.TrackBar
        Me.Shw_Co_lbl_Chk = New System.Windows.Forms.CheckBox
        Me.Line_color_Pnl = New System.Windows.Forms.Panel
        Me.Max_Co_Chk = New System.Windows.Forms.CheckBox
        Me.Shw_Pointer_Chk = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Y_Max = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Shw_Root_Chk = New System.Windows.Forms.CheckBox
        Me.Lbl_color_Pnl = New System.Windows.Forms.Panel
        Me.X_Max = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Lattice1 = New Lattice
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Graphing1 = New Graphing
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.LblCmplx = New System.Windows.Forms.Label
        Me.labl23 = New System.Windows.Forms.Label
        Me.label0 = New System.Windows.Forms.Label
        Me.Abs_z = New System.Windows.Forms.Label
        Me.Theta = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Lattice2 = New Lattice
        Me.Feedback = New System.Windows.Forms.Label
        Me.bigger = New System.Windows.Forms.Label
        Me.smaller = New System.Windows.Forms.Label
        Me.equal = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.derivative = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.cmplxrt2 = New System.Windows.Forms.Label
        Me.cmplxrt1 = New System.Windows.Forms.Label
        Me.sym = New System.Windows.Forms.Label
        Me.mono = New System.Windows.Forms.Label
        Me.Range = New System.Windows.Forms.Label
        Me.even_odd = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.pbars = New System.Windows.Forms.PictureBox
        Me.LblShw = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Start = New System.Windows.Forms.Timer(Me.components)
        Me.Terminate = New System.Windows.Forms.Timer(Me.components)
        Me.Document = New System.Drawing.Printing.PrintDocument
        Me.Preview = New System.Windows.Forms.PrintPreviewDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.EqtnMenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.Max_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max_a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrkBr_c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrkBr_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrkBr_a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TrackBar_Line, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Untie
        '
        Me.Untie.BackColor = System.Drawing.Color.Gray
        Me.Untie.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Untie.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Untie.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Untie.ForeColor = System.Drawing.Color.White
        Me.Untie.Location = New System.Drawing.Point(206, 52)
        Me.Untie.Name = "Untie"
        Me.Untie.Size = New System.Drawing.Size(84, 37)
        Me.Untie.TabIndex = 2
        Me.Untie.Text = "Untie"
        Me.ToolTip1.SetToolTip(Me.Untie, "Solve equation")
        Me.Untie.UseVisualStyleBackColor = False
        '
        'TxtEqutn
        '
        Me.TxtEqutn.AcceptsReturn = True
        Me.TxtEqutn.BackColor = System.Drawing.Color.Silver
        Me.TxtEqutn.ContextMenuStrip = Me.EqtnMenuStrip1
        Me.TxtEqutn.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEqutn.ForeColor = System.Drawing.Color.White
        Me.TxtEqutn.HideSelection = False
        Me.TxtEqutn.Location = New System.Drawing.Point(107, 13)
        Me.TxtEqutn.MaxLength = 20
        Me.TxtEqutn.Name = "TxtEqutn"
        Me.TxtEqutn.ShortcutsEnabled = False
        Me.TxtEqutn.Size = New System.Drawing.Size(292, 33)
        Me.TxtEqutn.TabIndex = 1
        Me.TxtEqutn.Text = " "
        Me.ToolTip1.SetToolTip(Me.TxtEqutn, "Please enter an equation in this forms:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- c" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- aX+c" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- aX" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- aX²+bX+c" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- aX²+c" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- aX²" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "* To write X² press Shift+X")
        '
        'EqtnMenuStrip1
        '
        Me.EqtnMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem})
        Me.EqtnMenuStrip1.Name = "EqtnMenuStrip1"
        Me.EqtnMenuStrip1.Size = New System.Drawing.Size(103, 26)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'Num1
        '
        Me.Num1.BackColor = System.Drawing.Color.DarkGray
        Me.Num1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num1.FlatAppearance.BorderSize = 0
        Me.Num1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num1.ForeColor = System.Drawing.Color.White
        Me.Num1.Location = New System.Drawing.Point(427, 4)
        Me.Num1.Name = "Num1"
        Me.Num1.Size = New System.Drawing.Size(39, 31)
        Me.Num1.TabIndex = 11
        Me.Num1.TabStop = False
        Me.Num1.Text = "1"
        Me.Num1.UseVisualStyleBackColor = False
        '
        'Num2
        '
        Me.Num2.BackColor = System.Drawing.Color.DarkGray
        Me.Num2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num2.FlatAppearance.BorderSize = 0
        Me.Num2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num2.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num2.ForeColor = System.Drawing.Color.White
        Me.Num2.Location = New System.Drawing.Point(478, 4)
        Me.Num2.Name = "Num2"
        Me.Num2.Size = New System.Drawing.Size(39, 31)
        Me.Num2.TabIndex = 12
        Me.Num2.TabStop = False
        Me.Num2.Text = "2"
        Me.Num2.UseVisualStyleBackColor = False
        '
        'Num3
        '
        Me.Num3.BackColor = System.Drawing.Color.DarkGray
        Me.Num3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num3.FlatAppearance.BorderSize = 0
        Me.Num3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num3.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num3.ForeColor = System.Drawing.Color.White
        Me.Num3.Location = New System.Drawing.Point(529, 4)
        Me.Num3.Name = "Num3"
        Me.Num3.Size = New System.Drawing.Size(39, 31)
        Me.Num3.TabIndex = 13
        Me.Num3.TabStop = False
        Me.Num3.Text = "3"
        Me.Num3.UseVisualStyleBackColor = False
        '
        'Num4
        '
        Me.Num4.BackColor = System.Drawing.Color.DarkGray
        Me.Num4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num4.FlatAppearance.BorderSize = 0
        Me.Num4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num4.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num4.ForeColor = System.Drawing.Color.White
        Me.Num4.Location = New System.Drawing.Point(427, 36)
        Me.Num4.Name = "Num4"
        Me.Num4.Size = New System.Drawing.Size(39, 31)
        Me.Num4.TabIndex = 14
        Me.Num4.TabStop = False
        Me.Num4.Text = "4"
        Me.Num4.UseVisualStyleBackColor = False
        '
        'Num5
        '
        Me.Num5.BackColor = System.Drawing.Color.DarkGray
        Me.Num5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num5.FlatAppearance.BorderSize = 0
        Me.Num5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num5.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num5.ForeColor = System.Drawing.Color.White
        Me.Num5.Location = New System.Drawing.Point(478, 36)
        Me.Num5.Name = "Num5"
        Me.Num5.Size = New System.Drawing.Size(39, 31)
        Me.Num5.TabIndex = 15
        Me.Num5.TabStop = False
        Me.Num5.Text = "5"
        Me.Num5.UseVisualStyleBackColor = False
        '
        'Num6
        '
        Me.Num6.BackColor = System.Drawing.Color.DarkGray
        Me.Num6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num6.FlatAppearance.BorderSize = 0
        Me.Num6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num6.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num6.ForeColor = System.Drawing.Color.White
        Me.Num6.Location = New System.Drawing.Point(529, 36)
        Me.Num6.Name = "Num6"
        Me.Num6.Size = New System.Drawing.Size(39, 31)
        Me.Num6.TabIndex = 16
        Me.Num6.TabStop = False
        Me.Num6.Text = "6"
        Me.Num6.UseVisualStyleBackColor = False
        '
        'Num7
        '
        Me.Num7.BackColor = System.Drawing.Color.DarkGray
        Me.Num7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num7.FlatAppearance.BorderSize = 0
        Me.Num7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num7.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num7.ForeColor = System.Drawing.Color.White
        Me.Num7.Location = New System.Drawing.Point(427, 68)
        Me.Num7.Name = "Num7"
        Me.Num7.Size = New System.Drawing.Size(39, 31)
        Me.Num7.TabIndex = 17
        Me.Num7.TabStop = False
        Me.Num7.Text = "7"
        Me.Num7.UseVisualStyleBackColor = False
        '
        'Num8
        '
        Me.Num8.BackColor = System.Drawing.Color.DarkGray
        Me.Num8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num8.FlatAppearance.BorderSize = 0
        Me.Num8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num8.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num8.ForeColor = System.Drawing.Color.White
        Me.Num8.Location = New System.Drawing.Point(478, 68)
        Me.Num8.Name = "Num8"
        Me.Num8.Size = New System.Drawing.Size(39, 31)
        Me.Num8.TabIndex = 18
        Me.Num8.TabStop = False
        Me.Num8.Text = "8"
        Me.Num8.UseVisualStyleBackColor = False
        '
        'Num9
        '
        Me.Num9.BackColor = System.Drawing.Color.DarkGray
        Me.Num9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num9.FlatAppearance.BorderSize = 0
        Me.Num9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num9.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num9.ForeColor = System.Drawing.Color.White
        Me.Num9.Location = New System.Drawing.Point(529, 68)
        Me.Num9.Name = "Num9"
        Me.Num9.Size = New System.Drawing.Size(39, 31)
        Me.Num9.TabIndex = 19
        Me.Num9.TabStop = False
        Me.Num9.Text = "9"
        Me.Num9.UseVisualStyleBackColor = False
        '
        'Num0
        '
        Me.Num0.BackColor = System.Drawing.Color.DarkGray
        Me.Num0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Num0.FlatAppearance.BorderSize = 0
        Me.Num0.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Num0.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Num0.ForeColor = System.Drawing.Color.White
        Me.Num0.Location = New System.Drawing.Point(478, 100)
        Me.Num0.Name = "Num0"
        Me.Num0.Size = New System.Drawing.Size(39, 31)
        Me.Num0.TabIndex = 22
        Me.Num0.TabStop = False
        Me.Num0.Text = "0"
        Me.Num0.UseVisualStyleBackColor = False
        '
        'NumPlus
        '
        Me.NumPlus.BackColor = System.Drawing.Color.DarkGray
        Me.NumPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumPlus.FlatAppearance.BorderSize = 0
        Me.NumPlus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NumPlus.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumPlus.ForeColor = System.Drawing.Color.White
        Me.NumPlus.Location = New System.Drawing.Point(529, 100)
        Me.NumPlus.Name = "NumPlus"
        Me.NumPlus.Size = New System.Drawing.Size(39, 31)
        Me.NumPlus.TabIndex = 23
        Me.NumPlus.TabStop = False
        Me.NumPlus.Text = "+"
        Me.NumPlus.UseVisualStyleBackColor = False
        '
        'NumMinus
        '
        Me.NumMinus.BackColor = System.Drawing.Color.DarkGray
        Me.NumMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumMinus.FlatAppearance.BorderSize = 0
        Me.NumMinus.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NumMinus.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumMinus.ForeColor = System.Drawing.Color.White
        Me.NumMinus.Location = New System.Drawing.Point(427, 100)
        Me.NumMinus.Name = "NumMinus"
        Me.NumMinus.Size = New System.Drawing.Size(39, 31)
        Me.NumMinus.TabIndex = 24
        Me.NumMinus.TabStop = False
        Me.NumMinus.Text = "-"
        Me.NumMinus.UseVisualStyleBackColor = False
        '
        'NumX
        '
        Me.NumX.BackColor = System.Drawing.Color.DarkGray
        Me.NumX.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumX.FlatAppearance.BorderSize = 0
        Me.NumX.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NumX.Font = New System.Drawing.Font("Gabriola", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumX.ForeColor = System.Drawing.Color.White
        Me.NumX.Location = New System.Drawing.Point(574, 4)
        Me.NumX.Name = "NumX"
        Me.NumX.Size = New System.Drawing.Size(54, 63)
        Me.NumX.TabIndex = 25
        Me.NumX.TabStop = False
        Me.NumX.Text = "x"
        Me.ToolTip1.SetToolTip(Me.NumX, "Type x")
        Me.NumX.UseVisualStyleBackColor = False
        '
        'NumX2
        '
        Me.NumX2.BackColor = System.Drawing.Color.DarkGray
        Me.NumX2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.NumX2.FlatAppearance.BorderSize = 0
        Me.NumX2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NumX2.Font = New System.Drawing.Font("Gabriola", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumX2.ForeColor = System.Drawing.Color.White
        Me.NumX2.Location = New System.Drawing.Point(574, 68)
        Me.NumX2.Name = "NumX2"
        Me.NumX2.Size = New System.Drawing.Size(54, 63)
        Me.NumX2.TabIndex = 26
        Me.NumX2.TabStop = False
        Me.NumX2.Text = "x²"
        Me.ToolTip1.SetToolTip(Me.NumX2, "Type x²")
        Me.NumX2.UseVisualStyleBackColor = False
        '
        'NumClear
        '
        Me.NumClear.AutoSize = True
        Me.NumClear.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumClear.ForeColor = System.Drawing.Color.Snow
        Me.NumClear.Location = New System.Drawing.Point(404, 25)
        Me.NumClear.Name = "NumClear"
        Me.NumClear.Size = New System.Drawing.Size(21, 19)
        Me.NumClear.TabIndex = 27
        Me.NumClear.Text = "C"
        Me.ToolTip1.SetToolTip(Me.NumClear, "Clear")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 1
        Me.ToolTip1.ReshowDelay = 200
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipTitle = "Equation Untie"
        '
        'Prnt
        '
        Me.Prnt.BackColor = System.Drawing.Color.DarkGray
        Me.Prnt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Prnt.Enabled = False
        Me.Prnt.FlatAppearance.BorderSize = 0
        Me.Prnt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Prnt.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prnt.ForeColor = System.Drawing.Color.White
        Me.Prnt.Location = New System.Drawing.Point(330, 102)
        Me.Prnt.Name = "Prnt"
        Me.Prnt.Size = New System.Drawing.Size(48, 26)
        Me.Prnt.TabIndex = 36
        Me.Prnt.TabStop = False
        Me.Prnt.Text = "print"
        Me.ToolTip1.SetToolTip(Me.Prnt, "Print")
        Me.Prnt.UseVisualStyleBackColor = False
        '
        'Mk_Tbl
        '
        Me.Mk_Tbl.BackColor = System.Drawing.Color.DarkGray
        Me.Mk_Tbl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Mk_Tbl.Enabled = False
        Me.Mk_Tbl.FlatAppearance.BorderSize = 0
        Me.Mk_Tbl.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Mk_Tbl.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mk_Tbl.ForeColor = System.Drawing.Color.White
        Me.Mk_Tbl.Location = New System.Drawing.Point(330, 60)
        Me.Mk_Tbl.Name = "Mk_Tbl"
        Me.Mk_Tbl.Size = New System.Drawing.Size(95, 29)
        Me.Mk_Tbl.TabIndex = 37
        Me.Mk_Tbl.TabStop = False
        Me.Mk_Tbl.Text = "Make Table"
        Me.ToolTip1.SetToolTip(Me.Mk_Tbl, "Make substitution table")
        Me.Mk_Tbl.UseVisualStyleBackColor = False
        '
        'Help
        '
        Me.Help.BackColor = System.Drawing.Color.DarkGray
        Me.Help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Help.FlatAppearance.BorderSize = 0
        Me.Help.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Help.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help.ForeColor = System.Drawing.Color.White
        Me.Help.Location = New System.Drawing.Point(603, 137)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(25, 24)
        Me.Help.TabIndex = 38
        Me.Help.TabStop = False
        Me.Help.Text = "?"
        Me.ToolTip1.SetToolTip(Me.Help, "Help")
        Me.Help.UseVisualStyleBackColor = False
        '
        'Err
        '
        Me.Err.AutoSize = True
        Me.Err.BackColor = System.Drawing.Color.Silver
        Me.Err.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Err.ForeColor = System.Drawing.Color.Crimson
        Me.Err.Location = New System.Drawing.Point(39, 103)
        Me.Err.MaximumSize = New System.Drawing.Size(264, 38)
        Me.Err.Name = "Err"
        Me.Err.Size = New System.Drawing.Size(0, 19)
        Me.Err.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.Err, "Click to hide")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.PaleVioletRed
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(261, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 13)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Label10, "Hide")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(16, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(244, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Click on solve to apply any changes to the graph."
        Me.ToolTip1.SetToolTip(Me.Label8, "Click on ""x"" to hide.")
        '
        'TxtCmplx
        '
        Me.TxtCmplx.AcceptsReturn = True
        Me.TxtCmplx.BackColor = System.Drawing.Color.DimGray
        Me.TxtCmplx.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCmplx.ForeColor = System.Drawing.Color.White
        Me.TxtCmplx.HideSelection = False
        Me.TxtCmplx.Location = New System.Drawing.Point(131, 23)
        Me.TxtCmplx.MaxLength = 20
        Me.TxtCmplx.Multiline = True
        Me.TxtCmplx.Name = "TxtCmplx"
        Me.TxtCmplx.ShortcutsEnabled = False
        Me.TxtCmplx.Size = New System.Drawing.Size(292, 30)
        Me.TxtCmplx.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TxtCmplx, "Please enter a complex number in this form:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- a +bi" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'BtnPlt
        '
        Me.BtnPlt.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.BtnPlt.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BtnPlt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnPlt.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlt.ForeColor = System.Drawing.Color.White
        Me.BtnPlt.Location = New System.Drawing.Point(238, 71)
        Me.BtnPlt.Name = "BtnPlt"
        Me.BtnPlt.Size = New System.Drawing.Size(84, 37)
        Me.BtnPlt.TabIndex = 4
        Me.BtnPlt.Text = "&Plot"
        Me.ToolTip1.SetToolTip(Me.BtnPlt, "Plot")
        Me.BtnPlt.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 214)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 19)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Range :"
        Me.ToolTip1.SetToolTip(Me.Label5, "Co-domain")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 264)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 19)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Monotony :"
        Me.ToolTip1.SetToolTip(Me.Label11, "Montonicity")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.PaleVioletRed
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(126, 409)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "X"
        Me.ToolTip1.SetToolTip(Me.Label14, "Hide")
        Me.Label14.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(9, 395)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 26)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Click on the root to plot  it" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " on the complex plan."
        Me.ToolTip1.SetToolTip(Me.Label15, "Click on ""x"" to hide.")
        Me.Label15.Visible = False
        '
        'NumDel
        '
        Me.NumDel.BackColor = System.Drawing.Color.DarkGray
        Me.NumDel.BackgroundImage = My.Resources.Resources.BackArrow
        Me.NumDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.NumDel.FlatAppearance.BorderSize = 0
        Me.NumDel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.NumDel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumDel.ForeColor = System.Drawing.Color.White
        Me.NumDel.Location = New System.Drawing.Point(382, 100)
        Me.NumDel.Name = "NumDel"
        Me.NumDel.Size = New System.Drawing.Size(39, 31)
        Me.NumDel.TabIndex = 28
        Me.NumDel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.NumDel, "Backspace")
        Me.NumDel.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(651, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(574, 675)
        Me.TabControl1.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.TabControl1, "Complex Plane(Argand Plane)")
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Gray
        Me.TabPage1.Controls.Add(Me.RadioButton2)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage1.Controls.Add(Me.Lattice1)
        Me.TabPage1.ForeColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(566, 649)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Graphing"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(312, 428)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(59, 18)
        Me.RadioButton2.TabIndex = 5
        Me.RadioButton2.Text = "Slider"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(195, 428)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(88, 18)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Properties"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Inset]
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 451)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 0.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(550, 192)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.AutoSize = True
        Me.Panel3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel3.Controls.Add(Me.Solve)
        Me.Panel3.Controls.Add(Me.Lbl_c)
        Me.Panel3.Controls.Add(Me.Lbl_b)
        Me.Panel3.Controls.Add(Me.Lbl_a)
        Me.Panel3.Controls.Add(Me.Rst)
        Me.Panel3.Controls.Add(Me.Label22)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.Max_c)
        Me.Panel3.Controls.Add(Me.Max_b)
        Me.Panel3.Controls.Add(Me.Max_a)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.TrkBr_c)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.TrkBr_b)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.TrkBr_a)
        Me.Panel3.Location = New System.Drawing.Point(5, 193)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(540, 1)
        Me.Panel3.TabIndex = 4
        '
        'Solve
        '
        Me.Solve.BackColor = System.Drawing.Color.DarkGray
        Me.Solve.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Solve.FlatAppearance.BorderSize = 0
        Me.Solve.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Solve.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Solve.ForeColor = System.Drawing.Color.White
        Me.Solve.Location = New System.Drawing.Point(511, 27)
        Me.Solve.Name = "Solve"
        Me.Solve.Size = New System.Drawing.Size(25, 113)
        Me.Solve.TabIndex = 27
        Me.Solve.TabStop = False
        Me.Solve.Text = "S" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "v" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "e"
        Me.ToolTip1.SetToolTip(Me.Solve, "Solve equation")
        Me.Solve.UseVisualStyleBackColor = False
        '
        'Lbl_c
        '
        Me.Lbl_c.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_c.Location = New System.Drawing.Point(323, 158)
        Me.Lbl_c.Name = "Lbl_c"
        Me.Lbl_c.Size = New System.Drawing.Size(65, 18)
        Me.Lbl_c.TabIndex = 26
        Me.Lbl_c.Text = "0"
        Me.Lbl_c.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_b
        '
        Me.Lbl_b.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_b.Location = New System.Drawing.Point(323, 99)
        Me.Lbl_b.Name = "Lbl_b"
        Me.Lbl_b.Size = New System.Drawing.Size(65, 18)
        Me.Lbl_b.TabIndex = 25
        Me.Lbl_b.Text = "0"
        Me.Lbl_b.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Lbl_a
        '
        Me.Lbl_a.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_a.Location = New System.Drawing.Point(321, 40)
        Me.Lbl_a.Name = "Lbl_a"
        Me.Lbl_a.Size = New System.Drawing.Size(65, 18)
        Me.Lbl_a.TabIndex = 24
        Me.Lbl_a.Text = "0"
        Me.Lbl_a.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Rst
        '
        Me.Rst.BackColor = System.Drawing.Color.DarkGray
        Me.Rst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Rst.FlatAppearance.BorderSize = 0
        Me.Rst.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Rst.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rst.ForeColor = System.Drawing.Color.White
        Me.Rst.Location = New System.Drawing.Point(512, 151)
        Me.Rst.Name = "Rst"
        Me.Rst.Size = New System.Drawing.Size(25, 25)
        Me.Rst.TabIndex = 23
        Me.Rst.TabStop = False
        Me.Rst.Text = "R"
        Me.ToolTip1.SetToolTip(Me.Rst, "Reset")
        Me.Rst.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(397, 145)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 13)
        Me.Label22.TabIndex = 11
        Me.Label22.Text = "Max:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(397, 87)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Max:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(397, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(34, 13)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Max:"
        '
        'Max_c
        '
        Me.Max_c.Location = New System.Drawing.Point(436, 143)
        Me.Max_c.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Max_c.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Max_c.Name = "Max_c"
        Me.Max_c.Size = New System.Drawing.Size(61, 20)
        Me.Max_c.TabIndex = 8
        Me.Max_c.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Max_b
        '
        Me.Max_b.Location = New System.Drawing.Point(436, 84)
        Me.Max_b.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Max_b.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Max_b.Name = "Max_b"
        Me.Max_b.Size = New System.Drawing.Size(61, 20)
        Me.Max_b.TabIndex = 7
        Me.Max_b.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Max_a
        '
        Me.Max_a.Location = New System.Drawing.Point(436, 25)
        Me.Max_a.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.Max_a.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Max_a.Name = "Max_a"
        Me.Max_a.Size = New System.Drawing.Size(61, 20)
        Me.Max_a.TabIndex = 6
        Me.Max_a.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label19.Location = New System.Drawing.Point(9, 135)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 19)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "c:"
        '
        'TrkBr_c
        '
        Me.TrkBr_c.BackColor = System.Drawing.Color.Gray
        Me.TrkBr_c.Location = New System.Drawing.Point(33, 133)
        Me.TrkBr_c.Maximum = 15
        Me.TrkBr_c.Minimum = -15
        Me.TrkBr_c.Name = "TrkBr_c"
        Me.TrkBr_c.Size = New System.Drawing.Size(358, 45)
        Me.TrkBr_c.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label18.Location = New System.Drawing.Point(9, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 19)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "b:"
        '
        'TrkBr_b
        '
        Me.TrkBr_b.BackColor = System.Drawing.Color.Gray
        Me.TrkBr_b.Location = New System.Drawing.Point(33, 73)
        Me.TrkBr_b.Maximum = 15
        Me.TrkBr_b.Minimum = -15
        Me.TrkBr_b.Name = "TrkBr_b"
        Me.TrkBr_b.Size = New System.Drawing.Size(358, 45)
        Me.TrkBr_b.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label17.Location = New System.Drawing.Point(9, 17)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 19)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "a:"
        '
        'TrkBr_a
        '
        Me.TrkBr_a.BackColor = System.Drawing.Color.Gray
        Me.TrkBr_a.Location = New System.Drawing.Point(33, 12)
        Me.TrkBr_a.Maximum = 15
        Me.TrkBr_a.Minimum = -15
        Me.TrkBr_a.Name = "TrkBr_a"
        Me.TrkBr_a.Size = New System.Drawing.Size(358, 45)
        Me.TrkBr_a.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.AutoSize = True
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.BackColor = System.Drawing.Color.Gray
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.TrackBar_Line)
        Me.Panel2.Controls.Add(Me.Shw_Co_lbl_Chk)
        Me.Panel2.Controls.Add(Me.Line_color_Pnl)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Max_Co_Chk)
        Me.Panel2.Controls.Add(Me.Shw_Pointer_Chk)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Y_Max)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Shw_Root_Chk)
        Me.Panel2.Controls.Add(Me.Lbl_color_Pnl)
        Me.Panel2.Controls.Add(Me.X_Max)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Location = New System.Drawing.Point(5, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(509, 175)
        Me.Panel2.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(272, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Label Color :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(270, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Line Thickness :"
        '
        'TrackBar_Line
        '
        Me.TrackBar_Line.Location = New System.Drawing.Point(352, 81)
        Me.TrackBar_Line.Maximum = 5
        Me.TrackBar_Line.Minimum = 1
        Me.TrackBar_Line.Name = "TrackBar_Line"
        Me.TrackBar_Line.Size = New System.Drawing.Size(138, 45)
        Me.TrackBar_Line.TabIndex = 9
        Me.TrackBar_Line.Value = 2
        '
        'Shw_Co_lbl_Chk
        '
        Me.Shw_Co_lbl_Chk.AutoSize = True
        Me.Shw_Co_lbl_Chk.Checked = True
        Me.Shw_Co_lbl_Chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Shw_Co_lbl_Chk.Location = New System.Drawing.Point(14, 6)
        Me.Shw_Co_lbl_Chk.Name = "Shw_Co_lbl_Chk"
        Me.Shw_Co_lbl_Chk.Size = New System.Drawing.Size(148, 17)
        Me.Shw_Co_lbl_Chk.TabIndex = 0
        Me.Shw_Co_lbl_Chk.Text = "Show Coordinates' Labels"
        Me.Shw_Co_lbl_Chk.UseVisualStyleBackColor = True
        '
        'Line_color_Pnl
        '
        Me.Line_color_Pnl.BackColor = System.Drawing.Color.Black
        Me.Line_color_Pnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Line_color_Pnl.Location = New System.Drawing.Point(355, 48)
        Me.Line_color_Pnl.Name = "Line_color_Pnl"
        Me.Line_color_Pnl.Size = New System.Drawing.Size(17, 19)
        Me.Line_color_Pnl.TabIndex = 7
        '
        'Max_Co_Chk
        '
        Me.Max_Co_Chk.AutoSize = True
        Me.Max_Co_Chk.Location = New System.Drawing.Point(14, 128)
        Me.Max_Co_Chk.Name = "Max_Co_Chk"
        Me.Max_Co_Chk.Size = New System.Drawing.Size(160, 17)
        Me.Max_Co_Chk.TabIndex = 10
        Me.Max_Co_Chk.Text = "Enter Maximum Coordinates"
        Me.Max_Co_Chk.UseVisualStyleBackColor = True
        '
        'Shw_Pointer_Chk
        '
        Me.Shw_Pointer_Chk.AutoSize = True
        Me.Shw_Pointer_Chk.Checked = True
        Me.Shw_Pointer_Chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Shw_Pointer_Chk.Location = New System.Drawing.Point(14, 48)
        Me.Shw_Pointer_Chk.Name = "Shw_Pointer_Chk"
        Me.Shw_Pointer_Chk.Size = New System.Drawing.Size(132, 17)
        Me.Shw_Pointer_Chk.TabIndex = 2
        Me.Shw_Pointer_Chk.Text = "Show Pointer Location"
        Me.Shw_Pointer_Chk.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(272, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Line Color :"
        '
        'Y_Max
        '
        Me.Y_Max.Enabled = False
        Me.Y_Max.Location = New System.Drawing.Point(458, 129)
        Me.Y_Max.Name = "Y_Max"
        Me.Y_Max.Size = New System.Drawing.Size(48, 20)
        Me.Y_Max.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(232, 130)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "X-Maximum:"
        '
        'Shw_Root_Chk
        '
        Me.Shw_Root_Chk.AutoSize = True
        Me.Shw_Root_Chk.Checked = True
        Me.Shw_Root_Chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Shw_Root_Chk.Location = New System.Drawing.Point(14, 83)
        Me.Shw_Root_Chk.Name = "Shw_Root_Chk"
        Me.Shw_Root_Chk.Size = New System.Drawing.Size(86, 17)
        Me.Shw_Root_Chk.TabIndex = 3
        Me.Shw_Root_Chk.Text = "Show Roots "
        Me.Shw_Root_Chk.UseVisualStyleBackColor = True
        '
        'Lbl_color_Pnl
        '
        Me.Lbl_color_Pnl.BackColor = System.Drawing.Color.Blue
        Me.Lbl_color_Pnl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl_color_Pnl.Location = New System.Drawing.Point(355, 10)
        Me.Lbl_color_Pnl.Name = "Lbl_color_Pnl"
        Me.Lbl_color_Pnl.Size = New System.Drawing.Size(17, 19)
        Me.Lbl_color_Pnl.TabIndex = 5
        '
        'X_Max
        '
        Me.X_Max.Enabled = False
        Me.X_Max.Location = New System.Drawing.Point(317, 128)
        Me.X_Max.Name = "X_Max"
        Me.X_Max.Size = New System.Drawing.Size(48, 20)
        Me.X_Max.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(372, 132)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Y-Maximum:"
        '
        'Lattice1
        '
        Me.Lattice1.BackColor = System.Drawing.Color.Transparent
        Me.Lattice1.BackgroundImage = CType(resources.GetObject("Lattice1.BackgroundImage"), System.Drawing.Image)
        Me.Lattice1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Lattice1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Lattice1.ForeColor = System.Drawing.Color.Transparent
        Me.Lattice1.Location = New System.Drawing.Point(8, 14)
        Me.Lattice1.Name = "Lattice1"
        Me.Lattice1.Size = New System.Drawing.Size(550, 400)
        Me.Lattice1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Gray
        Me.TabPage2.Controls.Add(Me.Graphing1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(566, 649)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Sketching"
        '
        'Graphing1
        '
        Me.Graphing1.BackColor = System.Drawing.Color.White
        Me.Graphing1.BackgroundImage = CType(resources.GetObject("Graphing1.BackgroundImage"), System.Drawing.Image)
        Me.Graphing1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Graphing1.Location = New System.Drawing.Point(8, 124)
        Me.Graphing1.Name = "Graphing1"
        Me.Graphing1.Size = New System.Drawing.Size(550, 400)
        Me.Graphing1.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Gray
        Me.TabPage3.Controls.Add(Me.LblCmplx)
        Me.TabPage3.Controls.Add(Me.labl23)
        Me.TabPage3.Controls.Add(Me.label0)
        Me.TabPage3.Controls.Add(Me.BtnPlt)
        Me.TabPage3.Controls.Add(Me.TxtCmplx)
        Me.TabPage3.Controls.Add(Me.Abs_z)
        Me.TabPage3.Controls.Add(Me.Theta)
        Me.TabPage3.Controls.Add(Me.PictureBox2)
        Me.TabPage3.Controls.Add(Me.Lattice2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(566, 649)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Complix Plane"
        '
        'LblCmplx
        '
        Me.LblCmplx.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Italic)
        Me.LblCmplx.ForeColor = System.Drawing.Color.White
        Me.LblCmplx.Location = New System.Drawing.Point(131, 120)
        Me.LblCmplx.Name = "LblCmplx"
        Me.LblCmplx.Size = New System.Drawing.Size(292, 23)
        Me.LblCmplx.TabIndex = 9
        Me.LblCmplx.Text = " "
        Me.LblCmplx.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labl23
        '
        Me.labl23.AutoSize = True
        Me.labl23.Font = New System.Drawing.Font("Gabriola", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labl23.ForeColor = System.Drawing.Color.SkyBlue
        Me.labl23.Location = New System.Drawing.Point(13, 195)
        Me.labl23.Name = "labl23"
        Me.labl23.Size = New System.Drawing.Size(83, 50)
        Me.labl23.TabIndex = 6
        Me.labl23.Text = "|ʑ| = "
        '
        'label0
        '
        Me.label0.AutoSize = True
        Me.label0.Font = New System.Drawing.Font("Gabriola", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label0.ForeColor = System.Drawing.Color.Salmon
        Me.label0.Location = New System.Drawing.Point(18, 147)
        Me.label0.Name = "label0"
        Me.label0.Size = New System.Drawing.Size(60, 50)
        Me.label0.TabIndex = 5
        Me.label0.Text = "Θ = "
        '
        'Abs_z
        '
        Me.Abs_z.AutoSize = True
        Me.Abs_z.Font = New System.Drawing.Font("Gabriola", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abs_z.ForeColor = System.Drawing.Color.White
        Me.Abs_z.Location = New System.Drawing.Point(91, 194)
        Me.Abs_z.Name = "Abs_z"
        Me.Abs_z.Size = New System.Drawing.Size(112, 50)
        Me.Abs_z.TabIndex = 8
        Me.Abs_z.Text = "               "
        '
        'Theta
        '
        Me.Theta.AutoSize = True
        Me.Theta.Font = New System.Drawing.Font("Gabriola", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Theta.ForeColor = System.Drawing.Color.White
        Me.Theta.Location = New System.Drawing.Point(70, 147)
        Me.Theta.Name = "Theta"
        Me.Theta.Size = New System.Drawing.Size(112, 50)
        Me.Theta.TabIndex = 7
        Me.Theta.Text = "               "
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.z1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(73, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(52, 24)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Lattice2
        '
        Me.Lattice2.BackColor = System.Drawing.Color.Transparent
        Me.Lattice2.BackgroundImage = CType(resources.GetObject("Lattice2.BackgroundImage"), System.Drawing.Image)
        Me.Lattice2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Lattice2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Lattice2.ForeColor = System.Drawing.Color.Transparent
        Me.Lattice2.Location = New System.Drawing.Point(8, 247)
        Me.Lattice2.Name = "Lattice2"
        Me.Lattice2.Size = New System.Drawing.Size(550, 400)
        Me.Lattice2.TabIndex = 0
        '
        'Feedback
        '
        Me.Feedback.AutoSize = True
        Me.Feedback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Feedback.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Feedback.ForeColor = System.Drawing.Color.White
        Me.Feedback.Location = New System.Drawing.Point(601, 171)
        Me.Feedback.Name = "Feedback"
        Me.Feedback.Size = New System.Drawing.Size(31, 16)
        Me.Feedback.TabIndex = 42
        Me.Feedback.Text = "[+]"
        Me.ToolTip1.SetToolTip(Me.Feedback, "Feedback")
        '
        'bigger
        '
        Me.bigger.AutoSize = True
        Me.bigger.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.bigger.ForeColor = System.Drawing.Color.White
        Me.bigger.Location = New System.Drawing.Point(97, 163)
        Me.bigger.MaximumSize = New System.Drawing.Size(292, 23)
        Me.bigger.Name = "bigger"
        Me.bigger.Size = New System.Drawing.Size(36, 23)
        Me.bigger.TabIndex = 30
        Me.bigger.Text = "-ve"
        '
        'smaller
        '
        Me.smaller.AutoSize = True
        Me.smaller.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.smaller.ForeColor = System.Drawing.Color.White
        Me.smaller.Location = New System.Drawing.Point(97, 80)
        Me.smaller.MaximumSize = New System.Drawing.Size(292, 23)
        Me.smaller.Name = "smaller"
        Me.smaller.Size = New System.Drawing.Size(43, 23)
        Me.smaller.TabIndex = 31
        Me.smaller.Text = "+ve"
        '
        'equal
        '
        Me.equal.AutoSize = True
        Me.equal.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.equal.ForeColor = System.Drawing.Color.White
        Me.equal.Location = New System.Drawing.Point(97, 121)
        Me.equal.MaximumSize = New System.Drawing.Size(292, 23)
        Me.equal.Name = "equal"
        Me.equal.Size = New System.Drawing.Size(40, 23)
        Me.equal.TabIndex = 32
        Me.equal.Text = "= 0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(8, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 23)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "ƒ(x) :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.derivative)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.cmplxrt2)
        Me.GroupBox1.Controls.Add(Me.cmplxrt1)
        Me.GroupBox1.Controls.Add(Me.sym)
        Me.GroupBox1.Controls.Add(Me.mono)
        Me.GroupBox1.Controls.Add(Me.Range)
        Me.GroupBox1.Controls.Add(Me.even_odd)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.pbars)
        Me.GroupBox1.Controls.Add(Me.LblShw)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.bigger)
        Me.GroupBox1.Controls.Add(Me.equal)
        Me.GroupBox1.Controls.Add(Me.smaller)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(40, 151)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 528)
        Me.GroupBox1.TabIndex = 34
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Solution"
        '
        'derivative
        '
        Me.derivative.AutoSize = True
        Me.derivative.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.derivative.Location = New System.Drawing.Point(107, 473)
        Me.derivative.Name = "derivative"
        Me.derivative.Size = New System.Drawing.Size(0, 23)
        Me.derivative.TabIndex = 53
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Derivative
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(12, 463)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(72, 55)
        Me.PictureBox3.TabIndex = 51
        Me.PictureBox3.TabStop = False
        '
        'cmplxrt2
        '
        Me.cmplxrt2.AutoSize = True
        Me.cmplxrt2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmplxrt2.Location = New System.Drawing.Point(158, 403)
        Me.cmplxrt2.Name = "cmplxrt2"
        Me.cmplxrt2.Size = New System.Drawing.Size(0, 19)
        Me.cmplxrt2.TabIndex = 48
        '
        'cmplxrt1
        '
        Me.cmplxrt1.AutoSize = True
        Me.cmplxrt1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmplxrt1.Location = New System.Drawing.Point(158, 374)
        Me.cmplxrt1.Name = "cmplxrt1"
        Me.cmplxrt1.Size = New System.Drawing.Size(0, 19)
        Me.cmplxrt1.TabIndex = 47
        '
        'sym
        '
        Me.sym.AutoSize = True
        Me.sym.Location = New System.Drawing.Point(112, 328)
        Me.sym.Name = "sym"
        Me.sym.Size = New System.Drawing.Size(0, 19)
        Me.sym.TabIndex = 46
        '
        'mono
        '
        Me.mono.AutoSize = True
        Me.mono.Location = New System.Drawing.Point(114, 264)
        Me.mono.Name = "mono"
        Me.mono.Size = New System.Drawing.Size(14, 19)
        Me.mono.TabIndex = 45
        Me.mono.Text = " "
        '
        'Range
        '
        Me.Range.AutoSize = True
        Me.Range.Location = New System.Drawing.Point(97, 214)
        Me.Range.Name = "Range"
        Me.Range.Size = New System.Drawing.Size(14, 19)
        Me.Range.TabIndex = 44
        Me.Range.Text = " "
        '
        'even_odd
        '
        Me.even_odd.AutoSize = True
        Me.even_odd.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.even_odd.Location = New System.Drawing.Point(4, 430)
        Me.even_odd.Name = "even_odd"
        Me.even_odd.Size = New System.Drawing.Size(0, 19)
        Me.even_odd.TabIndex = 43
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 374)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(138, 19)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "Complex roots :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 328)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(102, 19)
        Me.Label12.TabIndex = 41
        Me.Label12.Text = "Symmetry :"
        '
        'pbars
        '
        Me.pbars.BackgroundImage = My.Resources.Resources.arows
        Me.pbars.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbars.Location = New System.Drawing.Point(62, 87)
        Me.pbars.Name = "pbars"
        Me.pbars.Size = New System.Drawing.Size(30, 95)
        Me.pbars.TabIndex = 38
        Me.pbars.TabStop = False
        '
        'LblShw
        '
        Me.LblShw.BackColor = System.Drawing.Color.Transparent
        Me.LblShw.FlatAppearance.BorderSize = 0
        Me.LblShw.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.LblShw.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.LblShw.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblShw.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblShw.Location = New System.Drawing.Point(66, 37)
        Me.LblShw.Name = "LblShw"
        Me.LblShw.Size = New System.Drawing.Size(407, 33)
        Me.LblShw.TabIndex = 35
        Me.LblShw.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 15.0!)
        Me.Label16.Location = New System.Drawing.Point(83, 474)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 24)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "="
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Start
        '
        Me.Start.Interval = 3000
        '
        'Terminate
        '
        Me.Terminate.Interval = 2000
        '
        'Document
        '
        Me.Document.DocumentName = "Σquation μntie"
        '
        'Preview
        '
        Me.Preview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.Preview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.Preview.ClientSize = New System.Drawing.Size(400, 300)
        Me.Preview.Enabled = True
        Me.Preview.Icon = CType(resources.GetObject("Preview.Icon"), System.Drawing.Icon)
        Me.Preview.Name = "Preview"
        Me.Preview.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(637, 13)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 668)
        Me.Panel1.TabIndex = 40
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(6, 11)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(95, 40)
        Me.PictureBox1.TabIndex = 41
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AcceptButton = Me.Untie
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoScrollMinSize = New System.Drawing.Size(1230, 693)
        Me.BackColor = System.Drawing.Color.DimGray
        Me.ClientSize = New System.Drawing.Size(1234, 693)
        Me.Controls.Add(Me.Feedback)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Untie)
        Me.Controls.Add(Me.NumX)
        Me.Controls.Add(Me.TxtEqutn)
        Me.Controls.Add(Me.NumMinus)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.NumPlus)
        Me.Controls.Add(Me.Num1)
        Me.Controls.Add(Me.NumDel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Num0)
        Me.Controls.Add(Me.Num2)
        Me.Controls.Add(Me.Num9)
        Me.Controls.Add(Me.NumX2)
        Me.Controls.Add(Me.Num3)
        Me.Controls.Add(Me.Help)
        Me.Controls.Add(Me.Num8)
        Me.Controls.Add(Me.Mk_Tbl)
        Me.Controls.Add(Me.NumClear)
        Me.Controls.Add(Me.Num4)
        Me.Controls.Add(Me.Num7)
        Me.Controls.Add(Me.Prnt)
        Me.Controls.Add(Me.Err)
        Me.Controls.Add(Me.Num5)
        Me.Controls.Add(Me.Num6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1250, 731)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Equation Untie"
        Me.EqtnMenuStrip1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.Max_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Max_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Max_a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrkBr_c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrkBr_b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrkBr_a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TrackBar_Line, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Untie As System.Windows.Forms.Button
    Friend WithEvents TxtEqutn As System.Windows.Forms.TextBox
    Friend WithEvents Num1 As System.Windows.Forms.Button
    Friend WithEvents Num2 As System.Windows.Forms.Button
    Friend WithEvents Num3 As System.Windows.Forms.Button
    Friend WithEvents Num4 As System.Windows.Forms.Button
    Friend WithEvents Num5 As System.Windows.Forms.Button
    Friend WithEvents Num6 As System.Windows.Forms.Button
    Friend WithEvents Num7 As System.Windows.Forms.Button
    Friend WithEvents Num8 As System.Windows.Forms.Button
    Friend WithEvents Num9 As System.Windows.Forms.Button
    Friend WithEvents Num0 As System.Windows.Forms.Button
    Friend WithEvents NumPlus As System.Windows.Forms.Button
    Friend WithEvents NumMinus As System.Windows.Forms.Button
    Friend WithEvents NumX As System.Windows.Forms.Button
    Friend WithEvents NumX2 As System.Windows.Forms.Button
    Friend WithEvents NumClear As System.Windows.Forms.Label
    Friend WithEvents NumDel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents bigger As System.Windows.Forms.Label
    Friend WithEvents smaller As System.Windows.Forms.Label
    Friend WithEvents equal As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Err As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LblShw As System.Windows.Forms.Button
    Friend WithEvents Start As System.Windows.Forms.Timer
    Friend WithEvents Terminate As System.Windows.Forms.Timer
    Friend WithEvents Document As System.Drawing.Printing.PrintDocument
    Friend WithEvents Prnt As System.Windows.Forms.Button
    Friend WithEvents Preview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents Mk_Tbl As System.Windows.Forms.Button
    Friend WithEvents pbars As System.Windows.Forms.PictureBox
    Friend WithEvents Help As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Lattice1 As Lattice
    Friend WithEvents Graphing1 As Graphing
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Y_Max As System.Windows.Forms.TextBox
    Friend WithEvents X_Max As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Max_Co_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents TrackBar_Line As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Line_color_Pnl As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_color_Pnl As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Shw_Root_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Shw_Pointer_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Shw_Co_lbl_Chk As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Lattice2 As Lattice
    Friend WithEvents TxtCmplx As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents BtnPlt As System.Windows.Forms.Button
    Friend WithEvents labl23 As System.Windows.Forms.Label
    Friend WithEvents label0 As System.Windows.Forms.Label
    Friend WithEvents Abs_z As System.Windows.Forms.Label
    Friend WithEvents Theta As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents LblCmplx As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Range As System.Windows.Forms.Label
    Friend WithEvents even_odd As System.Windows.Forms.Label
    Friend WithEvents sym As System.Windows.Forms.Label
    Friend WithEvents mono As System.Windows.Forms.Label
    Friend WithEvents cmplxrt2 As System.Windows.Forms.Label
    Friend WithEvents cmplxrt1 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents EqtnMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents derivative As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Max_c As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max_b As System.Windows.Forms.NumericUpDown
    Friend WithEvents Max_a As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TrkBr_c As System.Windows.Forms.TrackBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TrkBr_b As System.Windows.Forms.TrackBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TrkBr_a As System.Windows.Forms.TrackBar
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Lbl_c As System.Windows.Forms.Label
    Friend WithEvents Lbl_b As System.Windows.Forms.Label
    Friend WithEvents Lbl_a As System.Windows.Forms.Label
    Friend WithEvents Rst As System.Windows.Forms.Button
    Friend WithEvents Solve As System.Windows.Forms.Button
    Friend WithEvents Feedback As System.Windows.Forms.Label

End Class
