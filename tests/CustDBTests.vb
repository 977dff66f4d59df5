''' <summary>
''' Checks what CustDB reads from its database: the data version, the 22 list rows, an empty version
''' with one message when the working directory holds no database, and a second connect that fails
''' with one message. The xUnit collection Desktop keeps these tests from running in parallel with
''' the other Desktop test classes, which matters because one test changes the process-wide current
''' directory.
''' </summary>
<Collection("Desktop")>
Public Class CustDBTests

    <Fact>
    Public Sub ListDataAndDataVersionComeFromCustMainDb()
        Dim db As New CustDB
        Assert.Equal("2026.12.01", db.GetDataVersion)
        Dim rows As DataRowCollection = db.GetListData.Tables(0).Rows
        Assert.Equal(22, rows.Count)
        Assert.Equal({"WORK", "TOKYO", "東京センター"}, rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub DataVersionIsEmptyAfterAMessageWithoutTheDatabase()
        Dim here As String = Environment.CurrentDirectory
        ' A new, empty temporary folder becomes the current directory for the check without a
        ' database; Finally puts the old directory back so the later tests still find it.
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName)).FullName
        Try
            Using user As New ScriptedUser
                Assert.Equal("", New CustDB().GetDataVersion)
                Assert.StartsWith("GetDataVersion: ", user.Messages.Single)
            End Using
        Finally
            Environment.CurrentDirectory = here
        End Try
    End Sub

    <Fact>
    Public Sub ConnectingAnOpenConnectionSaysTheFileIsMissing()
        Dim db As New CustDB
        Using user As New ScriptedUser
            Assert.True(db.DBConnection())
            ' The connection the first call opened is still open, and the test expects False and
            ' the single message below.
            Assert.False(db.DBConnection())
            Assert.Equal({"データベース接続: ローカルデータベースファイルがありません"}, user.Messages)
        End Using
        db.DBDisconnection()
        Assert.Equal(ConnectionState.Closed, db.conn.State)
    End Sub

End Class
