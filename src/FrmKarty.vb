' A dialog for editing one row of the DataTable held in sDtKart, through text boxes, check boxes,
' date pickers and lookup combo boxes bound to that table. On load it fetches the lookup lists
' through CustDB and Common.MakeListData, binds the controls, and moves the binding position to
' the row whose id matches the id field. OK ends the pending edit and saves through Common.Save
' with sBinding. Cancel asks before throwing away pending changes. Load reads sDtKart, id and
' LocalPosition, so the caller has to set them before showing the form.
Imports System.Windows.Forms.BindingManagerBase

Public Class FrmKarty
    ''' <summary>
    ''' Data source for every binding, and the key into BindingContext. Load, ControlBind and both
    ''' buttons all reach the same currency manager through this one table.
    ''' </summary>
    Public sDtKart As System.Data.DataTable
    ''' <summary>
    ''' Id of the row to show. If it is empty, the position stays where the bindings started it.
    ''' </summary>
    Public id As String
    Public sBinding As SoapCliantControl
    ''' <summary>
    ''' The default Point.Empty, which is (0,0), means the form is centred on its parent; any other
    ''' value is used as an absolute location.
    ''' </summary>
    Public LocalPosition As System.Drawing.Point
    ''' <summary>
    ''' Lookup tables looked up by name, such as "WORK", "ST" or "FD", each read through its label
    ''' and val columns. Load fills it before ControlBind needs it.
    ''' </summary>
    Private DsListdata As DataSet
#Region "イベント"

    Private Sub BtnCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCan.Click
        Dim dv As DataRowView
        Dim dr As DataRow
        ' The current row of the currency manager is the row this dialog is editing.
        dv = BindingContext(sDtKart).Current
        dr = dv.Row

        ' A row that is not Unchanged prompts, and so does an edit not yet ended that holds a value
        ' other than the row's own (the bindings write back unchanged values too, and "" for an
        ' empty field). Answering No leaves DialogResult unset, so the dialog stays open.
        If Not dr.RowState = DataRowState.Unchanged OrElse (dr.HasVersion(DataRowVersion.Proposed) AndAlso sDtKart.Columns.Cast(Of DataColumn).Any(Function(c) Not dr(c, DataRowVersion.Proposed).ToString = dr(c, DataRowVersion.Current).ToString)) Then
            '編集を破棄
            If MessageBox.Show("案件が更新されています。破棄しますか？", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Reverts the current row's proposed values to what they were before the edit.
                ' This happens only when the user answers Yes.
                BindingContext(sDtKart).CancelCurrentEdit()
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
        Else
            ' Nothing is pending, so the dialog closes without asking.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

        End If

    End Sub

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOK.Click

        '更新中表示
        Common.ShowFrmProginfo()
        ' The progress form and the wait cursor are undone on both paths below before DialogResult
        ' is set.
        Application.UseWaitCursor = True


        ' Pushes the control values into the row first; without this, an edit still pending would
        ' not reach Save.
        BindingContext(sDtKart).EndCurrentEdit()
        ' A non-empty string from Save counts as success. AcceptChanges then marks the rows
        ' Unchanged, so a later Cancel does not prompt. On an empty result the row keeps its
        ' changes and the dialog closes with Abort.
        If Not Common.Save(sDtKart, sBinding) = "" Then
            sDtKart.AcceptChanges()
        Else
            Application.UseWaitCursor = False
            My.Forms.FrmProgInfo.Close()
            Me.DialogResult = Windows.Forms.DialogResult.Abort
            Exit Sub
        End If

        Application.UseWaitCursor = False
        My.Forms.FrmProgInfo.Close()

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


#End Region


#Region "メソッド"

    ''' <summary>
    ''' Clears each listed control's bindings before adding new ones. Adding a second binding for
    ''' the same property of a control throws, so a repeated call would fail without the clear.
    ''' </summary>
    Private Sub ControlBind()
        Try
            Me.DTPIrai.DataBindings.Clear()
            Me.txtCustName.DataBindings.Clear()
            Me.txtID.DataBindings.Clear()
            Me.txtLot.DataBindings.Clear()
            Me.txtIrai_Staff.DataBindings.Clear()
            Me.txtCnt.DataBindings.Clear()
            Me.txtOneTime.DataBindings.Clear()
            Me.CbType.DataBindings.Clear()
            Me.CbKind.DataBindings.Clear()
            Me.CkRental.DataBindings.Clear()
            Me.CbAppleID.DataBindings.Clear()
            Me.CbFraud.DataBindings.Clear()
            Me.CbSTS.DataBindings.Clear()
            Me.TxtMemo.DataBindings.Clear()
            Me.CkHold.DataBindings.Clear()
            Me.DTPAu.DataBindings.Clear()
            Me.DTPDelivaly.DataBindings.Clear()
            Me.TxtStaff.DataBindings.Clear()
            Me.CbPlace.DataBindings.Clear()
            Me.CkStore.DataBindings.Clear()
            Me.CkTssc.DataBindings.Clear()
            Me.TxtWorkMemo.DataBindings.Clear()
            Me.TxtControl_staff.DataBindings.Clear()
            Me.cbmithumori.DataBindings.Clear()
            Me.cbmothikomi.DataBindings.Clear()
            Me.txtsetCnt.DataBindings.Clear()

            Me.txtErrorhour.DataBindings.Clear()
            Me.txtVerifyhour.DataBindings.Clear()

            Me.cbDifficalRank.DataBindings.Clear()
            Me.DTPyotei.DataBindings.Clear()
            Me.txtyoteihour.DataBindings.Clear()

            Me.DTPworkStartDay.DataBindings.Clear()

            ' Text bindings convert in both directions between the column value and its string
            ' form. A value that cannot be parsed raises the DataError handled in Bind_dataerror.
            Me.txtCustName.DataBindings.Add(New Binding("text", sDtKart, "name"))
            Me.txtID.DataBindings.Add(New Binding("text", sDtKart, "id"))
            Me.txtLot.DataBindings.Add(New Binding("text", sDtKart, "LOT__c"))
            Me.txtIrai_Staff.DataBindings.Add(New Binding("text", sDtKart, "irai_staff__c"))
            Me.txtCnt.DataBindings.Add(New Binding("text", sDtKart, "Cnt__c"))
            Me.txtOneTime.DataBindings.Add(New Binding("text", sDtKart, "onePermin__c"))
            Me.TxtControl_staff.DataBindings.Add(New Binding("text", sDtKart, "operate_t_staff__c"))
            Me.TxtMemo.DataBindings.Add(New Binding("text", sDtKart, "memo__c"))
            Me.TxtStaff.DataBindings.Add(New Binding("text", sDtKart, "anken_staff__c"))
            Me.txtsetCnt.DataBindings.Add(New Binding("text", sDtKart, "setcnt__c"))


            Me.txtErrorhour.DataBindings.Add(New Binding("text", sDtKart, "errorhour__c"))
            Me.txtVerifyhour.DataBindings.Add(New Binding("text", sDtKart, "verifyhour__c"))

            Me.txtyoteihour.DataBindings.Add(New Binding("text", sDtKart, "yoteihour__c"))

            Me.TxtWorkMemo.DataBindings.Add(New Binding("text", sDtKart, "workmemo__c"))

            Me.CkRental.DataBindings.Add(New Binding("checked", sDtKart, "rental_flg__c"))
            Me.CkHold.DataBindings.Add(New Binding("checked", sDtKart, "plan_hold__c"))
            Me.CkStore.DataBindings.Add(New Binding("checked", sDtKart, "store_flg__c"))
            Me.CkTssc.DataBindings.Add(New Binding("checked", sDtKart, "TSSC_store_flg__c"))
            Me.chkAM.DataBindings.Add(New Binding("checked", sDtKart, "AM__c"))
            Me.CKYet.DataBindings.Add(New Binding("checked", sDtKart, "Delivery_Day_yet__c"))
            Me.CKFin.DataBindings.Add(New Binding("checked", sDtKart, "fin_flg__c"))

            Me.CKError.DataBindings.Add(New Binding("checked", sDtKart, "error_exists_flg__c"))
            Me.Ckigure.DataBindings.Add(New Binding("checked", sDtKart, "irregular_exists_flg__c"))

            ' The date pickers are bound through Text rather than Value, so the date moves as a
            ' string that the binding converts to and from the column type.
            Me.DTPIrai.DataBindings.Add(New Binding("text", sDtKart, "irai__c"))
            Me.DTPAu.DataBindings.Add(New Binding("text", sDtKart, "auEntry_Day__c"))
            Me.DTPDelivaly.DataBindings.Add(New Binding("text", sDtKart, "Delivery_Day__c"))


            Me.DTPyotei.DataBindings.Add(New Binding("text", sDtKart, "work_Day__c"))
            Me.DTPworkStartDay.DataBindings.Add(New Binding("text", sDtKart, "resultsDay__c"))
            With Me.CbPlace
                ' DataSource, DisplayMember and ValueMember are set before the SelectedValue
                ' binding, so the row's value can be matched against the val column when the
                ' binding is added.
                .DataSource = DsListdata.Tables("WORK")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.CbPlace.DataBindings.Add("selectedvalue", sDtKart, "work_place_Team__c")
            With Me.CbSTS
                .DataSource = DsListdata.Tables("ST")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.CbSTS.DataBindings.Add("selectedvalue", sDtKart, "Status__c")
            With Me.CbAppleID
                .DataSource = DsListdata.Tables("APP")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.CbAppleID.DataBindings.Add("selectedvalue", sDtKart, "AppleID_kind__c")

            With Me.CbType
                .DataSource = DsListdata.Tables("TYPE")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.CbType.DataBindings.Add("selectedvalue", sDtKart, "Type__c")
            With Me.CbKind
                .DataSource = DsListdata.Tables("KIND")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.CbKind.DataBindings.Add("selectedvalue", sDtKart, "contract_kind__c")
            With Me.CbFraud
                .DataSource = DsListdata.Tables("FD")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.CbFraud.DataBindings.Add("selectedvalue", sDtKart, "Fraud_Check__c")


            With Me.cbmothikomi
                .DataSource = DsListdata.Tables("A")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.cbmothikomi.DataBindings.Add("selectedvalue", sDtKart, "motikomi_tomeoki_flg__c")

            With Me.cbmithumori

                ' A copy gives this combo its own currency manager. If it shared the "FD" table
                ' with CbFraud, both combos would follow the same position in the form's
                ' BindingContext, and picking in one would change the other.
                .DataSource = DsListdata.Tables("FD").Copy()
                .DisplayMember = "label"
                .ValueMember = "val"
            End With

            Me.cbmithumori.DataBindings.Add("selectedvalue", sDtKart, "mitumori__c")

            With Me.cbDifficalRank
                .DataSource = DsListdata.Tables("DIFF")
                .DisplayMember = "label"
                .ValueMember = "val"
            End With
            Me.cbDifficalRank.DataBindings.Add("selectedvalue", sDtKart, "difficalRank__c")

        Catch ex As Exception
            ' Bindings added before the exception stay in place, and the form still opens.
            MessageBox.Show(ex.Message, "ControlBind", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

    Private Sub FrmKarty_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DB As New CustDB()
        ' The same manager that ControlBind's bindings use, because BindingContext returns one
        ' manager per data source. The handler reports conversion errors raised while values move
        ' between controls and the table.
        Dim bm As BindingManagerBase = Me.BindingContext.Item(sDtKart)
        AddHandler bm.DataError, AddressOf Bind_dataerror

        DsListdata = DB.GetListData
        ' MakeListData reshapes the raw lists into the named tables that ControlBind binds to.
        DsListdata = Common.MakeListData(DsListdata)


        '起動位置
        If LocalPosition.IsEmpty Then
            Me.StartPosition = FormStartPosition.CenterParent
        Else
            Me.StartPosition = FormStartPosition.Manual
            Me.Location = LocalPosition
        End If


        ' Must come after DsListdata is filled, because the combo boxes take their lists from it.
        ControlBind()

        '選択行を探す
        If Not id = "" Then
            Dim dv As DataRowView
            Dim dr As DataRow


            ' Walks the position from the first row to the last and stops on a match. For example,
            ' with three rows and a match on row 1, the position is set to 0 and then 1, and the
            ' loop exits at 1. With no match, it ends on the last row.
            For i As Integer = 0 To bm.Count - 1
                bm.Position = i 'i行目にカーソルを移動
                dv = bm.Current
                dr = dv.Row
                If id = dr("id") Then Exit For
            Next
            ' Mono puts only the first row into edit when the bindings start. The row reached here
            ' is put into edit too, so a value the bindings write back waits in its proposed
            ' version, as on .NET, and leaves its RowState as it was.
            CType(bm.Current, DataRowView).BeginEdit()
        Else

        End If
    End Sub


    ''' <summary>
    ''' Shows the binding exception to the user; the value that failed is not written to the row.
    ''' </summary>
    Private Sub Bind_dataerror(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingManagerDataErrorEventArgs)
        MessageBox.Show(e.Exception.Message, "バインドエラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Private Sub Text_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtOneTime.KeyPress, txtCnt.KeyPress, txtsetCnt.KeyPress, txtyoteihour.KeyPress, txtVerifyhour.KeyPress
        ' Filters typed characters only. Digits, control keys such as Backspace, and "." pass
        ' through, so "1.5" can be typed while "a" is dropped.
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or e.KeyChar = "."c) Then
            e.Handled = True
        End If
    End Sub


End Class
