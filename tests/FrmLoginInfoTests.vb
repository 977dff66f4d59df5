''' <summary>
''' Checks FrmLoginInfo's settings: OK stores the typed login and proxy values, Cancel restores the
''' stored ones, and a reload shows them again as the next start would. It also checks that the
''' proxy group appears and hides with its check box, and what the version line shows. The xUnit
''' collection Desktop keeps these tests from running in parallel with the other Desktop test
''' classes.
''' </summary>
<Collection("Desktop")>
Public Class FrmLoginInfoTests

    <Fact>
    Public Sub OkStoresTheTypedValuesAndCancelLeavesThem()
        Using frm As New FrmLoginInfo
            frm.Show()
            frm.TxtURL.Text = "http://127.0.0.1:8765/services/Soap/u/31.0"
            frm.TxtID.Text = "saved@example.com"
            frm.TxtPWD.Text = "saved-pass"
            frm.ChkProxyUseOK.Checked = True
            frm.TxtProxyID.Text = "proxy-user"
            frm.TxtProxyPWD.Text = "proxy-pass"
            frm.BtnOK.PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Using frm As New FrmLoginInfo
            frm.Show()
            frm.TxtID.Text = "unsaved@example.com"
            frm.ChkProxyUseOK.Checked = False
            ' Cancel must also undo the proxy check that was cleared on this form, not only the
            ' typed ID.
            frm.BtnCan.PerformClick()
            Assert.Equal(DialogResult.Cancel, frm.DialogResult)
        End Using
        ' Cancel puts the stored values back in use.
        Assert.Equal({"saved@example.com", "True"}, {StandIn.Settings.ID, StandIn.Settings.PROXYUse.ToString})

        ' What the next start reads.
        StandIn.Settings.Reload()
        Using frm As New FrmLoginInfo
            frm.Show()
            Assert.Equal({"http://127.0.0.1:8765/services/Soap/u/31.0", "saved@example.com", "saved-pass", "proxy-user", "proxy-pass"},
                         {frm.TxtURL.Text, frm.TxtID.Text, frm.TxtPWD.Text, frm.TxtProxyID.Text, frm.TxtProxyPWD.Text})
            Assert.True(frm.ChkProxyUseOK.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub ProxyBoxShowsAndHidesTheProxyGroup()
        Using frm As New FrmLoginInfo
            frm.Show()
            ' Visibility follows the check box as soon as it changes, with no OK needed.
            frm.ChkProxyUseOK.Checked = True
            Assert.True(frm.GpProxy.Visible)
            frm.ChkProxyUseOK.Checked = False
            Assert.False(frm.GpProxy.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub VersionLineShowsTheProgramAndDataVersions()
        Using frm As New FrmLoginInfo
            frm.Show()
            ' The program version is read from the assembly's informational version attribute. The
            ' data version is the same one that CustDBTests expects from CustDB.
            Dim programVersion As String = GetType(FrmLoginInfo).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute).InformationalVersion
            Assert.Equal("モジュールVer:" & programVersion & "  データVer:2026.12.01", frm.TxtVer.Text)
        End Using
    End Sub

End Class
