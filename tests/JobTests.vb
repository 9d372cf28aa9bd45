Imports RENVALOR.My

''' <summary>
''' Every test here closes comm.db and reconnects or resets the rows it depends on, so no test
''' relies on another having run first.
''' </summary>
Public Class StartTests
    <Fact>
    Sub LoadSettingsFillsVarsAndStoresAMissingSettingAsSeven()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        ' Removing the delay row makes loadsettings take its missing-setting path; the test
        ' expects 7 both in comm.vars.delay and written back to the settings table.
        Sql("delete from settings where settingname='delay'")
        ' The padded value checks that loading trims: " 4321 " must come back as "4321".
        comm.db.updatesetting("SafeCode", " 4321 ")
        comm.db.updatesetting("picshowtype", "2")
        Assert.True(MyProject.Forms.frmMain.loadsettings())
        Assert.Equal("4321", comm.vars.safecode)
        Assert.Equal(PictureBoxSizeMode.AutoSize, MyProject.Forms.frmMain.picface18.SizeMode)
        Assert.Equal(7, comm.vars.delay)
        Assert.Equal("7", Sql("select settingvalue from settings where settingname='delay'"))
    End Sub

    <Fact>
    Sub AnUnregisteredStartShowsTheUsesLeftAndCountsThemDown()
        comm.db.Close()
        ' With neither a dayuse nor a regcode row the start counts as unregistered: one message
        ' saying 7 uses are left, then 6 stored, so one use is taken per start.
        Sql("delete from settings where settingname in ('dayuse','regcode')")
        Dim splash As New SplashScreen
        Dim said = Answer(Sub() splash.Show(), Reply(DialogResult.OK))
        splash.Timer1.Enabled = False
        splash.Close()
        Assert.Equal({"您使用的是未注册版本！还可以使用7次"}, said)
        Assert.Equal("6", Sql("select settingvalue from settings where settingname='dayuse'"))
    End Sub

    <Fact>
    Sub AWrongRegistrationCodeIsRefused()
        ' A fixed computer id keeps the result independent of the machine that runs the test.
        comm.vars.computerid = "123"
        Assert.False(comm.RegVerfiy("124"))
    End Sub
End Class

