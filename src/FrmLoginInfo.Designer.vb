<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLoginInfo
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLoginInfo))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ChkProxyUseOK = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtURL = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtPWD = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.GpProxy = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtProxyPWD = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtProxyID = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.BtnCan = New System.Windows.Forms.Button()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtVer = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GpProxy.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ChkProxyUseOK)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GpProxy)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(367, 298)
        Me.Panel1.TabIndex = 1
        '
        'ChkProxyUseOK
        '
        Me.ChkProxyUseOK.AutoSize = True
        Me.ChkProxyUseOK.Checked = My.MySettings.Default.PROXYUse
        Me.ChkProxyUseOK.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkProxyUseOK.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "PROXYUse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ChkProxyUseOK.Location = New System.Drawing.Point(17, 164)
        Me.ChkProxyUseOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ChkProxyUseOK.Name = "ChkProxyUseOK"
        Me.ChkProxyUseOK.Size = New System.Drawing.Size(93, 19)
        Me.ChkProxyUseOK.TabIndex = 3
        Me.ChkProxyUseOK.Text = "プロキシを使う"
        Me.ChkProxyUseOK.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupBox2.Controls.Add(Me.TxtURL)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TxtPWD)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TxtID)
        Me.GroupBox2.Location = New System.Drawing.Point(17, 13)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(337, 141)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SalesForce情報"
        '
        'TxtURL
        '
        Me.TxtURL.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "URL", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtURL.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtURL.Location = New System.Drawing.Point(89, 32)
        Me.TxtURL.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtURL.Name = "TxtURL"
        Me.TxtURL.Size = New System.Drawing.Size(234, 23)
        Me.TxtURL.TabIndex = 9
        Me.TxtURL.Text = My.MySettings.Default.URL
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "パスワード"
        '
        'TxtPWD
        '
        Me.TxtPWD.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PWD", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtPWD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtPWD.Location = New System.Drawing.Point(89, 92)
        Me.TxtPWD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtPWD.Name = "TxtPWD"
        Me.TxtPWD.Size = New System.Drawing.Size(180, 23)
        Me.TxtPWD.TabIndex = 7
        Me.TxtPWD.Text = My.MySettings.Default.PWD
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(40, 38)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "接続先"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "ユーザID"
        '
        'TxtID
        '
        Me.TxtID.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtID.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtID.Location = New System.Drawing.Point(89, 62)
        Me.TxtID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtID.Name = "TxtID"
        Me.TxtID.Size = New System.Drawing.Size(234, 23)
        Me.TxtID.TabIndex = 5
        Me.TxtID.Text = My.MySettings.Default.ID
        '
        'GpProxy
        '
        Me.GpProxy.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GpProxy.Controls.Add(Me.Label2)
        Me.GpProxy.Controls.Add(Me.TxtProxyPWD)
        Me.GpProxy.Controls.Add(Me.Label1)
        Me.GpProxy.Controls.Add(Me.TxtProxyID)
        Me.GpProxy.Location = New System.Drawing.Point(17, 189)
        Me.GpProxy.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GpProxy.Name = "GpProxy"
        Me.GpProxy.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GpProxy.Size = New System.Drawing.Size(337, 86)
        Me.GpProxy.TabIndex = 1
        Me.GpProxy.TabStop = False
        Me.GpProxy.Text = "プロキシ情報"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(32, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "パスワード"
        '
        'TxtProxyPWD
        '
        Me.TxtProxyPWD.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PROXYPWD", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtProxyPWD.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtProxyPWD.Location = New System.Drawing.Point(89, 50)
        Me.TxtProxyPWD.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtProxyPWD.Name = "TxtProxyPWD"
        Me.TxtProxyPWD.Size = New System.Drawing.Size(180, 23)
        Me.TxtProxyPWD.TabIndex = 3
        Me.TxtProxyPWD.Text = My.MySettings.Default.PROXYPWD
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "ユーザID"
        '
        'TxtProxyID
        '
        Me.TxtProxyID.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PROXYID", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtProxyID.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TxtProxyID.Location = New System.Drawing.Point(89, 19)
        Me.TxtProxyID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtProxyID.Name = "TxtProxyID"
        Me.TxtProxyID.Size = New System.Drawing.Size(180, 23)
        Me.TxtProxyID.TabIndex = 1
        Me.TxtProxyID.Text = My.MySettings.Default.PROXYID
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.BtnCan, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.BtnOK, 0, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(209, 358)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(145, 34)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'BtnCan
        '
        Me.BtnCan.BackColor = System.Drawing.Color.White
        Me.BtnCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCan.Location = New System.Drawing.Point(75, 3)
        Me.BtnCan.Name = "BtnCan"
        Me.BtnCan.Size = New System.Drawing.Size(67, 26)
        Me.BtnCan.TabIndex = 1
        Me.BtnCan.Text = "キャンセル"
        Me.BtnCan.UseVisualStyleBackColor = False
        '
        'BtnOK
        '
        Me.BtnOK.BackColor = System.Drawing.Color.White
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnOK.Location = New System.Drawing.Point(4, 3)
        Me.BtnOK.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(64, 26)
        Me.BtnOK.TabIndex = 0
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TxtVer)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(0, 298)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(367, 57)
        Me.Panel2.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(82, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "ヴァージョン情報"
        '
        'TxtVer
        '
        Me.TxtVer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtVer.Location = New System.Drawing.Point(17, 22)
        Me.TxtVer.Name = "TxtVer"
        Me.TxtVer.ReadOnly = True
        Me.TxtVer.Size = New System.Drawing.Size(347, 16)
        Me.TxtVer.TabIndex = 1
        '
        'FrmLoginInfo
        '
        Me.AcceptButton = Me.BtnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.BtnCan
        Me.ClientSize = New System.Drawing.Size(367, 394)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmLoginInfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ログイン設定情報"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GpProxy.ResumeLayout(False)
        Me.GpProxy.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtPWD As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtID As System.Windows.Forms.TextBox
    Friend WithEvents GpProxy As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtProxyPWD As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtProxyID As System.Windows.Forms.TextBox
    Friend WithEvents ChkProxyUseOK As System.Windows.Forms.CheckBox
    Friend WithEvents TxtURL As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BtnCan As System.Windows.Forms.Button
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TxtVer As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
