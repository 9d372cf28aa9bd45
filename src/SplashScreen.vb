''' <summary>
''' Splash form whose load handler connects to the database (quitting if that fails), loads settings
''' with a fallback title and, when the stored registration code fails verification, counts down
''' remaining unregistered runs, offering a registration dialog near the end; its timer tick then
''' hides the splash and shows the main form.
''' </summary>
Public NotInheritable Class SplashScreen

    '提供一个1秒的定时器，用于载入
    Private Sub SplashScreen1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The timer stays off during the checks, so the tick cannot open the main form before they
        ' finish or the program ends.
        Timer1.Enabled = False

        If Not comm.db.Connect Then
            End
        End If

        If Not frmMain.loadsettings() Then
            comm.vars.strTitle = "示例市交警大队服务评价系统"
        End If

        If Not comm.RegVerfiy(Trim(comm.vars.myregcode)) Then

            ' A count above 7 is reset to 2; e.g. 9 becomes 2, is shown as 2, then decremented to
            ' 1, which opens the dialog.
            If CDbl(comm.vars.dayuse) > 7 Then
                comm.vars.dayuse = 2

            End If
            MsgBox("您使用的是未注册版本！还可以使用" + comm.vars.dayuse.ToString + "次")
            comm.vars.dayuse = comm.vars.dayuse - 1
            If comm.vars.dayuse < 0 Then comm.vars.dayuse = 0
            If CDbl(comm.vars.dayuse) <= 1 Then
                If dlgReg.ShowDialog = Windows.Forms.DialogResult.OK Then
                    If dlgReg.txtRegCode.Text = "" Then
                        dlgReg.txtRegCode.Text = "10"
                    End If
                    comm.db.updatesetting("regcode", dlgReg.txtRegCode.Text)
                    If Not comm.RegVerfiy(Trim(dlgReg.txtRegCode.Text)) Then
                        MsgBox("注册失败，注册码不正确！")
                    Else
                        MsgBox("注册成功！！谢谢使用, 使用注意：任何使用本软件造成的损失本公司不承担任何责任")
                        ' A verified code skips saving the count and the exit check below.
                        GoTo allday
                    End If
                End If
            End If
            comm.db.updatesetting("dayuse", comm.vars.dayuse)
            ' The decremented count is saved first, so a run ending here still uses up one launch.
            If CDbl(comm.vars.dayuse) <= 1 Then End

        End If
allday:

        ' Any error loading the picture is ignored, so the timer is still enabled below.
        On Error Resume Next
        PictureBox1.Image = Image.FromFile(".\Pen\Splash.jpg")
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Hide()
        frmMain.Show()
    End Sub
End Class