Public Class BoardTests
    <Fact>
    Sub SlotsFollowTheRowsAndASlotWithoutPhotoStaysHidden()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        ' Rows added in the order 甲, 乙, 丙 must land in slots 1 to 3 in that order.
        comm.db.execproc("ClearEmployee")
        comm.db.addemployee("甲", "窗口受理员", "男", "30", "1", "是")
        comm.db.addemployee("乙", "收费", "女", "31", "2", "是")
        comm.db.addemployee("丙", "收费", "女", "32", "3", "是")
        comm.vars.strPicPath = IO.Path.Combine(IO.Path.GetTempPath(), "renvalor-photos")
        ' Only 甲 and 丙 get photos: 乙's missing file must give one error naming its path and leave
        ' pnlNo2 hidden, while slot 4, with no staff row, stays hidden as well.
        For Each name In {"甲", "丙"}
            Using photo As New Bitmap(20, 20)
                photo.Save(comm.vars.strPicPath & "\" & name & ".jpg", Imaging.ImageFormat.Jpeg)
            End Using
        Next
        Dim main = MyProject.Forms.frmMain
        Dim said = Answer(Sub() main.Show(), Reply(DialogResult.OK))
        Assert.Equal({"错误：" & comm.vars.strPicPath & "\乙.jpg"}, said)
        Assert.Equal({"甲", "乙", "丙"}, {main.lblname1.Text, main.lblname2.Text, main.lblname3.Text})
        Assert.Equal(9.0F, main.lblPos1.Font.Size)
        Assert.True(main.pnlNo1.Visible)
        Assert.False(main.pnlNo2.Visible)
        Assert.True(main.pnlNO3.Visible)
        Assert.False(main.pnlNO4.Visible)
        main.Hide()
    End Sub
End Class

Public Class RatingTests
    <Fact>
    Sub OkStoresTheRatingAndStartsTheSlotsWait()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.execproc("ClearRecord")
        Dim main = MyProject.Forms.frmMain
        main.lblname3.Text = "丙"
        ' delay is set to 10 so the wait that OK starts can be told apart, and delay(3) = 0 leaves
        ' slot 3 free to be rated.
        comm.vars.delay = 10
        comm.delay(3) = 0
        Dim said = Answer(Sub() Click(main.btnPJ3),
                          Fill(Of dlgPjType)(Sub(d)
                                                 d.RadioButton3.Checked = True
                                                 d.txtMemo.Text = "太慢"
                                             End Sub))
        Assert.Equal({"请您评价"}, said)
        Assert.Equal({"差评", "太慢"}, {comm.pjtype.pjtype, comm.pjtype.memo})
        Assert.Equal(10, comm.delay(3))
        ' A window of one minute either side of now must hold exactly the one record that OK
        ' saved.
        Assert.Equal(1, comm.db.getpjnum("丙", "差评", Now.AddMinutes(-1), Now.AddMinutes(1)))
        ' A second click while delay(3) is still 10 is refused with a single message about the
        ' wait, and no rating dialog opens.
        said = Answer(Sub() Click(main.btnPJ3), Reply(DialogResult.OK))
        Assert.Single(said)
        Assert.EndsWith("秒后才能继续评价!", said(0))
    End Sub

    <Fact>
    Sub CancelStoresNothingAndLeavesTheSlotFree()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.execproc("ClearRecord")
        Dim main = MyProject.Forms.frmMain
        main.lblname4.Text = "丁"
        comm.vars.delay = 10
        comm.delay(4) = 0
        ' Although RadioButton2 is picked, Cancel stores nothing: pjtype keeps its reset values,
        ' delay(4) stays 0 and record stays empty.
        Answer(Sub() Click(main.btnPJ4), Fill(Of dlgPjType)(Sub(d) d.RadioButton2.Checked = True, cancel:=True))
        Assert.Equal({"好评", "好评!"}, {comm.pjtype.pjtype, comm.pjtype.memo})
        Assert.Equal(0, comm.delay(4))
        Assert.Equal(0, Sql("select count(*) from record"))
    End Sub
End Class

Public Class PasswordAndSettingsTests
    <Fact>
    Sub AWrongPasswordOpensNothingAndTheRightOneOpensSettings()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.vars.safecode = "123456"
        comm.vars.delay = 10
        comm.vars.picshowtype = 1
        Dim main = MyProject.Forms.frmMain
        ' btnConfig and btnReport both ask for the safe code; "12345" against "123456" must open
        ' nothing beyond the prompt.
        Dim said = Answer(Sub() Click(main.btnConfig), Fill(Of dlgPass)(Sub(d) d.txtPass.Text = "12345"))
        Assert.Equal({"请输入安全码"}, said)
        said = Answer(Sub() Click(main.btnReport), Fill(Of dlgPass)(Sub(d) d.txtPass.Text = "12345"))
        Assert.Equal({"请输入安全码"}, said)
        ' With the right code the next thing shown is 系统配置, and the Cancel reply closes it.
        said = Answer(Sub() Click(main.btnConfig), Fill(Of dlgPass)(Sub(d) d.txtPass.Text = "123456"), Reply(DialogResult.Cancel))
        Assert.Equal({"请输入安全码", "系统配置"}, said)
    End Sub

    <Fact>
    Sub SaveWritesTheSettingsAndANonNumericDelayIsRefused()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.vars.delay = 10
        comm.vars.picshowtype = 1
        Dim setting As New dlgSetting
        setting.CreateControl()
        Answer(Sub() setting.Show())
        setting.txtdw.Text = "新单位"
        setting.cbopicshowtype.SelectedIndex = 3
        ' Typing "abc" into the delay box raises one or more "请输入数字" messages and empties the box;
        ' their number is not fixed, so only their text is checked.
        Dim said = Answer(Sub() setting.TextBox1.Text = "abc", Reply(DialogResult.OK), Reply(DialogResult.OK))
        Assert.NotEmpty(said)
        Assert.All(said, Sub(text) Assert.Equal("请输入数字", text))
        Assert.Equal("", setting.TextBox1.Text)
        setting.TextBox1.Text = "15"
        said = Answer(Sub() Click(setting.btnSave), Reply(DialogResult.OK))
        setting.Close()
        Assert.Equal({"保存成功,重起软件后生效!"}, said)
        ' Save must store the title, the picshowtype index 3 and the delay 15 as setting strings.
        Assert.Equal({"新单位", "3", "15"}, {comm.db.GetSettingValue("strTitle"), comm.db.GetSettingValue("picshowtype"), comm.db.GetSettingValue("delay")})
    End Sub

    <Fact>
    Sub RegisteringWithAWrongCodeStoresItAndSaysItFailed()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.vars.computerid = "123"
        ' A regcode of 7 is stored first, so the test shows that the wrong code 99 still replaces
        ' it even though registration fails.
        comm.db.updatesetting("regcode", "7")
        Dim setting As New dlgSetting
        Dim said = Answer(Sub() Click(setting.btnReg), Fill(Of dlgReg)(Sub(d) d.txtRegCode.Text = "99"), Reply(DialogResult.OK))
        Assert.Equal({"注册", "注册失败，注册码不正确！"}, said)
        Assert.Equal("99", comm.db.GetSettingValue("regcode"))
    End Sub
End Class

Public Class StaffTests
    <Fact>
    Sub StaffAreAddedModifiedByOldNameAndDeletedAfterConfirming()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.execproc("ClearEmployee")
        ' ClearEmployee followed by rebuildindex restarts the ids, so the first staff added shows
        ' id 1 in the first column of its row.
        comm.db.rebuildindex()
        Dim setting As New dlgSetting
        Dim list = setting.lstemployee
        Answer(Sub() Click(setting.增加AToolStripMenuItem),
               Fill(Of dlgUserMan)(Sub(d)
                                       d.txtName.Text = "戊" : d.txtPOS.Text = "科长" : d.cboSex.Text = "男"
                                       d.txtAge.Text = "40" : d.txtPhone.Text = "5" : d.cboZZ.Text = "是"
                                   End Sub))
        Assert.Equal({"1", "戊", "科长", "男", "40", "5", "是"}, list.Items(0).SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))
        Answer(Sub() setting.Show())
        setting.TabControl1.SelectedTab = setting.TabPage3
        list.Items(0).Selected = True
        ' Only txtName changes; the row is found by its old name and keeps its place at index 0.
        Answer(Sub() Click(setting.修改MToolStripMenuItem), Fill(Of dlgUserMan)(Sub(d) d.txtName.Text = "己"))
        Assert.Equal("己", list.Items(0).SubItems(1).Text)
        list.Items(0).Selected = True
        ' Answering No to the confirmation keeps the row; only Yes deletes it.
        Answer(Sub() Click(setting.删除DToolStripMenuItem), Reply(DialogResult.No))
        Assert.Equal(1, list.Items.Count)
        list.Items(0).Selected = True
        Dim said = Answer(Sub() Click(setting.删除DToolStripMenuItem), Reply(DialogResult.Yes))
        setting.Close()
        Assert.Equal({"确定要删除这个职员吗？"}, said)
        Assert.Equal(0, list.Items.Count)
    End Sub
