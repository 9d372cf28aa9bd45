Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' What the tests need to act as a user: clicking, answering the modal windows a job opens, and a
''' look into the database.
''' </summary>
Module Ui
    ''' <summary>
    ''' Runs job; each message box or dialog it opens gets the next answer (none left: Cancel).
    ''' Returns what each of them showed: a message box's text, a dialog's title.
    ''' </summary>
    Function Answer(job As Action, ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim queue As New Queue(Of Action(Of Form))(answers)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form).ToList()
                        If Not (f.Visible AndAlso f.Modal) Then handled.Remove(f) : Continue For
                        If Not handled.Add(f) Then Continue For
                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                        Dim reply = If(queue.Count > 0, queue.Dequeue(), Sub(x As Form) x.DialogResult = DialogResult.Cancel)
                        f.BeginInvoke(Sub() reply(f))
                    Next
                End Sub
            timer.Start()
            job()
        End Using
        Return seen
    End Function

    Function Reply(result As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = result
    End Function

    ''' <summary>
    ''' An answer that fills in a dialog, then clicks its OK_Button (or its Cancel_Button).
    ''' </summary>
    Function Fill(Of T As Form)(entry As Action(Of T), Optional cancel As Boolean = False) As Action(Of Form)
        Return Sub(f)
                   entry(DirectCast(f, T))
                   Click(f.Controls.Find(If(cancel, "Cancel_Button", "OK_Button"), True)(0))
               End Sub
    End Function

    ''' <summary>
    ''' Clicks a button or menu item as the user does, whether or not its window is on screen.
    ''' </summary>
    Sub Click(item As Object)
        item.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(item, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs SQL on the program's database and returns the first value.
    ''' </summary>
    Function Sql(text As String, ParamArray values As Object()) As Object
        Using c As New SqlConnection(New DataClass().connectstring)
            c.Open()
            Dim cmd As New SqlCommand(text, c)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Module
