''' <summary>
''' The program's link to Salesforce over sForce.SoapClient: login with the login settings, the
''' cases of Anken__c as a DataTable that FrmKarty binds, and the update of its changed rows. A
''' refused login or a failed call shows the service's message and returns False or Nothing.
''' </summary>
Public Class SoapCliantControl

    ''' <summary>
    ''' One name serves as the DataTable's name, the FROM of the query and the type of every record
    ''' that Update sends.
    ''' </summary>
    Private Const ObjectName As String = "Anken__c"

    ' The columns of the case table by type, named as FrmKarty.ControlBind binds them.
    Private Shared ReadOnly TextFields() As String = {"id", "name", "LOT__c", "irai_staff__c", "operate_t_staff__c", "memo__c", "anken_staff__c", "workmemo__c", "work_place_Team__c", "Status__c", "AppleID_kind__c", "Type__c", "contract_kind__c", "Fraud_Check__c", "motikomi_tomeoki_flg__c", "mitumori__c", "difficalRank__c"}
    ''' <summary>
    ''' The column type set here drives Convert.ChangeType on load and ToXmlValue on save, so a
    ''' field listed in the wrong array is read or sent in the wrong form.
    ''' </summary>
    Private Shared ReadOnly NumberFields() As String = {"Cnt__c", "onePermin__c", "setcnt__c", "errorhour__c", "verifyhour__c", "yoteihour__c"}
    Private Shared ReadOnly CheckFields() As String = {"rental_flg__c", "plan_hold__c", "store_flg__c", "TSSC_store_flg__c", "AM__c", "Delivery_Day_yet__c", "fin_flg__c", "error_exists_flg__c", "irregular_exists_flg__c"}
    Private Shared ReadOnly DateFields() As String = {"irai__c", "auEntry_Day__c", "Delivery_Day__c", "work_Day__c", "resultsDay__c"}

    ''' <summary>
    ''' Set only by Login, which must succeed first: otherwise client is Nothing and GetAnken or
    ''' Update fails in its Catch with a message.
    ''' </summary>
    Private client As sForce.SoapClient
    Private session As sForce.SessionHeader

    'ログインします
    Public Function Login() As Boolean
        Try
            If My.Settings.PROXYUse Then
                ' Works together with UseDefaultWebProxy in NewClient, so both the login client
                ' and the session client go through this proxy with these credentials.
                System.Net.WebRequest.DefaultWebProxy.Credentials = New System.Net.NetworkCredential(My.Settings.PROXYID, My.Settings.PROXYPWD)
            End If
            Dim result As sForce.LoginResult = NewClient(My.Settings.URL).login(Nothing, Nothing, My.Settings.ID, My.Settings.PWD)
            client = NewClient(result.serverUrl)
            session = New sForce.SessionHeader With {.sessionId = result.sessionId}
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Login", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    Private Function NewClient(ByVal url As String) As sForce.SoapClient
        Dim binding As New System.ServiceModel.BasicHttpBinding
        ' Transport security is used only for https. An http URL, such as a local test server,
        ' keeps BasicHttpBinding's default mode None, because Transport on an http address is
        ' refused.
        If url.StartsWith("https:", StringComparison.OrdinalIgnoreCase) Then
            binding.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport
        End If
        ' Without this, WCF's default limit of 65536 bytes would reject a long case list, which
        ' comes in one reply.
        binding.MaxReceivedMessageSize = Integer.MaxValue
        binding.UseDefaultWebProxy = My.Settings.PROXYUse
        Return New sForce.SoapClient(binding, New System.ServiceModel.EndpointAddress(url))
    End Function

    '案件一覧を取得します
    Public Function GetAnken() As DataTable
        Dim dt As New DataTable(ObjectName)
        For Each name As String In TextFields : dt.Columns.Add(name, GetType(String)) : Next
        For Each name As String In NumberFields : dt.Columns.Add(name, GetType(Double)) : Next
        For Each name As String In CheckFields : dt.Columns.Add(name, GetType(Boolean)) : Next
        For Each name As String In DateFields : dt.Columns.Add(name, GetType(DateTime)) : Next
        ' For example "SELECT id, name, LOT__c, … FROM Anken__c", with the text fields first, then
        ' number, check and date fields.
        Dim soql As String = "SELECT " & String.Join(", ", dt.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)) & " FROM " & ObjectName

        Try
            Dim result As sForce.QueryResult = client.query(session, soql)
            ' A query with no records gives records as Nothing, so the loop runs over an empty
            ' array and the table stays empty.
            For Each rec As sForce.sObject In If(result.records, {})
                Dim dr As DataRow = dt.NewRow
                dr("id") = rec.Id
                For Each el As System.Xml.XmlElement In rec.Any
                    ' A field sent with xsi:nil="true" stays DBNull, and elements that have no
                    ' column are skipped.
                    If dt.Columns.Contains(el.LocalName) AndAlso Not el.GetAttribute("nil", System.Xml.Schema.XmlSchema.InstanceNamespace) = "true" Then
                        ' Invariant culture reads "0.5" as 0.5 and "2026-12-08" as a date,
                        ' whatever the machine's locale.
                        dr(el.LocalName) = Convert.ChangeType(el.InnerText, dt.Columns(el.LocalName).DataType, System.Globalization.CultureInfo.InvariantCulture)
                    End If
                Next
                dt.Rows.Add(dr)
            Next
            ' Every loaded row becomes Unchanged, so only the user's edits later show as Modified
            ' and keep these values as Original for Update.
            dt.AcceptChanges()
            Return dt
        Catch ex As Exception
            MessageBox.Show(ex.Message, "GetAnken", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sends one record for each modified row, holding only the fields whose value changed; an
    ''' emptied field goes in fieldsToNull. Returns the service's answer for each record.
    ''' </summary>
    Public Function Update(ByVal dt As DataTable) As sForce.SaveResult()
        Dim doc As New System.Xml.XmlDocument
        Dim records As New List(Of sForce.sObject)
        For Each dr As DataRow In dt.Rows
            ' Added or deleted rows are never sent, only edited ones.
            If Not dr.RowState = DataRowState.Modified Then Continue For
            Dim fields As New List(Of System.Xml.XmlElement)
            Dim nulls As New List(Of String)
            For Each col As DataColumn In dt.Columns
                Dim value As Object = dr(col)
                ' For example, if Cnt__c is still 120 against an original of 120, it is skipped.
                ' DBNull equals DBNull, so a field that stays empty is skipped too.
                If col.ColumnName = "id" OrElse value.Equals(dr(col, DataRowVersion.Original)) Then Continue For
                ' Both DBNull and "" print as "", so a cleared text box or a removed value goes to
                ' fieldsToNull instead of being sent as an empty element.
                If value.ToString = "" Then
                    nulls.Add(col.ColumnName)
                Else
                    Dim el As System.Xml.XmlElement = doc.CreateElement(col.ColumnName, "urn:sobject.partner.soap.sforce.com")
                    el.InnerText = ToXmlValue(value)
                    fields.Add(el)
                End If
            Next
            ' A Modified row whose values all match the originals still adds a record with no
            ' fields.
            records.Add(New sForce.sObject With {.type = ObjectName, .Id = dr("id").ToString, .fieldsToNull = nulls.ToArray, .Any = fields.ToArray})
        Next

        Try
            Return client.update(session, records.ToArray)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Update", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return Nothing
        End Try
    End Function

    ' Dates go as yyyy-MM-dd, numbers and booleans in the invariant form of XML Schema.
    Private Shared Function ToXmlValue(ByVal value As Object) As String
        ' The time of day is dropped: a date of 2026/12/08 goes as "2026-12-08".
        If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd")
        If TypeOf value Is Boolean Then Return System.Xml.XmlConvert.ToString(CBool(value))
        ' XmlConvert writes 0.5 as "0.5" and booleans as "true" or "false", so a comma-decimal
        ' locale cannot change the value that is sent.
        If TypeOf value Is Double Then Return System.Xml.XmlConvert.ToString(CDbl(value))
        Return value.ToString
    End Function

End Class
