''' <summary>
''' The start of the program and the helpers that FrmKarty calls.
''' </summary>
Module Common

    ''' <summary>
    ''' Login settings, login, the cases, then the case detail on the case whose id is the first
    ''' argument (the first case when none). A failed save (Abort) opens the same case again.
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        ' Mono's WCF reads a long answer on the context current at the call, which this blocked thread would own.
        WindowsFormsSynchronizationContext.AutoInstall = False
        If Not My.Forms.FrmLoginInfo.ShowDialog() = DialogResult.OK Then Exit Sub

        Dim sBinding As New SoapCliantControl
        If Not sBinding.Login() Then Exit Sub
        Dim sDtKart As DataTable = sBinding.GetAnken()
        If sDtKart Is Nothing Then Exit Sub

        Dim id As String = If(args.Length > 0, args(0), "")
        Do
        Loop While New FrmKarty With {.sDtKart = sDtKart, .sBinding = sBinding, .id = id}.ShowDialog() = DialogResult.Abort
    End Sub

    '更新中表示
    Public Sub ShowFrmProginfo()
        My.Forms.FrmProgInfo.Show()
        My.Forms.FrmProgInfo.Refresh()
    End Sub

    ''' <summary>
    ''' Sends the changed rows to Salesforce. Returns the id of the saved case, or "" after the
    ''' service's message when the update failed.
    ''' </summary>
    Public Function Save(ByVal dt As DataTable, ByVal sBinding As SoapCliantControl) As String
        Dim results() As sForce.SaveResult = sBinding.Update(dt)
        If results Is Nothing Then Return ""

        Dim id As String = ""
        For Each result As sForce.SaveResult In results
            If Not result.success Then
                MessageBox.Show(result.errors(0).message, "Save", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return ""
            End If
            id = result.id
        Next
        Return id
    End Function

    ''' <summary>
    ''' Splits the listdata rows into one table per list (WORK, ST, APP, ...), each with the
    ''' columns label and val that the combo boxes show and store.
    ''' </summary>
    Public Function MakeListData(ByVal ds As DataSet) As DataSet
        Dim lists As New DataSet
        For Each dr As DataRow In ds.Tables(0).Rows
            Dim name As String = dr("listname").ToString
            If Not lists.Tables.Contains(name) Then
                lists.Tables.Add(name).Columns.AddRange({New DataColumn("label"), New DataColumn("val")})
            End If
            lists.Tables(name).Rows.Add(dr("label"), dr("val"))
        Next
        Return lists
    End Function

End Module
