<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class title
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
        Me.components = New System.ComponentModel.Container()
        Me.siai = New System.Windows.Forms.Button()
        Me.goedit = New System.Windows.Forms.Button()
        Me.syuryo = New System.Windows.Forms.Button()
        Me.gameload = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'siai
        '
        Me.siai.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.siai.Location = New System.Drawing.Point(185, 339)
        Me.siai.Name = "siai"
        Me.siai.Size = New System.Drawing.Size(297, 45)
        Me.siai.TabIndex = 66
        Me.siai.Text = "試合モード"
        Me.siai.UseVisualStyleBackColor = True
        '
        'goedit
        '
        Me.goedit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.goedit.Location = New System.Drawing.Point(185, 441)
        Me.goedit.Name = "goedit"
        Me.goedit.Size = New System.Drawing.Size(297, 45)
        Me.goedit.TabIndex = 67
        Me.goedit.Text = "エディットモード"
        Me.goedit.UseVisualStyleBackColor = True
        '
        'syuryo
        '
        Me.syuryo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.syuryo.Location = New System.Drawing.Point(185, 492)
        Me.syuryo.Name = "syuryo"
        Me.syuryo.Size = New System.Drawing.Size(297, 45)
        Me.syuryo.TabIndex = 68
        Me.syuryo.Text = "ゲーム終了"
        Me.syuryo.UseVisualStyleBackColor = True
        '
        'gameload
        '
        Me.gameload.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gameload.Location = New System.Drawing.Point(185, 390)
        Me.gameload.Name = "gameload"
        Me.gameload.Size = New System.Drawing.Size(297, 45)
        Me.gameload.TabIndex = 69
        Me.gameload.Text = "試合再開"
        Me.gameload.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(488, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(292, 21)
        Me.Label2.TabIndex = 80
        Me.Label2.Text = "試合をシミュレートするモードです。"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(485, 402)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(295, 21)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "試合モードで保存したところから再開します。"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(491, 453)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(289, 21)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "チームや選手を編集するモードです。"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(491, 504)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(289, 21)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "ゲームを終了します。"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Weltron Urban", 99.74999!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(106, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(547, 151)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Base Ball"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Weltron Urban", 99.74999!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(517, 159)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(238, 151)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "Sim"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'title
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.gameload)
        Me.Controls.Add(Me.syuryo)
        Me.Controls.Add(Me.goedit)
        Me.Controls.Add(Me.siai)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "title"
        Me.Text = "メニュー"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents siai As System.Windows.Forms.Button
    Friend WithEvents goedit As System.Windows.Forms.Button
    Friend WithEvents syuryo As System.Windows.Forms.Button
    Friend WithEvents gameload As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
