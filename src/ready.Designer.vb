<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ready
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.vteamname = New System.Windows.Forms.ComboBox
        Me.hteamname = New System.Windows.Forms.ComboBox
        Me.dhari = New System.Windows.Forms.CheckBox
        Me.setining = New System.Windows.Forms.GroupBox
        Me.nini000 = New System.Windows.Forms.MaskedTextBox
        Me.ining100 = New System.Windows.Forms.RadioButton
        Me.iningnini = New System.Windows.Forms.RadioButton
        Me.ining50 = New System.Windows.Forms.RadioButton
        Me.ining7 = New System.Windows.Forms.RadioButton
        Me.ining5 = New System.Windows.Forms.RadioButton
        Me.ining3 = New System.Windows.Forms.RadioButton
        Me.ining1 = New System.Windows.Forms.RadioButton
        Me.ining9 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.emu = New System.Windows.Forms.RadioButton
        Me.ee = New System.Windows.Forms.RadioButton
        Me.e6 = New System.Windows.Forms.RadioButton
        Me.e3 = New System.Windows.Forms.RadioButton
        Me.eno = New System.Windows.Forms.RadioButton
        Me.orderv = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Pselectv = New System.Windows.Forms.ComboBox
        Me.orderh = New System.Windows.Forms.ListBox
        Me.Pselecth = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.shityoudav = New System.Windows.Forms.MaskedTextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.syosikyuv = New System.Windows.Forms.MaskedTextBox
        Me.sdsansinv = New System.Windows.Forms.MaskedTextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.shityodah = New System.Windows.Forms.MaskedTextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.syosikyuh = New System.Windows.Forms.MaskedTextBox
        Me.sdsansinh = New System.Windows.Forms.MaskedTextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.darituv = New System.Windows.Forms.MaskedTextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.sansinv = New System.Windows.Forms.MaskedTextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.tyoudav = New System.Windows.Forms.MaskedTextBox
        Me.syuturuiv = New System.Windows.Forms.MaskedTextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.darituh = New System.Windows.Forms.MaskedTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.sansinh = New System.Windows.Forms.MaskedTextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.tyoudah = New System.Windows.Forms.MaskedTextBox
        Me.syuturuih = New System.Windows.Forms.MaskedTextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.bigin = New System.Windows.Forms.Button
        Me.fselectv = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.fselecth = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.oinv = New System.Windows.Forms.Button
        Me.oinh = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.dv9 = New System.Windows.Forms.RadioButton
        Me.dv8 = New System.Windows.Forms.RadioButton
        Me.dv7 = New System.Windows.Forms.RadioButton
        Me.dv6 = New System.Windows.Forms.RadioButton
        Me.dv5 = New System.Windows.Forms.RadioButton
        Me.dv4 = New System.Windows.Forms.RadioButton
        Me.dv3 = New System.Windows.Forms.RadioButton
        Me.dv2 = New System.Windows.Forms.RadioButton
        Me.dv1 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.dh9 = New System.Windows.Forms.RadioButton
        Me.dh8 = New System.Windows.Forms.RadioButton
        Me.dh7 = New System.Windows.Forms.RadioButton
        Me.dh6 = New System.Windows.Forms.RadioButton
        Me.dh5 = New System.Windows.Forms.RadioButton
        Me.dh4 = New System.Windows.Forms.RadioButton
        Me.dh3 = New System.Windows.Forms.RadioButton
        Me.dh2 = New System.Windows.Forms.RadioButton
        Me.dh1 = New System.Windows.Forms.RadioButton
        Me.moti = New System.Windows.Forms.Button
        Me.moca = New System.Windows.Forms.Button
        Me.counth = New System.Windows.Forms.CheckBox
        Me.nbh = New System.Windows.Forms.CheckBox
        Me.setining.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 61)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(340, 21)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "ビジターチーム"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(440, 61)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(340, 21)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "ホームチーム"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(358, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 32)
        Me.Label2.TabIndex = 74
        Me.Label2.Text = "VS"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vteamname
        '
        Me.vteamname.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.vteamname.FormattingEnabled = True
        Me.vteamname.Location = New System.Drawing.Point(15, 85)
        Me.vteamname.Name = "vteamname"
        Me.vteamname.Size = New System.Drawing.Size(337, 24)
        Me.vteamname.TabIndex = 105
        Me.vteamname.Text = "ビジターチームを選択してください。"
        '
        'hteamname
        '
        Me.hteamname.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hteamname.FormattingEnabled = True
        Me.hteamname.Location = New System.Drawing.Point(443, 85)
        Me.hteamname.Name = "hteamname"
        Me.hteamname.Size = New System.Drawing.Size(337, 24)
        Me.hteamname.TabIndex = 106
        Me.hteamname.Text = "ホームチームを選択してください。"
        '
        'dhari
        '
        Me.dhari.AutoSize = True
        Me.dhari.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dhari.Location = New System.Drawing.Point(344, 112)
        Me.dhari.Name = "dhari"
        Me.dhari.Size = New System.Drawing.Size(66, 31)
        Me.dhari.TabIndex = 0
        Me.dhari.Text = "DH"
        Me.dhari.UseVisualStyleBackColor = True
        '
        'setining
        '
        Me.setining.Controls.Add(Me.nini000)
        Me.setining.Controls.Add(Me.ining100)
        Me.setining.Controls.Add(Me.iningnini)
        Me.setining.Controls.Add(Me.ining50)
        Me.setining.Controls.Add(Me.ining7)
        Me.setining.Controls.Add(Me.ining5)
        Me.setining.Controls.Add(Me.ining3)
        Me.setining.Controls.Add(Me.ining1)
        Me.setining.Controls.Add(Me.ining9)
        Me.setining.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setining.Location = New System.Drawing.Point(15, 12)
        Me.setining.Name = "setining"
        Me.setining.Size = New System.Drawing.Size(379, 46)
        Me.setining.TabIndex = 112
        Me.setining.TabStop = False
        Me.setining.Text = "規定イニング数"
        '
        'nini000
        '
        Me.nini000.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nini000.Location = New System.Drawing.Point(349, 18)
        Me.nini000.Mask = "999"
        Me.nini000.Name = "nini000"
        Me.nini000.Size = New System.Drawing.Size(22, 22)
        Me.nini000.TabIndex = 114
        Me.nini000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nini000.ValidatingType = GetType(Integer)
        '
        'ining100
        '
        Me.ining100.AutoSize = True
        Me.ining100.Location = New System.Drawing.Point(229, 19)
        Me.ining100.Name = "ining100"
        Me.ining100.Size = New System.Drawing.Size(50, 20)
        Me.ining100.TabIndex = 113
        Me.ining100.Text = "100"
        Me.ining100.UseVisualStyleBackColor = True
        '
        'iningnini
        '
        Me.iningnini.AutoSize = True
        Me.iningnini.Location = New System.Drawing.Point(285, 18)
        Me.iningnini.Name = "iningnini"
        Me.iningnini.Size = New System.Drawing.Size(58, 20)
        Me.iningnini.TabIndex = 113
        Me.iningnini.Text = "任意"
        Me.iningnini.UseVisualStyleBackColor = True
        '
        'ining50
        '
        Me.ining50.AutoSize = True
        Me.ining50.Location = New System.Drawing.Point(188, 19)
        Me.ining50.Name = "ining50"
        Me.ining50.Size = New System.Drawing.Size(42, 20)
        Me.ining50.TabIndex = 113
        Me.ining50.Text = "50"
        Me.ining50.UseVisualStyleBackColor = True
        '
        'ining7
        '
        Me.ining7.AutoSize = True
        Me.ining7.Location = New System.Drawing.Point(153, 19)
        Me.ining7.Name = "ining7"
        Me.ining7.Size = New System.Drawing.Size(34, 20)
        Me.ining7.TabIndex = 113
        Me.ining7.Text = "7"
        Me.ining7.UseVisualStyleBackColor = True
        '
        'ining5
        '
        Me.ining5.AutoSize = True
        Me.ining5.Location = New System.Drawing.Point(118, 19)
        Me.ining5.Name = "ining5"
        Me.ining5.Size = New System.Drawing.Size(34, 20)
        Me.ining5.TabIndex = 112
        Me.ining5.Text = "5"
        Me.ining5.UseVisualStyleBackColor = True
        '
        'ining3
        '
        Me.ining3.AutoSize = True
        Me.ining3.Location = New System.Drawing.Point(83, 19)
        Me.ining3.Name = "ining3"
        Me.ining3.Size = New System.Drawing.Size(34, 20)
        Me.ining3.TabIndex = 113
        Me.ining3.Text = "3"
        Me.ining3.UseVisualStyleBackColor = True
        '
        'ining1
        '
        Me.ining1.AutoSize = True
        Me.ining1.Location = New System.Drawing.Point(48, 18)
        Me.ining1.Name = "ining1"
        Me.ining1.Size = New System.Drawing.Size(34, 20)
        Me.ining1.TabIndex = 112
        Me.ining1.Text = "1"
        Me.ining1.UseVisualStyleBackColor = True
        '
        'ining9
        '
        Me.ining9.AutoSize = True
        Me.ining9.Checked = True
        Me.ining9.Location = New System.Drawing.Point(8, 18)
        Me.ining9.Name = "ining9"
        Me.ining9.Size = New System.Drawing.Size(34, 20)
        Me.ining9.TabIndex = 0
        Me.ining9.TabStop = True
        Me.ining9.Text = "9"
        Me.ining9.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.emu)
        Me.GroupBox1.Controls.Add(Me.ee)
        Me.GroupBox1.Controls.Add(Me.e6)
        Me.GroupBox1.Controls.Add(Me.e3)
        Me.GroupBox1.Controls.Add(Me.eno)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(400, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(270, 46)
        Me.GroupBox1.TabIndex = 113
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "延長イニング数"
        '
        'emu
        '
        Me.emu.AutoSize = True
        Me.emu.Location = New System.Drawing.Point(222, 18)
        Me.emu.Name = "emu"
        Me.emu.Size = New System.Drawing.Size(42, 20)
        Me.emu.TabIndex = 114
        Me.emu.Text = "∞"
        Me.emu.UseVisualStyleBackColor = True
        '
        'ee
        '
        Me.ee.AutoSize = True
        Me.ee.Location = New System.Drawing.Point(166, 18)
        Me.ee.Name = "ee"
        Me.ee.Size = New System.Drawing.Size(50, 20)
        Me.ee.TabIndex = 113
        Me.ee.Text = "×2"
        Me.ee.UseVisualStyleBackColor = True
        '
        'e6
        '
        Me.e6.AutoSize = True
        Me.e6.Location = New System.Drawing.Point(118, 19)
        Me.e6.Name = "e6"
        Me.e6.Size = New System.Drawing.Size(42, 20)
        Me.e6.TabIndex = 112
        Me.e6.Text = "+6"
        Me.e6.UseVisualStyleBackColor = True
        '
        'e3
        '
        Me.e3.AutoSize = True
        Me.e3.Checked = True
        Me.e3.Location = New System.Drawing.Point(70, 18)
        Me.e3.Name = "e3"
        Me.e3.Size = New System.Drawing.Size(42, 20)
        Me.e3.TabIndex = 113
        Me.e3.TabStop = True
        Me.e3.Text = "+3"
        Me.e3.UseVisualStyleBackColor = True
        '
        'eno
        '
        Me.eno.AutoSize = True
        Me.eno.Location = New System.Drawing.Point(13, 19)
        Me.eno.Name = "eno"
        Me.eno.Size = New System.Drawing.Size(52, 20)
        Me.eno.TabIndex = 0
        Me.eno.Text = "なし"
        Me.eno.UseVisualStyleBackColor = True
        '
        'orderv
        '
        Me.orderv.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.orderv.FormattingEnabled = True
        Me.orderv.ItemHeight = 16
        Me.orderv.Items.AddRange(New Object() {"「打者選択」で", "選択した選手を", "「←入れ替え」で", "オーダーに", "組み込んで", "ください。", " ", " ", " "})
        Me.orderv.Location = New System.Drawing.Point(49, 276)
        Me.orderv.Name = "orderv"
        Me.orderv.Size = New System.Drawing.Size(130, 148)
        Me.orderv.TabIndex = 114
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(49, 244)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 21)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "オーダー"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(470, 244)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 21)
        Me.Label5.TabIndex = 117
        Me.Label5.Text = "オーダー"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(97, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 21)
        Me.Label6.TabIndex = 118
        Me.Label6.Text = "投手"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Pselectv
        '
        Me.Pselectv.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pselectv.FormattingEnabled = True
        Me.Pselectv.Location = New System.Drawing.Point(97, 144)
        Me.Pselectv.Name = "Pselectv"
        Me.Pselectv.Size = New System.Drawing.Size(152, 24)
        Me.Pselectv.TabIndex = 119
        Me.Pselectv.Text = "投手選択"
        '
        'orderh
        '
        Me.orderh.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.orderh.FormattingEnabled = True
        Me.orderh.ItemHeight = 16
        Me.orderh.Items.AddRange(New Object() {"「打者選択」で", "選択した選手を", "「←入れ替え」で", "オーダーに", "組み込んで", "ください。", " ", " ", " "})
        Me.orderh.Location = New System.Drawing.Point(470, 276)
        Me.orderh.Name = "orderh"
        Me.orderh.Size = New System.Drawing.Size(135, 148)
        Me.orderh.TabIndex = 129
        '
        'Pselecth
        '
        Me.Pselecth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Pselecth.FormattingEnabled = True
        Me.Pselecth.Location = New System.Drawing.Point(508, 144)
        Me.Pselecth.Name = "Pselecth"
        Me.Pselecth.Size = New System.Drawing.Size(162, 24)
        Me.Pselecth.TabIndex = 140
        Me.Pselecth.Text = "投手選択"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(508, 120)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(162, 21)
        Me.Label24.TabIndex = 139
        Me.Label24.Text = "投手"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(49, 171)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(251, 21)
        Me.Label25.TabIndex = 141
        Me.Label25.Text = "選択投手データ"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'shityoudav
        '
        Me.shityoudav.BackColor = System.Drawing.Color.White
        Me.shityoudav.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.shityoudav.Location = New System.Drawing.Point(129, 219)
        Me.shityoudav.Mask = "999"
        Me.shityoudav.Name = "shityoudav"
        Me.shityoudav.ReadOnly = True
        Me.shityoudav.Size = New System.Drawing.Size(74, 22)
        Me.shityoudav.TabIndex = 147
        Me.shityoudav.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(129, 195)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 21)
        Me.Label38.TabIndex = 146
        Me.Label38.Text = "被長打率"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'syosikyuv
        '
        Me.syosikyuv.BackColor = System.Drawing.Color.White
        Me.syosikyuv.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.syosikyuv.Location = New System.Drawing.Point(212, 219)
        Me.syosikyuv.Mask = "999"
        Me.syosikyuv.Name = "syosikyuv"
        Me.syosikyuv.ReadOnly = True
        Me.syosikyuv.Size = New System.Drawing.Size(85, 22)
        Me.syosikyuv.TabIndex = 145
        Me.syosikyuv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sdsansinv
        '
        Me.sdsansinv.BackColor = System.Drawing.Color.White
        Me.sdsansinv.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sdsansinv.Location = New System.Drawing.Point(49, 219)
        Me.sdsansinv.Mask = "999"
        Me.sdsansinv.Name = "sdsansinv"
        Me.sdsansinv.ReadOnly = True
        Me.sdsansinv.Size = New System.Drawing.Size(72, 22)
        Me.sdsansinv.TabIndex = 144
        Me.sdsansinv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(209, 195)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 21)
        Me.Label37.TabIndex = 143
        Me.Label37.Text = "与四死球率"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(46, 195)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(75, 21)
        Me.Label36.TabIndex = 142
        Me.Label36.Text = "奪三振率"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'shityodah
        '
        Me.shityodah.BackColor = System.Drawing.Color.White
        Me.shityodah.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.shityodah.Location = New System.Drawing.Point(550, 219)
        Me.shityodah.Mask = "999"
        Me.shityodah.Name = "shityodah"
        Me.shityodah.ReadOnly = True
        Me.shityodah.Size = New System.Drawing.Size(74, 22)
        Me.shityodah.TabIndex = 154
        Me.shityodah.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(550, 195)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(74, 21)
        Me.Label26.TabIndex = 153
        Me.Label26.Text = "被長打率"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'syosikyuh
        '
        Me.syosikyuh.BackColor = System.Drawing.Color.White
        Me.syosikyuh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.syosikyuh.Location = New System.Drawing.Point(633, 219)
        Me.syosikyuh.Mask = "999"
        Me.syosikyuh.Name = "syosikyuh"
        Me.syosikyuh.ReadOnly = True
        Me.syosikyuh.Size = New System.Drawing.Size(85, 22)
        Me.syosikyuh.TabIndex = 152
        Me.syosikyuh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sdsansinh
        '
        Me.sdsansinh.BackColor = System.Drawing.Color.White
        Me.sdsansinh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sdsansinh.Location = New System.Drawing.Point(470, 219)
        Me.sdsansinh.Mask = "999"
        Me.sdsansinh.Name = "sdsansinh"
        Me.sdsansinh.ReadOnly = True
        Me.sdsansinh.Size = New System.Drawing.Size(72, 22)
        Me.sdsansinh.TabIndex = 151
        Me.sdsansinh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(630, 195)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 21)
        Me.Label28.TabIndex = 150
        Me.Label28.Text = "与四死球率"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(467, 195)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 21)
        Me.Label29.TabIndex = 149
        Me.Label29.Text = "奪三振率"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(467, 171)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(251, 21)
        Me.Label30.TabIndex = 148
        Me.Label30.Text = "選択投手データ"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'darituv
        '
        Me.darituv.BackColor = System.Drawing.Color.White
        Me.darituv.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.darituv.Location = New System.Drawing.Point(193, 442)
        Me.darituv.Mask = "999"
        Me.darituv.Name = "darituv"
        Me.darituv.ReadOnly = True
        Me.darituv.Size = New System.Drawing.Size(53, 22)
        Me.darituv.TabIndex = 163
        Me.darituv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(193, 418)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(53, 21)
        Me.Label48.TabIndex = 162
        Me.Label48.Text = "打率"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sansinv
        '
        Me.sansinv.BackColor = System.Drawing.Color.White
        Me.sansinv.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sansinv.Location = New System.Drawing.Point(259, 442)
        Me.sansinv.Mask = "999"
        Me.sansinv.Name = "sansinv"
        Me.sansinv.ReadOnly = True
        Me.sansinv.Size = New System.Drawing.Size(50, 22)
        Me.sansinv.TabIndex = 161
        Me.sansinv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(256, 418)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 21)
        Me.Label40.TabIndex = 160
        Me.Label40.Text = "三振率"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tyoudav
        '
        Me.tyoudav.BackColor = System.Drawing.Color.White
        Me.tyoudav.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tyoudav.Location = New System.Drawing.Point(259, 388)
        Me.tyoudav.Mask = "999"
        Me.tyoudav.Name = "tyoudav"
        Me.tyoudav.ReadOnly = True
        Me.tyoudav.Size = New System.Drawing.Size(50, 22)
        Me.tyoudav.TabIndex = 159
        Me.tyoudav.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'syuturuiv
        '
        Me.syuturuiv.BackColor = System.Drawing.Color.White
        Me.syuturuiv.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.syuturuiv.Location = New System.Drawing.Point(193, 388)
        Me.syuturuiv.Mask = "999"
        Me.syuturuiv.Name = "syuturuiv"
        Me.syuturuiv.ReadOnly = True
        Me.syuturuiv.Size = New System.Drawing.Size(53, 22)
        Me.syuturuiv.TabIndex = 158
        Me.syuturuiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(256, 364)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(72, 21)
        Me.Label41.TabIndex = 157
        Me.Label41.Text = "長打確率"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(190, 364)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(56, 21)
        Me.Label42.TabIndex = 156
        Me.Label42.Text = "出塁率"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(190, 343)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(119, 21)
        Me.Label39.TabIndex = 155
        Me.Label39.Text = "選択打者データ"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'darituh
        '
        Me.darituh.BackColor = System.Drawing.Color.White
        Me.darituh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.darituh.Location = New System.Drawing.Point(614, 442)
        Me.darituh.Mask = "999"
        Me.darituh.Name = "darituh"
        Me.darituh.ReadOnly = True
        Me.darituh.Size = New System.Drawing.Size(53, 22)
        Me.darituh.TabIndex = 172
        Me.darituh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(614, 418)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 21)
        Me.Label3.TabIndex = 171
        Me.Label3.Text = "打率"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sansinh
        '
        Me.sansinh.BackColor = System.Drawing.Color.White
        Me.sansinh.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sansinh.Location = New System.Drawing.Point(680, 442)
        Me.sansinh.Mask = "999"
        Me.sansinh.Name = "sansinh"
        Me.sansinh.ReadOnly = True
        Me.sansinh.Size = New System.Drawing.Size(50, 22)
        Me.sansinh.TabIndex = 170
        Me.sansinh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(677, 418)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(56, 21)
        Me.Label31.TabIndex = 169
        Me.Label31.Text = "三振率"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tyoudah
        '
        Me.tyoudah.BackColor = System.Drawing.Color.White
        Me.tyoudah.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tyoudah.Location = New System.Drawing.Point(680, 388)
        Me.tyoudah.Mask = "999"
        Me.tyoudah.Name = "tyoudah"
        Me.tyoudah.ReadOnly = True
        Me.tyoudah.Size = New System.Drawing.Size(50, 22)
        Me.tyoudah.TabIndex = 168
        Me.tyoudah.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'syuturuih
        '
        Me.syuturuih.BackColor = System.Drawing.Color.White
        Me.syuturuih.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.syuturuih.Location = New System.Drawing.Point(614, 388)
        Me.syuturuih.Mask = "999"
        Me.syuturuih.Name = "syuturuih"
        Me.syuturuih.ReadOnly = True
        Me.syuturuih.Size = New System.Drawing.Size(53, 22)
        Me.syuturuih.TabIndex = 167
        Me.syuturuih.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(677, 364)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(73, 21)
        Me.Label32.TabIndex = 166
        Me.Label32.Text = "長打確率"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(614, 364)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(56, 21)
        Me.Label33.TabIndex = 165
        Me.Label33.Text = "出塁率"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(611, 343)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(119, 21)
        Me.Label34.TabIndex = 164
        Me.Label34.Text = "選択打者データ"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bigin
        '
        Me.bigin.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bigin.Location = New System.Drawing.Point(214, 480)
        Me.bigin.Name = "bigin"
        Me.bigin.Size = New System.Drawing.Size(346, 74)
        Me.bigin.TabIndex = 173
        Me.bigin.Text = "設定終了"
        Me.bigin.UseVisualStyleBackColor = True
        '
        'fselectv
        '
        Me.fselectv.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fselectv.FormattingEnabled = True
        Me.fselectv.Location = New System.Drawing.Point(185, 268)
        Me.fselectv.Name = "fselectv"
        Me.fselectv.Size = New System.Drawing.Size(152, 24)
        Me.fselectv.TabIndex = 175
        Me.fselectv.Text = "打者選択"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(185, 244)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(152, 21)
        Me.Label35.TabIndex = 174
        Me.Label35.Text = "打者"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'fselecth
        '
        Me.fselecth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fselecth.FormattingEnabled = True
        Me.fselecth.Location = New System.Drawing.Point(611, 268)
        Me.fselecth.Name = "fselecth"
        Me.fselecth.Size = New System.Drawing.Size(152, 24)
        Me.fselecth.TabIndex = 177
        Me.fselecth.Text = "打者選択"
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(611, 244)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(152, 21)
        Me.Label43.TabIndex = 176
        Me.Label43.Text = "打者"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'oinv
        '
        Me.oinv.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.oinv.Location = New System.Drawing.Point(193, 307)
        Me.oinv.Name = "oinv"
        Me.oinv.Size = New System.Drawing.Size(116, 30)
        Me.oinv.TabIndex = 178
        Me.oinv.Text = "←入れ替え"
        Me.oinv.UseVisualStyleBackColor = True
        '
        'oinh
        '
        Me.oinh.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.oinh.Location = New System.Drawing.Point(614, 307)
        Me.oinh.Name = "oinh"
        Me.oinh.Size = New System.Drawing.Size(116, 30)
        Me.oinh.TabIndex = 179
        Me.oinh.Text = "←入れ替え"
        Me.oinh.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dv9)
        Me.GroupBox2.Controls.Add(Me.dv8)
        Me.GroupBox2.Controls.Add(Me.dv7)
        Me.GroupBox2.Controls.Add(Me.dv6)
        Me.GroupBox2.Controls.Add(Me.dv5)
        Me.GroupBox2.Controls.Add(Me.dv4)
        Me.GroupBox2.Controls.Add(Me.dv3)
        Me.GroupBox2.Controls.Add(Me.dv2)
        Me.GroupBox2.Controls.Add(Me.dv1)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(5, 219)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(38, 213)
        Me.GroupBox2.TabIndex = 180
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "開始打順"
        '
        'dv9
        '
        Me.dv9.AutoSize = True
        Me.dv9.Location = New System.Drawing.Point(6, 185)
        Me.dv9.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv9.Name = "dv9"
        Me.dv9.Size = New System.Drawing.Size(29, 16)
        Me.dv9.TabIndex = 182
        Me.dv9.Text = "9"
        Me.dv9.UseVisualStyleBackColor = True
        '
        'dv8
        '
        Me.dv8.AutoSize = True
        Me.dv8.Location = New System.Drawing.Point(6, 169)
        Me.dv8.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv8.Name = "dv8"
        Me.dv8.Size = New System.Drawing.Size(29, 16)
        Me.dv8.TabIndex = 182
        Me.dv8.Text = "8"
        Me.dv8.UseVisualStyleBackColor = True
        '
        'dv7
        '
        Me.dv7.AutoSize = True
        Me.dv7.Location = New System.Drawing.Point(6, 153)
        Me.dv7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv7.Name = "dv7"
        Me.dv7.Size = New System.Drawing.Size(29, 16)
        Me.dv7.TabIndex = 182
        Me.dv7.Text = "7"
        Me.dv7.UseVisualStyleBackColor = True
        '
        'dv6
        '
        Me.dv6.AutoSize = True
        Me.dv6.Location = New System.Drawing.Point(6, 137)
        Me.dv6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv6.Name = "dv6"
        Me.dv6.Size = New System.Drawing.Size(29, 16)
        Me.dv6.TabIndex = 182
        Me.dv6.Text = "6"
        Me.dv6.UseVisualStyleBackColor = True
        '
        'dv5
        '
        Me.dv5.AutoSize = True
        Me.dv5.Location = New System.Drawing.Point(6, 121)
        Me.dv5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv5.Name = "dv5"
        Me.dv5.Size = New System.Drawing.Size(29, 16)
        Me.dv5.TabIndex = 182
        Me.dv5.Text = "5"
        Me.dv5.UseVisualStyleBackColor = True
        '
        'dv4
        '
        Me.dv4.AutoSize = True
        Me.dv4.Location = New System.Drawing.Point(6, 105)
        Me.dv4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv4.Name = "dv4"
        Me.dv4.Size = New System.Drawing.Size(29, 16)
        Me.dv4.TabIndex = 182
        Me.dv4.Text = "4"
        Me.dv4.UseVisualStyleBackColor = True
        '
        'dv3
        '
        Me.dv3.AutoSize = True
        Me.dv3.Location = New System.Drawing.Point(6, 89)
        Me.dv3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv3.Name = "dv3"
        Me.dv3.Size = New System.Drawing.Size(29, 16)
        Me.dv3.TabIndex = 181
        Me.dv3.Text = "3"
        Me.dv3.UseVisualStyleBackColor = True
        '
        'dv2
        '
        Me.dv2.AutoSize = True
        Me.dv2.Location = New System.Drawing.Point(6, 73)
        Me.dv2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv2.Name = "dv2"
        Me.dv2.Size = New System.Drawing.Size(29, 16)
        Me.dv2.TabIndex = 1
        Me.dv2.Text = "2"
        Me.dv2.UseVisualStyleBackColor = True
        '
        'dv1
        '
        Me.dv1.AutoSize = True
        Me.dv1.Checked = True
        Me.dv1.Location = New System.Drawing.Point(6, 57)
        Me.dv1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dv1.Name = "dv1"
        Me.dv1.Size = New System.Drawing.Size(29, 16)
        Me.dv1.TabIndex = 0
        Me.dv1.TabStop = True
        Me.dv1.Text = "1"
        Me.dv1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.dh9)
        Me.GroupBox3.Controls.Add(Me.dh8)
        Me.GroupBox3.Controls.Add(Me.dh7)
        Me.GroupBox3.Controls.Add(Me.dh6)
        Me.GroupBox3.Controls.Add(Me.dh5)
        Me.GroupBox3.Controls.Add(Me.dh4)
        Me.GroupBox3.Controls.Add(Me.dh3)
        Me.GroupBox3.Controls.Add(Me.dh2)
        Me.GroupBox3.Controls.Add(Me.dh1)
        Me.GroupBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(427, 219)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(38, 213)
        Me.GroupBox3.TabIndex = 181
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "開始打順"
        '
        'dh9
        '
        Me.dh9.AutoSize = True
        Me.dh9.Location = New System.Drawing.Point(6, 185)
        Me.dh9.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh9.Name = "dh9"
        Me.dh9.Size = New System.Drawing.Size(29, 16)
        Me.dh9.TabIndex = 182
        Me.dh9.Text = "9"
        Me.dh9.UseVisualStyleBackColor = True
        '
        'dh8
        '
        Me.dh8.AutoSize = True
        Me.dh8.Location = New System.Drawing.Point(6, 169)
        Me.dh8.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh8.Name = "dh8"
        Me.dh8.Size = New System.Drawing.Size(29, 16)
        Me.dh8.TabIndex = 182
        Me.dh8.Text = "8"
        Me.dh8.UseVisualStyleBackColor = True
        '
        'dh7
        '
        Me.dh7.AutoSize = True
        Me.dh7.Location = New System.Drawing.Point(6, 153)
        Me.dh7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh7.Name = "dh7"
        Me.dh7.Size = New System.Drawing.Size(29, 16)
        Me.dh7.TabIndex = 182
        Me.dh7.Text = "7"
        Me.dh7.UseVisualStyleBackColor = True
        '
        'dh6
        '
        Me.dh6.AutoSize = True
        Me.dh6.Location = New System.Drawing.Point(6, 137)
        Me.dh6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh6.Name = "dh6"
        Me.dh6.Size = New System.Drawing.Size(29, 16)
        Me.dh6.TabIndex = 182
        Me.dh6.Text = "6"
        Me.dh6.UseVisualStyleBackColor = True
        '
        'dh5
        '
        Me.dh5.AutoSize = True
        Me.dh5.Location = New System.Drawing.Point(6, 121)
        Me.dh5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh5.Name = "dh5"
        Me.dh5.Size = New System.Drawing.Size(29, 16)
        Me.dh5.TabIndex = 182
        Me.dh5.Text = "5"
        Me.dh5.UseVisualStyleBackColor = True
        '
        'dh4
        '
        Me.dh4.AutoSize = True
        Me.dh4.Location = New System.Drawing.Point(6, 105)
        Me.dh4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh4.Name = "dh4"
        Me.dh4.Size = New System.Drawing.Size(29, 16)
        Me.dh4.TabIndex = 182
        Me.dh4.Text = "4"
        Me.dh4.UseVisualStyleBackColor = True
        '
        'dh3
        '
        Me.dh3.AutoSize = True
        Me.dh3.Location = New System.Drawing.Point(6, 89)
        Me.dh3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh3.Name = "dh3"
        Me.dh3.Size = New System.Drawing.Size(29, 16)
        Me.dh3.TabIndex = 181
        Me.dh3.Text = "3"
        Me.dh3.UseVisualStyleBackColor = True
        '
        'dh2
        '
        Me.dh2.AutoSize = True
        Me.dh2.Location = New System.Drawing.Point(6, 73)
        Me.dh2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh2.Name = "dh2"
        Me.dh2.Size = New System.Drawing.Size(29, 16)
        Me.dh2.TabIndex = 1
        Me.dh2.Text = "2"
        Me.dh2.UseVisualStyleBackColor = True
        '
        'dh1
        '
        Me.dh1.AutoSize = True
        Me.dh1.Checked = True
        Me.dh1.Location = New System.Drawing.Point(6, 57)
        Me.dh1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.dh1.Name = "dh1"
        Me.dh1.Size = New System.Drawing.Size(29, 16)
        Me.dh1.TabIndex = 0
        Me.dh1.TabStop = True
        Me.dh1.Text = "1"
        Me.dh1.UseVisualStyleBackColor = True
        '
        'moti
        '
        Me.moti.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.moti.Location = New System.Drawing.Point(15, 480)
        Me.moti.Name = "moti"
        Me.moti.Size = New System.Drawing.Size(114, 74)
        Me.moti.TabIndex = 182
        Me.moti.Text = "タイトルに戻る"
        Me.moti.UseVisualStyleBackColor = True
        '
        'moca
        '
        Me.moca.Enabled = False
        Me.moca.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.moca.Location = New System.Drawing.Point(666, 480)
        Me.moca.Name = "moca"
        Me.moca.Size = New System.Drawing.Size(114, 74)
        Me.moca.TabIndex = 183
        Me.moca.Text = "キャンセル"
        Me.moca.UseVisualStyleBackColor = True
        '
        'counth
        '
        Me.counth.AutoSize = True
        Me.counth.Checked = True
        Me.counth.CheckState = System.Windows.Forms.CheckState.Checked
        Me.counth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.counth.Location = New System.Drawing.Point(344, 144)
        Me.counth.Name = "counth"
        Me.counth.Size = New System.Drawing.Size(111, 20)
        Me.counth.TabIndex = 184
        Me.counth.Text = "カウント補正"
        Me.counth.UseVisualStyleBackColor = True
        '
        'nbh
        '
        Me.nbh.AutoSize = True
        Me.nbh.Checked = True
        Me.nbh.CheckState = System.Windows.Forms.CheckState.Checked
        Me.nbh.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nbh.Location = New System.Drawing.Point(344, 170)
        Me.nbh.Name = "nbh"
        Me.nbh.Size = New System.Drawing.Size(112, 20)
        Me.nbh.TabIndex = 185
        Me.nbh.Text = "次打者補正"
        Me.nbh.UseVisualStyleBackColor = True
        '
        'ready
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.nbh)
        Me.Controls.Add(Me.counth)
        Me.Controls.Add(Me.moca)
        Me.Controls.Add(Me.moti)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.oinh)
        Me.Controls.Add(Me.oinv)
        Me.Controls.Add(Me.fselecth)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.fselectv)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.bigin)
        Me.Controls.Add(Me.darituh)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.sansinh)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.tyoudah)
        Me.Controls.Add(Me.syuturuih)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.darituv)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.sansinv)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.tyoudav)
        Me.Controls.Add(Me.syuturuiv)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.shityodah)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.syosikyuh)
        Me.Controls.Add(Me.sdsansinh)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.shityoudav)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.syosikyuv)
        Me.Controls.Add(Me.sdsansinv)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Pselecth)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.orderh)
        Me.Controls.Add(Me.Pselectv)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.orderv)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.setining)
        Me.Controls.Add(Me.dhari)
        Me.Controls.Add(Me.hteamname)
        Me.Controls.Add(Me.vteamname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label27)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "ready"
        Me.Text = "試合設定"
        Me.setining.ResumeLayout(False)
        Me.setining.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents vteamname As System.Windows.Forms.ComboBox
    Friend WithEvents hteamname As System.Windows.Forms.ComboBox
    Friend WithEvents dhari As System.Windows.Forms.CheckBox
    Friend WithEvents setining As System.Windows.Forms.GroupBox
    Friend WithEvents ining100 As System.Windows.Forms.RadioButton
    Friend WithEvents ining50 As System.Windows.Forms.RadioButton
    Friend WithEvents ining7 As System.Windows.Forms.RadioButton
    Friend WithEvents ining5 As System.Windows.Forms.RadioButton
    Friend WithEvents ining3 As System.Windows.Forms.RadioButton
    Friend WithEvents ining1 As System.Windows.Forms.RadioButton
    Friend WithEvents ining9 As System.Windows.Forms.RadioButton
    Friend WithEvents nini000 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents iningnini As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ee As System.Windows.Forms.RadioButton
    Friend WithEvents e6 As System.Windows.Forms.RadioButton
    Friend WithEvents e3 As System.Windows.Forms.RadioButton
    Friend WithEvents eno As System.Windows.Forms.RadioButton
    Friend WithEvents emu As System.Windows.Forms.RadioButton
    Friend WithEvents orderv As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Pselectv As System.Windows.Forms.ComboBox
    Friend WithEvents orderh As System.Windows.Forms.ListBox
    Friend WithEvents Pselecth As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents shityoudav As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents syosikyuv As System.Windows.Forms.MaskedTextBox
    Friend WithEvents sdsansinv As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents shityodah As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents syosikyuh As System.Windows.Forms.MaskedTextBox
    Friend WithEvents sdsansinh As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents darituv As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents sansinv As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents tyoudav As System.Windows.Forms.MaskedTextBox
    Friend WithEvents syuturuiv As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents darituh As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sansinh As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tyoudah As System.Windows.Forms.MaskedTextBox
    Friend WithEvents syuturuih As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents bigin As System.Windows.Forms.Button
    Friend WithEvents fselectv As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents fselecth As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents oinv As System.Windows.Forms.Button
    Friend WithEvents oinh As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dv3 As System.Windows.Forms.RadioButton
    Friend WithEvents dv2 As System.Windows.Forms.RadioButton
    Friend WithEvents dv1 As System.Windows.Forms.RadioButton
    Friend WithEvents dv9 As System.Windows.Forms.RadioButton
    Friend WithEvents dv8 As System.Windows.Forms.RadioButton
    Friend WithEvents dv7 As System.Windows.Forms.RadioButton
    Friend WithEvents dv6 As System.Windows.Forms.RadioButton
    Friend WithEvents dv5 As System.Windows.Forms.RadioButton
    Friend WithEvents dv4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents dh9 As System.Windows.Forms.RadioButton
    Friend WithEvents dh8 As System.Windows.Forms.RadioButton
    Friend WithEvents dh7 As System.Windows.Forms.RadioButton
    Friend WithEvents dh6 As System.Windows.Forms.RadioButton
    Friend WithEvents dh5 As System.Windows.Forms.RadioButton
    Friend WithEvents dh4 As System.Windows.Forms.RadioButton
    Friend WithEvents dh3 As System.Windows.Forms.RadioButton
    Friend WithEvents dh2 As System.Windows.Forms.RadioButton
    Friend WithEvents dh1 As System.Windows.Forms.RadioButton
    Friend WithEvents moti As System.Windows.Forms.Button
    Friend WithEvents moca As System.Windows.Forms.Button
    Friend WithEvents counth As System.Windows.Forms.CheckBox
    Friend WithEvents nbh As System.Windows.Forms.CheckBox
End Class