End Class

Public Class DataTests
    <Fact>
    Sub ClearingEmptiesItsTablesAndTheReseedStartsStaffAtOne()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.addemployee("庚", "", "", "1", "", "")
        comm.db.savepj("庚", "好评", "", "", "")
        comm.db.execproc("ClearRecord")
        ' ClearRecord empties record but keeps employee; ClearAll, below, empties both.
        Assert.Equal({0, 1}, {Sql("select count(*) from record"), Sql("select count(*) from employee where name='庚'")})
        comm.db.savepj("庚", "好评", "", "", "")
        comm.db.execproc("ClearAll")
        Assert.Equal({0, 0}, {Sql("select count(*) from record"), Sql("select count(*) from employee")})
        comm.db.addemployee("辛", "", "", "1", "", "")
        comm.db.execproc("ClearEmployee")
        comm.db.rebuildindex()
        comm.db.addemployee("壬", "", "", "1", "", "")
        ' 庚 and 辛 were removed earlier, but after ClearEmployee and rebuildindex the next staff,
        ' 壬, must again get id 1.
        Assert.Equal(1, Sql("select id from employee where name='壬'"))
    End Sub

    <Fact>
    Sub RestoreBringsBackWhatTheBackupHeld()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.execproc("ClearRecord")
        comm.db.savepj("癸", "中评", "", "", "备份前")
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "renvalor-test.bak")
        ' The record saved before the backup is cleared, and restoredata must bring it back from
        ' the backup file.
        comm.db.backupdata(file)
        comm.db.execproc("ClearRecord")
        comm.db.restoredata(file)
        Assert.Equal("备份前", Sql("select memo from record where employee='癸'"))
    End Sub
