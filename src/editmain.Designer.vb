<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class editmain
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
        Me.Label27 = New System.Windows.Forms.Label()
        Me.team1 = New System.Windows.Forms.ListBox()
        Me.nteam = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editend = New System.Windows.Forms.Button()
        Me.newT = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.plist1 = New System.Windows.Forms.ListBox()
        Me.plist2 = New System.Windows.Forms.ListBox()
        Me.sebu = New System.Windows.Forms.Button()
        Me.rodo = New System.Windows.Forms.Button()
        Me.team2 = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.moveL = New System.Windows.Forms.Button()
        Me.moveR = New System.Windows.Forms.Button()
        Me.newP = New System.Windows.Forms.Button()
        Me.edit = New System.Windows.Forms.Button()
        Me.delP = New System.Windows.Forms.Button()
        Me.TNameC = New System.Windows.Forms.Button()
        Me.kensaku = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 9)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(700, 21)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "エディットしたいチームを選んでください。新規チーム作成はチーム名を入力して「新規」ボタンを押してください。"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'team1
        '
        Me.team1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.team1.FormattingEnabled = True
        Me.team1.ItemHeight = 16
        Me.team1.Location = New System.Drawing.Point(15, 73)
        Me.team1.Name = "team1"
        Me.team1.ScrollAlwaysVisible = True
        Me.team1.Size = New System.Drawing.Size(148, 484)
        Me.team1.TabIndex = 73
        '
        'nteam
        '
        Me.nteam.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nteam.Location = New System.Drawing.Point(450, 44)
        Me.nteam.Name = "nteam"
        Me.nteam.Size = New System.Drawing.Size(262, 23)
        Me.nteam.TabIndex = 74
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(349, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 21)
        Me.Label1.TabIndex = 75
        Me.Label1.Text = "新チーム名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'editend
        '
        Me.editend.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.editend.Location = New System.Drawing.Point(680, 70)
        Me.editend.Name = "editend"
        Me.editend.Size = New System.Drawing.Size(100, 35)
        Me.editend.TabIndex = 76
        Me.editend.Text = "編集終了"
        Me.editend.UseVisualStyleBackColor = True
        '
        'newT
        '
        Me.newT.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.newT.Location = New System.Drawing.Point(503, 70)
        Me.newT.Name = "newT"
        Me.newT.Size = New System.Drawing.Size(62, 35)
        Me.newT.TabIndex = 77
        Me.newT.Text = "新規"
        Me.newT.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(358, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 21)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "選択チーム１選手一覧"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(592, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 21)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "選択チーム２選手一覧"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plist1
        '
        Me.plist1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.plist1.FormattingEnabled = True
        Me.plist1.ItemHeight = 16
        Me.plist1.Items.AddRange(New Object() {"「選択チーム１」リストから", "チームを選ぶと", "所属選手名が", "表示されます。", "", "選手を選択して", "「→」を押すと", "選択チーム２に", "選手を移動します。", "", "新しく選手を作成する", "ときは「新規」を", "押してください。", "", "選手の能力を編集", "するときは", "編集したい選手を", "選択して「編集」を", "押してください。", "能力編集用の", "フォームが開きます。"})
        Me.plist1.Location = New System.Drawing.Point(358, 150)
        Me.plist1.Name = "plist1"
        Me.plist1.ScrollAlwaysVisible = True
        Me.plist1.Size = New System.Drawing.Size(168, 404)
        Me.plist1.TabIndex = 81
        '
        'plist2
        '
        Me.plist2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.plist2.FormattingEnabled = True
        Me.plist2.ItemHeight = 16
        Me.plist2.Items.AddRange(New Object() {"「選択チーム２」リストから", "チームを選ぶと", "所属選手名が", "表示されます。", "", "選手を選択して", "「←」を押すと", "選択チーム１に", "選手を移動します。", "", "選手を削除するときは", "削除したい選手を", "選択して「削除」を", "押してください。", "", "新規、編集、削除の", "対象になるのは", "選択チーム１で", "選択された選手", "になります。", "", "「検索」を押すと選手を", "名前などの条件で", "検索したり、一覧する", "ことができます。"})
        Me.plist2.Location = New System.Drawing.Point(595, 150)
        Me.plist2.Name = "plist2"
        Me.plist2.ScrollAlwaysVisible = True
        Me.plist2.Size = New System.Drawing.Size(168, 404)
        Me.plist2.TabIndex = 82
        '
        'sebu
        '
        Me.sebu.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sebu.Location = New System.Drawing.Point(433, 70)
        Me.sebu.Name = "sebu"
        Me.sebu.Size = New System.Drawing.Size(64, 35)
        Me.sebu.TabIndex = 83
        Me.sebu.Text = "保存"
        Me.sebu.UseVisualStyleBackColor = True
        '
        'rodo
        '
        Me.rodo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rodo.Location = New System.Drawing.Point(361, 70)
        Me.rodo.Name = "rodo"
        Me.rodo.Size = New System.Drawing.Size(66, 35)
        Me.rodo.TabIndex = 84
        Me.rodo.Text = "読込"
        Me.rodo.UseVisualStyleBackColor = True
        '
        'team2
        '
        Me.team2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.team2.FormattingEnabled = True
        Me.team2.ItemHeight = 16
        Me.team2.Location = New System.Drawing.Point(180, 73)
        Me.team2.Name = "team2"
        Me.team2.ScrollAlwaysVisible = True
        Me.team2.Size = New System.Drawing.Size(148, 484)
        Me.team2.TabIndex = 85
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(151, 21)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "選択チーム１"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(180, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(151, 21)
        Me.Label5.TabIndex = 87
        Me.Label5.Text = "選択チーム２"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'moveL
        '
        Me.moveL.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.moveL.Location = New System.Drawing.Point(532, 358)
        Me.moveL.Name = "moveL"
        Me.moveL.Size = New System.Drawing.Size(57, 35)
        Me.moveL.TabIndex = 88
        Me.moveL.Text = "←"
        Me.moveL.UseVisualStyleBackColor = True
        '
        'moveR
        '
        Me.moveR.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.moveR.Location = New System.Drawing.Point(532, 235)
        Me.moveR.Name = "moveR"
        Me.moveR.Size = New System.Drawing.Size(57, 35)
        Me.moveR.TabIndex = 89
        Me.moveR.Text = "→"
        Me.moveR.UseVisualStyleBackColor = True
        '
        'newP
        '
        Me.newP.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.newP.Location = New System.Drawing.Point(532, 276)
        Me.newP.Name = "newP"
        Me.newP.Size = New System.Drawing.Size(57, 35)
        Me.newP.TabIndex = 90
        Me.newP.Text = "新規"
        Me.newP.UseVisualStyleBackColor = True
        '
        'edit
        '
        Me.edit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.edit.Location = New System.Drawing.Point(532, 317)
        Me.edit.Name = "edit"
        Me.edit.Size = New System.Drawing.Size(57, 35)
        Me.edit.TabIndex = 91
        Me.edit.Text = "編集"
        Me.edit.UseVisualStyleBackColor = True
        '
        'delP
        '
        Me.delP.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.delP.Location = New System.Drawing.Point(532, 440)
        Me.delP.Name = "delP"
        Me.delP.Size = New System.Drawing.Size(57, 35)
        Me.delP.TabIndex = 92
        Me.delP.Text = "削除"
        Me.delP.UseVisualStyleBackColor = True
        '
        'TNameC
        '
        Me.TNameC.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TNameC.Location = New System.Drawing.Point(571, 70)
        Me.TNameC.Name = "TNameC"
        Me.TNameC.Size = New System.Drawing.Size(103, 35)
        Me.TNameC.TabIndex = 94
        Me.TNameC.Text = "チーム名変更"
        Me.TNameC.UseVisualStyleBackColor = True
        '
        'kensaku
        '
        Me.kensaku.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kensaku.Location = New System.Drawing.Point(532, 150)
        Me.kensaku.Name = "kensaku"
        Me.kensaku.Size = New System.Drawing.Size(57, 35)
        Me.kensaku.TabIndex = 95
        Me.kensaku.Text = "検索"
        Me.kensaku.UseVisualStyleBackColor = True
        '
        'editmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.kensaku)
        Me.Controls.Add(Me.TNameC)
        Me.Controls.Add(Me.delP)
        Me.Controls.Add(Me.edit)
        Me.Controls.Add(Me.newP)
        Me.Controls.Add(Me.moveR)
        Me.Controls.Add(Me.moveL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.team2)
        Me.Controls.Add(Me.rodo)
        Me.Controls.Add(Me.sebu)
        Me.Controls.Add(Me.plist2)
        Me.Controls.Add(Me.plist1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.newT)
        Me.Controls.Add(Me.editend)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nteam)
        Me.Controls.Add(Me.team1)
        Me.Controls.Add(Me.Label27)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "editmain"
        Me.Text = "エディットメイン"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents team1 As System.Windows.Forms.ListBox
    Friend WithEvents nteam As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editend As System.Windows.Forms.Button
    Friend WithEvents newT As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents plist1 As System.Windows.Forms.ListBox
    Friend WithEvents plist2 As System.Windows.Forms.ListBox
    Friend WithEvents sebu As System.Windows.Forms.Button
    Friend WithEvents rodo As System.Windows.Forms.Button
    Friend WithEvents team2 As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents moveL As System.Windows.Forms.Button
    Friend WithEvents moveR As System.Windows.Forms.Button
    Friend WithEvents newP As System.Windows.Forms.Button
    Friend WithEvents edit As System.Windows.Forms.Button
    Friend WithEvents delP As System.Windows.Forms.Button
    Friend WithEvents TNameC As System.Windows.Forms.Button
    Friend WithEvents kensaku As System.Windows.Forms.Button
End Class
