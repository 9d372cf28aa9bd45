''' <summary>
''' Runs first, on a stand-in that has not attached RENVALOR yet.
''' </summary>
Public Class AttachTest
    <Fact>
    Sub ConnectOffersToAttachThenTheNextStartConnects()
        Dim first As New DataClass
        Dim connected = True
        Dim said = Answer(Sub() connected = first.Connect(), Reply(DialogResult.OK), Reply(DialogResult.Yes), Reply(DialogResult.OK))
        Assert.False(connected)
        Assert.StartsWith("数据库操作失败:", said(0))
        Assert.Equal({"数据库不存在,是否附加?", "附加完成,请重起软件!"}, said.Skip(1))
        ' The next start is a new process: nothing of this one's connection pool is left.
        Data.SqlClient.SqlConnection.ClearAllPools()
        Assert.Empty(Answer(Sub() connected = New DataClass().Connect()))
        Assert.True(connected)
    End Sub
End Class
