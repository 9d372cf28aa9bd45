''' <summary>
''' Shows comm.vars.computerid in txtcomputerid when the dialog loads. OK and Cancel each set the
''' matching DialogResult before closing, so a caller that reads DialogResult can tell which button
''' was pressed. Clicking LinkLabel1 only opens a message box with contact details.
''' </summary>
Public Class dlgReg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub dlgReg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtcomputerid.Text = comm.vars.computerid
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        MsgBox("电话：13900000000QQ: 12345678")
    End Sub
End Class
