''' <summary>
''' Tests SoapCliantControl against a local StandIn server, one test at a time in the shared Desktop
''' collection. Each test creates a fresh StandIn, which points the program's login settings at it,
''' and a ScriptedUser, which records and answers any message box the client shows so that nothing
''' blocks. The tests cover login, reading the cases into a DataTable and writing edits back, as
''' well as how a refused login and a failed call surface as messages.
''' </summary>
<Collection("Desktop")>
Public Class SoapCliantControlTests

    <Fact>
    Public Sub LoginLoadAndUpdateReachTheStandIn()
        ' StandIn must exist before the client logs in, because its constructor writes the URL, ID
        ' and password the login reads.
        Using stand As New StandIn, user As New ScriptedUser
            Dim client As New SoapCliantControl
            Assert.True(client.Login())
            Dim cases As DataTable = client.GetAnken()
            Assert.Equal(3, cases.Rows.Count)
            Dim row As DataRow = cases.Rows(1)
            Assert.Equal({StandIn.Hikari, "ひかり電機株式会社"}, {row("id"), row("name")})
            ' The row's columns come back typed: the count as a Double, the flag as a Boolean and
            ' the date as a Date.
            Assert.Equal({120.0, True, New Date(2026, 11, 20)}, {row("Cnt__c"), row("rental_flg__c"), row("irai__c")})

            row("LOT__c") = "LOT-2026-0999"
            ' After the update, the server holds no value at all for the emptied memo, which is
            ' why the check below expects Nothing.
            row("memo__c") = ""
            row("onePermin__c") = 7.5
            row("rental_flg__c") = False
            row("work_Day__c") = New Date(2027, 2, 3)
            Dim result As KittingSupportCustomerManegeSystem.sForce.SaveResult = client.Update(cases).Single

            Assert.Equal({"True", StandIn.Hikari}, {result.success.ToString, result.id})
            ' The server keeps its values as text: 7.5 as "7.5", False as lowercase "false" and
            ' the date as yyyy-MM-dd. The staff field was not edited, so it keeps its seed value.
            Assert.Equal({"LOT-2026-0999", Nothing, "7.5", "false", "2027-02-03", "高橋 次郎"},
                         {"LOT__c", "memo__c", "onePermin__c", "rental_flg__c", "work_Day__c", "irai_staff__c"}.Select(Function(f) stand.Value(StandIn.Hikari, f)))
            Assert.Empty(user.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub RefusedLoginShowsTheServiceMessage()
        Using stand As New StandIn, user As New ScriptedUser
            StandIn.Settings.PWD = "wrong-pass"
            Assert.False(New SoapCliantControl().Login())
            ' The message is the caption "Login" followed by the service's fault code and its
            ' text.
            Assert.Equal({"Login: INVALID_LOGIN: Invalid username, password, security token; or user locked out."}, user.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub FailedCallShowsTheMessageAndGivesNothing()
        Using stand As New StandIn, user As New ScriptedUser
            Dim client As New SoapCliantControl
            Assert.True(client.Login())
            ' Stopping the server after a successful login makes the next call fail. GetAnken then
            ' returns Nothing and reports the error under its own name as the caption.
            stand.Server.Stop()
            Assert.Null(client.GetAnken())
            Assert.StartsWith("GetAnken: ", user.Messages.Single)
        End Using
    End Sub

End Class
