<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class edit1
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ndsansin = New System.Windows.Forms.MaskedTextBox
        Me.nhityo = New System.Windows.Forms.MaskedTextBox
        Me.nyosi = New System.Windows.Forms.MaskedTextBox
        Me.nda = New System.Windows.Forms.MaskedTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.nsyutu = New System.Windows.Forms.MaskedTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.nsansin = New System.Windows.Forms.MaskedTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ntyo = New System.Windows.Forms.MaskedTextBox
        Me.nteamname = New System.Windows.Forms.ComboBox
        Me.editok = New System.Windows.Forms.Button
        Me.npname = New System.Windows.Forms.TextBox
        Me.can = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 21)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "選手名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 21)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "所属チーム"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 21)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "奪三振率"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 21)
        Me.Label4.TabIndex = 79
        Me.Label4.Text = "被長打率"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 21)
        Me.Label5.TabIndex = 80
        Me.Label5.Text = "与四球率"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(215, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 21)
        Me.Label6.TabIndex = 81
        Me.Label6.Text = "打率"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ndsansin
        '
        Me.ndsansin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ndsansin.Location = New System.Drawing.Point(113, 70)
        Me.ndsansin.Mask = "999"
        Me.ndsansin.Name = "ndsansin"
        Me.ndsansin.Size = New System.Drawing.Size(47, 22)
        Me.ndsansin.TabIndex = 82
        Me.ndsansin.Text = "000"
        Me.ndsansin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nhityo
        '
        Me.nhityo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nhityo.Location = New System.Drawing.Point(113, 103)
        Me.nhityo.Mask = "999"
        Me.nhityo.Name = "nhityo"
        Me.nhityo.Size = New System.Drawing.Size(47, 22)
        Me.nhityo.TabIndex = 83
        Me.nhityo.Text = "000"
        Me.nhityo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nyosi
        '
        Me.nyosi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nyosi.Location = New System.Drawing.Point(113, 135)
        Me.nyosi.Mask = "999"
        Me.nyosi.Name = "nyosi"
        Me.nyosi.Size = New System.Drawing.Size(47, 22)
        Me.nyosi.TabIndex = 84
        Me.nyosi.Text = "000"
        Me.nyosi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nda
        '
        Me.nda.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nda.Location = New System.Drawing.Point(316, 128)
        Me.nda.Mask = "999"
        Me.nda.Name = "nda"
        Me.nda.Size = New System.Drawing.Size(47, 22)
        Me.nda.TabIndex = 87
        Me.nda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(215, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 21)
        Me.Label7.TabIndex = 86
        Me.Label7.Text = "長打確率"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nsyutu
        '
        Me.nsyutu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nsyutu.Location = New System.Drawing.Point(316, 70)
        Me.nsyutu.Mask = "999"
        Me.nsyutu.Name = "nsyutu"
        Me.nsyutu.Size = New System.Drawing.Size(47, 22)
        Me.nsyutu.TabIndex = 85
        Me.nsyutu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(215, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 21)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "出塁率"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nsansin
        '
        Me.nsansin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nsansin.Location = New System.Drawing.Point(316, 157)
        Me.nsansin.Mask = "999"
        Me.nsansin.Name = "nsansin"
        Me.nsansin.Size = New System.Drawing.Size(47, 22)
        Me.nsansin.TabIndex = 88
        Me.nsansin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(215, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 21)
        Me.Label9.TabIndex = 90
        Me.Label9.Text = "三振率"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntyo
        '
        Me.ntyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ntyo.Location = New System.Drawing.Point(316, 99)
        Me.ntyo.Mask = "999"
        Me.ntyo.Name = "ntyo"
        Me.ntyo.Size = New System.Drawing.Size(47, 22)
        Me.ntyo.TabIndex = 86
        Me.ntyo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nteamname
        '
        Me.nteamname.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nteamname.FormattingEnabled = True
        Me.nteamname.Location = New System.Drawing.Point(113, 11)
        Me.nteamname.Name = "nteamname"
        Me.nteamname.Size = New System.Drawing.Size(250, 21)
        Me.nteamname.TabIndex = 104
        '
        'editok
        '
        Me.editok.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.editok.Location = New System.Drawing.Point(12, 163)
        Me.editok.Name = "editok"
        Me.editok.Size = New System.Drawing.Size(92, 45)
        Me.editok.TabIndex = 105
        Me.editok.Text = "編集終了"
        Me.editok.UseVisualStyleBackColor = True
        '
        'npname
        '
        Me.npname.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.npname.Location = New System.Drawing.Point(113, 41)
        Me.npname.Name = "npname"
        Me.npname.Size = New System.Drawing.Size(250, 23)
        Me.npname.TabIndex = 106
        '
        'can
        '
        Me.can.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.can.Location = New System.Drawing.Point(110, 163)
        Me.can.Name = "can"
        Me.can.Size = New System.Drawing.Size(92, 45)
        Me.can.TabIndex = 107
        Me.can.Text = "キャンセル"
        Me.can.UseVisualStyleBackColor = True
        '
        'edit1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(385, 216)
        Me.Controls.Add(Me.can)
        Me.Controls.Add(Me.npname)
        Me.Controls.Add(Me.editok)
        Me.Controls.Add(Me.nteamname)
        Me.Controls.Add(Me.ntyo)
        Me.Controls.Add(Me.nsansin)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.nsyutu)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.nda)
        Me.Controls.Add(Me.nyosi)
        Me.Controls.Add(Me.nhityo)
        Me.Controls.Add(Me.ndsansin)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "edit1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "編集"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ndsansin As System.Windows.Forms.MaskedTextBox
    Friend WithEvents nhityo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents nyosi As System.Windows.Forms.MaskedTextBox
    Friend WithEvents nda As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents nsyutu As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents nsansin As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ntyo As System.Windows.Forms.MaskedTextBox
    Friend WithEvents nteamname As System.Windows.Forms.ComboBox
    Friend WithEvents editok As System.Windows.Forms.Button
    Friend WithEvents npname As System.Windows.Forms.TextBox
    Friend WithEvents can As System.Windows.Forms.Button
End Class
