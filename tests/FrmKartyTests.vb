''' <summary>
''' Drives FrmKarty as Sub Main does, against the SOAP server that StandIn holds. It checks what the
''' form shows, which keys its number boxes take, and how binding errors, saves and cancels end.
''' Each test opens the form through Open, which logs in and loads the cases before the form's Load,
''' optionally altering those rows first. ScriptedUser records each message box as caption, colon
''' and text, and answers confirmations with MessageAnswer. The final DialogResult is what Main's
''' loop reads: Abort reopens the same case on the same rows.
''' </summary>
<Collection("Desktop")>
Public Class FrmKartyTests

    ' The case detail on a case, as Sub Main opens it, with the cases loaded from the stand-in.
    Private Shared Function Open(ByVal id As String, Optional ByVal prepare As Action(Of DataTable) = Nothing) As FrmKarty
        Dim sBinding As New SoapCliantControl
        Assert.True(sBinding.Login())
        ' Main's order: a successful Login, then GetAnken's table, then the form with the case id.
        Dim frm As New FrmKarty With {.sDtKart = sBinding.GetAnken(), .sBinding = sBinding, .id = id}
        ' Runs before Show, so the form's Load already sees the altered rows; the callers accept
        ' their edits so the rows start Unchanged.
        If prepare IsNot Nothing Then prepare(frm.sDtKart)
        ' Show is modeless, unlike Main's ShowDialog, so the test keeps control and can drive the
        ' form.
        frm.Show()
        Return frm
    End Function

    Private Shared Function CurrentRow(ByVal frm As FrmKarty) As DataRow
        ' The row the form's binding manager for sDtKart points at, that is, the case on screen.
        Return CType(frm.BindingContext(frm.sDtKart).Current, DataRowView).Row
    End Function

    <Fact>
    Public Sub LoadFillsTheNinePickListsAndShowsTheChosenCase()
        ' Using disposes the form first, then ScriptedUser, then StandIn.
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open(StandIn.Sakura)
            Assert.Equal({"有限会社さくら物流", StandIn.Sakura, "LOT-2026-0103", "10", "0.5", "2026/12/08", "2027/01/10"},
                         {frm.txtCustName.Text, frm.txtID.Text, frm.txtLot.Text, frm.txtCnt.Text, frm.txtErrorhour.Text, frm.DTPIrai.Text, frm.DTPworkStartDay.Text})
            Assert.Equal({False, True, True, True}, {frm.CkRental.Checked, frm.CkTssc.Checked, frm.CKYet.Checked, frm.Ckigure.Checked})

            ' Each list shows the label of the case's val; 見積 has FD's entries apart from FraudCheck.
            Dim lists() As ComboBox = {frm.CbPlace, frm.CbSTS, frm.CbAppleID, frm.CbType, frm.CbKind, frm.CbFraud, frm.cbmothikomi, frm.cbmithumori, frm.cbDifficalRank}
            Assert.Equal({"客先", "納品済", "不要", "Android", "MNP", "要", "持込", "不要", "C（難）"}, lists.Select(Function(c) c.Text))
            Assert.Equal({3, 3, 3, 3, 3, 2, 2, 2, 3}, lists.Select(Function(c) c.Items.Count))
            ' Text shows a list's label and SelectedValue its val, the two columns that
            ' MakeListData builds for each list.
            Assert.Equal({"ONSITE", "NO"}, {frm.CbPlace.SelectedValue, frm.cbmithumori.SelectedValue})
        End Using
    End Sub

    <Fact>
    Public Sub NumberBoxesTakeOnlyDigitsDotAndControlKeys()
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open(StandIn.Minato)
            ' OnKeyPress is protected, so reflection raises KeyPress as a typed key would,
            ' reaching the form's handlers.
            Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)
            For Each box As TextBox In {frm.txtOneTime, frm.txtCnt, frm.txtsetCnt, frm.txtyoteihour, frm.txtVerifyhour}
                ' The keys 7, dot, a, minus and backspace each go in; a key is kept when a handler
                ' set Handled, so "a-" means digits, the dot and backspace pass.
                Dim refused As String = String.Concat(("7.a-" & vbBack).Select(Function(key)
                                                                                 Dim e As New KeyPressEventArgs(key)
                                                                                 onKeyPress.Invoke(box, {e})
                                                                                 Return If(e.Handled, key, "")
                                                                             End Function))
                Assert.Equal("a-", refused)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ConversionErrorShowsBindError()
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open(StandIn.Minato)
            ' Mono's bindings refuse such a value in validation and never raise DataError, so the
            ' test raises it on the form's binding manager, as .NET does for a failed conversion.
            Dim onDataError As MethodInfo = GetType(BindingManagerBase).GetMethod("OnDataError", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' The form is expected to report the error with the prefix バインドエラー and the exception's
            ' message.
            onDataError.Invoke(frm.BindingContext(frm.sDtKart), {New FormatException("abc is not a valid value for Double.")})
            Assert.Equal({"バインドエラー: abc is not a valid value for Double."}, user.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub SaveSendsTheChangesAndEndsWithOk()
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open(StandIn.Hikari)
            ScriptedUser.Type(frm, frm.txtLot, "LOT-2026-0999")
            ' Clearing the memo must reach the server through fieldsToNull; the stub then stores
            ' Nothing, which the assert below reads.
            ScriptedUser.Type(frm, frm.TxtMemo, "")
            frm.BtnOK.PerformClick()

            Assert.Equal(DialogResult.OK, frm.DialogResult)
            ' After a good save the row counts as unchanged, so a later Cancel has nothing to
            ' confirm.
            Assert.Equal(DataRowState.Unchanged, CurrentRow(frm).RowState)
            Assert.Equal({"LOT-2026-0999", Nothing}, {stand.Value(StandIn.Hikari, "LOT__c"), stand.Value(StandIn.Hikari, "memo__c")})
            ' The progress form shown during the save must be hidden again.
            Assert.DoesNotContain(Application.OpenForms.OfType(Of FrmProgInfo), Function(f) f.Visible)
            Assert.Empty(user.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub RefusedSaveEndsWithAbortAndKeepsTheChanges()
        Const unknown As String = "a0A5j00000AbC99EAA"
        ' A case that the stand-in does not hold, so it refuses the update.
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open(unknown, Sub(cases)
                                                                            ' The first row takes an id that the stub lacks, so
                                                                            ' its update returns a failure with the message
                                                                            ' "invalid record id: …", which Common.Save shows
                                                                            ' under the caption Save.
                                                                            cases.Rows(0)("id") = unknown
                                                                            cases.AcceptChanges()
                                                                        End Sub)
            ScriptedUser.Type(frm, frm.txtLot, "LOT-2026-0999")
            frm.BtnOK.PerformClick()

            Assert.Equal(DialogResult.Abort, frm.DialogResult)
            Assert.Equal({"Save: invalid record id: " & unknown}, user.Messages)
            ' The edit stays in the row as Modified, so the form that Main's loop reopens still
            ' shows it.
            Assert.Equal(DataRowState.Modified, CurrentRow(frm).RowState)
            Assert.Equal("LOT-2026-0999", CurrentRow(frm)("LOT__c"))
            Assert.DoesNotContain(Application.OpenForms.OfType(Of FrmProgInfo), Function(f) f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAfterPassingThroughFieldsAsksNothing()
        ' Not the first case: the form moves to it. Its memo is empty, which the box writes back as "".
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open(StandIn.Hikari, Sub(cases)
                                                                                   cases.Rows(1)("memo__c") = DBNull.Value
                                                                                   cases.AcceptChanges()
                                                                               End Sub)
            ' The focus passes through bound boxes without a change, as a user tabs or clicks.
            frm.DTPIrai.Focus()
            ' Typing each box's own text leaves the row's values equal to the originals, so Cancel
            ' must not ask.
            ScriptedUser.Type(frm, frm.txtLot, frm.txtLot.Text)
            ScriptedUser.Type(frm, frm.txtCnt, frm.txtCnt.Text)
            ScriptedUser.Type(frm, frm.TxtMemo, "")
            frm.BtnCan.PerformClick()
            Assert.Equal(DialogResult.Cancel, frm.DialogResult)
            Assert.Empty(user.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub CancelAfterATypedChangeAsksAndYesDropsIt()
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open(StandIn.Hikari)
            ScriptedUser.Type(frm, frm.txtCnt, "121")
            user.MessageAnswer = DialogResult.Yes
            frm.BtnCan.PerformClick()
            Assert.Equal(DialogResult.Cancel, frm.DialogResult)
            Assert.Equal({"確認: 案件が更新されています。破棄しますか？"}, user.Messages)
            ' Yes must drop the edit itself: Cnt__c is back at 120 and no Proposed version is left
            ' open.
            Assert.Equal({"120", "False"}, {CurrentRow(frm)("Cnt__c").ToString, CurrentRow(frm).HasVersion(DataRowVersion.Proposed).ToString})
        End Using
    End Sub

    <Fact>
    Public Sub CancelAfterARefusedSaveAsksBeforeItEnds()
        ' No id: the first case.
        Using stand As New StandIn, user As New ScriptedUser, frm As FrmKarty = Open("")
            Assert.Equal("株式会社みなと商事", frm.txtCustName.Text)
            ScriptedUser.Type(frm, frm.txtLot, "LOT-2026-0999")
            ' With the server gone, SoapCliantControl.Update's call throws, it shows its own
            ' message and returns Nothing, and Save returns "".
            stand.Server.Stop()
            frm.BtnOK.PerformClick()
            Assert.Equal(DialogResult.Abort, frm.DialogResult)

            ' Sub Main opens the same case again on the same rows.
            Using again As New FrmKarty With {.sDtKart = frm.sDtKart, .sBinding = frm.sBinding, .id = ""}
                again.Show()
                user.MessageAnswer = DialogResult.No
                again.BtnCan.PerformClick()
                ' No keeps the form open, so DialogResult stays None.
                Assert.Equal(DialogResult.None, again.DialogResult)

                user.MessageAnswer = DialogResult.Yes
                again.BtnCan.PerformClick()
                Assert.Equal(DialogResult.Cancel, again.DialogResult)
            End Using
            ' The first recorded message is the failed update's; the two after it are the
            ' confirmations.
            Assert.Equal(Enumerable.Repeat("確認: 案件が更新されています。破棄しますか？", 2), user.Messages.Skip(1))
        End Using
    End Sub

End Class
