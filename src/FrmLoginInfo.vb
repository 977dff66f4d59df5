Public Class FrmLoginInfo

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        ' The bindings copy each edit into My.Settings as it is typed; only this Save stores them
        ' in the user's settings, and Cancel reloads the stored ones.
        My.Settings.Save()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCan.Click
        My.Settings.Reload()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ChkProxyUseOK_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkProxyUseOK.CheckedChanged
        ' Proxy fields show only while the proxy box is ticked.
        If ChkProxyUseOK.Checked Then
            GpProxy.Visible = True
        Else
            GpProxy.Visible = False
        End If
    End Sub

    Private Sub FrmLoginInfo_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim DB As New CustDB

        TxtVer.Text = "モジュールVer:" & Application.ProductVersion & "  データVer:" & DB.GetDataVersion

    End Sub
End Class
