' Shows a report dialog with two list views, a per-employee summary (lstTJ) and a detail list
' (lstMX), filled by comm.db for a chosen date range. The radio buttons decide which list is
' visible, and that visibility then steers querying, export and the printed column headings.
' Printing runs in two steps: btnPrint_Click stores the visible list in lv and opens the preview,
' and the preview raises PrintPage once per page. intIndex carries the next row from one page to
' the next.
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms.ListView

Public Class dlgReport
    Private printFont As System.Drawing.Font = New Font("微软雅黑", 10)
    ''' <summary>
    ''' The list to print. btnPrint_Click sets it before the preview opens, so PrintPage must never
    ''' run before that.
    ''' </summary>
    Public lv As ListView
    ''' <summary>
    ''' Number of pages the preview shows side by side: 6 for the detail list, 4 for the summary.
    ''' </summary>
    Public cl As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Defaults the range to the whole current month, from day 1 at 0:0:0 to the last day at
    ''' 23:59:59. DaysInMonth gives that last day, so a 30-day month ends on day 30.
    ''' </summary>
    Private Sub dlgReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dtStart, dtStop As DateTime
        dtStart = DateTime.Parse(Now.Year & "-" & Now.Month & "-1 0:0:0")

        dtStop = DateTime.Parse(Now.Year & "-" & Now.Month & "-" & DateTime.DaysInMonth(Now.Year, Now.Month) & " 23:59:59")
        starttime.Value = dtStart
        stoptime.Value = dtStop
        comm.db.fillcbo(cboEmpl)
    End Sub

    ''' <summary>
    ''' The summary fill gets only the date range. The detail fill also gets the employee text from
    ''' cboEmpl.
    ''' </summary>
    Private Sub btnRep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRep.Click

        If lstTJ.Visible = True Then comm.db.fillrpt(lstTJ, starttime.Value, stoptime.Value) _
        Else comm.db.fillmxrpt(lstMX, cboEmpl.Text, starttime.Value, stoptime.Value)
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            lstMX.Visible = True
            lstTJ.Visible = False
        Else
            lstMX.Visible = True
            lstTJ.Visible = False
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            lstMX.Visible = False
            lstTJ.Visible = True

        Else
            lstMX.Visible = True
            lstTJ.Visible = False

        End If

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Flips the detail list between ascending and descending order. Any other state, including
    ''' None, becomes Ascending.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        If lstMX.Sorting = SortOrder.Ascending Then
            lstMX.Sorting = SortOrder.Descending

        Else
            lstMX.Sorting = SortOrder.Ascending
        End If
    End Sub

    ''' <summary>
    ''' Clearing Sorting alone leaves the rows in their sorted order, so the query is run again to
    ''' refill them in the order the data layer returns.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        lstMX.Sorting = SortOrder.None
        btnRep_Click(sender, e)

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        If RadioButton1.Checked = False Then
            lv = lstMX
            cl = 6
        Else
            lv = lstTJ
            cl = 4
        End If

        ' Zoom 1 shows the pages at full size.
        With PrintPreviewDialog1.PrintPreviewControl
            .Zoom = 1
            .Columns = cl
        End With
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Index of the next row to print. It persists across PrintPage calls and is reset to 0 only
    ''' after the last row prints, so the next preview starts at the top.
    ''' </summary>
    Dim intIndex As Integer
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim printObject As Object
        Dim intLV, intTmp As Integer
        Dim intRows As Single
        Dim sngIncrement, sngX, sngY, sngYAmount As Single
        Dim strText As String

        intLV = 0

        sngIncrement = 15
        sngY = 10
        ' Amount to offset text by.
        sngYAmount = 0

        strText = Nothing

        PrintPreviewDialog1.PrintPreviewControl.Document = PrintDocument1
        '  Number of lines that fit on one page.
        Dim rcMargin As Rectangle = e.MarginBounds
        ' Rows per page: margin height over font height. For example, 900 / 18 = 50. The loop
        ' stops only when intLV exceeds this, so rows 0 through 50 (51 rows) print before the
        ' break.
        intRows = rcMargin.Height / printFont.GetHeight(e.Graphics)

        ' The title is drawn at y = 10 and holds the report range and the print time.
        e.Graphics.DrawString("评价系统报表：" & starttime.Value.ToString & " - " & stoptime.Value.ToString & "  打印时间:" & Now.ToString, printFont, Brushes.Black, sngIncrement, sngY, New StringFormat())

        '  Print from where left off. This
        '  variable is only set when there
        '  are more pages to print.
        For intTmp = intIndex To lv.Items.Count - 1

            '  Check if too many items for one page
            '  (page length). If there are more
            '  items than can fit in page length,
            '  then set HasMorePages equal to true
            '  and exit.
            If intLV > intRows Then

                ' Saves the row that did not fit, so the next PrintPage call resumes from it.
                intIndex = intTmp
                e.HasMorePages = True
                Exit For

            End If

            '  Print the page.
            '  Assignment of ListView item value to object.
            printObject = lv.Items(intTmp)


            '  Sets the X dimension of the text.
            sngX = sngIncrement

            ' Draw the column headings
            If lstMX.Visible = True Then
                ' The heading follows lstMX.Visible, not lv. It is drawn at the same spot (y = 25)
                ' on each iteration, so it shows once per page.
                strText = "职员             评价         时间                             用户              电话                       评价内容"
            Else
                strText = "职员                   好评                中评               差评              好评率"
            End If
            ' Each data row starts at y = 10 + 30 + intLV × font height. The first row sits at y =
            ' 40, below the title and the heading.
            e.Graphics.DrawString(strText, printFont, Brushes.Black, sngX, 15 + sngY, New StringFormat)
            '  Sets the Y dimension of the text. Total
            '  amount of spaces plus the height of the font.
            sngYAmount = sngY + 30 + (intLV * printFont.GetHeight(e.Graphics))

            '  Loop through numbers of subitems.
            For intCounter As Integer = 0 To (printObject.SubItems.Count - 1)

                '  Assign value of ListView subitem to string for print.
                strText = printObject.SubItems(intCounter).Text

                e.Graphics.DrawString(strText, printFont, Brushes.Black, sngX, sngYAmount, New StringFormat)
                ' Moves right by the width of the matching column header, so each item needs at
                ' least as many columns as subitems.
                sngX += lv.Columns.Item(intCounter).Width
            Next
            intLV += 1
        Next
        ' The loop finished every row. This includes an empty list, where intTmp stays at 0 =
        ' Count, so paging ends and intIndex is reset.
        If intTmp = lv.Items.Count Then
            e.HasMorePages = False
            intIndex = 0
        Else

            e.HasMorePages = True
        End If
        '  End more pages check.
    End Sub

    Private Sub 打印ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印ToolStripMenuItem.Click
        btnPrint_Click(sender, e)
    End Sub

    Private Sub lstMX_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMX.SelectedIndexChanged

    End Sub

    Private Sub 导出ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 导出ToolStripMenuItem.Click
        ' Exports whichever list is currently visible.
        If lstMX.Visible = True Then comm.db.ListViewtoExcel(lstMX) Else comm.db.ListViewtoExcel(lstTJ)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        导出ToolStripMenuItem_Click(sender, e)
    End Sub
End Class
