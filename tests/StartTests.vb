''' <summary>
''' Sub Main, run as a user runs the program: the scripted user answers its dialogs.
''' </summary>
<Collection("Desktop")>
Public Class StartTests

    <Fact>
    Public Sub OkLogsInAndOpensTheCaseNamedOnTheCommandLine()
        ' Read only after Using ends, when Main has returned and the script has already captured
        ' the name.
        Dim shown As String = Nothing
        Using stand As New StandIn, user As New ScriptedUser(Sub(frm)
                                                                  If TypeOf frm Is FrmLoginInfo Then CType(frm, FrmLoginInfo).BtnOK.PerformClick()
                                                                  If TypeOf frm Is FrmKarty Then
                                                                      shown = CType(frm, FrmKarty).txtCustName.Text
                                                                      CType(frm, FrmKarty).BtnCan.PerformClick()
                                                                  End If
                                                              End Sub)
            ' Main returns only after its dialogs close, so the ScriptedUser timer clicks OK at
            ' login and Cancel in the case detail while Main waits.
            Common.Main({StandIn.Hikari})
            Assert.Empty(user.Messages)
        End Using
        Assert.Equal("ひかり電機株式会社", shown)
    End Sub

    <Fact>
    Public Sub CancelInTheLoginDialogEndsTheProgram()
        Dim opened As Boolean
        Using stand As New StandIn, user As New ScriptedUser(Sub(frm)
                                                                  If TypeOf frm Is FrmLoginInfo Then CType(frm, FrmLoginInfo).BtnCan.PerformClick()
                                                                  ' Set only if the case detail opens after Cancel,
                                                                  ' which the assert below rules out.
                                                                  If TypeOf frm Is FrmKarty Then opened = True : frm.Close()
                                                              End Sub)
            Common.Main({})
        End Using
        Assert.False(opened)
    End Sub

    <Fact>
    Public Sub RefusedLoginShowsTheMessageAndEnds()
        Dim opened As Boolean
        Using stand As New StandIn, user As New ScriptedUser(Sub(frm)
                                                                  If TypeOf frm Is FrmLoginInfo Then CType(frm, FrmLoginInfo).BtnOK.PerformClick()
                                                                  If TypeOf frm Is FrmKarty Then opened = True : frm.Close()
                                                              End Sub)
            ' This overrides the correct password StandIn just set, so the OK click is refused
            ' with the service's message.
            StandIn.Settings.PWD = "wrong-pass"
            Common.Main({})
            Assert.Equal({"Login: INVALID_LOGIN: Invalid username, password, security token; or user locked out."}, user.Messages)
        End Using
        Assert.False(opened)
    End Sub

    <Fact>
    Public Sub FailedSaveOpensTheSameCaseAgainWithItsEdits()
        Dim shown As New List(Of String)
        Dim stand As New StandIn
        Using user As New ScriptedUser(Sub(frm)
                                           If TypeOf frm Is FrmLoginInfo Then CType(frm, FrmLoginInfo).BtnOK.PerformClick()
                                           Dim karty As FrmKarty = TryCast(frm, FrmKarty)
                                           If karty Is Nothing Then Return
                                           shown.Add(karty.txtCustName.Text & " " & karty.txtLot.Text)
                                           If shown.Count = 1 Then
                                               ScriptedUser.Type(karty, karty.txtLot, "LOT-2026-0999")
                                               stand.Server.Stop()
                                               karty.BtnOK.PerformClick()
                                           Else
                                               karty.BtnCan.PerformClick()
                                           End If
                                       End Sub)
            ' Every message box gets Yes, including the confirmation shown when Cancel leaves
            ' unsaved edits, so that the program can end.
            user.MessageAnswer = DialogResult.Yes
            Common.Main({StandIn.Hikari})

            ' The first entry shows the seed lot and the second shows the typed lot, so the edit
            ' survived the failed save and the reopening.
            Assert.Equal({"ひかり電機株式会社 LOT-2026-0102", "ひかり電機株式会社 LOT-2026-0999"}, shown)
            Assert.StartsWith("Update: ", user.Messages(0))
            Assert.Equal("確認: 案件が更新されています。破棄しますか？", user.Messages(1))
        End Using
    End Sub

End Class
