''' <summary>
''' Checks the Table dialog, which lists x and f(x) from a start to a last value by a step, with the
''' row count, sums and means. Fill makes a dialog step that types the three values and presses OK,
''' answering any windows that follow. The second test drives one dialog through each refusal.
''' </summary>
Public Class TableTests
    ''' <summary>
    ''' Collects the captions of the windows that Fill answers; only the second test clears and
    ''' reads it.
    ''' </summary>
    Private Shared ReadOnly Seen As New List(Of String)

    Private Shared Function Fill(ByVal strt As String, ByVal lst As String, ByVal stp As String, ByVal ParamArray steps() As Action(Of Form)) As Action(Of Form)
        Return Sub(w)
                   Dim t = CType(w, Equation_Untie.Table)
                   t.TxtStrt.Text = strt : t.TxtLst.Text = lst : t.TxtStp.Text = stp
                   Seen.AddRange(Answer(Sub() t.OK_Button.PerformClick(), steps))
               End Sub
    End Function

    <Fact>
    Sub Make_Table_lists_x_and_fx_with_count_sums_and_means()
        Using f = ShowForm1()
            f.TxtEqutn.Text = "X²-3X+2"
            f.Untie.PerformClick()
            Dim t As Equation_Untie.Table = Nothing
            Dim caption As String = Nothing
            Answer(Sub() f.Mk_Tbl.PerformClick(), Sub(w)
                                                      Fill("1", "5", "0.5")(w)
                                                      t = CType(w, Equation_Untie.Table)
                                                      caption = t.Text
                                                      t.Cancel_Button.PerformClick()
                                                  End Sub)
            Assert.Equal("Table - x²-3x+2", caption)
            Assert.True(f.Enabled)
            Dim rows = CType(t.DataGridView1.DataSource, DataTable).Rows
            Assert.Equal(9, rows.Count)
            Assert.Equal({"1.5", "-0.25"}, {rows(1)(0), rows(1)(1)})
            ' From 1 to 5 by 0.5 there are 9 rows. Σx = 27 and the mean is 3. Σf = 0 - 0.25 + 0 +
            ' 0.75 + 2 + 3.75 + 6 + 8.75 + 12 = 33.
            Assert.Equal({"9", "27", "33", "3"}, {t.NumRws.Text, t.Sumx.Text, t.sumfx.Text, t.meanx.Text})
        End Using
    End Sub

    <Fact>
    Sub Empty_values_too_many_rows_and_a_runaway_step_are_refused()
        Dim t As New Equation_Untie.Table
        Dim captions As New List(Of String)
        Seen.Clear()
        ' The table is opened directly for x².
        Answer(Sub() t.ShowDialog(1, 0, 0, "x²"),
               Sub(w)
                   t.TxtStrt.Text = "1" : t.TxtLst.Text = "" : t.TxtStp.Text = "1"
                   captions.Add(t.OK_Button.Enabled.ToString)
                   ' With Last empty, OK is disabled, so its handler is called directly and shows
                   ' "Null value".
                   captions.AddRange(Answer(Sub() Invoke(t, "OK_Button_Click", t.OK_Button, EventArgs.Empty), Reply(DialogResult.OK)))
                   ' 200 rows are refused with "Memory Error", and a negative step from 1 up to 5
                   ' is refused with "Math error".
                   Fill("1", "200", "1", Reply(DialogResult.OK))(w)
                   Fill("1", "5", "-1", Reply(DialogResult.OK))(w)
                   Fill("5", "1", "-1")(w)
                   ' Stepping down from 5 to 1 works: 5 rows, and 25 + 16 + 9 + 4 + 1 = 55.
                   captions.Add(t.NumRws.Text & " " & t.sumfx.Text)
                   Fill("1001", "1001.4", "0.1")(w)
                   ' From 1001 to 1001.4 by 0.1 gives 5 rows with mean 1001.2.
                   captions.Add(t.NumRws.Text & " " & t.meanx.Text)
                   Fill("a", "1", "1", Reply(DialogResult.OK))(w)
                   t.Cancel_Button.PerformClick()
               End Sub)
        Assert.Equal("False", captions(0))
        Assert.Equal("Null value", captions(1))
        Assert.Equal("5 55", captions(2))
        Assert.Equal("5 1001.2", captions(3))
        Assert.Equal({"Memory Error", "Math error", "Error"}, Seen)
    End Sub
End Class