End Class

Public Class ReportTests
    ''' <summary>
    ''' A fixed day keeps the hour-based times and the expected report text independent of the
    ''' clock.
    ''' </summary>
    Private Shared ReadOnly day As Date = #3/10/2026#

    Private Shared Sub Rate(name As String, type As String, hour As Integer)
        ' Each memo is the rating text followed by the hour, such as 好评9, so the detail test can
        ' tell rows apart by memo.
        Sql("insert into record (employee,iRecordType,RecordDateTime,Users,phone,memo) values (@p0,@p1,@p2,'','',@p3)", name, type, day.AddHours(hour), type & hour)
    End Sub

    <Fact>
    Sub CountsAreInsideTheRangeAndNotOnItsBounds()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.execproc("ClearRecord")
        Rate("甲", "好评", 9) : Rate("甲", "好评", 10) : Rate("甲", "好评", 11)
        ' Records at 9, 10 and 11 o'clock with a range from 9 to 11 give 1: only 10 counts, so
        ' both bounds are excluded.
        Assert.Equal(1, comm.db.getpjnum("甲", "好评", day.AddHours(9), day.AddHours(11)))
        Assert.Equal(0, comm.db.getpjnum("甲", "差评", day, day.AddDays(1)))
    End Sub

    <Fact>
    Sub TotalsGiveTheGoodRate()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.execproc("ClearAll")
        For Each name In {"甲", "乙", "丙"}
            comm.db.addemployee(name, "", "", "1", "", "")
        Next
        Rate("甲", "好评", 9) : Rate("甲", "好评", 10) : Rate("甲", "中评", 11)
        Rate("丙", "好评", 9)
        Rate("乙", "差评", 9)
        Dim list As New ListView
        comm.db.fillrpt(list, day, day.AddDays(1))
        Dim rows = list.Items.Cast(Of ListViewItem).Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text)))
        ' Columns are name, good, middle and bad counts, then the good rate: 甲 has 2 good of 3,
        ' giving 66.67%; 乙 has 0 of 1, giving 0%.
        Assert.Equal({"甲 2 1 0 66.67%", "乙 0 0 1 0%", "丙 1 0 0 100%"}, rows)
    End Sub

    <Fact>
    Sub DetailListsOneOrAllStaffNewestFirst()
        comm.db.Close()
        Assert.True(comm.db.Connect())
        comm.db.execproc("ClearRecord")
        Rate("甲", "好评", 9) : Rate("乙", "差评", 10) : Rate("甲", "中评", 11)
        Dim list As New ListView
        comm.db.fillmxrpt(list, "", day, day.AddDays(1))
        ' An empty name lists all staff newest first (11, 10, then 9 o'clock), with the memo in
        ' SubItems(5).
        Assert.Equal({"中评11", "差评10", "好评9"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(5).Text))
        comm.db.fillmxrpt(list, "甲", day, day.AddDays(1))
        Assert.Equal({"中评11", "好评9"}, list.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(5).Text))
        ' SubItems(2) holds the record time, in DateTime's default ToString form.
        Assert.Equal(day.AddHours(11).ToString(), list.Items(0).SubItems(2).Text)
    End Sub
End Class
