''' <summary>
''' Reads customer list data and a version value from the local SQLite file CustMain.db through one
''' shared connection. Call DBConnection first, since both query methods use conn and expect it
''' open, and call DBDisconnection when done. Failures show a message box and return False, Nothing
''' or an empty string instead of throwing.
''' </summary>
Public Class CustDB

    Public conn As SQLite.SQLiteConnection = New SQLite.SQLiteConnection("Version=3;" & "Data Source=CustMain.db;" & "New=false;" & "Compress=True;")

    'データベース接続を行います
    Public Function DBConnection() As Boolean

        Try
            conn.Open()
            Return True
        Catch ex As Exception
            ' Any exception raised while opening shows this same missing-file message.
            MessageBox.Show("ローカルデータベースファイルがありません", "データベース接続", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try

    End Function

    'データベース切断を行います
    Public Sub DBDisconnection()

        conn.Close()

    End Sub

    '一覧表示データを取得します
    Public Function GetListData() As DataSet

        Dim da As New SQLite.SQLiteDataAdapter
        Dim cmd As New SQLite.SQLiteCommand
        Dim dsC As New DataSet

        cmd.Connection = conn
        cmd.CommandText = "SELECT * FROM listdata"
        da.SelectCommand = cmd
        dsC.Clear()

        Try
            da.Fill(dsC)
            ' Callers get Nothing on failure, so they must check before use.
            Return dsC.Copy
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetListData", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try

    End Function

    '年号を取得します
    Public Function GetDataVersion() As String

        Dim da As New SQLite.SQLiteDataAdapter
        Dim cmd As New SQLite.SQLiteCommand
        Dim dsC As New DataSet

        cmd.Connection = conn
        cmd.CommandText = "SELECT * FROM sys"
        da.SelectCommand = cmd
        dsC.Clear()

        Try
            da.Fill(dsC)
            ' Only the first column of the first sys row is returned. An empty table throws, so
            ' the method returns "".
            Return dsC.Tables(0).Rows(0).Item(0).ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetDataVersion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return ""
        End Try

    End Function

End Class
