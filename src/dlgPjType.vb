Public Class dlgPjType
    ''' <summary>
    ''' Slot (1 to 18) of the staff member being rated, set by the rating button before callpj.
    ''' </summary>
    Public id As Integer

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If RadioButton2.Checked Then
            comm.pjtype.pjtype = RadioButton2.Text
        ElseIf RadioButton3.Checked Then
            comm.pjtype.pjtype = RadioButton3.Text
        Else
            comm.pjtype.pjtype = RadioButton1.Text
        End If
        comm.pjtype.user = Trim(txtUser.Text)
        comm.pjtype.phone = Trim(txtPhone.Text)
        comm.pjtype.memo = Trim(txtMemo.Text)
        ' The slot waits the configured number of seconds before it can be rated again.
        comm.delay(id) = comm.vars.delay
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the values callpj has just reset, so nothing of the previous customer stays.
    ''' </summary>
    Private Sub dlgPjType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblName.Text = comm.pjtype.name
        RadioButton1.Checked = True
        txtUser.Text = comm.pjtype.user
        txtPhone.Text = comm.pjtype.phone
        txtMemo.Text = comm.pjtype.memo
    End Sub
End Class
