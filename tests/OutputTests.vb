''' <summary>
''' Drives the report dialog through its print and export buttons the way a user would, using Click
''' and Answer to close or answer each modal window they open. One test fills 120 rows, shows the
''' preview twice and records each page's HasMorePages flag. The other fills two rows, checks the
''' written CSV lines, then exports an empty ListView.
''' </summary>
Public Class OutputTests
    ''' <summary>
    ''' Rows differ only in their numbered first column, so the exported lines can be predicted.
    ''' </summary>
    Private Shared Sub FillTotals(report As dlgReport, rows As Integer)
        report.lstTJ.Items.Clear()
        For i = 1 To rows
            report.lstTJ.Items.Add(New ListViewItem({"职员" & i, "2", "1", "0", "66.67%"}))
        Next
    End Sub

    <Fact>
    Sub PreviewPagesTheRowsAndTheNextPreviewStartsAtTheFirstRow()
        Dim report As New dlgReport
        FillTotals(report, 120)
        Dim pages As New List(Of Boolean)
        AddHandler report.PrintDocument1.PrintPage, Sub(sender, e) pages.Add(e.HasMorePages)
        ' The preview draws its pages once it is on screen; it is closed a second later.
        Dim close = Sub(f As Form)
                        Dim later As New Timer With {.Interval = 1000, .Enabled = True}
                        AddHandler later.Tick, Sub()
                                                   later.Dispose()
                                                   f.Close()
                                               End Sub
                    End Sub
        Answer(Sub() Click(report.btnPrint), close)
        Dim first = pages.ToList()
        pages.Clear()
        Answer(Sub() Click(report.btnPrint), close)
        Assert.True(first.Count >= 2)
        ' Every page but the last must report that more pages follow.
        Assert.Equal(first.Take(first.Count - 1), Enumerable.Repeat(True, first.Count - 1))
        Assert.False(first.Last())
        ' Matching runs show each preview starts again from the first row.
        Assert.Equal(first, pages)
    End Sub

    <Fact>
    Sub ExportWritesTheHeaderAndRowsAndAnEmptyListExportsNothing()
        Dim report As New dlgReport
        FillTotals(report, 2)
        ' Old exports are deleted so the first export is expected as Book1.csv.
        For Each old In IO.Directory.GetFiles(".", "Book*.csv")
            IO.File.Delete(old)
        Next
        Assert.Empty(Answer(Sub() Click(report.Button1)))
        Assert.Equal({"职员,好评,中评,差评,好评率", "职员1,2,1,0,66.67%", "职员2,2,1,0,66.67%"}, IO.File.ReadAllLines("Book1.csv"))
        Dim exported = True
        ' exported starts True, so False proves the call returned it.
        Dim said = Answer(Sub() exported = comm.db.ListViewtoExcel(New ListView), Reply(DialogResult.OK))
        Assert.Equal({"没有记录可以导出"}, said)
        Assert.False(exported)
        Assert.False(IO.File.Exists("Book2.csv"))
    End Sub
End Class
