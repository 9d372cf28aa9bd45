' Runs a rating screen with 18 numbered employee slots, each with a name label, picture box and
' rate button. Settings are read from db into the shared vars module by loadsettings, and the load
' handler then copies some of them into labels, loads employees and zeroes the per-slot delay
' counters. A slot's button opens the rating dialog through callpj only when that slot's delay
' entry is zero, and Timer1 counts every nonzero entry down by one per tick. The exit, settings
' and report buttons are each gated by the password dialog, whose text must equal vars.safecode
' exactly.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Form Load"

    Public Function getcomputerid()
        ' String.GetHashCode of the machine name yields an Integer, which may be negative; the
        ' function has no declared type, so it returns it boxed as Object.
        Return (System.Windows.Forms.SystemInformation.ComputerName.GetHashCode())
    End Function

    Public Function loadsettings() As Boolean

        ' Every value comes from db.GetSettingValue by key; only SafeCode and picshowtype are
        ' trimmed, so stray spaces in other stored values are kept as they are.
        vars.strPicPath = db.GetSettingValue("strPicPath")
        vars.strTitle = db.GetSettingValue("strTitle")
        vars.safecode = Trim(db.GetSettingValue("SafeCode"))
        vars.phone = db.GetSettingValue("phone")
        vars.txphone = db.GetSettingValue("txphone")

        ' Integer.Parse throws on an empty or non-numeric value, and that exception leaves this
        ' function uncaught; by contrast Val on the delay setting below quietly gives 0 for
        ' non-numeric text.
        vars.picshowtype = Integer.Parse(Trim(db.GetSettingValue("picshowtype")))
        vars.computerid = getcomputerid()
        vars.dayuse = db.GetSettingValue("dayuse")
        vars.myregcode = db.GetSettingValue("regcode")
        vars.delay = Val(db.GetSettingValue("delay"))

        ' The integer is cast to PictureBoxSizeMode, e.g. a stored "4" gives Zoom and "1" gives
        ' StretchImage; all 18 picture boxes get the same mode, and these controls keep their
        ' differing capitalisation as declared.
        picFace1.SizeMode = vars.picshowtype
        picFace2.SizeMode = vars.picshowtype
        picFace3.SizeMode = vars.picshowtype
        picFace4.SizeMode = vars.picshowtype
        picFace5.SizeMode = vars.picshowtype
        picFace6.SizeMode = vars.picshowtype
        picFace7.SizeMode = vars.picshowtype
        picface8.SizeMode = vars.picshowtype
        picFace9.SizeMode = vars.picshowtype

        picface10.SizeMode = vars.picshowtype
        picface11.SizeMode = vars.picshowtype
        picface12.SizeMode = vars.picshowtype
        picface13.SizeMode = vars.picshowtype
        picface14.SizeMode = vars.picshowtype
        picFace15.SizeMode = vars.picshowtype
        picface16.SizeMode = vars.picshowtype
        picface17.SizeMode = vars.picshowtype
        picface18.SizeMode = vars.picshowtype
        ' Always True on reaching here; a failed setting read or parse surfaces as an exception
        ' instead of False.
        Return True
    End Function
    ''' <summary>
    ''' Uses vars values, so loadsettings must already have run for the labels to show stored text
    ''' rather than defaults.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try


            lblTitle.Text = vars.strTitle
            lblphone.Text = vars.phone
            lbltxphone.Text = vars.txphone

            db.loademployee()
            ' The relative path is resolved against the process's current directory, not
            ' necessarily the executable's folder.
            picLogo.Image = Image.FromFile(".\Pen\logo.jpg")

            ' Slots are numbered 1 to 18, matching the button handlers and Timer1, so delay index
            ' 0 is left untouched. If anything above throws, the catch skips this reset.
            For t As Integer = 1 To 18
                delay(t) = 0
            Next
        Catch ex As Exception
            ' Err.Description is filled from the caught exception, so the message box shows that
            ' exception's text and the form still opens.
            MsgBox(Err.Description)
        End Try


    End Sub

#End Region


    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Only an OK result followed by an exact match with the trimmed SafeCode acts; a wrong
        ' password or cancel does nothing and gives no message.
        If dlgPass.ShowDialog = DialogResult.OK Then
            If dlgPass.txtPass.Text = vars.safecode Then
                End
            End If
        End If
    End Sub

    ''' <summary>
    ''' The shared pjtype record is reset to a positive default before every dialog, so values from
    ''' a previous rating never carry over to the next one.
    ''' </summary>
    Public Sub callpj(ByVal name As String)
        pjtype.user = ""
        pjtype.phone = ""
        pjtype.memo = "好评!"
        pjtype.name = name
        pjtype.pjtype = "好评"

        Try
            If dlgPjType.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' The fields are read after the dialog closes, so anything changed in pjtype while
                ' it was open is what gets saved; Cancel saves nothing.
                db.savepj(pjtype.name, pjtype.pjtype, pjtype.user, pjtype.phone, pjtype.memo)
            End If
        Catch ex As Exception
            ' Errors from the dialog or from db.savepj are shown and swallowed, so the caller
            ' cannot tell whether the rating was saved.
            MsgBox(Err.Description)

        End Try

    End Sub

    Private Sub btnConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfig.Click
        If dlgPass.ShowDialog = DialogResult.OK Then
            If dlgPass.txtPass.Text = vars.safecode Then
                ' The settings dialog opens modally; loadsettings is not called again here, so
                ' vars and the picture box modes keep their earlier values.
                dlgSetting.ShowDialog()
            End If
        End If
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        If dlgPass.ShowDialog = DialogResult.OK Then
            If dlgPass.txtPass.Text = vars.safecode Then
                dlgReport.ShowDialog()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every rate button repeats this pattern with its own number: a nonzero delay entry blocks
    ''' rating and shows the remaining count, otherwise the slot number is put in dlgPjType.id
    ''' before callpj so the dialog knows which slot is being rated.
    ''' </summary>
    Private Sub btnPJ1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ1.Click
        If delay(1) > 0 Then
            MsgBox(delay(1).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 1
            callpj(lblname1.Text)
        End If
    End Sub

    ''' <summary>
    ''' Each tick lowers every positive counter by one and stops at zero; e.g. a value of 3 allows
    ''' rating again on the third tick after it was set.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Errors are ignored so that one bad entry does not stop the other counters from counting
        ' down.
        On Error Resume Next
        For t As Integer = 1 To 18
            If delay(t) > 0 Then
                delay(t) = delay(t) - 1
            End If
        Next
    End Sub

    Private Sub btnPJ7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ7.Click
        If delay(7) > 0 Then
            MsgBox(delay(7).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 7
            callpj(lblname7.Text)
        End If
    End Sub

    Private Sub btnPJ8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ8.Click
        If delay(8) > 0 Then
            MsgBox(delay(8).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 8
            callpj(lblname8.Text)
        End If
    End Sub

    Private Sub btnPJ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ2.Click
        If delay(2) > 0 Then
            MsgBox(delay(2).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 2
            callpj(lblname2.Text)
        End If
    End Sub

    Private Sub btnPJ3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ3.Click
        If delay(3) > 0 Then
            MsgBox(delay(3).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 3
            callpj(lblname3.Text)
        End If
    End Sub

    Private Sub btnPJ4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ4.Click
        If delay(4) > 0 Then
            MsgBox(delay(4).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 4
            callpj(lblname4.Text)
        End If
    End Sub

    Private Sub btnPJ5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ5.Click
        If delay(5) > 0 Then
            MsgBox(delay(5).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 5
            callpj(lblname5.Text)
        End If
    End Sub

    Private Sub btnPJ6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ6.Click
        If delay(6) > 0 Then
            MsgBox(delay(6).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 6
            callpj(lblname6.Text)
        End If
    End Sub

    Private Sub btnPJ14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ14.Click
        If delay(14) > 0 Then
            MsgBox(delay(14).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 14
            callpj(lblname14.Text)
        End If
    End Sub

    Private Sub btnPJ9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ9.Click
        If delay(9) > 0 Then
            MsgBox(delay(9).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 9
            callpj(lblname9.Text)
        End If
    End Sub

    Private Sub btnPJ10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ10.Click
        If delay(10) > 0 Then
            MsgBox(delay(10).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 10
            callpj(lblname10.Text)
        End If
    End Sub

    Private Sub btnPJ11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ11.Click
        If delay(11) > 0 Then
            MsgBox(delay(11).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 11
            callpj(lblname11.Text)
        End If
    End Sub

    Private Sub btnPJ12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ12.Click
        If delay(12) > 0 Then
            MsgBox(delay(12).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 12
            callpj(lblname12.Text)
        End If
    End Sub

    Private Sub btnPJ13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ13.Click
        If delay(13) > 0 Then
            MsgBox(delay(13).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 13
            callpj(lblname13.Text)
        End If
    End Sub

    Private Sub btnPJ15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ15.Click
        If delay(15) > 0 Then
            MsgBox(delay(15).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 15
            callpj(lblname15.Text)
        End If
    End Sub

    Private Sub btnPJ16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ16.Click
        If delay(16) > 0 Then
            MsgBox(delay(16).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 16
            callpj(lblname16.Text)
        End If
    End Sub

    Private Sub btnPJ17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ17.Click
        If delay(17) > 0 Then
            MsgBox(delay(17).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 17
            callpj(lblname17.Text)
        End If
    End Sub

    ''' <summary>
    ''' Slot 18 is the last one and the upper bound shared with the load reset and the Timer1 loop;
    ''' adding a slot would need all three changed together.
    ''' </summary>
    Private Sub btnPJ18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPJ18.Click
        If delay(18) > 0 Then
            MsgBox(delay(18).ToString & "秒后才能继续评价!", MsgBoxStyle.Information, "友情提醒")
        Else
            dlgPjType.id = 18
            callpj(lblname18.Text)
        End If
    End Sub
End Class
