''' <summary>
''' Lets the user edit program settings, manage the employee list and run bulk data jobs, all
''' through comm.db. On load, values are copied from comm.vars into the controls, but saving writes
''' them only through comm.db.updatesetting, and this dialog does not update comm.vars for those
''' settings. Employee additions and edits go through dlgUserMan, and each change is followed by
''' comm.db.fillemployee so that lstemployee is rebuilt from the database. Clearing all data,
''' clearing employees and restoring a backup each end the process with End once their work is done.
''' </summary>
Public Class dlgSetting


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub dlgSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtdw.Text = comm.vars.strTitle
        cbopicshowtype.SelectedIndex = comm.vars.picshowtype
        txtphone.Text = comm.vars.phone
        txttxphone.Text = comm.vars.txphone
        txtsafecode.Text = comm.vars.safecode
        ' Rows come back with the employee's name in SubItems(1), and the delete and modify
        ' handlers read that column as the key.
        comm.db.fillemployee(lstemployee)
        TextBox1.Text = comm.vars.delay
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Each value is trimmed before saving, while the picture mode is saved as its index text.
        comm.db.updatesetting("strTitle", Trim$(txtdw.Text))
        comm.db.updatesetting("picshowtype", cbopicshowtype.SelectedIndex.ToString)
        comm.db.updatesetting("phone", Trim(txtphone.Text))
        comm.db.updatesetting("txphone", Trim(txttxphone.Text))
        comm.db.updatesetting("SafeCode", Trim(txtsafecode.Text))
        comm.db.updatesetting("delay", Trim(TextBox1.Text))
        MsgBox("保存成功,重起软件后生效!")
    End Sub

    Private Sub 删除DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 删除DToolStripMenuItem.Click
        If lstemployee.SelectedItems.Count = 0 Then Exit Sub
        If MsgBox("确定要删除这个职员吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "警告") = MsgBoxResult.Yes Then
            ' The employee is found by the text in its second column, not by its row position.
            ' After deleting, the list is reloaded so it matches the database.
            comm.db.deleteemployee(lstemployee.SelectedItems(0).SubItems(1).Text)
            comm.db.fillemployee(lstemployee)
        End If
    End Sub

    Private Sub 修改MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 修改MToolStripMenuItem.Click
        If lstemployee.SelectedItems.Count = 0 Then Exit Sub
        ' The dialog is prefilled from columns 1 to 6 of the selected row, in the same order that
        ' modifyemployee takes its arguments.
        dlgUserMan.txtName.Text = lstemployee.SelectedItems(0).SubItems(1).Text
        dlgUserMan.txtPOS.Text = lstemployee.SelectedItems(0).SubItems(2).Text
        dlgUserMan.cboSex.Text = lstemployee.SelectedItems(0).SubItems(3).Text
        dlgUserMan.txtAge.Text = lstemployee.SelectedItems(0).SubItems(4).Text
        dlgUserMan.txtPhone.Text = lstemployee.SelectedItems(0).SubItems(5).Text
        dlgUserMan.cboZZ.Text = lstemployee.SelectedItems(0).SubItems(6).Text

        If dlgUserMan.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The first argument is read from the row that is still selected, so it holds the name
            ' from before the edit. This lets the record be found even when the name itself was
            ' changed.
            comm.db.modifyemployee(lstemployee.SelectedItems(0).SubItems(1).Text, dlgUserMan.txtName.Text, dlgUserMan.txtPOS.Text, dlgUserMan.cboSex.Text, dlgUserMan.txtAge.Text, dlgUserMan.txtPhone.Text, dlgUserMan.cboZZ.Text)
            comm.db.fillemployee(lstemployee)
        End If
    End Sub

    Private Sub 增加AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 增加AToolStripMenuItem.Click
        If dlgUserMan.ShowDialog = Windows.Forms.DialogResult.OK Then
            comm.db.addemployee(dlgUserMan.txtName.Text, dlgUserMan.txtPOS.Text, dlgUserMan.cboSex.Text, dlgUserMan.txtAge.Text, dlgUserMan.txtPhone.Text, dlgUserMan.cboZZ.Text)
            comm.db.fillemployee(lstemployee)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("确定要清除所有数据吗?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            ' The stored procedure runs first and the indexes are rebuilt afterwards. End then
            ' stops the process right away, without closing the other forms.
            comm.db.execproc("ClearAll")
            comm.db.rebuildindex()
            MsgBox("总清完成，程序将退出")
            End
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("确定要清除评价记录吗?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            ' Unlike the other two clear actions, this one neither rebuilds indexes nor exits.
            comm.db.execproc("ClearRecord")
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If MsgBox("确定要清除职员吗?", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            comm.db.execproc("ClearEmployee")
            comm.db.rebuildindex()
            MsgBox("清除成功，程序将退出!")
            End
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            comm.db.backupdata(SaveFileDialog1.FileName)
            MsgBox("备份成功！")
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If MsgBox("这个操作会覆盖所有数据，要继续吗？", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' Restoring only happens after both the file choice and the overwrite
                ' confirmation. The process then ends, so no open view keeps showing the old data.
                comm.db.restoredata(OpenFileDialog1.FileName)
                MsgBox("数据还原成功！退出后重进系统生效！")
                End
            End If

        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        comm.db.rebuildindex()
    End Sub

    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' The code stored in the database is checked first, so a registered copy never reaches the
        ' entry dialog.
        If comm.RegVerfiy(comm.db.GetSettingValue("regcode")) Then
            MsgBox("您已经注册成功!")
            Exit Sub
        End If


        If dlgReg.ShowDialog = Windows.Forms.DialogResult.OK Then
            If dlgReg.txtRegCode.Text = "" Then dlgReg.txtRegCode.Text = "10"
            ' The code is saved to the database and to comm.vars before it is verified, so a code
            ' that fails verification stays stored too.
            comm.db.updatesetting("regcode", dlgReg.txtRegCode.Text)
            comm.vars.myregcode = dlgReg.txtRegCode.Text
            If Not comm.RegVerfiy(Trim(comm.vars.myregcode)) Then
                MsgBox("注册失败，注册码不正确！")
            Else
                MsgBox("注册成功！！谢谢使用,使用注意：任何使用本软件造成的损失本公司不承担任何责任")
                Exit Sub
            End If
        End If

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' An empty box is let through, so the user can clear it and this handler's own reset to ""
    ''' does not warn a second time.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' IsNumeric also accepts values such as "1.5" or " 3", so the delay may hold decimals.
        ' Spaces are removed by the Trim when the settings are saved.
        If TextBox1.Text <> "" AndAlso Not IsNumeric(TextBox1.Text) Then
            TextBox1.Text = ""
            MsgBox("请输入数字")
        End If
    End Sub
End Class
