<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlNo1 As System.Windows.Forms.Panel
    Friend WithEvents picFace1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblPos1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblname1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblphone As System.Windows.Forms.Label
    Friend WithEvents lbltxphone As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnConfig As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNo2 As System.Windows.Forms.Panel
    Friend WithEvents picFace2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO3 As System.Windows.Forms.Panel
    Friend WithEvents picFace3 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO8 As System.Windows.Forms.Panel
    Friend WithEvents picface8 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO7 As System.Windows.Forms.Panel
    Friend WithEvents picFace7 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO6 As System.Windows.Forms.Panel
    Friend WithEvents picFace6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO5 As System.Windows.Forms.Panel
    Friend WithEvents picFace5 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO4 As System.Windows.Forms.Panel
    Friend WithEvents picFace4 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO12 As System.Windows.Forms.Panel
    Friend WithEvents picface12 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO11 As System.Windows.Forms.Panel
    Friend WithEvents picface11 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO10 As System.Windows.Forms.Panel
    Friend WithEvents picface10 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO9 As System.Windows.Forms.Panel
    Friend WithEvents picFace9 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO18 As System.Windows.Forms.Panel
    Friend WithEvents picface18 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO17 As System.Windows.Forms.Panel
    Friend WithEvents picface17 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO16 As System.Windows.Forms.Panel
    Friend WithEvents picface16 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO15 As System.Windows.Forms.Panel
    Friend WithEvents picFace15 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO14 As System.Windows.Forms.Panel
    Friend WithEvents picface14 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlNO13 As System.Windows.Forms.Panel
    Friend WithEvents picface13 As System.Windows.Forms.PictureBox
    Friend WithEvents btnPJ18 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel26 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblpos18 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents btnPJ17 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel25 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblpos17 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents lblname17 As System.Windows.Forms.Label
    Friend WithEvents btnPJ16 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel24 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblpos16 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblname16 As System.Windows.Forms.Label
    Friend WithEvents btnPJ15 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel23 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblpos15 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents lblname15 As System.Windows.Forms.Label
    Friend WithEvents btnPJ14 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel22 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblpos14 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lblname14 As System.Windows.Forms.Label
    Friend WithEvents btnPJ13 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel21 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblpos13 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lblname13 As System.Windows.Forms.Label
    Friend WithEvents btnPJ12 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel20 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblpos12 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents lblname12 As System.Windows.Forms.Label
    Friend WithEvents btnPJ11 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel19 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblpos11 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents lblname11 As System.Windows.Forms.Label
    Friend WithEvents btnPJ10 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel18 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblpos10 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lblname10 As System.Windows.Forms.Label
    Friend WithEvents btnPJ9 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel17 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblpos9 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents lblname9 As System.Windows.Forms.Label
    Friend WithEvents btnPJ8 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel16 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblpos8 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblname8 As System.Windows.Forms.Label
    Friend WithEvents btnPJ7 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel15 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblpos7 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lblname7 As System.Windows.Forms.Label
    Friend WithEvents btnPJ6 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel14 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblpos6 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents lblname6 As System.Windows.Forms.Label
    Friend WithEvents btnPJ5 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel13 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblpos5 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents lblname5 As System.Windows.Forms.Label
    Friend WithEvents btnPJ4 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel12 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblpos4 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblname4 As System.Windows.Forms.Label
    Friend WithEvents btnPJ3 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel11 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblpos3 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents lblname3 As System.Windows.Forms.Label
    Friend WithEvents btnPJ2 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblpos2 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lblname2 As System.Windows.Forms.Label
    Friend WithEvents lblname18 As System.Windows.Forms.Label
    Friend WithEvents btnPJ1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
