' Runs every database and reporting task of the program against one local SQL Server database:
' connecting to it or attaching it, reading and changing employees, settings and rating records,
' backup and restore, and exporting a ListView to Excel. Most methods share the sqlCon field and
' reopen it whenever it is closed, so Connect should run first to give it its connection string.
' Methods that must query while a reader is still open on sqlCon open a separate connection from
' connectstring instead, such as getpjnum called from fillrpt and initsetting called from
' GetSettingValue. Most methods catch their own errors and show them in a message box, so callers
' get no exception and, for functions, a default value. Employees are shown either on the numbered
' panels of frmMain through loademployee and showPanel, or in ListView and ComboBox controls
' passed in by the caller.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Public Class DataClass
    ''' <summary>
    ''' Shared connection used by most methods. It gets its connection string only in Connect, so
    ''' the methods that reopen it on demand depend on Connect having run once. restoredata closes
    ''' it, and the next method that checks its state reopens it.
    ''' </summary>
    Public sqlCon As New SqlConnection
    ''' <summary>
    ''' Local SQL Express instance, Windows authentication, catalog RENVALOR. AttachData and
    ''' restoredata rely on the same instance.
    ''' </summary>
    Public connectstring As String = "data source=(local)\SQLExpress;initial catalog=RENVALOR;Integrated Security=True"
    ''' <summary>
    ''' Plain holder for one employee row, filled field by field in loademployee and handed to
    ''' showPanel. Every field is a string, whatever the column type in the table.
    ''' </summary>
    Public Class emplyee
        Public name As String
        Public pos As String
        Public age As String
        Public sex As String
        Public phone As String
        Public memo As String
        Public id As String
        Public buse As String
    End Class


    ''' <summary>
    ''' Takes the Visual Basic Err object rather than the caught exception, so it shows whatever
    ''' error Err currently describes; inside a Catch block that is the exception just caught.
    ''' </summary>
    Public Sub ShowErr(ByVal err As ErrObject)
        MsgBox("数据库操作失败:" & vbCrLf & err.Description, MsgBoxStyle.Critical)
    End Sub
    ''' <summary>
    ''' Returns True once sqlCon is open. On failure it first reports the error. It offers to attach
    ''' the database files only when the error number is 5; declining, or any other error, returns
    ''' False.
    ''' </summary>
    Public Function Connect() As Boolean
        Try
            sqlCon.ConnectionString = connectstring
            sqlCon.Open()
            Connect = True
        Catch ex As Exception
            ShowErr(Err())
            If Err.Number = 5 Then
                If MsgBox("数据库不存在,是否附加?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    ' Even after a successful attach, sqlCon itself stays unopened here, which is
                    ' why AttachData tells the user to restart the program.
                    If AttachData() = False Then Connect = False : Exit Function
                    Connect = True
                    Exit Function
                Else
                    Connect = False
                    Exit Function
                End If
            Else
                Connect = False
                Exit Function
            End If
        End Try
    End Function
    Public Sub Close()
        ' Errors while closing are ignored, so Close can be called whatever state the connection
        ' is in.
        On Error Resume Next
        If sqlCon.State = ConnectionState.Open Then
            sqlCon.Close()
        End If
    End Sub
    ''' <summary>
    ''' Connects to master because RENVALOR is not available yet. The data and log files must sit in
    ''' the Data folder under the startup path.
    ''' </summary>
    Private Function AttachData() As Boolean
        Dim mycom As Object
        Dim testconnection As SqlConnection
        Try
            testconnection = New SqlConnection("data source=(local)\SQLExpress;initial catalog=master;Integrated Security=True")
            testconnection.Open()
            ' sp_attach_db takes the database name and the paths of its data file and log file as
            ' named parameters, and both files must already exist at those paths.
            mycom = New SqlCommand("sp_attach_db", testconnection)
            mycom.CommandType = CommandType.StoredProcedure
            mycom.Parameters.AddWithValue("@dbname", "RENVALOR")
            mycom.Parameters.AddWithValue("@filename1", Application.StartupPath & "\Data\RENVALOR.mdf")
            mycom.Parameters.AddWithValue("@filename2", Application.StartupPath & "\Data\RENVALOR_log.ldf")
            mycom.ExecuteNonQuery()
            ' sqlCon is not opened here, so the attached database is only used after the restart,
            ' when Connect opens it.
            MsgBox("附加完成,请重起软件!")
            mycom.Dispose()
            testconnection.Close()
            testconnection.Dispose()
        Catch ex As Exception
            ShowErr(Err())
        End Try
    End Function
    ''' <summary>
    ''' Opens sqlCon if it is closed and shows each employee row on the numbered panels of frmMain
    ''' in the order the rows are read, with the first row in slot 1. There is no Try block, so a
    ''' failed open or query propagates to the caller.
    ''' </summary>
    Public Sub loademployee()
        If sqlCon.State = ConnectionState.Closed Then
            sqlCon.Open()
        End If
        ' One emplyee instance is reused for every row. This works because showPanel copies the
        ' field values into controls before the next row overwrites them.
        Dim emp As emplyee = New emplyee
        Dim mycom As New SqlCommand("", sqlCon)
        mycom.CommandText = "select * from employee"
        Dim myread As SqlDataReader = mycom.ExecuteReader()
        Dim i As Integer = 0
        While (myread.Read)
            i = i + 1
            ' Columns are read by position: 0 id, 1 name, 2 pos, 3 sex, 4 age, 5 phone, 6 buse, so
            ' the column order of the employee table must match.
            emp.id = myread.GetValue(0).ToString()
            emp.name = myread.GetValue(1).ToString()
            emp.pos = myread.GetValue(2).ToString()
            emp.sex = myread.GetValue(3).ToString()
            emp.age = myread.GetValue(4).ToString()
            emp.phone = myread.GetValue(5).ToString()
            emp.buse = myread.GetValue(6).ToString()
            ' i counts rows from 1. Rows past the eighteenth are still read, but showPanel has no
            ' slot for them and changes nothing.
            showPanel(i, emp)
        End While
        myread.Close()
        mycom.Dispose()
    End Sub
    ''' <summary>
    ''' Fills slot i of frmMain with the employee's name, position and photo, then makes that slot's
    ''' panel visible. Only the values 1 to 18 have a slot; any other i falls through the Select and
    ''' leaves the form unchanged.
    ''' </summary>
    Public Sub showPanel(ByVal i As Integer, ByVal empl As emplyee)
        Try
            ' A 9-point font is applied to labels whose text is long: names over three characters
            ' and positions over four characters. For example, a four-character name gets this
            ' font, while a three-character name keeps the label's existing font.
            Dim fn As New Font("微软雅黑", 9)
            Select Case i
                Case 1
                    frmMain.lblname1.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname1.Font = fn
                    End If
                    frmMain.lblPos1.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblPos1.Font = fn
                    End If
                    ' The photo is loaded from strPicPath, with a file name made of the employee
                    ' name plus .jpg. If the file is missing, Image.FromFile throws and the Catch
                    ' shows a message. The panel then stays hidden even though its labels were
                    ' already set. Every case below follows the same order.
                    frmMain.picFace1.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNo1.Visible = True
                Case 2
                    frmMain.lblname2.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname2.Font = fn
                    End If
                    frmMain.lblpos2.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos2.Font = fn
                    End If
                    frmMain.picFace2.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNo2.Visible = True
                Case 3
                    frmMain.lblname3.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname3.Font = fn
                    End If
                    frmMain.lblpos3.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos3.Font = fn
                    End If
                    frmMain.picFace3.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO3.Visible = True
                Case 4
                    frmMain.lblname4.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname4.Font = fn
                    End If
                    frmMain.lblpos4.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos4.Font = fn
                    End If
                    frmMain.picFace4.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO4.Visible = True
                Case 5
                    frmMain.lblname5.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname5.Font = fn
                    End If
                    frmMain.lblpos5.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos5.Font = fn
                    End If
                    frmMain.picFace5.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO5.Visible = True
                Case 6
                    frmMain.lblname6.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname6.Font = fn
                    End If
                    frmMain.lblpos6.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos6.Font = fn
                    End If
                    frmMain.picFace6.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO6.Visible = True
                Case 7
                    frmMain.lblname7.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname7.Font = fn
                    End If
                    frmMain.lblpos7.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos7.Font = fn
                    End If
                    frmMain.picFace7.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO7.Visible = True
                Case 8
                    frmMain.lblname8.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname8.Font = fn
                    End If
                    frmMain.lblpos8.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos8.Font = fn
                    End If
                    frmMain.picface8.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO8.Visible = True
                Case 9
                    frmMain.lblname9.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname9.Font = fn
                    End If
                    frmMain.lblpos9.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos9.Font = fn
                    End If
                    frmMain.picFace9.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO9.Visible = True
                Case 10
                    frmMain.lblname10.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname10.Font = fn
                    End If
                    frmMain.lblpos10.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos10.Font = fn
                    End If
                    frmMain.picface10.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO10.Visible = True
                Case 11
                    frmMain.lblname11.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname11.Font = fn
                    End If
                    frmMain.lblpos11.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos11.Font = fn
                    End If
                    frmMain.picface11.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO11.Visible = True

                Case 12
                    frmMain.lblname12.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname12.Font = fn
                    End If
                    frmMain.lblpos12.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos12.Font = fn
                    End If
                    frmMain.picface12.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO12.Visible = True
                Case 13
                    frmMain.lblname13.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname13.Font = fn
                    End If
                    frmMain.lblpos13.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos13.Font = fn
                    End If
                    frmMain.picface13.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO13.Visible = True
                Case 14
                    frmMain.lblname14.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname14.Font = fn
                    End If
                    frmMain.lblpos14.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos14.Font = fn
                    End If
                    frmMain.picface14.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO14.Visible = True
                Case 15
                    frmMain.lblname15.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname15.Font = fn
                    End If
                    frmMain.lblpos15.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos15.Font = fn
                    End If
                    frmMain.picFace15.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO15.Visible = True

                Case 16
                    frmMain.lblname16.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname16.Font = fn
                    End If
                    frmMain.lblpos16.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos16.Font = fn
                    End If
                    frmMain.picface16.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO16.Visible = True
                Case 17
                    frmMain.lblname17.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname17.Font = fn
                    End If
                    frmMain.lblpos17.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos17.Font = fn
                    End If
                    frmMain.picface17.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO17.Visible = True
                Case 18
                    frmMain.lblname18.Text = empl.name
                    If Len(empl.name) > 3 Then
                        frmMain.lblname18.Font = fn
                    End If
                    frmMain.lblpos18.Text = empl.pos
                    If Len(empl.pos) > 4 Then
                        frmMain.lblpos18.Font = fn
                    End If
                    frmMain.picface18.Image = Image.FromFile(comm.vars.strPicPath & "\" & empl.name & ".jpg")
                    frmMain.pnlNO18.Visible = True

            End Select
        Catch ex As Exception
            ' Err reflects the exception just caught, so a missing photo is reported as the file
            ' error raised by Image.FromFile.
            MsgBox("错误：" & Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the value of the named setting as text. When no row has that name, it creates one
    ''' with the value 7 and returns "7", so the first read of any setting seeds its default. If
    ''' several rows share the name, the value of the last row read is returned.
    ''' </summary>
    Public Function GetSettingValue(ByVal settingname As String) As String
        Dim returnval As String = ""
        If sqlCon.State = ConnectionState.Closed Then
            sqlCon.Open()
        End If
        Try
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "select * from settings where settingname=@settingname"
            mycom.Parameters.AddWithValue("@settingname", settingname)
            Dim myread As SqlDataReader = mycom.ExecuteReader
            If myread.HasRows = False Then
                ' initsetting uses its own connection because this reader still holds sqlCon, and
                ' a second command on sqlCon while the reader is open would fail.
                initsetting(settingname, "7")
                myread.Close()
                mycom.Dispose()
                Return "7"
            End If
            While myread.Read
                ' The third column of settings holds the value, which matches the column order
                ' used by the insert in initsetting.
                returnval = myread.GetValue(2).ToString
            End While
            myread.Close()
            mycom.Dispose()
            Return returnval
        Catch ex As Exception
            MsgBox(Err.Description)
            ' The function returns String, so this Boolean is converted and the caller receives
            ' the text form of False.
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Appends one rating record for an employee, stamped with the local clock at the moment of
    ''' saving; getpjnum and fillmxrpt later filter on that timestamp. pjtype is stored as given,
    ''' while fillrpt counts only the three rating texts it queries for.
    ''' </summary>
    Public Sub savepj(ByVal name As String, ByVal pjtype As String, ByVal user As String, ByVal phone As String, ByVal memo As String)
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "insert into record (employee,iRecordType,RecordDateTime,Users,phone,memo) values (@employee,@iRecordType,@RecordDateTime,@Users,@phone,@memo)"
            mycom.Parameters.AddWithValue("@employee", name)
            mycom.Parameters.AddWithValue("@iRecordType", pjtype)
            mycom.Parameters.AddWithValue("@RecordDateTime", Now)
            mycom.Parameters.AddWithValue("@Users", user)
            mycom.Parameters.AddWithValue("@phone", phone)
            mycom.Parameters.AddWithValue("@memo", memo)
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Changes only an existing row. If no setting has this name, the update affects zero rows and
    ''' nothing is reported, so the row must already exist, for instance seeded by GetSettingValue.
    ''' </summary>
    Public Sub updatesetting(ByVal settingname As String, ByVal settingvalue As String)
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "update settings set Settingvalue=@settingvalue where settingname=@settingname"
            mycom.Parameters.AddWithValue("@settingvalue", settingvalue)
            mycom.Parameters.AddWithValue("@settingname", settingname)
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Counts the records of one employee and one rating type whose timestamp lies strictly between
    ''' starttime and stoptime, so a record stamped exactly at either bound is not counted. It opens
    ''' its own connection so fillrpt can call it while its employee reader is open on sqlCon. After
    ''' an error it returns 0, the default value of Integer.
    ''' </summary>
    Public Function getpjnum(ByVal name As String, ByVal pjtype As String, ByVal starttime As Date, ByVal stoptime As Date) As Integer
        Dim sqlconnection As New SqlConnection
        Try
            Dim strcount As String
            sqlconnection.ConnectionString = connectstring
            sqlconnection.Open()
            Dim sqlcommand As New SqlCommand("", sqlconnection)
            sqlcommand.CommandText = "select count(*) from record where employee=@name and iRecordType=@pjtype and RecordDateTime > @starttime and RecordDatetime < @stoptime"
            sqlcommand.Parameters.AddWithValue("@name", name)
            sqlcommand.Parameters.AddWithValue("@pjtype", pjtype)
            sqlcommand.Parameters.AddWithValue("@starttime", starttime)
            sqlcommand.Parameters.AddWithValue("@stoptime", stoptime)
            Dim sqlreader As SqlDataReader = sqlcommand.ExecuteReader()
            sqlreader.Read()
            ' The count arrives as an integer, is stored in the String variable, and is converted
            ' back to Integer by the Return.
            strcount = sqlreader.GetValue(0)
            sqlreader.Close()
            sqlcommand.Dispose()
            sqlconnection.Close()
            sqlconnection.Dispose()
            Return strcount
        Catch ex As Exception
            sqlconnection.Close()
            MsgBox(Err.Description)
        End Try
    End Function
    ''' <summary>
    ''' Builds one row per employee: the name, then the counts of the three rating types in the
    ''' period from getpjnum, then the share of the first type among all three. Each employee costs
    ''' three extra connections and queries.
    ''' </summary>
    Public Sub fillrpt(ByVal lst As ListView, ByVal starttime As Date, ByVal stoptime As Date)
        lst.Items.Clear()
        Try
            Dim lvi As ListViewItem
            Dim hping As Double
            Dim zping As Double
            Dim cping As Double
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "select * from employee"
            Dim myread As SqlDataReader = mycom.ExecuteReader()
            While myread.Read
                lvi = New ListViewItem
                ' Records are matched by the exact name text from column 1, not by id.
                lvi.Text = myread.GetValue(1)
                hping = getpjnum(lvi.Text, "好评", starttime, stoptime)
                zping = getpjnum(lvi.Text, "中评", starttime, stoptime)
                cping = getpjnum(lvi.Text, "差评", starttime, stoptime)
                lvi.SubItems.Add(hping.ToString)
                lvi.SubItems.Add(zping.ToString)
                lvi.SubItems.Add(cping.ToString)
                ' A zero first count goes straight to 0%. This also avoids dividing zero by zero
                ' when all three counts are zero.
                If hping = 0 Then
                    lvi.SubItems.Add("0%")
                Else
                    ' Example: counts 2, 0 and 1 give 2 / 3 * 100 = 66.666..., which the #.##
                    ' format turns into 66.67%. Counts 3, 1 and 0 give 75%, because #.## drops
                    ' empty decimals.
                    lvi.SubItems.Add((hping / (zping + cping + hping) * 100).ToString("#.##") & "%")
                End If
                lst.Items.Add(lvi)
            End While
            myread.Close()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Clears the ComboBox, then adds every employee name (column 1 of employee) as the raw column
    ''' value.
    ''' </summary>
    Public Sub fillcbo(ByVal lst As ComboBox)
        lst.Items.Clear()
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "select * from employee"
            Dim myread As SqlDataReader = mycom.ExecuteReader()
            While myread.Read
                lst.Items.Add(myread.GetValue(1))
            End While
            myread.Close()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Lists the rating records in the period, newest first, for one employee or, when name is
    ''' empty, for all of them. Both bounds are exclusive, as in getpjnum.
    ''' </summary>
    Public Sub fillmxrpt(ByVal lst As ListView, ByVal name As String, ByVal starttime As Date, ByVal stoptime As Date)
        lst.Items.Clear()
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim lvi As ListViewItem
            Dim mycom As New SqlCommand("", sqlCon)
            If name <> "" Then
                mycom.CommandText = "select * from record where recorddatetime>@starttime and recorddatetime<@stoptime and employee=@name order by recorddatetime desc"
                mycom.Parameters.AddWithValue("@starttime", starttime)
                mycom.Parameters.AddWithValue("@stoptime", stoptime)
                mycom.Parameters.AddWithValue("@name", name)
            Else
                mycom.CommandText = "select * from record where recorddatetime>@starttime and recorddatetime<@stoptime order by recorddatetime desc"
                mycom.Parameters.AddWithValue("@starttime", starttime)
                mycom.Parameters.AddWithValue("@stoptime", stoptime)
            End If
            Dim myread As SqlDataReader = mycom.ExecuteReader
            While myread.Read
                lvi = New ListViewItem
                ' Only the first six columns of each record become the item text plus five
                ' subitems, so the ListView's columns must follow the record table's column order.
                lvi.Text = myread.GetValue(0)
                lvi.SubItems.Add(myread.GetValue(1))
                lvi.SubItems.Add(myread.GetValue(2))
                lvi.SubItems.Add(myread.GetValue(3))
                lvi.SubItems.Add(myread.GetValue(4))
                lvi.SubItems.Add(myread.GetValue(5))
                lst.Items.Add(lvi)
            End While
            myread.Close()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Shows every employee with all seven columns in table order. The item text is therefore
    ''' column 0, the id, and the name is the first subitem.
    ''' </summary>
    Public Sub fillemployee(ByVal lst As ListView)
        lst.Items.Clear()
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim lvi As ListViewItem

            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "select * from employee"
            Dim myread As SqlDataReader = mycom.ExecuteReader
            While myread.Read
                lvi = New ListViewItem
                lvi.Text = myread.GetValue(0)
                lvi.SubItems.Add(myread.GetValue(1))
                lvi.SubItems.Add(myread.GetValue(2))
                lvi.SubItems.Add(myread.GetValue(3))
                lvi.SubItems.Add(myread.GetValue(4))
                lvi.SubItems.Add(myread.GetValue(5))
                lvi.SubItems.Add(myread.GetValue(6))
                lst.Items.Add(lvi)
            End While
            myread.Close()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes by name, so every employee row with that name is removed. Rows in the record table
    ''' are not touched here.
    ''' </summary>
    Public Sub deleteemployee(ByVal name As String)
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "delete from employee where Name=@name"
            mycom.Parameters.AddWithValue("@name", name)
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the editable fields of every row whose name equals oldname; the id stays unchanged,
    ''' and zz goes into the buse column. Records saved under the old name keep it, so after a
    ''' rename getpjnum and fillrpt count them only under the old name.
    ''' </summary>
    Public Sub modifyemployee(ByVal oldname As String, ByVal name As String, ByVal pos As String, ByVal sex As String, ByVal age As String, ByVal phone As String, ByVal zz As String)
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "update employee set Name=@name,pos=@pos,sex=@sex,iage=@age,phone=@phone,buse=@zz where name=@oldname"
            ' SqlClient binds parameters by name, so the order of these AddWithValue calls does
            ' not matter.
            With mycom.Parameters
                .AddWithValue("@oldname", oldname)
                .AddWithValue("@name", name)
                .AddWithValue("@pos", pos)
                .AddWithValue("@sex", sex)
                .AddWithValue("@age", age)
                .AddWithValue("@phone", phone)
                .AddWithValue("@zz", zz)
            End With
            mycom.ExecuteNonQuery()
            mycom.Dispose()

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a new employee without an id, leaving that value to the identity column that
    ''' rebuildindex reseeds. Age and all other values are passed as strings, with zz stored in
    ''' buse.
    ''' </summary>
    Public Sub addemployee(ByVal name As String, ByVal pos As String, ByVal sex As String, ByVal age As String, ByVal phone As String, ByVal zz As String)
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "insert into employee (name,pos,sex,iage,phone,buse) values (@name,@pos,@sex,@age,@phone,@zz)"
            With mycom.Parameters
                .AddWithValue("@name", name)
                .AddWithValue("@pos", pos)
                .AddWithValue("@sex", sex)
                .AddWithValue("@age", age)
                .AddWithValue("@phone", phone)
                .AddWithValue("@zz", zz)
            End With
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the named stored procedure on sqlCon with no parameters and discards any result.
    ''' </summary>
    Public Sub execproc(ByVal proc As String)
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand(proc, sqlCon)
            mycom.CommandType = CommandType.StoredProcedure
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Writes a full backup of RENVALOR to path. WITH INIT overwrites any backup sets already in
    ''' that file. The path is opened by the SQL Server service, so it must be reachable and
    ''' writable by that service.
    ''' </summary>
    Public Sub backupdata(ByVal path As String)
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "BACKUP DATABASE RENVALOR TO DISK = @path with init"
            mycom.Parameters.AddWithValue("@path", path)
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Only reseeds the identity counter of employee to 0, so the ids generated next are counted
    ''' from 0 again. No index work is done here.
    ''' </summary>
    Public Sub rebuildindex()
        Try
            If sqlCon.State = ConnectionState.Closed Then
                sqlCon.Open()
            End If
            Dim mycom As New SqlCommand("", sqlCon)
            mycom.CommandText = "DBCC CHECKIDENT (employee,reseed,0)"
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces RENVALOR with the backup at path. sqlCon is closed first so it does not hold the
    ''' database open. It stays closed afterwards and is reopened by the next method that checks its
    ''' state.
    ''' </summary>
    Public Sub restoredata(ByVal path As String)
        Dim sqlconnect As New SqlConnection
        Try
            If sqlCon.State = ConnectionState.Open Then
                sqlCon.Close()
            End If
            Dim mycom As SqlCommand
            sqlconnect.ConnectionString = connectstring
            sqlconnect.Open()
            mycom = New SqlCommand("", sqlconnect)
            ' Switching to master keeps this session off RENVALOR so RESTORE can take exclusive use
            ' of it.
            mycom.CommandText = "use master "
            mycom.ExecuteNonQuery()
            ' The same command object is reused, and the path parameter is added only now, after
            ' the use statement has run.
            mycom.CommandText = "RESTORE DATABASE RENVALOR FROM DISK = @path "
            mycom.Parameters.AddWithValue("@path", path)
            mycom.ExecuteNonQuery()
            mycom.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            ' Closes the restore connection whether the restore succeeded or failed.
            sqlconnect.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Copies a ListView into a new Excel workbook through late-bound COM automation, putting the
    ''' column headers in row 1 and the item texts in the rows below. Returns True on success; an
    ''' empty list shows a notice and returns False, and so does any error.
    ''' </summary>
    Public Function ListViewtoExcel(ByVal LV As ListView) As Boolean
        Try
            If LV.Items.Count <= 0 Then
                MessageBox.Show("没有记录可以导出", "没有可以导出的项目", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Function
            End If
            Dim objExcel = CreateObject("Excel.Application")
            Dim objBook = objExcel.workbooks.add
            Dim intRows As Integer = 0
            Dim intColumns As Integer = 0
            For intColumns = 1 To LV.Columns.Count
                ' Excel cells are 1-based while ListView columns are 0-based, hence intColumns -
                ' 1.
                objBook.worksheets(1).cells(1, intColumns) = LV.Columns(intColumns - 1).Text.Trim
            Next
            objExcel.visible = False
            ' All values are collected in one 2D array and written by a single Range assignment,
            ' which takes far fewer COM calls than writing each cell.
            Dim strItems(LV.Items.Count - 1, LV.Columns.Count - 1) As Object
            For intRows = 0 To LV.Items.Count - 1
                For intColumns = 0 To LV.Columns.Count - 1
                    ' Items with fewer subitems than the ListView has columns are padded with
                    ' empty strings, so every row of the array is full.
                    If intColumns < LV.Items(intRows).SubItems.Count Then
                        strItems(intRows, intColumns) = LV.Items(intRows).SubItems(intColumns).Text.Trim
                    Else
                        strItems(intRows, intColumns) = ""
                    End If
                Next
            Next
            ' Example: 3 items and 5 columns resize A2 to A2:E4, directly below the header row.
            objBook.worksheets(1).range("A2").Resize(LV.Items.Count, LV.Columns.Count).Value = strItems
            objBook.worksheets(1).Cells.EntireColumn.AutoFit()
            objExcel.visible = True
            ' Sends Alt+Tab to switch the user to the Excel window that was just made visible.
            SendKeys.Send("%{TAB}")
            ' Dropping the references leaves Excel open for the user to work with the workbook.
            objBook = Nothing
            objExcel = Nothing
            Return True
        Catch ex As Exception
            MessageBox.Show(Err.Description.ToString, "错误", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Inserts a new setting row on its own connection, so GetSettingValue can call it while its
    ''' reader still holds sqlCon.
    ''' </summary>
    Public Sub initsetting(ByVal strname As String, ByVal strvalue As String)
        Try
            Dim sqlconnection As New SqlConnection
            sqlconnection.ConnectionString = connectstring
            sqlconnection.Open()
            Dim sqlcommand As New SqlCommand("", sqlconnection)
            sqlcommand.CommandText = "insert into settings (id,settingname,settingvalue,memo) values (@id,@settingname,@settingvalue,@memo)"
            With sqlcommand.Parameters
                ' The id is random. Rnd returns values in [0, 1), so Int(Rnd() * 89 + 10) lies
                ' between 10 and 98; for example, 0.5 gives Int(54.5) = 54. Two calls can draw the
                ' same id.
                .AddWithValue("@id", Int(Rnd() * 89 + 10))
                .AddWithValue("@settingname", strname)
                .AddWithValue("@settingvalue", strvalue)
                .AddWithValue("@memo", "备注")
            End With
            sqlcommand.ExecuteNonQuery()
            sqlcommand.Dispose()
            sqlconnection.Close()
            sqlconnection.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
End Class
