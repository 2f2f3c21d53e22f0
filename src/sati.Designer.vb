<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class sati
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
        Me.pns = New System.Windows.Forms.ListBox()
        Me.yoname = New System.Windows.Forms.TextBox()
        Me.ns = New System.Windows.Forms.Button()
        Me.wari = New System.Windows.Forms.MaskedTextBox()
        Me.ijo = New System.Windows.Forms.RadioButton()
        Me.ika = New System.Windows.Forms.RadioButton()
        Me.komoku = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dss = New System.Windows.Forms.ListBox()
        Me.hityos = New System.Windows.Forms.ListBox()
        Me.yosis = New System.Windows.Forms.ListBox()
        Me.das = New System.Windows.Forms.ListBox()
        Me.tyos = New System.Windows.Forms.ListBox()
        Me.syutus = New System.Windows.Forms.ListBox()
        Me.ss = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.modo = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.sts = New System.Windows.Forms.Button()
        Me.stn = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'pns
        '
        Me.pns.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pns.FormattingEnabled = True
        Me.pns.HorizontalScrollbar = True
        Me.pns.ItemHeight = 16
        Me.pns.Items.AddRange(New Object() {"上の条件を", "入力して", "ボタンを押すと", "ここに", "検索結果が", "表示されます。"})
        Me.pns.Location = New System.Drawing.Point(12, 196)
        Me.pns.Name = "pns"
        Me.pns.ScrollAlwaysVisible = True
        Me.pns.Size = New System.Drawing.Size(113, 356)
        Me.pns.TabIndex = 109
        '
        'yoname
        '
        Me.yoname.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yoname.Location = New System.Drawing.Point(12, 35)
        Me.yoname.Name = "yoname"
        Me.yoname.Size = New System.Drawing.Size(221, 23)
        Me.yoname.TabIndex = 112
        '
        'ns
        '
        Me.ns.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ns.Location = New System.Drawing.Point(12, 64)
        Me.ns.Name = "ns"
        Me.ns.Size = New System.Drawing.Size(221, 24)
        Me.ns.TabIndex = 114
        Me.ns.Text = "選手名を検索する"
        Me.ns.UseVisualStyleBackColor = True
        '
        'wari
        '
        Me.wari.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.wari.Location = New System.Drawing.Point(387, 44)
        Me.wari.Mask = "999"
        Me.wari.Name = "wari"
        Me.wari.Size = New System.Drawing.Size(47, 23)
        Me.wari.TabIndex = 115
        Me.wari.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ijo
        '
        Me.ijo.AutoSize = True
        Me.ijo.Checked = True
        Me.ijo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ijo.Location = New System.Drawing.Point(451, 35)
        Me.ijo.Name = "ijo"
        Me.ijo.Size = New System.Drawing.Size(58, 20)
        Me.ijo.TabIndex = 67
        Me.ijo.TabStop = True
        Me.ijo.Text = "以上"
        Me.ijo.UseVisualStyleBackColor = True
        '
        'ika
        '
        Me.ika.AutoSize = True
        Me.ika.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ika.Location = New System.Drawing.Point(451, 61)
        Me.ika.Name = "ika"
        Me.ika.Size = New System.Drawing.Size(58, 20)
        Me.ika.TabIndex = 123
        Me.ika.Text = "以下"
        Me.ika.UseVisualStyleBackColor = True
        '
        'komoku
        '
        Me.komoku.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.komoku.FormattingEnabled = True
        Me.komoku.Items.AddRange(New Object() {"奪三振率", "被長打率", "与死四球率", "打率", "長打確率", "出塁率", "三振率"})
        Me.komoku.Location = New System.Drawing.Point(279, 44)
        Me.komoku.Name = "komoku"
        Me.komoku.Size = New System.Drawing.Size(95, 24)
        Me.komoku.TabIndex = 123
        Me.komoku.Text = "奪三振率"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(276, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 21)
        Me.Label1.TabIndex = 124
        Me.Label1.Text = "項目別検索"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(275, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(230, 55)
        Me.Button1.TabIndex = 125
        Me.Button1.Text = "設定した項目と条件で検索"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 172)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 21)
        Me.Label2.TabIndex = 126
        Me.Label2.Text = "名前と所属"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(131, 174)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 21)
        Me.Label4.TabIndex = 127
        Me.Label4.Text = "奪三振率"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(220, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 21)
        Me.Label5.TabIndex = 128
        Me.Label5.Text = "被長打率"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(314, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 21)
        Me.Label6.TabIndex = 129
        Me.Label6.Text = "与死四球率"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(405, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 21)
        Me.Label7.TabIndex = 130
        Me.Label7.Text = "打率"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(502, 174)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 21)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "長打確率"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(596, 174)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 21)
        Me.Label9.TabIndex = 132
        Me.Label9.Text = "出塁率"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(690, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 21)
        Me.Label10.TabIndex = 133
        Me.Label10.Text = "三振率"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dss
        '
        Me.dss.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dss.FormattingEnabled = True
        Me.dss.ItemHeight = 16
        Me.dss.Items.AddRange(New Object() {" "})
        Me.dss.Location = New System.Drawing.Point(126, 196)
        Me.dss.Name = "dss"
        Me.dss.ScrollAlwaysVisible = True
        Me.dss.Size = New System.Drawing.Size(88, 340)
        Me.dss.TabIndex = 135
        '
        'hityos
        '
        Me.hityos.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hityos.FormattingEnabled = True
        Me.hityos.ItemHeight = 16
        Me.hityos.Items.AddRange(New Object() {" "})
        Me.hityos.Location = New System.Drawing.Point(220, 196)
        Me.hityos.Name = "hityos"
        Me.hityos.ScrollAlwaysVisible = True
        Me.hityos.Size = New System.Drawing.Size(88, 340)
        Me.hityos.TabIndex = 136
        '
        'yosis
        '
        Me.yosis.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yosis.FormattingEnabled = True
        Me.yosis.ItemHeight = 16
        Me.yosis.Items.AddRange(New Object() {" "})
        Me.yosis.Location = New System.Drawing.Point(314, 196)
        Me.yosis.Name = "yosis"
        Me.yosis.ScrollAlwaysVisible = True
        Me.yosis.Size = New System.Drawing.Size(88, 340)
        Me.yosis.TabIndex = 137
        '
        'das
        '
        Me.das.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.das.FormattingEnabled = True
        Me.das.ItemHeight = 16
        Me.das.Items.AddRange(New Object() {" "})
        Me.das.Location = New System.Drawing.Point(408, 196)
        Me.das.Name = "das"
        Me.das.ScrollAlwaysVisible = True
        Me.das.Size = New System.Drawing.Size(88, 340)
        Me.das.TabIndex = 138
        '
        'tyos
        '
        Me.tyos.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tyos.FormattingEnabled = True
        Me.tyos.ItemHeight = 16
        Me.tyos.Items.AddRange(New Object() {" "})
        Me.tyos.Location = New System.Drawing.Point(502, 196)
        Me.tyos.Name = "tyos"
        Me.tyos.ScrollAlwaysVisible = True
        Me.tyos.Size = New System.Drawing.Size(88, 340)
        Me.tyos.TabIndex = 139
        '
        'syutus
        '
        Me.syutus.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.syutus.FormattingEnabled = True
        Me.syutus.ItemHeight = 16
        Me.syutus.Items.AddRange(New Object() {" "})
        Me.syutus.Location = New System.Drawing.Point(596, 196)
        Me.syutus.Name = "syutus"
        Me.syutus.ScrollAlwaysVisible = True
        Me.syutus.Size = New System.Drawing.Size(88, 340)
        Me.syutus.TabIndex = 140
        '
        'ss
        '
        Me.ss.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ss.FormattingEnabled = True
        Me.ss.ItemHeight = 16
        Me.ss.Items.AddRange(New Object() {" "})
        Me.ss.Location = New System.Drawing.Point(690, 196)
        Me.ss.Name = "ss"
        Me.ss.ScrollAlwaysVisible = True
        Me.ss.Size = New System.Drawing.Size(88, 340)
        Me.ss.TabIndex = 141
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 21)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "選手名検索"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'modo
        '
        Me.modo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.modo.Location = New System.Drawing.Point(547, 90)
        Me.modo.Name = "modo"
        Me.modo.Size = New System.Drawing.Size(230, 55)
        Me.modo.TabIndex = 143
        Me.modo.Text = "エディットに戻る"
        Me.modo.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 21)
        Me.Label11.TabIndex = 146
        Me.Label11.Text = "チーム検索"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sts
        '
        Me.sts.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sts.Location = New System.Drawing.Point(12, 146)
        Me.sts.Name = "sts"
        Me.sts.Size = New System.Drawing.Size(221, 24)
        Me.sts.TabIndex = 145
        Me.sts.Text = "同じチームの選手を検索する"
        Me.sts.UseVisualStyleBackColor = True
        '
        'stn
        '
        Me.stn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.stn.FormattingEnabled = True
        Me.stn.Location = New System.Drawing.Point(12, 115)
        Me.stn.Name = "stn"
        Me.stn.Size = New System.Drawing.Size(221, 21)
        Me.stn.TabIndex = 147
        '
        'sati
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.stn)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.sts)
        Me.Controls.Add(Me.modo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ss)
        Me.Controls.Add(Me.syutus)
        Me.Controls.Add(Me.tyos)
        Me.Controls.Add(Me.das)
        Me.Controls.Add(Me.yosis)
        Me.Controls.Add(Me.hityos)
        Me.Controls.Add(Me.dss)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ika)
        Me.Controls.Add(Me.komoku)
        Me.Controls.Add(Me.ijo)
        Me.Controls.Add(Me.wari)
        Me.Controls.Add(Me.ns)
        Me.Controls.Add(Me.yoname)
        Me.Controls.Add(Me.pns)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "sati"
        Me.Text = "検索"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pns As System.Windows.Forms.ListBox
    Friend WithEvents yoname As System.Windows.Forms.TextBox
    Friend WithEvents ns As System.Windows.Forms.Button
    Friend WithEvents wari As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ijo As System.Windows.Forms.RadioButton
    Friend WithEvents ika As System.Windows.Forms.RadioButton
    Friend WithEvents komoku As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dss As System.Windows.Forms.ListBox
    Friend WithEvents hityos As System.Windows.Forms.ListBox
    Friend WithEvents yosis As System.Windows.Forms.ListBox
    Friend WithEvents das As System.Windows.Forms.ListBox
    Friend WithEvents tyos As System.Windows.Forms.ListBox
    Friend WithEvents syutus As System.Windows.Forms.ListBox
    Friend WithEvents ss As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents modo As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sts As System.Windows.Forms.Button
    Friend WithEvents stn As System.Windows.Forms.ComboBox
End Class
