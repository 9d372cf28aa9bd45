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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlNo1 = New System.Windows.Forms.Panel()
        Me.picFace1 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblname1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblPos1 = New System.Windows.Forms.Label()
        Me.btnPJ1 = New System.Windows.Forms.Button()
        Me.pnlNo2 = New System.Windows.Forms.Panel()
        Me.picFace2 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblname2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblpos2 = New System.Windows.Forms.Label()
        Me.btnPJ2 = New System.Windows.Forms.Button()
        Me.pnlNO3 = New System.Windows.Forms.Panel()
        Me.picFace3 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lblname3 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblpos3 = New System.Windows.Forms.Label()
        Me.btnPJ3 = New System.Windows.Forms.Button()
        Me.pnlNO4 = New System.Windows.Forms.Panel()
        Me.picFace4 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblname4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblpos4 = New System.Windows.Forms.Label()
        Me.btnPJ4 = New System.Windows.Forms.Button()
        Me.pnlNO5 = New System.Windows.Forms.Panel()
        Me.picFace5 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblname5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblpos5 = New System.Windows.Forms.Label()
        Me.btnPJ5 = New System.Windows.Forms.Button()
        Me.pnlNO6 = New System.Windows.Forms.Panel()
        Me.picFace6 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lblname6 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblpos6 = New System.Windows.Forms.Label()
        Me.btnPJ6 = New System.Windows.Forms.Button()
        Me.pnlNO7 = New System.Windows.Forms.Panel()
        Me.picFace7 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lblname7 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblpos7 = New System.Windows.Forms.Label()
        Me.btnPJ7 = New System.Windows.Forms.Button()
        Me.pnlNO8 = New System.Windows.Forms.Panel()
        Me.picface8 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblname8 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblpos8 = New System.Windows.Forms.Label()
        Me.btnPJ8 = New System.Windows.Forms.Button()
        Me.pnlNO9 = New System.Windows.Forms.Panel()
        Me.picFace9 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.lblname9 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblpos9 = New System.Windows.Forms.Label()
        Me.btnPJ9 = New System.Windows.Forms.Button()
        Me.pnlNO10 = New System.Windows.Forms.Panel()
        Me.picface10 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblname10 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblpos10 = New System.Windows.Forms.Label()
        Me.btnPJ10 = New System.Windows.Forms.Button()
        Me.pnlNO11 = New System.Windows.Forms.Panel()
        Me.picface11 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.lblname11 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblpos11 = New System.Windows.Forms.Label()
        Me.btnPJ11 = New System.Windows.Forms.Button()
        Me.pnlNO12 = New System.Windows.Forms.Panel()
        Me.picface12 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel20 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lblname12 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblpos12 = New System.Windows.Forms.Label()
        Me.btnPJ12 = New System.Windows.Forms.Button()
        Me.pnlNO13 = New System.Windows.Forms.Panel()
        Me.picface13 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel21 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblname13 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblpos13 = New System.Windows.Forms.Label()
        Me.btnPJ13 = New System.Windows.Forms.Button()
        Me.pnlNO14 = New System.Windows.Forms.Panel()
        Me.picface14 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel22 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.lblname14 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblpos14 = New System.Windows.Forms.Label()
        Me.btnPJ14 = New System.Windows.Forms.Button()
        Me.pnlNO15 = New System.Windows.Forms.Panel()
        Me.picFace15 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel23 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.lblname15 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblpos15 = New System.Windows.Forms.Label()
        Me.btnPJ15 = New System.Windows.Forms.Button()
        Me.pnlNO16 = New System.Windows.Forms.Panel()
        Me.picface16 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel24 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lblname16 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblpos16 = New System.Windows.Forms.Label()
        Me.btnPJ16 = New System.Windows.Forms.Button()
        Me.pnlNO17 = New System.Windows.Forms.Panel()
        Me.picface17 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel25 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.lblname17 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblpos17 = New System.Windows.Forms.Label()
        Me.btnPJ17 = New System.Windows.Forms.Button()
        Me.pnlNO18 = New System.Windows.Forms.Panel()
        Me.picface18 = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel26 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.lblname18 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblpos18 = New System.Windows.Forms.Label()
        Me.btnPJ18 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblphone = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbltxphone = New System.Windows.Forms.Label()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.btnConfig = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.pnlNo1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.pnlNo2.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.pnlNO3.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.pnlNO4.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.pnlNO5.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.pnlNO6.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.pnlNO7.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.pnlNO8.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.pnlNO9.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.pnlNO10.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.pnlNO11.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.pnlNO12.SuspendLayout()
        Me.TableLayoutPanel20.SuspendLayout()
        Me.pnlNO13.SuspendLayout()
        Me.TableLayoutPanel21.SuspendLayout()
        Me.pnlNO14.SuspendLayout()
        Me.TableLayoutPanel22.SuspendLayout()
        Me.pnlNO15.SuspendLayout()
        Me.TableLayoutPanel23.SuspendLayout()
        Me.pnlNO16.SuspendLayout()
        Me.TableLayoutPanel24.SuspendLayout()
        Me.pnlNO17.SuspendLayout()
        Me.TableLayoutPanel25.SuspendLayout()
        Me.pnlNO18.SuspendLayout()
        Me.TableLayoutPanel26.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.picFace1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFace15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picface18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.TabIndex = 0
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Controls.Add(Me.picLogo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 0
        '
        'picLogo
        '
        Me.picLogo.Dock = System.Windows.Forms.DockStyle.Left
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(70, 64)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picLogo.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("微软雅黑", 26!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Navy
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNo1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNo2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO7, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO8, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO9, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO10, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO11, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO12, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO13, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO14, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO15, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO16, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO17, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlNO18, 5, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("微软雅黑", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.TabIndex = 1
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        '
        'pnlNo1
        '
        Me.pnlNo1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNo1.Controls.Add(Me.picFace1)
        Me.pnlNo1.Controls.Add(Me.TableLayoutPanel4)
        Me.pnlNo1.Controls.Add(Me.btnPJ1)
        Me.pnlNo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNo1.Name = "pnlNo1"
        Me.pnlNo1.TabIndex = 0
        Me.pnlNo1.Visible = False
        '
        'picFace1
        '
        Me.picFace1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace1.Name = "picFace1"
        Me.picFace1.TabStop = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblname1, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblPos1, 1, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.TabIndex = 1
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(160, 56)
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "姓名:"
        '
        'lblname1
        '
        Me.lblname1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname1.Name = "lblname1"
        '
        'Label5
        '
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "职位:"
        '
        'lblPos1
        '
        Me.lblPos1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPos1.Name = "lblPos1"
        '
        'btnPJ1
        '
        Me.btnPJ1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ1.Name = "btnPJ1"
        Me.btnPJ1.TabIndex = 2
        Me.btnPJ1.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ1.Text = "评价"
        Me.btnPJ1.UseVisualStyleBackColor = True
        '
        'pnlNo2
        '
        Me.pnlNo2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNo2.Controls.Add(Me.picFace2)
        Me.pnlNo2.Controls.Add(Me.TableLayoutPanel10)
        Me.pnlNo2.Controls.Add(Me.btnPJ2)
        Me.pnlNo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNo2.Name = "pnlNo2"
        Me.pnlNo2.TabIndex = 1
        Me.pnlNo2.Visible = False
        '
        'picFace2
        '
        Me.picFace2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace2.Name = "picFace2"
        Me.picFace2.TabStop = False
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 2
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.Label45, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.lblname2, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label7, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.lblpos2, 1, 1)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.TabIndex = 1
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(160, 56)
        '
        'Label45
        '
        Me.Label45.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "姓名:"
        '
        'lblname2
        '
        Me.lblname2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname2.Name = "lblname2"
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "职位:"
        '
        'lblpos2
        '
        Me.lblpos2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos2.Name = "lblpos2"
        '
        'btnPJ2
        '
        Me.btnPJ2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ2.Name = "btnPJ2"
        Me.btnPJ2.TabIndex = 2
        Me.btnPJ2.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ2.Text = "评价"
        Me.btnPJ2.UseVisualStyleBackColor = True
        '
        'pnlNO3
        '
        Me.pnlNO3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO3.Controls.Add(Me.picFace3)
        Me.pnlNO3.Controls.Add(Me.TableLayoutPanel11)
        Me.pnlNO3.Controls.Add(Me.btnPJ3)
        Me.pnlNO3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO3.Name = "pnlNO3"
        Me.pnlNO3.TabIndex = 2
        Me.pnlNO3.Visible = False
        '
        'picFace3
        '
        Me.picFace3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace3.Name = "picFace3"
        Me.picFace3.TabStop = False
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 2
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.Label47, 0, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.lblname3, 1, 0)
        Me.TableLayoutPanel11.Controls.Add(Me.Label13, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.lblpos3, 1, 1)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.TabIndex = 1
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(160, 56)
        '
        'Label47
        '
        Me.Label47.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "姓名:"
        '
        'lblname3
        '
        Me.lblname3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname3.Name = "lblname3"
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "职位:"
        '
        'lblpos3
        '
        Me.lblpos3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos3.Name = "lblpos3"
        '
        'btnPJ3
        '
        Me.btnPJ3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ3.Name = "btnPJ3"
        Me.btnPJ3.TabIndex = 2
        Me.btnPJ3.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ3.Text = "评价"
        Me.btnPJ3.UseVisualStyleBackColor = True
        '
        'pnlNO4
        '
        Me.pnlNO4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO4.Controls.Add(Me.picFace4)
        Me.pnlNO4.Controls.Add(Me.TableLayoutPanel12)
        Me.pnlNO4.Controls.Add(Me.btnPJ4)
        Me.pnlNO4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO4.Name = "pnlNO4"
        Me.pnlNO4.TabIndex = 3
        Me.pnlNO4.Visible = False
        '
        'picFace4
        '
        Me.picFace4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace4.Name = "picFace4"
        Me.picFace4.TabStop = False
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 2
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.Label49, 0, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.lblname4, 1, 0)
        Me.TableLayoutPanel12.Controls.Add(Me.Label15, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.lblpos4, 1, 1)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.TabIndex = 1
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(160, 56)
        '
        'Label49
        '
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "姓名:"
        '
        'lblname4
        '
        Me.lblname4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname4.Name = "lblname4"
        '
        'Label15
        '
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "职位:"
        '
        'lblpos4
        '
        Me.lblpos4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos4.Name = "lblpos4"
        '
        'btnPJ4
        '
        Me.btnPJ4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ4.Name = "btnPJ4"
        Me.btnPJ4.TabIndex = 2
        Me.btnPJ4.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ4.Text = "评价"
        Me.btnPJ4.UseVisualStyleBackColor = True
        '
        'pnlNO5
        '
        Me.pnlNO5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO5.Controls.Add(Me.picFace5)
        Me.pnlNO5.Controls.Add(Me.TableLayoutPanel13)
        Me.pnlNO5.Controls.Add(Me.btnPJ5)
        Me.pnlNO5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO5.Name = "pnlNO5"
        Me.pnlNO5.TabIndex = 4
        Me.pnlNO5.Visible = False
        '
        'picFace5
        '
        Me.picFace5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace5.Name = "picFace5"
        Me.picFace5.TabStop = False
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 2
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.Label51, 0, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.lblname5, 1, 0)
        Me.TableLayoutPanel13.Controls.Add(Me.Label17, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.lblpos5, 1, 1)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.TabIndex = 1
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(160, 56)
        '
        'Label51
        '
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "姓名:"
        '
        'lblname5
        '
        Me.lblname5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname5.Name = "lblname5"
        '
        'Label17
        '
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "职位:"
        '
        'lblpos5
        '
        Me.lblpos5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos5.Name = "lblpos5"
        '
        'btnPJ5
        '
        Me.btnPJ5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ5.Name = "btnPJ5"
        Me.btnPJ5.TabIndex = 2
        Me.btnPJ5.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ5.Text = "评价"
        Me.btnPJ5.UseVisualStyleBackColor = True
        '
        'pnlNO6
        '
        Me.pnlNO6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO6.Controls.Add(Me.picFace6)
        Me.pnlNO6.Controls.Add(Me.TableLayoutPanel14)
        Me.pnlNO6.Controls.Add(Me.btnPJ6)
        Me.pnlNO6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO6.Name = "pnlNO6"
        Me.pnlNO6.TabIndex = 5
        Me.pnlNO6.Visible = False
        '
        'picFace6
        '
        Me.picFace6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace6.Name = "picFace6"
        Me.picFace6.TabStop = False
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 2
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Label53, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.lblname6, 1, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.Label19, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.lblpos6, 1, 1)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.TabIndex = 1
        Me.TableLayoutPanel14.RowCount = 2
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(160, 56)
        '
        'Label53
        '
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "姓名:"
        '
        'lblname6
        '
        Me.lblname6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname6.Name = "lblname6"
        '
        'Label19
        '
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "职位:"
        '
        'lblpos6
        '
        Me.lblpos6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos6.Name = "lblpos6"
        '
        'btnPJ6
        '
        Me.btnPJ6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ6.Name = "btnPJ6"
        Me.btnPJ6.TabIndex = 2
        Me.btnPJ6.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ6.Text = "评价"
        Me.btnPJ6.UseVisualStyleBackColor = True
        '
        'pnlNO7
        '
        Me.pnlNO7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO7.Controls.Add(Me.picFace7)
        Me.pnlNO7.Controls.Add(Me.TableLayoutPanel15)
        Me.pnlNO7.Controls.Add(Me.btnPJ7)
        Me.pnlNO7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO7.Name = "pnlNO7"
        Me.pnlNO7.TabIndex = 6
        Me.pnlNO7.Visible = False
        '
        'picFace7
        '
        Me.picFace7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace7.Name = "picFace7"
        Me.picFace7.TabStop = False
        '
        'TableLayoutPanel15
        '
        Me.TableLayoutPanel15.ColumnCount = 2
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel15.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel15.Controls.Add(Me.Label55, 0, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.lblname7, 1, 0)
        Me.TableLayoutPanel15.Controls.Add(Me.Label21, 0, 1)
        Me.TableLayoutPanel15.Controls.Add(Me.lblpos7, 1, 1)
        Me.TableLayoutPanel15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel15.Name = "TableLayoutPanel15"
        Me.TableLayoutPanel15.TabIndex = 1
        Me.TableLayoutPanel15.RowCount = 2
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel15.Size = New System.Drawing.Size(160, 56)
        '
        'Label55
        '
        Me.Label55.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "姓名:"
        '
        'lblname7
        '
        Me.lblname7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname7.Name = "lblname7"
        '
        'Label21
        '
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "职位:"
        '
        'lblpos7
        '
        Me.lblpos7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos7.Name = "lblpos7"
        '
        'btnPJ7
        '
        Me.btnPJ7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ7.Name = "btnPJ7"
        Me.btnPJ7.TabIndex = 2
        Me.btnPJ7.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ7.Text = "评价"
        Me.btnPJ7.UseVisualStyleBackColor = True
        '
        'pnlNO8
        '
        Me.pnlNO8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO8.Controls.Add(Me.picface8)
        Me.pnlNO8.Controls.Add(Me.TableLayoutPanel16)
        Me.pnlNO8.Controls.Add(Me.btnPJ8)
        Me.pnlNO8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO8.Name = "pnlNO8"
        Me.pnlNO8.TabIndex = 7
        Me.pnlNO8.Visible = False
        '
        'picface8
        '
        Me.picface8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface8.Name = "picface8"
        Me.picface8.TabStop = False
        '
        'TableLayoutPanel16
        '
        Me.TableLayoutPanel16.ColumnCount = 2
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel16.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel16.Controls.Add(Me.Label57, 0, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.lblname8, 1, 0)
        Me.TableLayoutPanel16.Controls.Add(Me.Label23, 0, 1)
        Me.TableLayoutPanel16.Controls.Add(Me.lblpos8, 1, 1)
        Me.TableLayoutPanel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel16.Name = "TableLayoutPanel16"
        Me.TableLayoutPanel16.TabIndex = 1
        Me.TableLayoutPanel16.RowCount = 2
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel16.Size = New System.Drawing.Size(160, 56)
        '
        'Label57
        '
        Me.Label57.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "姓名:"
        '
        'lblname8
        '
        Me.lblname8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname8.Name = "lblname8"
        '
        'Label23
        '
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "职位:"
        '
        'lblpos8
        '
        Me.lblpos8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos8.Name = "lblpos8"
        '
        'btnPJ8
        '
        Me.btnPJ8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ8.Name = "btnPJ8"
        Me.btnPJ8.TabIndex = 2
        Me.btnPJ8.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ8.Text = "评价"
        Me.btnPJ8.UseVisualStyleBackColor = True
        '
        'pnlNO9
        '
        Me.pnlNO9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO9.Controls.Add(Me.picFace9)
        Me.pnlNO9.Controls.Add(Me.TableLayoutPanel17)
        Me.pnlNO9.Controls.Add(Me.btnPJ9)
        Me.pnlNO9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO9.Name = "pnlNO9"
        Me.pnlNO9.TabIndex = 8
        Me.pnlNO9.Visible = False
        '
        'picFace9
        '
        Me.picFace9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace9.Name = "picFace9"
        Me.picFace9.TabStop = False
        '
        'TableLayoutPanel17
        '
        Me.TableLayoutPanel17.ColumnCount = 2
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel17.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel17.Controls.Add(Me.Label59, 0, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.lblname9, 1, 0)
        Me.TableLayoutPanel17.Controls.Add(Me.Label25, 0, 1)
        Me.TableLayoutPanel17.Controls.Add(Me.lblpos9, 1, 1)
        Me.TableLayoutPanel17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel17.Name = "TableLayoutPanel17"
        Me.TableLayoutPanel17.TabIndex = 1
        Me.TableLayoutPanel17.RowCount = 2
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel17.Size = New System.Drawing.Size(160, 56)
        '
        'Label59
        '
        Me.Label59.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "姓名:"
        '
        'lblname9
        '
        Me.lblname9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname9.Name = "lblname9"
        '
        'Label25
        '
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "职位:"
        '
        'lblpos9
        '
        Me.lblpos9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos9.Name = "lblpos9"
        '
        'btnPJ9
        '
        Me.btnPJ9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ9.Name = "btnPJ9"
        Me.btnPJ9.TabIndex = 2
        Me.btnPJ9.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ9.Text = "评价"
        Me.btnPJ9.UseVisualStyleBackColor = True
        '
        'pnlNO10
        '
        Me.pnlNO10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO10.Controls.Add(Me.picface10)
        Me.pnlNO10.Controls.Add(Me.TableLayoutPanel18)
        Me.pnlNO10.Controls.Add(Me.btnPJ10)
        Me.pnlNO10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO10.Name = "pnlNO10"
        Me.pnlNO10.TabIndex = 9
        Me.pnlNO10.Visible = False
        '
        'picface10
        '
        Me.picface10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface10.Name = "picface10"
        Me.picface10.TabStop = False
        '
        'TableLayoutPanel18
        '
        Me.TableLayoutPanel18.ColumnCount = 2
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel18.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel18.Controls.Add(Me.Label61, 0, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.lblname10, 1, 0)
        Me.TableLayoutPanel18.Controls.Add(Me.Label27, 0, 1)
        Me.TableLayoutPanel18.Controls.Add(Me.lblpos10, 1, 1)
        Me.TableLayoutPanel18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel18.Name = "TableLayoutPanel18"
        Me.TableLayoutPanel18.TabIndex = 1
        Me.TableLayoutPanel18.RowCount = 2
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel18.Size = New System.Drawing.Size(160, 56)
        '
        'Label61
        '
        Me.Label61.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "姓名:"
        '
        'lblname10
        '
        Me.lblname10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname10.Name = "lblname10"
        '
        'Label27
        '
        Me.Label27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "职位:"
        '
        'lblpos10
        '
        Me.lblpos10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos10.Name = "lblpos10"
        '
        'btnPJ10
        '
        Me.btnPJ10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ10.Name = "btnPJ10"
        Me.btnPJ10.TabIndex = 2
        Me.btnPJ10.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ10.Text = "评价"
        Me.btnPJ10.UseVisualStyleBackColor = True
        '
        'pnlNO11
        '
        Me.pnlNO11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO11.Controls.Add(Me.picface11)
        Me.pnlNO11.Controls.Add(Me.TableLayoutPanel19)
        Me.pnlNO11.Controls.Add(Me.btnPJ11)
        Me.pnlNO11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO11.Name = "pnlNO11"
        Me.pnlNO11.TabIndex = 10
        Me.pnlNO11.Visible = False
        '
        'picface11
        '
        Me.picface11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface11.Name = "picface11"
        Me.picface11.TabStop = False
        '
        'TableLayoutPanel19
        '
        Me.TableLayoutPanel19.ColumnCount = 2
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel19.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel19.Controls.Add(Me.Label63, 0, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.lblname11, 1, 0)
        Me.TableLayoutPanel19.Controls.Add(Me.Label29, 0, 1)
        Me.TableLayoutPanel19.Controls.Add(Me.lblpos11, 1, 1)
        Me.TableLayoutPanel19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel19.Name = "TableLayoutPanel19"
        Me.TableLayoutPanel19.TabIndex = 1
        Me.TableLayoutPanel19.RowCount = 2
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel19.Size = New System.Drawing.Size(160, 56)
        '
        'Label63
        '
        Me.Label63.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "姓名:"
        '
        'lblname11
        '
        Me.lblname11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname11.Name = "lblname11"
        '
        'Label29
        '
        Me.Label29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "职位:"
        '
        'lblpos11
        '
        Me.lblpos11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos11.Name = "lblpos11"
        '
        'btnPJ11
        '
        Me.btnPJ11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ11.Name = "btnPJ11"
        Me.btnPJ11.TabIndex = 2
        Me.btnPJ11.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ11.Text = "评价"
        Me.btnPJ11.UseVisualStyleBackColor = True
        '
        'pnlNO12
        '
        Me.pnlNO12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO12.Controls.Add(Me.picface12)
        Me.pnlNO12.Controls.Add(Me.TableLayoutPanel20)
        Me.pnlNO12.Controls.Add(Me.btnPJ12)
        Me.pnlNO12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO12.Name = "pnlNO12"
        Me.pnlNO12.TabIndex = 11
        Me.pnlNO12.Visible = False
        '
        'picface12
        '
        Me.picface12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface12.Name = "picface12"
        Me.picface12.TabStop = False
        '
        'TableLayoutPanel20
        '
        Me.TableLayoutPanel20.ColumnCount = 2
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel20.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel20.Controls.Add(Me.Label65, 0, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.lblname12, 1, 0)
        Me.TableLayoutPanel20.Controls.Add(Me.Label31, 0, 1)
        Me.TableLayoutPanel20.Controls.Add(Me.lblpos12, 1, 1)
        Me.TableLayoutPanel20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel20.Name = "TableLayoutPanel20"
        Me.TableLayoutPanel20.TabIndex = 1
        Me.TableLayoutPanel20.RowCount = 2
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel20.Size = New System.Drawing.Size(160, 56)
        '
        'Label65
        '
        Me.Label65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "姓名:"
        '
        'lblname12
        '
        Me.lblname12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname12.Name = "lblname12"
        '
        'Label31
        '
        Me.Label31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "职位:"
        '
        'lblpos12
        '
        Me.lblpos12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos12.Name = "lblpos12"
        '
        'btnPJ12
        '
        Me.btnPJ12.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ12.Name = "btnPJ12"
        Me.btnPJ12.TabIndex = 2
        Me.btnPJ12.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ12.Text = "评价"
        Me.btnPJ12.UseVisualStyleBackColor = True
        '
        'pnlNO13
        '
        Me.pnlNO13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO13.Controls.Add(Me.picface13)
        Me.pnlNO13.Controls.Add(Me.TableLayoutPanel21)
        Me.pnlNO13.Controls.Add(Me.btnPJ13)
        Me.pnlNO13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO13.Name = "pnlNO13"
        Me.pnlNO13.TabIndex = 12
        Me.pnlNO13.Visible = False
        '
        'picface13
        '
        Me.picface13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface13.Name = "picface13"
        Me.picface13.TabStop = False
        '
        'TableLayoutPanel21
        '
        Me.TableLayoutPanel21.ColumnCount = 2
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel21.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel21.Controls.Add(Me.Label67, 0, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.lblname13, 1, 0)
        Me.TableLayoutPanel21.Controls.Add(Me.Label33, 0, 1)
        Me.TableLayoutPanel21.Controls.Add(Me.lblpos13, 1, 1)
        Me.TableLayoutPanel21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel21.Name = "TableLayoutPanel21"
        Me.TableLayoutPanel21.TabIndex = 1
        Me.TableLayoutPanel21.RowCount = 2
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel21.Size = New System.Drawing.Size(160, 56)
        '
        'Label67
        '
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "姓名:"
        '
        'lblname13
        '
        Me.lblname13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname13.Name = "lblname13"
        '
        'Label33
        '
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "职位:"
        '
        'lblpos13
        '
        Me.lblpos13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos13.Name = "lblpos13"
        '
        'btnPJ13
        '
        Me.btnPJ13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ13.Name = "btnPJ13"
        Me.btnPJ13.TabIndex = 2
        Me.btnPJ13.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ13.Text = "评价"
        Me.btnPJ13.UseVisualStyleBackColor = True
        '
        'pnlNO14
        '
        Me.pnlNO14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO14.Controls.Add(Me.picface14)
        Me.pnlNO14.Controls.Add(Me.TableLayoutPanel22)
        Me.pnlNO14.Controls.Add(Me.btnPJ14)
        Me.pnlNO14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO14.Name = "pnlNO14"
        Me.pnlNO14.TabIndex = 13
        Me.pnlNO14.Visible = False
        '
        'picface14
        '
        Me.picface14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface14.Name = "picface14"
        Me.picface14.TabStop = False
        '
        'TableLayoutPanel22
        '
        Me.TableLayoutPanel22.ColumnCount = 2
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel22.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel22.Controls.Add(Me.Label69, 0, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.lblname14, 1, 0)
        Me.TableLayoutPanel22.Controls.Add(Me.Label35, 0, 1)
        Me.TableLayoutPanel22.Controls.Add(Me.lblpos14, 1, 1)
        Me.TableLayoutPanel22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel22.Name = "TableLayoutPanel22"
        Me.TableLayoutPanel22.TabIndex = 1
        Me.TableLayoutPanel22.RowCount = 2
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel22.Size = New System.Drawing.Size(160, 56)
        '
        'Label69
        '
        Me.Label69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "姓名:"
        '
        'lblname14
        '
        Me.lblname14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname14.Name = "lblname14"
        '
        'Label35
        '
        Me.Label35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "职位:"
        '
        'lblpos14
        '
        Me.lblpos14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos14.Name = "lblpos14"
        '
        'btnPJ14
        '
        Me.btnPJ14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ14.Name = "btnPJ14"
        Me.btnPJ14.TabIndex = 2
        Me.btnPJ14.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ14.Text = "评价"
        Me.btnPJ14.UseVisualStyleBackColor = True
        '
        'pnlNO15
        '
        Me.pnlNO15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO15.Controls.Add(Me.picFace15)
        Me.pnlNO15.Controls.Add(Me.TableLayoutPanel23)
        Me.pnlNO15.Controls.Add(Me.btnPJ15)
        Me.pnlNO15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO15.Name = "pnlNO15"
        Me.pnlNO15.TabIndex = 14
        Me.pnlNO15.Visible = False
        '
        'picFace15
        '
        Me.picFace15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picFace15.Name = "picFace15"
        Me.picFace15.TabStop = False
        '
        'TableLayoutPanel23
        '
        Me.TableLayoutPanel23.ColumnCount = 2
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel23.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel23.Controls.Add(Me.Label71, 0, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.lblname15, 1, 0)
        Me.TableLayoutPanel23.Controls.Add(Me.Label37, 0, 1)
        Me.TableLayoutPanel23.Controls.Add(Me.lblpos15, 1, 1)
        Me.TableLayoutPanel23.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel23.Name = "TableLayoutPanel23"
        Me.TableLayoutPanel23.TabIndex = 1
        Me.TableLayoutPanel23.RowCount = 2
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel23.Size = New System.Drawing.Size(160, 56)
        '
        'Label71
        '
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "姓名:"
        '
        'lblname15
        '
        Me.lblname15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname15.Name = "lblname15"
        '
        'Label37
        '
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "职位:"
        '
        'lblpos15
        '
        Me.lblpos15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos15.Name = "lblpos15"
        '
        'btnPJ15
        '
        Me.btnPJ15.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ15.Name = "btnPJ15"
        Me.btnPJ15.TabIndex = 2
        Me.btnPJ15.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ15.Text = "评价"
        Me.btnPJ15.UseVisualStyleBackColor = True
        '
        'pnlNO16
        '
        Me.pnlNO16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO16.Controls.Add(Me.picface16)
        Me.pnlNO16.Controls.Add(Me.TableLayoutPanel24)
        Me.pnlNO16.Controls.Add(Me.btnPJ16)
        Me.pnlNO16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO16.Name = "pnlNO16"
        Me.pnlNO16.TabIndex = 15
        Me.pnlNO16.Visible = False
        '
        'picface16
        '
        Me.picface16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface16.Name = "picface16"
        Me.picface16.TabStop = False
        '
        'TableLayoutPanel24
        '
        Me.TableLayoutPanel24.ColumnCount = 2
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel24.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel24.Controls.Add(Me.Label73, 0, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.lblname16, 1, 0)
        Me.TableLayoutPanel24.Controls.Add(Me.Label39, 0, 1)
        Me.TableLayoutPanel24.Controls.Add(Me.lblpos16, 1, 1)
        Me.TableLayoutPanel24.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel24.Name = "TableLayoutPanel24"
        Me.TableLayoutPanel24.TabIndex = 1
        Me.TableLayoutPanel24.RowCount = 2
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel24.Size = New System.Drawing.Size(160, 56)
        '
        'Label73
        '
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "姓名:"
        '
        'lblname16
        '
        Me.lblname16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname16.Name = "lblname16"
        '
        'Label39
        '
        Me.Label39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "职位:"
        '
        'lblpos16
        '
        Me.lblpos16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos16.Name = "lblpos16"
        '
        'btnPJ16
        '
        Me.btnPJ16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ16.Name = "btnPJ16"
        Me.btnPJ16.TabIndex = 2
        Me.btnPJ16.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ16.Text = "评价"
        Me.btnPJ16.UseVisualStyleBackColor = True
        '
        'pnlNO17
        '
        Me.pnlNO17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO17.Controls.Add(Me.picface17)
        Me.pnlNO17.Controls.Add(Me.TableLayoutPanel25)
        Me.pnlNO17.Controls.Add(Me.btnPJ17)
        Me.pnlNO17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO17.Name = "pnlNO17"
        Me.pnlNO17.TabIndex = 16
        Me.pnlNO17.Visible = False
        '
        'picface17
        '
        Me.picface17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface17.Name = "picface17"
        Me.picface17.TabStop = False
        '
        'TableLayoutPanel25
        '
        Me.TableLayoutPanel25.ColumnCount = 2
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel25.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel25.Controls.Add(Me.Label75, 0, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.lblname17, 1, 0)
        Me.TableLayoutPanel25.Controls.Add(Me.Label41, 0, 1)
        Me.TableLayoutPanel25.Controls.Add(Me.lblpos17, 1, 1)
        Me.TableLayoutPanel25.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel25.Name = "TableLayoutPanel25"
        Me.TableLayoutPanel25.TabIndex = 1
        Me.TableLayoutPanel25.RowCount = 2
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel25.Size = New System.Drawing.Size(160, 56)
        '
        'Label75
        '
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "姓名:"
        '
        'lblname17
        '
        Me.lblname17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname17.Name = "lblname17"
        '
        'Label41
        '
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "职位:"
        '
        'lblpos17
        '
        Me.lblpos17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos17.Name = "lblpos17"
        '
        'btnPJ17
        '
        Me.btnPJ17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ17.Name = "btnPJ17"
        Me.btnPJ17.TabIndex = 2
        Me.btnPJ17.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ17.Text = "评价"
        Me.btnPJ17.UseVisualStyleBackColor = True
        '
        'pnlNO18
        '
        Me.pnlNO18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNO18.Controls.Add(Me.picface18)
        Me.pnlNO18.Controls.Add(Me.TableLayoutPanel26)
        Me.pnlNO18.Controls.Add(Me.btnPJ18)
        Me.pnlNO18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlNO18.Name = "pnlNO18"
        Me.pnlNO18.TabIndex = 17
        Me.pnlNO18.Visible = False
        '
        'picface18
        '
        Me.picface18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picface18.Name = "picface18"
        Me.picface18.TabStop = False
        '
        'TableLayoutPanel26
        '
        Me.TableLayoutPanel26.ColumnCount = 2
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel26.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel26.Controls.Add(Me.Label77, 0, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.lblname18, 1, 0)
        Me.TableLayoutPanel26.Controls.Add(Me.Label43, 0, 1)
        Me.TableLayoutPanel26.Controls.Add(Me.lblpos18, 1, 1)
        Me.TableLayoutPanel26.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel26.Name = "TableLayoutPanel26"
        Me.TableLayoutPanel26.TabIndex = 1
        Me.TableLayoutPanel26.RowCount = 2
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel26.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel26.Size = New System.Drawing.Size(160, 56)
        '
        'Label77
        '
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "姓名:"
        '
        'lblname18
        '
        Me.lblname18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblname18.Name = "lblname18"
        '
        'Label43
        '
        Me.Label43.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "职位:"
        '
        'lblpos18
        '
        Me.lblpos18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblpos18.Name = "lblpos18"
        '
        'btnPJ18
        '
        Me.btnPJ18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPJ18.Name = "btnPJ18"
        Me.btnPJ18.TabIndex = 2
        Me.btnPJ18.Size = New System.Drawing.Size(160, 36)
        Me.btnPJ18.Text = "评价"
        Me.btnPJ18.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 7
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblphone, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lbltxphone, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnReport, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnConfig, 5, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnExit, 6, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.TabIndex = 2
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("微软雅黑", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "服务电话:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblphone
        '
        Me.lblphone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblphone.Font = New System.Drawing.Font("微软雅黑", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lblphone.Name = "lblphone"
        Me.lblphone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("微软雅黑", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "投诉电话:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltxphone
        '
        Me.lbltxphone.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbltxphone.Font = New System.Drawing.Font("微软雅黑", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbltxphone.Name = "lbltxphone"
        Me.lbltxphone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReport
        '
        Me.btnReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReport.Name = "btnReport"
        Me.btnReport.TabIndex = 4
        Me.btnReport.Text = "报表"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'btnConfig
        '
        Me.btnConfig.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.TabIndex = 5
        Me.btnConfig.Text = "设置"
        Me.btnConfig.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExit.Name = "btnExit"
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "退出"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1024, 740)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "服务评价"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.pnlNo1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.pnlNo2.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        Me.pnlNO3.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        Me.TableLayoutPanel11.PerformLayout()
        Me.pnlNO4.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        Me.TableLayoutPanel12.PerformLayout()
        Me.pnlNO5.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        Me.TableLayoutPanel13.PerformLayout()
        Me.pnlNO6.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.pnlNO7.ResumeLayout(False)
        Me.TableLayoutPanel15.ResumeLayout(False)
        Me.TableLayoutPanel15.PerformLayout()
        Me.pnlNO8.ResumeLayout(False)
        Me.TableLayoutPanel16.ResumeLayout(False)
        Me.TableLayoutPanel16.PerformLayout()
        Me.pnlNO9.ResumeLayout(False)
        Me.TableLayoutPanel17.ResumeLayout(False)
        Me.TableLayoutPanel17.PerformLayout()
        Me.pnlNO10.ResumeLayout(False)
        Me.TableLayoutPanel18.ResumeLayout(False)
        Me.TableLayoutPanel18.PerformLayout()
        Me.pnlNO11.ResumeLayout(False)
        Me.TableLayoutPanel19.ResumeLayout(False)
        Me.TableLayoutPanel19.PerformLayout()
        Me.pnlNO12.ResumeLayout(False)
        Me.TableLayoutPanel20.ResumeLayout(False)
        Me.TableLayoutPanel20.PerformLayout()
        Me.pnlNO13.ResumeLayout(False)
        Me.TableLayoutPanel21.ResumeLayout(False)
        Me.TableLayoutPanel21.PerformLayout()
        Me.pnlNO14.ResumeLayout(False)
        Me.TableLayoutPanel22.ResumeLayout(False)
        Me.TableLayoutPanel22.PerformLayout()
        Me.pnlNO15.ResumeLayout(False)
        Me.TableLayoutPanel23.ResumeLayout(False)
        Me.TableLayoutPanel23.PerformLayout()
        Me.pnlNO16.ResumeLayout(False)
        Me.TableLayoutPanel24.ResumeLayout(False)
        Me.TableLayoutPanel24.PerformLayout()
        Me.pnlNO17.ResumeLayout(False)
        Me.TableLayoutPanel25.ResumeLayout(False)
        Me.TableLayoutPanel25.PerformLayout()
        Me.pnlNO18.ResumeLayout(False)
        Me.TableLayoutPanel26.ResumeLayout(False)
        Me.TableLayoutPanel26.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.picFace1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFace15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picface18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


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
