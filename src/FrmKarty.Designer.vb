Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKarty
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
        Me.components = New System.ComponentModel.Container()
        Me.PnlFrontT = New System.Windows.Forms.Panel()
        Me.CKYet = New System.Windows.Forms.CheckBox()
        Me.CbSTS = New System.Windows.Forms.ComboBox()
        Me.CkRental = New System.Windows.Forms.CheckBox()
        Me.DTPworkStartDay = New System.Windows.Forms.DateTimePicker()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.DTPDelivaly = New System.Windows.Forms.DateTimePicker()
        Me.DTPAu = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.chkAM = New System.Windows.Forms.CheckBox()
        Me.DTPIrai = New System.Windows.Forms.DateTimePicker()
        Me.CbKind = New System.Windows.Forms.ComboBox()
        Me.CbType = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtMemo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.依頼者 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCnt = New System.Windows.Forms.TextBox()
        Me.txtLot = New System.Windows.Forms.TextBox()
        Me.txtIrai_Staff = New System.Windows.Forms.TextBox()
        Me.txtCustName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtsetCnt = New System.Windows.Forms.TextBox()
        Me.CbFraud = New System.Windows.Forms.ComboBox()
        Me.CbAppleID = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtOneTime = New System.Windows.Forms.TextBox()
        Me.PnlMGRT = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cbmothikomi = New System.Windows.Forms.ComboBox()
        Me.TxtWorkMemo = New System.Windows.Forms.TextBox()
        Me.CkHold = New System.Windows.Forms.CheckBox()
        Me.TxtStaff = New System.Windows.Forms.TextBox()
        Me.CbPlace = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PnlMicroT = New System.Windows.Forms.Panel()
        Me.cbmithumori = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtVerifyhour = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.DTPyotei = New System.Windows.Forms.DateTimePicker()
        Me.txtyoteihour = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cbDifficalRank = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CkTssc = New System.Windows.Forms.CheckBox()
        Me.CkStore = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtControl_staff = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.BtnCan = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TxtFraudLink = New System.Windows.Forms.TextBox()
        Me.BtnFraudCheckLink = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CKFin = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Ckigure = New System.Windows.Forms.CheckBox()
        Me.CKError = New System.Windows.Forms.CheckBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtErrorhour = New System.Windows.Forms.TextBox()
        Me.PnlFrontT.SuspendLayout()
        Me.PnlMGRT.SuspendLayout()
        Me.PnlMicroT.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlFrontT
        '
        Me.PnlFrontT.BackColor = System.Drawing.Color.Green
        Me.PnlFrontT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlFrontT.Controls.Add(Me.CKYet)
        Me.PnlFrontT.Controls.Add(Me.CbSTS)
        Me.PnlFrontT.Controls.Add(Me.CkRental)
        Me.PnlFrontT.Controls.Add(Me.DTPworkStartDay)
        Me.PnlFrontT.Controls.Add(Me.txtID)
        Me.PnlFrontT.Controls.Add(Me.DTPDelivaly)
        Me.PnlFrontT.Controls.Add(Me.DTPAu)
        Me.PnlFrontT.Controls.Add(Me.Label23)
        Me.PnlFrontT.Controls.Add(Me.chkAM)
        Me.PnlFrontT.Controls.Add(Me.DTPIrai)
        Me.PnlFrontT.Controls.Add(Me.CbKind)
        Me.PnlFrontT.Controls.Add(Me.CbType)
        Me.PnlFrontT.Controls.Add(Me.Label18)
        Me.PnlFrontT.Controls.Add(Me.TxtMemo)
        Me.PnlFrontT.Controls.Add(Me.Label5)
        Me.PnlFrontT.Controls.Add(Me.Label16)
        Me.PnlFrontT.Controls.Add(Me.依頼者)
        Me.PnlFrontT.Controls.Add(Me.Label15)
        Me.PnlFrontT.Controls.Add(Me.Label19)
        Me.PnlFrontT.Controls.Add(Me.Label9)
        Me.PnlFrontT.Controls.Add(Me.Label8)
        Me.PnlFrontT.Controls.Add(Me.Label10)
        Me.PnlFrontT.Controls.Add(Me.Label7)
        Me.PnlFrontT.Controls.Add(Me.Label2)
        Me.PnlFrontT.Controls.Add(Me.txtCnt)
        Me.PnlFrontT.Controls.Add(Me.txtLot)
        Me.PnlFrontT.Controls.Add(Me.txtIrai_Staff)
        Me.PnlFrontT.Controls.Add(Me.txtCustName)
        Me.PnlFrontT.Controls.Add(Me.Label1)
        Me.PnlFrontT.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlFrontT.ForeColor = System.Drawing.Color.White
        Me.PnlFrontT.Location = New System.Drawing.Point(0, 0)
        Me.PnlFrontT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PnlFrontT.Name = "PnlFrontT"
        Me.PnlFrontT.Size = New System.Drawing.Size(599, 245)
        Me.PnlFrontT.TabIndex = 0
        '
        'CKYet
        '
        Me.CKYet.AutoSize = True
        Me.CKYet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CKYet.Location = New System.Drawing.Point(483, 111)
        Me.CKYet.Name = "CKYet"
        Me.CKYet.Size = New System.Drawing.Size(83, 19)
        Me.CKYet.TabIndex = 14
        Me.CKYet.Text = "納品日未定"
        Me.CKYet.UseVisualStyleBackColor = True
        '
        'CbSTS
        '
        Me.CbSTS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbSTS.FormattingEnabled = True
        Me.CbSTS.Location = New System.Drawing.Point(482, 69)
        Me.CbSTS.Name = "CbSTS"
        Me.CbSTS.Size = New System.Drawing.Size(74, 23)
        Me.CbSTS.TabIndex = 12
        '
        'CkRental
        '
        Me.CkRental.AutoSize = True
        Me.CkRental.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CkRental.Location = New System.Drawing.Point(355, 102)
        Me.CkRental.Name = "CkRental"
        Me.CkRental.Size = New System.Drawing.Size(59, 19)
        Me.CkRental.TabIndex = 8
        Me.CkRental.Text = "レンタル"
        Me.CkRental.UseVisualStyleBackColor = True
        '
        'DTPworkStartDay
        '
        Me.DTPworkStartDay.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPworkStartDay.Location = New System.Drawing.Point(251, 132)
        Me.DTPworkStartDay.Name = "DTPworkStartDay"
        Me.DTPworkStartDay.Size = New System.Drawing.Size(109, 23)
        Me.DTPworkStartDay.TabIndex = 3
        '
        'txtID
        '
        Me.txtID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtID.Location = New System.Drawing.Point(385, 6)
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
        Me.txtID.Size = New System.Drawing.Size(171, 23)
        Me.txtID.TabIndex = 6
        Me.txtID.TabStop = False
        '
        'DTPDelivaly
        '
        Me.DTPDelivaly.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPDelivaly.Location = New System.Drawing.Point(414, 132)
        Me.DTPDelivaly.Name = "DTPDelivaly"
        Me.DTPDelivaly.Size = New System.Drawing.Size(106, 23)
        Me.DTPDelivaly.TabIndex = 5
        '
        'DTPAu
        '
        Me.DTPAu.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPAu.Location = New System.Drawing.Point(72, 132)
        Me.DTPAu.Name = "DTPAu"
        Me.DTPAu.Size = New System.Drawing.Size(106, 23)
        Me.DTPAu.TabIndex = 2
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(184, 137)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 15)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "作業開始日"
        '
        'chkAM
        '
        Me.chkAM.AutoSize = True
        Me.chkAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAM.Location = New System.Drawing.Point(526, 133)
        Me.chkAM.Name = "chkAM"
        Me.chkAM.Size = New System.Drawing.Size(41, 19)
        Me.chkAM.TabIndex = 6
        Me.chkAM.Text = "AM"
        Me.chkAM.UseVisualStyleBackColor = True
        '
        'DTPIrai
        '
        Me.DTPIrai.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPIrai.Location = New System.Drawing.Point(225, 7)
        Me.DTPIrai.Name = "DTPIrai"
        Me.DTPIrai.Size = New System.Drawing.Size(104, 23)
        Me.DTPIrai.TabIndex = 0
        '
        'CbKind
        '
        Me.CbKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbKind.FormattingEnabled = True
        Me.CbKind.Location = New System.Drawing.Point(251, 100)
        Me.CbKind.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CbKind.Name = "CbKind"
        Me.CbKind.Size = New System.Drawing.Size(98, 23)
        Me.CbKind.TabIndex = 7
        '
        'CbType
        '
        Me.CbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbType.FormattingEnabled = True
        Me.CbType.Location = New System.Drawing.Point(70, 100)
        Me.CbType.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CbType.Name = "CbType"
        Me.CbType.Size = New System.Drawing.Size(108, 23)
        Me.CbType.TabIndex = 6
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(176, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 15)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "依頼日"
        '
        'TxtMemo
        '
        Me.TxtMemo.AcceptsReturn = True
        Me.TxtMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMemo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TxtMemo.Location = New System.Drawing.Point(72, 169)
        Me.TxtMemo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TxtMemo.Multiline = True
        Me.TxtMemo.Name = "TxtMemo"
        Me.TxtMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtMemo.Size = New System.Drawing.Size(504, 60)
        Me.TxtMemo.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "特記事項"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(366, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(43, 15)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "納品日"
        '
        '依頼者
        '
        Me.依頼者.AutoSize = True
        Me.依頼者.Location = New System.Drawing.Point(122, 72)
        Me.依頼者.Name = "依頼者"
        Me.依頼者.Size = New System.Drawing.Size(43, 15)
        Me.依頼者.TabIndex = 2
        Me.依頼者.Text = "依頼者"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 139)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 15)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "au登録日"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(445, 72)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(31, 15)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "状態"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(198, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 15)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "契約種別"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(33, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 15)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "機種"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(355, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "台数"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 15)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "ロット"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "お客様名"
        '
        'txtCnt
        '
        Me.txtCnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCnt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCnt.Location = New System.Drawing.Point(392, 69)
        Me.txtCnt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCnt.MaxLength = 3
        Me.txtCnt.Name = "txtCnt"
        Me.txtCnt.Size = New System.Drawing.Size(37, 23)
        Me.txtCnt.TabIndex = 4
        Me.txtCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLot
        '
        Me.txtLot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLot.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtLot.Location = New System.Drawing.Point(70, 69)
        Me.txtLot.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtLot.Name = "txtLot"
        Me.txtLot.Size = New System.Drawing.Size(33, 23)
        Me.txtLot.TabIndex = 2
        '
        'txtIrai_Staff
        '
        Me.txtIrai_Staff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIrai_Staff.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtIrai_Staff.Location = New System.Drawing.Point(171, 70)
        Me.txtIrai_Staff.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIrai_Staff.Name = "txtIrai_Staff"
        Me.txtIrai_Staff.Size = New System.Drawing.Size(178, 23)
        Me.txtIrai_Staff.TabIndex = 3
        '
        'txtCustName
        '
        Me.txtCustName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCustName.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtCustName.Location = New System.Drawing.Point(70, 39)
        Me.txtCustName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.Size = New System.Drawing.Size(486, 23)
        Me.txtCustName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Meiryo UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "【フロントT】"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(174, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 15)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "設定数"
        '
        'txtsetCnt
        '
        Me.txtsetCnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtsetCnt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtsetCnt.Location = New System.Drawing.Point(217, 69)
        Me.txtsetCnt.Name = "txtsetCnt"
        Me.txtsetCnt.Size = New System.Drawing.Size(34, 23)
        Me.txtsetCnt.TabIndex = 9
        Me.txtsetCnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CbFraud
        '
        Me.CbFraud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFraud.FormattingEnabled = True
        Me.CbFraud.Location = New System.Drawing.Point(244, 6)
        Me.CbFraud.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CbFraud.Name = "CbFraud"
        Me.CbFraud.Size = New System.Drawing.Size(99, 23)
        Me.CbFraud.TabIndex = 11
        '
        'CbAppleID
        '
        Me.CbAppleID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbAppleID.FormattingEnabled = True
        Me.CbAppleID.Location = New System.Drawing.Point(94, 31)
        Me.CbAppleID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CbAppleID.Name = "CbAppleID"
        Me.CbAppleID.Size = New System.Drawing.Size(126, 23)
        Me.CbAppleID.TabIndex = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(15, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 15)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "AppleID種別"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(395, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(36, 15)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "分/台"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(305, 69)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 15)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "作業時間"
        '
        'txtOneTime
        '
        Me.txtOneTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOneTime.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtOneTime.Location = New System.Drawing.Point(360, 66)
        Me.txtOneTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtOneTime.Name = "txtOneTime"
        Me.txtOneTime.Size = New System.Drawing.Size(34, 23)
        Me.txtOneTime.TabIndex = 5
        Me.txtOneTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PnlMGRT
        '
        Me.PnlMGRT.BackColor = System.Drawing.Color.NavajoWhite
        Me.PnlMGRT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlMGRT.Controls.Add(Me.GroupBox1)
        Me.PnlMGRT.Controls.Add(Me.CKFin)
        Me.PnlMGRT.Controls.Add(Me.Label35)
        Me.PnlMGRT.Controls.Add(Me.cbmothikomi)
        Me.PnlMGRT.Controls.Add(Me.TxtWorkMemo)
        Me.PnlMGRT.Controls.Add(Me.CkHold)
        Me.PnlMGRT.Controls.Add(Me.TxtStaff)
        Me.PnlMGRT.Controls.Add(Me.CbPlace)
        Me.PnlMGRT.Controls.Add(Me.Label28)
        Me.PnlMGRT.Controls.Add(Me.Label14)
        Me.PnlMGRT.Controls.Add(Me.Label6)
        Me.PnlMGRT.Controls.Add(Me.Label3)
        Me.PnlMGRT.Controls.Add(Me.Label11)
        Me.PnlMGRT.Controls.Add(Me.Label27)
        Me.PnlMGRT.Controls.Add(Me.txtOneTime)
        Me.PnlMGRT.Location = New System.Drawing.Point(0, 248)
        Me.PnlMGRT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PnlMGRT.Name = "PnlMGRT"
        Me.PnlMGRT.Size = New System.Drawing.Size(599, 163)
        Me.PnlMGRT.TabIndex = 1
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(15, 96)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(55, 15)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "特記事項"
        '
        'cbmothikomi
        '
        Me.cbmothikomi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmothikomi.FormattingEnabled = True
        Me.cbmothikomi.Location = New System.Drawing.Point(240, 36)
        Me.cbmothikomi.Name = "cbmothikomi"
        Me.cbmothikomi.Size = New System.Drawing.Size(62, 23)
        Me.cbmothikomi.TabIndex = 1
        '
        'TxtWorkMemo
        '
        Me.TxtWorkMemo.AcceptsReturn = True
        Me.TxtWorkMemo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtWorkMemo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TxtWorkMemo.Location = New System.Drawing.Point(70, 96)
        Me.TxtWorkMemo.Multiline = True
        Me.TxtWorkMemo.Name = "TxtWorkMemo"
        Me.TxtWorkMemo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TxtWorkMemo.Size = New System.Drawing.Size(510, 61)
        Me.TxtWorkMemo.TabIndex = 4
        '
        'CkHold
        '
        Me.CkHold.AutoSize = True
        Me.CkHold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CkHold.Location = New System.Drawing.Point(98, 10)
        Me.CkHold.Name = "CkHold"
        Me.CkHold.Size = New System.Drawing.Size(94, 19)
        Me.CkHold.TabIndex = 0
        Me.CkHold.Text = "日程確保済み"
        Me.CkHold.UseVisualStyleBackColor = True
        '
        'TxtStaff
        '
        Me.TxtStaff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtStaff.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TxtStaff.Location = New System.Drawing.Point(70, 67)
        Me.TxtStaff.Name = "TxtStaff"
        Me.TxtStaff.Size = New System.Drawing.Size(85, 23)
        Me.TxtStaff.TabIndex = 3
        '
        'CbPlace
        '
        Me.CbPlace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbPlace.FormattingEnabled = True
        Me.CbPlace.Location = New System.Drawing.Point(217, 66)
        Me.CbPlace.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CbPlace.Name = "CbPlace"
        Me.CbPlace.Size = New System.Drawing.Size(85, 23)
        Me.CbPlace.TabIndex = 7
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(176, 42)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 15)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "持込/留置"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(36, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 15)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "担当"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(161, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "作業場所"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Meiryo UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 26)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "【調整T】"
        '
        'PnlMicroT
        '
        Me.PnlMicroT.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PnlMicroT.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlMicroT.Controls.Add(Me.Label20)
        Me.PnlMicroT.Controls.Add(Me.txtsetCnt)
        Me.PnlMicroT.Controls.Add(Me.cbmithumori)
        Me.PnlMicroT.Controls.Add(Me.Panel1)
        Me.PnlMicroT.Controls.Add(Me.CkTssc)
        Me.PnlMicroT.Controls.Add(Me.CkStore)
        Me.PnlMicroT.Controls.Add(Me.Label4)
        Me.PnlMicroT.Controls.Add(Me.TxtControl_staff)
        Me.PnlMicroT.Controls.Add(Me.Label17)
        Me.PnlMicroT.Controls.Add(Me.Label29)
        Me.PnlMicroT.Location = New System.Drawing.Point(0, 477)
        Me.PnlMicroT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PnlMicroT.Name = "PnlMicroT"
        Me.PnlMicroT.Size = New System.Drawing.Size(615, 110)
        Me.PnlMicroT.TabIndex = 2
        '
        'cbmithumori
        '
        Me.cbmithumori.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmithumori.FormattingEnabled = True
        Me.cbmithumori.Location = New System.Drawing.Point(217, 40)
        Me.cbmithumori.Name = "cbmithumori"
        Me.cbmithumori.Size = New System.Drawing.Size(64, 23)
        Me.cbmithumori.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtVerifyhour)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.DTPyotei)
        Me.Panel1.Controls.Add(Me.txtyoteihour)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.cbDifficalRank)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Location = New System.Drawing.Point(301, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(279, 96)
        Me.Panel1.TabIndex = 7
        '
        'txtVerifyhour
        '
        Me.txtVerifyhour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVerifyhour.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtVerifyhour.Location = New System.Drawing.Point(205, 65)
        Me.txtVerifyhour.Name = "txtVerifyhour"
        Me.txtVerifyhour.Size = New System.Drawing.Size(36, 23)
        Me.txtVerifyhour.TabIndex = 0
        Me.txtVerifyhour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(244, 68)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(14, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "h"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(244, 42)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 15)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "h"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(145, 68)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(55, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "検証工数"
        '
        'DTPyotei
        '
        Me.DTPyotei.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTPyotei.Location = New System.Drawing.Point(143, 6)
        Me.DTPyotei.Name = "DTPyotei"
        Me.DTPyotei.Size = New System.Drawing.Size(109, 23)
        Me.DTPyotei.TabIndex = 1
        '
        'txtyoteihour
        '
        Me.txtyoteihour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtyoteihour.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtyoteihour.Location = New System.Drawing.Point(204, 36)
        Me.txtyoteihour.Name = "txtyoteihour"
        Me.txtyoteihour.Size = New System.Drawing.Size(38, 23)
        Me.txtyoteihour.TabIndex = 2
        Me.txtyoteihour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(167, 39)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(31, 15)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "工数"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(109, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(31, 15)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "予定"
        '
        'cbDifficalRank
        '
        Me.cbDifficalRank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDifficalRank.FormattingEnabled = True
        Me.cbDifficalRank.Items.AddRange(New Object() {"S", "A", "B", "C"})
        Me.cbDifficalRank.Location = New System.Drawing.Point(52, 7)
        Me.cbDifficalRank.Name = "cbDifficalRank"
        Me.cbDifficalRank.Size = New System.Drawing.Size(49, 23)
        Me.cbDifficalRank.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(43, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "難易度"
        '
        'CkTssc
        '
        Me.CkTssc.AutoSize = True
        Me.CkTssc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CkTssc.Location = New System.Drawing.Point(217, 8)
        Me.CkTssc.Name = "CkTssc"
        Me.CkTssc.Size = New System.Drawing.Size(79, 19)
        Me.CkTssc.TabIndex = 1
        Me.CkTssc.Text = "TSSC格納"
        Me.CkTssc.UseVisualStyleBackColor = True
        '
        'CkStore
        '
        Me.CkStore.AutoSize = True
        Me.CkStore.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CkStore.Location = New System.Drawing.Point(126, 8)
        Me.CkStore.Name = "CkStore"
        Me.CkStore.Size = New System.Drawing.Size(82, 19)
        Me.CkStore.TabIndex = 0
        Me.CkStore.Text = "プリセン格納"
        Me.CkStore.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Meiryo UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 26)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "【手順書T】"
        '
        'TxtControl_staff
        '
        Me.TxtControl_staff.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtControl_staff.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TxtControl_staff.Location = New System.Drawing.Point(82, 40)
        Me.TxtControl_staff.Name = "TxtControl_staff"
        Me.TxtControl_staff.Size = New System.Drawing.Size(93, 23)
        Me.TxtControl_staff.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(49, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 15)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "担当"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(186, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(31, 15)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "見積"
        '
        'BtnOK
        '
        Me.BtnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnOK.BackColor = System.Drawing.Color.White
        Me.BtnOK.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnOK.Location = New System.Drawing.Point(414, 595)
        Me.BtnOK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(87, 29)
        Me.BtnOK.TabIndex = 3
        Me.BtnOK.Text = "保存"
        Me.BtnOK.UseVisualStyleBackColor = False
        '
        'BtnCan
        '
        Me.BtnCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCan.BackColor = System.Drawing.Color.White
        Me.BtnCan.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCan.Location = New System.Drawing.Point(507, 595)
        Me.BtnCan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BtnCan.Name = "BtnCan"
        Me.BtnCan.Size = New System.Drawing.Size(87, 29)
        Me.BtnCan.TabIndex = 4
        Me.BtnCan.Text = "キャンセル"
        Me.BtnCan.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Plum
        Me.Panel2.Controls.Add(Me.TxtFraudLink)
        Me.Panel2.Controls.Add(Me.BtnFraudCheckLink)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.CbAppleID)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.CbFraud)
        Me.Panel2.Location = New System.Drawing.Point(0, 412)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(615, 62)
        Me.Panel2.TabIndex = 5
        '
        'TxtFraudLink
        '
        Me.TxtFraudLink.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtFraudLink.Location = New System.Drawing.Point(230, 32)
        Me.TxtFraudLink.Name = "TxtFraudLink"
        Me.TxtFraudLink.ReadOnly = True
        Me.TxtFraudLink.Size = New System.Drawing.Size(247, 23)
        Me.TxtFraudLink.TabIndex = 13
        '
        'BtnFraudCheckLink
        '
        Me.BtnFraudCheckLink.BackColor = System.Drawing.Color.White
        Me.BtnFraudCheckLink.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnFraudCheckLink.Location = New System.Drawing.Point(483, 31)
        Me.BtnFraudCheckLink.Name = "BtnFraudCheckLink"
        Me.BtnFraudCheckLink.Size = New System.Drawing.Size(88, 23)
        Me.BtnFraudCheckLink.TabIndex = 12
        Me.BtnFraudCheckLink.Text = "除外申請..."
        Me.BtnFraudCheckLink.UseVisualStyleBackColor = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Meiryo UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(4, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(239, 26)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "【FraudCheck除外申請】"
        '
        'CKFin
        '
        Me.CKFin.AutoSize = True
        Me.CKFin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CKFin.Location = New System.Drawing.Point(207, 10)
        Me.CKFin.Name = "CKFin"
        Me.CKFin.Size = New System.Drawing.Size(71, 19)
        Me.CKFin.TabIndex = 16
        Me.CKFin.Text = "調整完了"
        Me.CKFin.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Ckigure)
        Me.GroupBox1.Controls.Add(Me.CKError)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtErrorhour)
        Me.GroupBox1.Location = New System.Drawing.Point(436, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 79)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "エラー対応"
        '
        'Ckigure
        '
        Me.Ckigure.AutoSize = True
        Me.Ckigure.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ckigure.Location = New System.Drawing.Point(79, 22)
        Me.Ckigure.Name = "Ckigure"
        Me.Ckigure.Size = New System.Drawing.Size(59, 19)
        Me.Ckigure.TabIndex = 20
        Me.Ckigure.Text = "例外有"
        Me.Ckigure.UseVisualStyleBackColor = True
        '
        'CKError
        '
        Me.CKError.AutoSize = True
        Me.CKError.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CKError.Location = New System.Drawing.Point(8, 22)
        Me.CKError.Name = "CKError"
        Me.CKError.Size = New System.Drawing.Size(62, 19)
        Me.CKError.TabIndex = 19
        Me.CKError.Text = "エラー有"
        Me.CKError.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(107, 47)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(14, 15)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "h"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 47)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 15)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "対応工数"
        '
        'txtErrorhour
        '
        Me.txtErrorhour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtErrorhour.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtErrorhour.Location = New System.Drawing.Point(69, 44)
        Me.txtErrorhour.Name = "txtErrorhour"
        Me.txtErrorhour.Size = New System.Drawing.Size(34, 23)
        Me.txtErrorhour.TabIndex = 16
        Me.txtErrorhour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrmKarty
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 629)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.BtnCan)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.PnlMicroT)
        Me.Controls.Add(Me.PnlMGRT)
        Me.Controls.Add(Me.PnlFrontT)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "FrmKarty"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "案件詳細情報"
        Me.PnlFrontT.ResumeLayout(False)
        Me.PnlFrontT.PerformLayout()
        Me.PnlMGRT.ResumeLayout(False)
        Me.PnlMGRT.PerformLayout()
        Me.PnlMicroT.ResumeLayout(False)
        Me.PnlMicroT.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlFrontT As System.Windows.Forms.Panel
    Friend WithEvents CbKind As System.Windows.Forms.ComboBox
    Friend WithEvents CbFraud As System.Windows.Forms.ComboBox
    Friend WithEvents CbAppleID As System.Windows.Forms.ComboBox
    Friend WithEvents CbType As System.Windows.Forms.ComboBox
    Friend WithEvents TxtMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents 依頼者 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtOneTime As System.Windows.Forms.TextBox
    Friend WithEvents txtCnt As System.Windows.Forms.TextBox
    Friend WithEvents txtLot As System.Windows.Forms.TextBox
    Friend WithEvents txtIrai_Staff As System.Windows.Forms.TextBox
    Friend WithEvents txtCustName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PnlMGRT As System.Windows.Forms.Panel
    Friend WithEvents CbPlace As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PnlMicroT As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnOK As System.Windows.Forms.Button
    Friend WithEvents BtnCan As System.Windows.Forms.Button
    Friend WithEvents CkRental As System.Windows.Forms.CheckBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents CkHold As System.Windows.Forms.CheckBox
    Friend WithEvents DTPDelivaly As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTPAu As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkAM As System.Windows.Forms.CheckBox
    Friend WithEvents TxtStaff As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CkTssc As System.Windows.Forms.CheckBox
    Friend WithEvents CkStore As System.Windows.Forms.CheckBox
    Friend WithEvents TxtControl_staff As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DTPIrai As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CbSTS As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtsetCnt As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DTPworkStartDay As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTPyotei As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtyoteihour As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cbDifficalRank As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cbmothikomi As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents cbmithumori As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtVerifyhour As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TxtWorkMemo As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnFraudCheckLink As System.Windows.Forms.Button
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtFraudLink As System.Windows.Forms.TextBox
    Friend WithEvents CKYet As System.Windows.Forms.CheckBox
    Friend WithEvents CKFin As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Ckigure As System.Windows.Forms.CheckBox
    Friend WithEvents CKError As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtErrorhour As System.Windows.Forms.TextBox
End Class
