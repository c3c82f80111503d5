''' <summary>
''' Builds a table of x and ƒ(x) = a·x² + b·x + c over a range of x and shows it in a modal dialog.
''' The ShowDialog overload stores the coefficients. The OK button then parses start, last and step
''' from the text boxes and calls MakeTable. MakeTable fills a DataTable, sums ƒ(x) as it goes,
''' works out the sum of x by the arithmetic-series formula, and writes the count, sums and means
''' into the form. The key and text handlers limit what can be typed and enable OK only when all
''' three boxes are filled.
''' </summary>
Public Class Table
    ''' <summary>
    ''' strt moves past the range while the loop runs, so strt_backup keeps the first x for the
    ''' series sum.
    ''' </summary>
    Dim strt, strt_backup, lst, stp As Double
    Dim Ax, Bx, Cx As Double
    Dim mnx, mnfx, sigmax, sigmafx, num_terms As Double
    Sub MakeTable()
        Try
            strt_backup = strt
            ' This is the expected row count. For example, 1 to 2 by 0.25 gives 1/0.25 + 1 = 5. A
            ' step pointing away from lst makes it negative: 1 to 3 by -1 gives -1.
            Dim table_length As Double = (lst - strt) / stp + 1
            If table_length < 0 Then
                MessageBox.Show("Math error, check inputs please.", "Math error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The check lets through only ranges of fewer than 101 rows.
            If table_length >= 101 Then
                MessageBox.Show("The table content are too many, Try with less numbers", "Memory Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The field keeps its value between OK clicks, so the sum is reset to 0 here.
            sigmafx = Nothing
            Dim dtable As New DataTable
            Dim column_x As New DataColumn("X")
            Dim column_fx As New DataColumn("ƒ(x)")
            dtable.Columns.Add(column_x)
            dtable.Columns.Add(column_fx)

            ' VB array bounds are inclusive, so this makes table_length + 1 slots.
            Dim rows(Math.Abs(CInt(table_length))) As DataRow
            ' This variable is reused as the row index, and starting at -1 makes the first index
            ' 0.
            table_length = -1
            If strt < lst Then
                ' x is rounded to 11 decimals before comparing, so drift from repeated addition
                ' does not drop the last row. For example, 0.1 added three times formats as "0.3".
                While strt.ToString("0.###########") <= lst
                    table_length += 1
                    rows(table_length) = dtable.NewRow
                    rows(table_length)(column_x) = strt
                    rows(table_length)(column_fx) = (Ax * (strt ^ 2) + Bx * strt + Cx).ToString("0.###########")
                    sigmafx += (Ax * (strt ^ 2) + Bx * strt + Cx)
                    strt = strt + stp
                    dtable.Rows.Add(rows(table_length))
                End While
            ElseIf strt > lst Then
                While strt.ToString("0.###########") >= lst
                    table_length += 1
                    rows(table_length) = dtable.NewRow
                    rows(table_length)(column_x) = strt
                    rows(table_length)(column_fx) = (Ax * (strt ^ 2) + Bx * strt + Cx).ToString("0.###########")
                    sigmafx += (Ax * (strt ^ 2) + Bx * strt + Cx)
                    strt = strt + stp
                    dtable.Rows.Add(rows(table_length))
                End While
            Else
                ' When start equals last, the loop adds the single row at that x. After that, the
                ' step moves strt off lst.
                While strt.ToString("0.###########") = lst
                    table_length += 1
                    rows(table_length) = dtable.NewRow
                    rows(table_length)(column_x) = strt
                    rows(table_length)(column_fx) = (Ax * (strt ^ 2) + Bx * strt + Cx).ToString("0.###########")
                    sigmafx += (Ax * (strt ^ 2) + Bx * strt + Cx)
                    strt = strt + stp
                    dtable.Rows.Add(rows(table_length))
                End While
            End If
            ' The means divide by the rows made.
            num_terms = dtable.Rows.Count
            ' This is the arithmetic-series sum n/2 · (2·first + step·(n − 1)). For 5 rows from 1
            ' by 0.25, that is 2.5 · 3 = 7.5.
            sigmax = ((dtable.Rows.Count / 2) * ((2 * strt_backup) + stp * (dtable.Rows.Count - 1)))
            mnx = sigmax / num_terms
            mnfx = sigmafx / num_terms
            Me.DataGridView1.DataSource = dtable
            Me.NumRws.Text = num_terms.ToString("0.#################")
            Me.meanx.Text = mnx.ToString("0.#################")
            Me.meanfx.Text = mnfx.ToString("0.#################")
            Me.Sumx.Text = sigmax.ToString("0.#################")
            Me.sumfx.Text = sigmafx.ToString("0.#################")

        Catch ex As Exception
            MessageBox.Show("Error encountered while making the table, please try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' The grid is cleared so rows from an earlier opening do not show before OK is pressed.
    ''' </summary>
    Public Overloads Sub ShowDialog(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByVal equ As String)
        Ax = a
        Bx = b
        Cx = c

        Me.DataGridView1.DataSource = Nothing
        Me.Text = "Table - " & equ
        Me.ShowDialog()
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Each empty box stops the run here before any conversion is attempted.
        If Me.TxtLst.Text = Nothing Or Me.TxtStp.Text = Nothing Or Me.TxtStrt.Text = Nothing Then
            MessageBox.Show("One or more of the needed values is empty, please enter this value(s).", "Null value", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Try
            strt = Convert.ToDouble(Me.TxtStrt.Text)
            lst = Convert.ToDouble(Me.TxtLst.Text)
            stp = Convert.ToDouble(Me.TxtStp.Text)
            MakeTable()
        Catch ex As Exception
            MessageBox.Show("An error encountered in the entered values, Check them and try again.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Txt_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtStrt.KeyPress, TxtStp.KeyPress, TxtLst.KeyPress
        If Not IsNumeric(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = "." And Not e.KeyChar = "-" Then
            e.KeyChar = vbNullChar
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' Index 0 exists here, because the context menu does not open when no cell is selected.
        My.Computer.Clipboard.SetText(Me.DataGridView1.SelectedCells(0).Value)
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        If Me.DataGridView1.SelectedCells.Count <= 0 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Text = "Table"
        Me.Close()
    End Sub

    Private Sub Txt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtStp.TextChanged, TxtStrt.TextChanged, TxtLst.TextChanged
        ' OK stays disabled until all three boxes hold text.
        If Me.TxtLst.Text = Nothing Or Me.TxtStp.Text = Nothing Or Me.TxtStrt.Text = Nothing Then
            Me.OK_Button.Enabled = False
        Else
            Me.OK_Button.Enabled = True
        End If
    End Sub

End Class
