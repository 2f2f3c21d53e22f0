<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class game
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TNv = New System.Windows.Forms.Label()
        Me.i1v = New System.Windows.Forms.Label()
        Me.i2v = New System.Windows.Forms.Label()
        Me.i3v = New System.Windows.Forms.Label()
        Me.i4v = New System.Windows.Forms.Label()
        Me.i5v = New System.Windows.Forms.Label()
        Me.i6v = New System.Windows.Forms.Label()
        Me.i7v = New System.Windows.Forms.Label()
        Me.i8v = New System.Windows.Forms.Label()
        Me.i9v = New System.Windows.Forms.Label()
        Me.i10v = New System.Windows.Forms.Label()
        Me.vscore = New System.Windows.Forms.Label()
        Me.vs = New System.Windows.Forms.Label()
        Me.djv = New System.Windows.Forms.Label()
        Me.TNh = New System.Windows.Forms.Label()
        Me.i1h = New System.Windows.Forms.Label()
        Me.i2h = New System.Windows.Forms.Label()
        Me.i3h = New System.Windows.Forms.Label()
        Me.i4h = New System.Windows.Forms.Label()
        Me.i5h = New System.Windows.Forms.Label()
        Me.i6h = New System.Windows.Forms.Label()
        Me.i7h = New System.Windows.Forms.Label()
        Me.i8h = New System.Windows.Forms.Label()
        Me.i9h = New System.Windows.Forms.Label()
        Me.i10h = New System.Windows.Forms.Label()
        Me.hscore = New System.Windows.Forms.Label()
        Me.hs = New System.Windows.Forms.Label()
        Me.djh = New System.Windows.Forms.Label()
        Me.ining = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ou = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.scount = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.bcount = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ocount = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.kitei = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.entyo = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.picher = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dsansin = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.hityouda = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.yosikyu = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.butter = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.syuturui = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.tyouda = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.daritu = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.sansin = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.nsyuturui = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ntyouda = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.kekka = New System.Windows.Forms.Label()
        Me.ari1 = New System.Windows.Forms.CheckBox()
        Me.ari2 = New System.Windows.Forms.CheckBox()
        Me.ari3 = New System.Windows.Forms.CheckBox()
        Me.result = New System.Windows.Forms.RichTextBox()
        Me.nageru = New System.Windows.Forms.Button()
        Me.sebu = New System.Windows.Forms.Button()
        Me.kotai = New System.Windows.Forms.Button()
        Me.moti = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "チーム"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(170, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "1"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(210, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(250, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 21)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(290, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 21)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "4"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(330, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 21)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "5"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(370, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 21)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(410, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 21)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "7"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(450, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 21)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "8"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(490, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 21)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "9"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(530, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 21)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "10"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(575, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 21)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "計"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(630, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 21)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "安打"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(685, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 21)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "打順"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TNv
        '
        Me.TNv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TNv.Location = New System.Drawing.Point(12, 40)
        Me.TNv.Name = "TNv"
        Me.TNv.Size = New System.Drawing.Size(150, 24)
        Me.TNv.TabIndex = 14
        Me.TNv.Text = "先攻"
        Me.TNv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i1v
        '
        Me.i1v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i1v.Location = New System.Drawing.Point(170, 40)
        Me.i1v.Name = "i1v"
        Me.i1v.Size = New System.Drawing.Size(38, 24)
        Me.i1v.TabIndex = 15
        Me.i1v.Text = ""
        Me.i1v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i2v
        '
        Me.i2v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i2v.Location = New System.Drawing.Point(210, 40)
        Me.i2v.Name = "i2v"
        Me.i2v.Size = New System.Drawing.Size(38, 24)
        Me.i2v.TabIndex = 16
        Me.i2v.Text = ""
        Me.i2v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i3v
        '
        Me.i3v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i3v.Location = New System.Drawing.Point(250, 40)
        Me.i3v.Name = "i3v"
        Me.i3v.Size = New System.Drawing.Size(38, 24)
        Me.i3v.TabIndex = 17
        Me.i3v.Text = ""
        Me.i3v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i4v
        '
        Me.i4v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i4v.Location = New System.Drawing.Point(290, 40)
        Me.i4v.Name = "i4v"
        Me.i4v.Size = New System.Drawing.Size(38, 24)
        Me.i4v.TabIndex = 18
        Me.i4v.Text = ""
        Me.i4v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i5v
        '
        Me.i5v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i5v.Location = New System.Drawing.Point(330, 40)
        Me.i5v.Name = "i5v"
        Me.i5v.Size = New System.Drawing.Size(38, 24)
        Me.i5v.TabIndex = 19
        Me.i5v.Text = ""
        Me.i5v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i6v
        '
        Me.i6v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i6v.Location = New System.Drawing.Point(370, 40)
        Me.i6v.Name = "i6v"
        Me.i6v.Size = New System.Drawing.Size(38, 24)
        Me.i6v.TabIndex = 20
        Me.i6v.Text = ""
        Me.i6v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i7v
        '
        Me.i7v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i7v.Location = New System.Drawing.Point(410, 40)
        Me.i7v.Name = "i7v"
        Me.i7v.Size = New System.Drawing.Size(38, 24)
        Me.i7v.TabIndex = 21
        Me.i7v.Text = ""
        Me.i7v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i8v
        '
        Me.i8v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i8v.Location = New System.Drawing.Point(450, 40)
        Me.i8v.Name = "i8v"
        Me.i8v.Size = New System.Drawing.Size(38, 24)
        Me.i8v.TabIndex = 22
        Me.i8v.Text = ""
        Me.i8v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i9v
        '
        Me.i9v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i9v.Location = New System.Drawing.Point(490, 40)
        Me.i9v.Name = "i9v"
        Me.i9v.Size = New System.Drawing.Size(38, 24)
        Me.i9v.TabIndex = 23
        Me.i9v.Text = ""
        Me.i9v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i10v
        '
        Me.i10v.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i10v.Location = New System.Drawing.Point(530, 40)
        Me.i10v.Name = "i10v"
        Me.i10v.Size = New System.Drawing.Size(38, 24)
        Me.i10v.TabIndex = 24
        Me.i10v.Text = ""
        Me.i10v.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vscore
        '
        Me.vscore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vscore.Location = New System.Drawing.Point(575, 40)
        Me.vscore.Name = "vscore"
        Me.vscore.Size = New System.Drawing.Size(50, 24)
        Me.vscore.TabIndex = 25
        Me.vscore.Text = "0"
        Me.vscore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'vs
        '
        Me.vs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.vs.Location = New System.Drawing.Point(630, 40)
        Me.vs.Name = "vs"
        Me.vs.Size = New System.Drawing.Size(50, 24)
        Me.vs.TabIndex = 26
        Me.vs.Text = "0"
        Me.vs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'djv
        '
        Me.djv.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.djv.Location = New System.Drawing.Point(685, 40)
        Me.djv.Name = "djv"
        Me.djv.Size = New System.Drawing.Size(50, 24)
        Me.djv.TabIndex = 27
        Me.djv.Text = "1"
        Me.djv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TNh
        '
        Me.TNh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TNh.Location = New System.Drawing.Point(12, 68)
        Me.TNh.Name = "TNh"
        Me.TNh.Size = New System.Drawing.Size(150, 24)
        Me.TNh.TabIndex = 28
        Me.TNh.Text = "後攻"
        Me.TNh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i1h
        '
        Me.i1h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i1h.Location = New System.Drawing.Point(170, 68)
        Me.i1h.Name = "i1h"
        Me.i1h.Size = New System.Drawing.Size(38, 24)
        Me.i1h.TabIndex = 29
        Me.i1h.Text = ""
        Me.i1h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i2h
        '
        Me.i2h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i2h.Location = New System.Drawing.Point(210, 68)
        Me.i2h.Name = "i2h"
        Me.i2h.Size = New System.Drawing.Size(38, 24)
        Me.i2h.TabIndex = 30
        Me.i2h.Text = ""
        Me.i2h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i3h
        '
        Me.i3h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i3h.Location = New System.Drawing.Point(250, 68)
        Me.i3h.Name = "i3h"
        Me.i3h.Size = New System.Drawing.Size(38, 24)
        Me.i3h.TabIndex = 31
        Me.i3h.Text = ""
        Me.i3h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i4h
        '
        Me.i4h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i4h.Location = New System.Drawing.Point(290, 68)
        Me.i4h.Name = "i4h"
        Me.i4h.Size = New System.Drawing.Size(38, 24)
        Me.i4h.TabIndex = 32
        Me.i4h.Text = ""
        Me.i4h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i5h
        '
        Me.i5h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i5h.Location = New System.Drawing.Point(330, 68)
        Me.i5h.Name = "i5h"
        Me.i5h.Size = New System.Drawing.Size(38, 24)
        Me.i5h.TabIndex = 33
        Me.i5h.Text = ""
        Me.i5h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i6h
        '
        Me.i6h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i6h.Location = New System.Drawing.Point(370, 68)
        Me.i6h.Name = "i6h"
        Me.i6h.Size = New System.Drawing.Size(38, 24)
        Me.i6h.TabIndex = 34
        Me.i6h.Text = ""
        Me.i6h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i7h
        '
        Me.i7h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i7h.Location = New System.Drawing.Point(410, 68)
        Me.i7h.Name = "i7h"
        Me.i7h.Size = New System.Drawing.Size(38, 24)
        Me.i7h.TabIndex = 35
        Me.i7h.Text = ""
        Me.i7h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i8h
        '
        Me.i8h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i8h.Location = New System.Drawing.Point(450, 68)
        Me.i8h.Name = "i8h"
        Me.i8h.Size = New System.Drawing.Size(38, 24)
        Me.i8h.TabIndex = 36
        Me.i8h.Text = ""
        Me.i8h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i9h
        '
        Me.i9h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i9h.Location = New System.Drawing.Point(490, 68)
        Me.i9h.Name = "i9h"
        Me.i9h.Size = New System.Drawing.Size(38, 24)
        Me.i9h.TabIndex = 37
        Me.i9h.Text = ""
        Me.i9h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'i10h
        '
        Me.i10h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.i10h.Location = New System.Drawing.Point(530, 68)
        Me.i10h.Name = "i10h"
        Me.i10h.Size = New System.Drawing.Size(38, 24)
        Me.i10h.TabIndex = 38
        Me.i10h.Text = ""
        Me.i10h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hscore
        '
        Me.hscore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hscore.Location = New System.Drawing.Point(575, 68)
        Me.hscore.Name = "hscore"
        Me.hscore.Size = New System.Drawing.Size(50, 24)
        Me.hscore.TabIndex = 39
        Me.hscore.Text = "0"
        Me.hscore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hs
        '
        Me.hs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hs.Location = New System.Drawing.Point(630, 68)
        Me.hs.Name = "hs"
        Me.hs.Size = New System.Drawing.Size(50, 24)
        Me.hs.TabIndex = 40
        Me.hs.Text = "0"
        Me.hs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'djh
        '
        Me.djh.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.djh.Location = New System.Drawing.Point(685, 68)
        Me.djh.Name = "djh"
        Me.djh.Size = New System.Drawing.Size(50, 24)
        Me.djh.TabIndex = 41
        Me.djh.Text = "1"
        Me.djh.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ining
        '
        Me.ining.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ining.Location = New System.Drawing.Point(12, 108)
        Me.ining.Name = "ining"
        Me.ining.Size = New System.Drawing.Size(40, 24)
        Me.ining.TabIndex = 42
        Me.ining.Text = "1"
        Me.ining.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(55, 108)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 24)
        Me.Label15.TabIndex = 43
        Me.Label15.Text = "回"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ou
        '
        Me.ou.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ou.Location = New System.Drawing.Point(85, 108)
        Me.ou.Name = "ou"
        Me.ou.Size = New System.Drawing.Size(40, 24)
        Me.ou.TabIndex = 44
        Me.ou.Text = "表"
        Me.ou.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(145, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 24)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "S"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'scount
        '
        Me.scount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.scount.Location = New System.Drawing.Point(170, 108)
        Me.scount.Name = "scount"
        Me.scount.Size = New System.Drawing.Size(30, 24)
        Me.scount.TabIndex = 46
        Me.scount.Text = "0"
        Me.scount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(210, 108)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 24)
        Me.Label17.TabIndex = 47
        Me.Label17.Text = "B"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bcount
        '
        Me.bcount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.bcount.Location = New System.Drawing.Point(235, 108)
        Me.bcount.Name = "bcount"
        Me.bcount.Size = New System.Drawing.Size(30, 24)
        Me.bcount.TabIndex = 48
        Me.bcount.Text = "0"
        Me.bcount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(275, 108)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 24)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "O"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ocount
        '
        Me.ocount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ocount.Location = New System.Drawing.Point(300, 108)
        Me.ocount.Name = "ocount"
        Me.ocount.Size = New System.Drawing.Size(30, 24)
        Me.ocount.TabIndex = 50
        Me.ocount.Text = "0"
        Me.ocount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(590, 108)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 24)
        Me.Label19.TabIndex = 51
        Me.Label19.Text = "規定"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kitei
        '
        Me.kitei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kitei.Location = New System.Drawing.Point(640, 108)
        Me.kitei.Name = "kitei"
        Me.kitei.Size = New System.Drawing.Size(40, 24)
        Me.kitei.TabIndex = 52
        Me.kitei.Text = "9"
        Me.kitei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(685, 108)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 24)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "延長"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'entyo
        '
        Me.entyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entyo.Location = New System.Drawing.Point(735, 108)
        Me.entyo.Name = "entyo"
        Me.entyo.Size = New System.Drawing.Size(45, 24)
        Me.entyo.TabIndex = 54
        Me.entyo.Text = "3"
        Me.entyo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(12, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 24)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "投手"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picher
        '
        Me.picher.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picher.Location = New System.Drawing.Point(75, 148)
        Me.picher.Name = "picher"
        Me.picher.Size = New System.Drawing.Size(170, 24)
        Me.picher.TabIndex = 56
        Me.picher.Text = ""
        Me.picher.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(260, 148)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 24)
        Me.Label22.TabIndex = 57
        Me.Label22.Text = "奪三振率"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dsansin
        '
        Me.dsansin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dsansin.Location = New System.Drawing.Point(335, 148)
        Me.dsansin.Name = "dsansin"
        Me.dsansin.Size = New System.Drawing.Size(45, 24)
        Me.dsansin.TabIndex = 58
        Me.dsansin.Text = ""
        Me.dsansin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(385, 148)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 24)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = "被長打率"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'hityouda
        '
        Me.hityouda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.hityouda.Location = New System.Drawing.Point(460, 148)
        Me.hityouda.Name = "hityouda"
        Me.hityouda.Size = New System.Drawing.Size(45, 24)
        Me.hityouda.TabIndex = 60
        Me.hityouda.Text = ""
        Me.hityouda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(510, 148)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(75, 24)
        Me.Label24.TabIndex = 61
        Me.Label24.Text = "与四球率"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'yosikyu
        '
        Me.yosikyu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.yosikyu.Location = New System.Drawing.Point(585, 148)
        Me.yosikyu.Name = "yosikyu"
        Me.yosikyu.Size = New System.Drawing.Size(45, 24)
        Me.yosikyu.TabIndex = 62
        Me.yosikyu.Text = ""
        Me.yosikyu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(12, 180)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 24)
        Me.Label25.TabIndex = 63
        Me.Label25.Text = "打者"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butter
        '
        Me.butter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.butter.Location = New System.Drawing.Point(75, 180)
        Me.butter.Name = "butter"
        Me.butter.Size = New System.Drawing.Size(170, 24)
        Me.butter.TabIndex = 64
        Me.butter.Text = ""
        Me.butter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(260, 180)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(75, 24)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "出塁率"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'syuturui
        '
        Me.syuturui.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.syuturui.Location = New System.Drawing.Point(335, 180)
        Me.syuturui.Name = "syuturui"
        Me.syuturui.Size = New System.Drawing.Size(45, 24)
        Me.syuturui.TabIndex = 66
        Me.syuturui.Text = ""
        Me.syuturui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(385, 180)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 24)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "長打確率"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tyouda
        '
        Me.tyouda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tyouda.Location = New System.Drawing.Point(460, 180)
        Me.tyouda.Name = "tyouda"
        Me.tyouda.Size = New System.Drawing.Size(45, 24)
        Me.tyouda.TabIndex = 68
        Me.tyouda.Text = ""
        Me.tyouda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(510, 180)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 24)
        Me.Label28.TabIndex = 69
        Me.Label28.Text = "打率"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'daritu
        '
        Me.daritu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.daritu.Location = New System.Drawing.Point(585, 180)
        Me.daritu.Name = "daritu"
        Me.daritu.Size = New System.Drawing.Size(45, 24)
        Me.daritu.TabIndex = 70
        Me.daritu.Text = ""
        Me.daritu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(635, 180)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 24)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = "三振率"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'sansin
        '
        Me.sansin.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sansin.Location = New System.Drawing.Point(710, 180)
        Me.sansin.Name = "sansin"
        Me.sansin.Size = New System.Drawing.Size(45, 24)
        Me.sansin.TabIndex = 72
        Me.sansin.Text = ""
        Me.sansin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(12, 212)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(60, 24)
        Me.Label30.TabIndex = 73
        Me.Label30.Text = "次打者"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(260, 212)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 24)
        Me.Label31.TabIndex = 74
        Me.Label31.Text = "出塁率"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nsyuturui
        '
        Me.nsyuturui.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nsyuturui.Location = New System.Drawing.Point(335, 212)
        Me.nsyuturui.Name = "nsyuturui"
        Me.nsyuturui.Size = New System.Drawing.Size(45, 24)
        Me.nsyuturui.TabIndex = 75
        Me.nsyuturui.Text = ""
        Me.nsyuturui.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(385, 212)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(75, 24)
        Me.Label32.TabIndex = 76
        Me.Label32.Text = "長打確率"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ntyouda
        '
        Me.ntyouda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ntyouda.Location = New System.Drawing.Point(460, 212)
        Me.ntyouda.Name = "ntyouda"
        Me.ntyouda.Size = New System.Drawing.Size(45, 24)
        Me.ntyouda.TabIndex = 77
        Me.ntyouda.Text = ""
        Me.ntyouda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(12, 252)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 30)
        Me.Label33.TabIndex = 78
        Me.Label33.Text = "結果"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kekka
        '
        Me.kekka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.kekka.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kekka.Location = New System.Drawing.Point(75, 252)
        Me.kekka.Name = "kekka"
        Me.kekka.Size = New System.Drawing.Size(467, 30)
        Me.kekka.TabIndex = 79
        Me.kekka.Text = ""
        Me.kekka.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ari1
        '
        Me.ari1.Location = New System.Drawing.Point(360, 108)
        Me.ari1.Name = "ari1"
        Me.ari1.Size = New System.Drawing.Size(70, 24)
        Me.ari1.TabIndex = 80
        Me.ari1.Text = "一塁"
        Me.ari1.UseVisualStyleBackColor = True
        '
        'ari2
        '
        Me.ari2.Location = New System.Drawing.Point(435, 108)
        Me.ari2.Name = "ari2"
        Me.ari2.Size = New System.Drawing.Size(70, 24)
        Me.ari2.TabIndex = 81
        Me.ari2.Text = "二塁"
        Me.ari2.UseVisualStyleBackColor = True
        '
        'ari3
        '
        Me.ari3.Location = New System.Drawing.Point(510, 108)
        Me.ari3.Name = "ari3"
        Me.ari3.Size = New System.Drawing.Size(70, 24)
        Me.ari3.TabIndex = 82
        Me.ari3.Text = "三塁"
        Me.ari3.UseVisualStyleBackColor = True
        '
        'result
        '
        Me.result.Location = New System.Drawing.Point(12, 292)
        Me.result.Name = "result"
        Me.result.ReadOnly = True
        Me.result.Size = New System.Drawing.Size(530, 262)
        Me.result.TabIndex = 83
        Me.result.Text = ""
        '
        'nageru
        '
        Me.nageru.Location = New System.Drawing.Point(560, 292)
        Me.nageru.Name = "nageru"
        Me.nageru.Size = New System.Drawing.Size(220, 100)
        Me.nageru.TabIndex = 84
        Me.nageru.Text = "投球"
        Me.nageru.UseVisualStyleBackColor = True
        '
        'sebu
        '
        Me.sebu.Location = New System.Drawing.Point(560, 402)
        Me.sebu.Name = "sebu"
        Me.sebu.Size = New System.Drawing.Size(220, 45)
        Me.sebu.TabIndex = 85
        Me.sebu.Text = "保存"
        Me.sebu.UseVisualStyleBackColor = True
        '
        'kotai
        '
        Me.kotai.Location = New System.Drawing.Point(560, 456)
        Me.kotai.Name = "kotai"
        Me.kotai.Size = New System.Drawing.Size(220, 45)
        Me.kotai.TabIndex = 86
        Me.kotai.Text = "選手交代"
        Me.kotai.UseVisualStyleBackColor = True
        '
        'moti
        '
        Me.moti.Location = New System.Drawing.Point(560, 510)
        Me.moti.Name = "moti"
        Me.moti.Size = New System.Drawing.Size(220, 45)
        Me.moti.TabIndex = 87
        Me.moti.Text = "タイトルに戻る"
        Me.moti.UseVisualStyleBackColor = True
        '
        'game
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.moti)
        Me.Controls.Add(Me.kotai)
        Me.Controls.Add(Me.sebu)
        Me.Controls.Add(Me.nageru)
        Me.Controls.Add(Me.result)
        Me.Controls.Add(Me.ari3)
        Me.Controls.Add(Me.ari2)
        Me.Controls.Add(Me.ari1)
        Me.Controls.Add(Me.kekka)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.ntyouda)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.nsyuturui)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.sansin)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.daritu)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.tyouda)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.syuturui)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.butter)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.yosikyu)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.hityouda)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.dsansin)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.picher)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.entyo)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.kitei)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.ocount)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.bcount)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.scount)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ou)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ining)
        Me.Controls.Add(Me.djh)
        Me.Controls.Add(Me.hs)
        Me.Controls.Add(Me.hscore)
        Me.Controls.Add(Me.i10h)
        Me.Controls.Add(Me.i9h)
        Me.Controls.Add(Me.i8h)
        Me.Controls.Add(Me.i7h)
        Me.Controls.Add(Me.i6h)
        Me.Controls.Add(Me.i5h)
        Me.Controls.Add(Me.i4h)
        Me.Controls.Add(Me.i3h)
        Me.Controls.Add(Me.i2h)
        Me.Controls.Add(Me.i1h)
        Me.Controls.Add(Me.TNh)
        Me.Controls.Add(Me.djv)
        Me.Controls.Add(Me.vs)
        Me.Controls.Add(Me.vscore)
        Me.Controls.Add(Me.i10v)
        Me.Controls.Add(Me.i9v)
        Me.Controls.Add(Me.i8v)
        Me.Controls.Add(Me.i7v)
        Me.Controls.Add(Me.i6v)
        Me.Controls.Add(Me.i5v)
        Me.Controls.Add(Me.i4v)
        Me.Controls.Add(Me.i3v)
        Me.Controls.Add(Me.i2v)
        Me.Controls.Add(Me.i1v)
        Me.Controls.Add(Me.TNv)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "game"
        Me.Text = "試合"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TNv As System.Windows.Forms.Label
    Friend WithEvents i1v As System.Windows.Forms.Label
    Friend WithEvents i2v As System.Windows.Forms.Label
    Friend WithEvents i3v As System.Windows.Forms.Label
    Friend WithEvents i4v As System.Windows.Forms.Label
    Friend WithEvents i5v As System.Windows.Forms.Label
    Friend WithEvents i6v As System.Windows.Forms.Label
    Friend WithEvents i7v As System.Windows.Forms.Label
    Friend WithEvents i8v As System.Windows.Forms.Label
    Friend WithEvents i9v As System.Windows.Forms.Label
    Friend WithEvents i10v As System.Windows.Forms.Label
    Friend WithEvents vscore As System.Windows.Forms.Label
    Friend WithEvents vs As System.Windows.Forms.Label
    Friend WithEvents djv As System.Windows.Forms.Label
    Friend WithEvents TNh As System.Windows.Forms.Label
    Friend WithEvents i1h As System.Windows.Forms.Label
    Friend WithEvents i2h As System.Windows.Forms.Label
    Friend WithEvents i3h As System.Windows.Forms.Label
    Friend WithEvents i4h As System.Windows.Forms.Label
    Friend WithEvents i5h As System.Windows.Forms.Label
    Friend WithEvents i6h As System.Windows.Forms.Label
    Friend WithEvents i7h As System.Windows.Forms.Label
    Friend WithEvents i8h As System.Windows.Forms.Label
    Friend WithEvents i9h As System.Windows.Forms.Label
    Friend WithEvents i10h As System.Windows.Forms.Label
    Friend WithEvents hscore As System.Windows.Forms.Label
    Friend WithEvents hs As System.Windows.Forms.Label
    Friend WithEvents djh As System.Windows.Forms.Label
    Friend WithEvents ining As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ou As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents scount As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents bcount As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ocount As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents kitei As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents entyo As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents picher As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents dsansin As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents hityouda As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents yosikyu As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents butter As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents syuturui As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents tyouda As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents daritu As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents sansin As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents nsyuturui As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ntyouda As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents kekka As System.Windows.Forms.Label
    Friend WithEvents ari1 As System.Windows.Forms.CheckBox
    Friend WithEvents ari2 As System.Windows.Forms.CheckBox
    Friend WithEvents ari3 As System.Windows.Forms.CheckBox
    Friend WithEvents result As System.Windows.Forms.RichTextBox
    Friend WithEvents nageru As System.Windows.Forms.Button
    Friend WithEvents sebu As System.Windows.Forms.Button
    Friend WithEvents kotai As System.Windows.Forms.Button
    Friend WithEvents moti As System.Windows.Forms.Button
End Class
