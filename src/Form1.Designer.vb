<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'プライベート変数宣言
    Private sngOffsetValueY(17) As Integer      '目盛の座標格納用
    ''' <summary>
    ''' A Byte counter holds 0 to 255. Going past 255 raises an OverflowException under the default
    ''' overflow checking.
    ''' </summary>
    Private bytNullErrorCount As Byte           '入力未入力項目のカウント用変数
    ''' <summary>
    ''' This counter has the same 0 to 255 limit as the one above.
    ''' </summary>
    Private bytLogicErrorCount As Byte          '入力間違い項目のカウント用変数
    ''' <summary>
    ''' The number in the declaration is the upper index, so this holds eight strings, indices 0 to
    ''' 7.
    ''' </summary>
    Private strErrorNullString(7) As String     '入力項目用文字列格納変数
    Private strMessage As String                'エラーメッセージ作成用変数
    ''' <summary>
    ''' A Byte keeps only whole numbers from 0 to 255, so a fractional value assigned here is
    ''' rounded on conversion, and anything out of range throws.
    ''' </summary>
    Private bytStdDropV As Byte = 0            '標準電圧格納変数
    ''' <summary>
    ''' This holds fifteen entries, indices 0 to 14.
    ''' </summary>
    Private intSelectLimitI(14) As Integer      '電流制限値格納用

    ''' <summary>
    ''' InitializeComponent must run before any control field is used. Until it does, every
    ''' WithEvents field below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when reached from the finalizer, and then the contained
            ' components are left alone. The Nothing check is needed because components is only
            ' set if something assigns it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form still releases its handle and child controls
            ' even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.終了XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.表示VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.許容電圧降下表TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.電線別許容電流表IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.電動機電流入力MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.グラフGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.公式SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.入力チェックCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ソフトウェアについてSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.バージョン情報VToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rdbe = New System.Windows.Forms.RadioButton()
        Me.rdbA = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rdbTR = New System.Windows.Forms.RadioButton()
        Me.rdbLS = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cobK = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtK = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cobV = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nudL = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nudI = New System.Windows.Forms.NumericUpDown()
        Me.chkMotor = New System.Windows.Forms.CheckBox()
        Me.cobMotor = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cobA = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudeP = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cobCondition = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txteV = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cobCable = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtLimitI = New System.Windows.Forms.TextBox()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbleV = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbleP = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblDropVJudge = New System.Windows.Forms.Label()
        Me.lblStdeV = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblLimitIJudge = New System.Windows.Forms.Label()
        Me.lblStdLimitI = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblcalcA = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblsetA = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblableL = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblableI = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.nudL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudeP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.表示VToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Size = New System.Drawing.Size(354, 24)
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        '表示VToolStripMenuItem
        '
        Me.表示VToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.許容電圧降下表TToolStripMenuItem, Me.電線別許容電流表IToolStripMenuItem, Me.電動機電流入力MToolStripMenuItem, Me.グラフGToolStripMenuItem, Me.公式SToolStripMenuItem})
        Me.表示VToolStripMenuItem.Text = "表示(&V)"
        '
        '許容電圧降下表TToolStripMenuItem
        '
        Me.許容電圧降下表TToolStripMenuItem.Text = "許容電圧降下表(&T)"
        '
        '電線別許容電流表IToolStripMenuItem
        '
        Me.電線別許容電流表IToolStripMenuItem.Text = "電線別許容電流表(&I)"
        '
        '電動機電流入力MToolStripMenuItem
        '
        Me.電動機電流入力MToolStripMenuItem.Text = "電動機電流入力(&M)"
        '
        'グラフGToolStripMenuItem
        '
        Me.グラフGToolStripMenuItem.Text = "グラフ(&G)"
        '
        '公式SToolStripMenuItem
        '
        Me.公式SToolStripMenuItem.Text = "公式(&S)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.入力チェックCToolStripMenuItem})
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        '入力チェックCToolStripMenuItem
        '
        Me.入力チェックCToolStripMenuItem.Text = "入力チェック(&C)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ソフトウェアについてSToolStripMenuItem, Me.バージョン情報VToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'ソフトウェアについてSToolStripMenuItem
        '
        Me.ソフトウェアについてSToolStripMenuItem.Text = "ソフトウェアについて(&S)"
        '
        'バージョン情報VToolStripMenuItem
        '
        Me.バージョン情報VToolStripMenuItem.Text = "バージョン情報(&V)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdbe)
        Me.GroupBox3.Controls.Add(Me.rdbA)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 27)
        Me.GroupBox3.Size = New System.Drawing.Size(168, 62)
        Me.GroupBox3.Text = "計算種別"
        '
        'rdbe
        '
        Me.rdbe.AutoSize = True
        Me.rdbe.Checked = True
        Me.rdbe.Location = New System.Drawing.Point(10, 17)
        Me.rdbe.Text = "降下電圧計算"
        '
        'rdbA
        '
        Me.rdbA.AutoSize = True
        Me.rdbA.Location = New System.Drawing.Point(10, 38)
        Me.rdbA.Text = "断面積計算"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdbTR)
        Me.GroupBox4.Controls.Add(Me.rdbLS)
        Me.GroupBox4.Location = New System.Drawing.Point(180, 27)
        Me.GroupBox4.Size = New System.Drawing.Size(168, 62)
        Me.GroupBox4.Text = "受電方式"
        '
        'rdbTR
        '
        Me.rdbTR.AutoSize = True
        Me.rdbTR.Checked = True
        Me.rdbTR.Location = New System.Drawing.Point(10, 17)
        Me.rdbTR.Text = "変圧器2次(高圧受電)"
        '
        'rdbLS
        '
        Me.rdbLS.AutoSize = True
        Me.rdbLS.Location = New System.Drawing.Point(10, 38)
        Me.rdbLS.Text = "低圧受電"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cobK)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtK)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.cobV)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.nudL)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.nudI)
        Me.GroupBox1.Controls.Add(Me.chkMotor)
        Me.GroupBox1.Controls.Add(Me.cobMotor)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.cobA)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.nudeP)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cobCondition)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txteV)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.cobCable)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtLimitI)
        Me.GroupBox1.Controls.Add(Me.btnCalc)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox1.Size = New System.Drawing.Size(342, 218)
        Me.GroupBox1.Text = "入力"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Text = "配電方式"
        '
        'cobK
        '
        Me.cobK.Items.AddRange(New Object() {"1φ2W", "1φ3W", "3φ3W", "3φ4W", "DC2W", "DC3W"})
        Me.cobK.Location = New System.Drawing.Point(88, 20)
        Me.cobK.Size = New System.Drawing.Size(76, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(178, 24)
        Me.Label2.Text = "定数K"
        '
        'txtK
        '
        Me.txtK.Location = New System.Drawing.Point(258, 20)
        Me.txtK.ReadOnly = True
        Me.txtK.Size = New System.Drawing.Size(76, 20)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 52)
        Me.Label3.Text = "配電電圧(V)"
        '
        'cobV
        '
        Me.cobV.Items.AddRange(New Object() {"100", "105", "110", "200", "210", "220", "400", "420", "440"})
        Me.cobV.Location = New System.Drawing.Point(88, 48)
        Me.cobV.Size = New System.Drawing.Size(76, 20)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(178, 52)
        Me.Label4.Text = "電線長(m)"
        '
        'nudL
        '
        Me.nudL.Location = New System.Drawing.Point(258, 48)
        Me.nudL.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudL.Size = New System.Drawing.Size(76, 20)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 80)
        Me.Label5.Text = "電流(A)"
        '
        'nudI
        '
        Me.nudI.DecimalPlaces = 1
        Me.nudI.Location = New System.Drawing.Point(88, 76)
        Me.nudI.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudI.Size = New System.Drawing.Size(76, 20)
        '
        'chkMotor
        '
        Me.chkMotor.AutoSize = True
        Me.chkMotor.Location = New System.Drawing.Point(178, 78)
        Me.chkMotor.Text = "電動機"
        '
        'cobMotor
        '
        Me.cobMotor.Enabled = False
        Me.cobMotor.Location = New System.Drawing.Point(240, 76)
        Me.cobMotor.Size = New System.Drawing.Size(64, 20)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(308, 80)
        Me.Label6.Text = "kW"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(8, 108)
        Me.Label7.Text = "断面積(mm²)"
        '
        'cobA
        '
        Me.cobA.Items.AddRange(New Object() {"2", "3.5", "5.5", "8", "14", "22", "38", "60", "100", "150", "200", "250", "325", "400", "500"})
        Me.cobA.Location = New System.Drawing.Point(88, 104)
        Me.cobA.Size = New System.Drawing.Size(76, 20)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(178, 108)
        Me.Label8.Text = "降下電圧(%)"
        '
        'nudeP
        '
        Me.nudeP.DecimalPlaces = 1
        Me.nudeP.Enabled = False
        Me.nudeP.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudeP.Location = New System.Drawing.Point(258, 104)
        Me.nudeP.Size = New System.Drawing.Size(76, 20)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(8, 136)
        Me.Label10.Text = "布設条件"
        '
        'cobCondition
        '
        Me.cobCondition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobCondition.Items.AddRange(New Object() {"気中", "暗渠", "VE管", "架空"})
        Me.cobCondition.Location = New System.Drawing.Point(88, 132)
        Me.cobCondition.Size = New System.Drawing.Size(76, 20)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(178, 136)
        Me.Label9.Text = "降下電圧(V)"
        '
        'txteV
        '
        Me.txteV.Enabled = False
        Me.txteV.Location = New System.Drawing.Point(258, 132)
        Me.txteV.Size = New System.Drawing.Size(76, 20)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(8, 164)
        Me.Label12.Text = "電線種別"
        '
        'cobCable
        '
        Me.cobCable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cobCable.Items.AddRange(New Object() {"VV2C", "VV3C", "CV2C", "CV3C", "CVT"})
        Me.cobCable.Location = New System.Drawing.Point(88, 160)
        Me.cobCable.Size = New System.Drawing.Size(76, 20)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(178, 164)
        Me.Label13.Text = "許容電流(A)"
        '
        'txtLimitI
        '
        Me.txtLimitI.Location = New System.Drawing.Point(258, 160)
        Me.txtLimitI.ReadOnly = True
        Me.txtLimitI.Size = New System.Drawing.Size(76, 20)
        '
        'btnCalc
        '
        Me.btnCalc.Enabled = False
        Me.btnCalc.Location = New System.Drawing.Point(258, 188)
        Me.btnCalc.Size = New System.Drawing.Size(76, 26)
        Me.btnCalc.Text = "計算"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.lbleV)
        Me.GroupBox2.Controls.Add(Me.Label37)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.lbleP)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.lblDropVJudge)
        Me.GroupBox2.Controls.Add(Me.lblStdeV)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.lblLimitIJudge)
        Me.GroupBox2.Controls.Add(Me.lblStdLimitI)
        Me.GroupBox2.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.lblcalcA)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.lblsetA)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.lblableL)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.lblableI)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 314)
        Me.GroupBox2.Size = New System.Drawing.Size(342, 124)
        Me.GroupBox2.Text = "計算結果"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 20)
        Me.Label14.Text = "降下電圧"
        '
        'lbleV
        '
        Me.lbleV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbleV.Location = New System.Drawing.Point(88, 18)
        Me.lbleV.Size = New System.Drawing.Size(52, 18)
        Me.lbleV.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(142, 20)
        Me.Label37.Text = "V"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(172, 20)
        Me.Label15.Text = "降下率"
        '
        'lbleP
        '
        Me.lbleP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbleP.Location = New System.Drawing.Point(252, 18)
        Me.lbleP.Size = New System.Drawing.Size(52, 18)
        Me.lbleP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(306, 20)
        Me.Label38.Text = "%"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 42)
        Me.Label16.Text = "降下判定(%)"
        '
        'lblDropVJudge
        '
        Me.lblDropVJudge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDropVJudge.Location = New System.Drawing.Point(88, 40)
        Me.lblDropVJudge.Size = New System.Drawing.Size(52, 18)
        Me.lblDropVJudge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStdeV
        '
        Me.lblStdeV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStdeV.Location = New System.Drawing.Point(142, 40)
        Me.lblStdeV.Size = New System.Drawing.Size(28, 18)
        Me.lblStdeV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(172, 42)
        Me.Label17.Text = "電流判定(A)"
        '
        'lblLimitIJudge
        '
        Me.lblLimitIJudge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLimitIJudge.Location = New System.Drawing.Point(250, 40)
        Me.lblLimitIJudge.Size = New System.Drawing.Size(52, 18)
        Me.lblLimitIJudge.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStdLimitI
        '
        Me.lblStdLimitI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblStdLimitI.Location = New System.Drawing.Point(304, 40)
        Me.lblStdLimitI.Size = New System.Drawing.Size(34, 18)
        Me.lblStdLimitI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 62)
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.LineShape() {Me.LineShape3})
        Me.ShapeContainer2.Size = New System.Drawing.Size(336, 8)
        '
        'LineShape3
        '
        Me.LineShape3.X1 = 5
        Me.LineShape3.X2 = 331
        Me.LineShape3.Y1 = 4
        Me.LineShape3.Y2 = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 76)
        Me.Label18.Text = "計算断面積"
        '
        'lblcalcA
        '
        Me.lblcalcA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcalcA.Location = New System.Drawing.Point(88, 74)
        Me.lblcalcA.Size = New System.Drawing.Size(52, 18)
        Me.lblcalcA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(142, 76)
        Me.Label39.Text = "mm²"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(172, 76)
        Me.Label19.Text = "選定断面積"
        '
        'lblsetA
        '
        Me.lblsetA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblsetA.Location = New System.Drawing.Point(252, 74)
        Me.lblsetA.Size = New System.Drawing.Size(52, 18)
        Me.lblsetA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(306, 76)
        Me.Label40.Text = "mm²"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 98)
        Me.Label20.Text = "許容電線長"
        '
        'lblableL
        '
        Me.lblableL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblableL.Location = New System.Drawing.Point(88, 96)
        Me.lblableL.Size = New System.Drawing.Size(52, 18)
        Me.lblableL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(142, 98)
        Me.Label41.Text = "m"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(172, 98)
        Me.Label21.Text = "許容電流"
        '
        'lblableI
        '
        Me.lblableI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblableI.Location = New System.Drawing.Point(252, 96)
        Me.lblableI.Size = New System.Drawing.Size(52, 18)
        Me.lblableI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(306, 98)
        Me.Label42.Text = "A"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 467)
        Me.StatusStrip1.Size = New System.Drawing.Size(354, 22)
        '
        'ToolStripStatusLabel1
        '
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 496)
        Me.Label22.Text = "公式"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(20, 528)
        Me.Label23.Text = "e ="
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(52, 516)
        Me.Label24.Text = "K × L × I"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(52, 540)
        Me.Label25.Text = "1000 × A"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(180, 496)
        Me.Label43.Text = "K : 配電方式による定数"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(190, 514)
        Me.Label31.Text = "35.6"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(226, 514)
        Me.Label32.Text = "1φ2W, DC2W"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(190, 532)
        Me.Label33.Text = "30.8"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(226, 532)
        Me.Label34.Text = "3φ3W"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(190, 550)
        Me.Label35.Text = "17.8"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(226, 550)
        Me.Label36.Text = "1φ3W, DC3W, 3φ4W"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(16, 576)
        Me.Label26.Text = "e"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(180, 576)
        Me.Label28.Text = "L"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(16, 594)
        Me.Label30.Text = "I"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(180, 594)
        Me.Label46.Text = "A"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(30, 576)
        Me.Label27.Text = "降下電圧(V)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(194, 576)
        Me.Label29.Text = "電線長(m)"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(30, 594)
        Me.Label44.Text = "電流(A)"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(194, 594)
        Me.Label47.Text = "断面積(mm²)"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 484)
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.LineShape() {Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(354, 60)
        '
        'LineShape1
        '
        Me.LineShape1.X1 = 6
        Me.LineShape1.X2 = 348
        Me.LineShape1.Y1 = 4
        Me.LineShape1.Y2 = 4
        '
        'LineShape2
        '
        Me.LineShape2.X1 = 50
        Me.LineShape2.X2 = 112
        Me.LineShape2.Y1 = 52
        Me.LineShape2.Y2 = 52
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(354, 489)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Text = "電圧降下計算"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.nudL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudeP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses attach to them. Assigning a different
    ''' control to one of these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cobV As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cobK As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdbA As System.Windows.Forms.RadioButton
    Friend WithEvents rdbe As System.Windows.Forms.RadioButton
    Friend WithEvents cobA As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents 表示VToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 許容電圧降下表TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblsetA As System.Windows.Forms.Label
    Friend WithEvents lbleP As System.Windows.Forms.Label
    Friend WithEvents lblcalcA As System.Windows.Forms.Label
    Friend WithEvents lbleV As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents txteV As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtK As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblableI As System.Windows.Forms.Label
    Friend WithEvents lblableL As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtLimitI As System.Windows.Forms.TextBox
    Friend WithEvents 電線別許容電流表IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 電動機電流入力MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ソフトウェアについてSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents nudeP As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudI As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents chkMotor As System.Windows.Forms.CheckBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lblDropVJudge As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents cobMotor As System.Windows.Forms.ComboBox
    Friend WithEvents cobCondition As System.Windows.Forms.ComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents cobCable As System.Windows.Forms.ComboBox
    Friend WithEvents rdbTR As System.Windows.Forms.RadioButton
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents lblLimitIJudge As System.Windows.Forms.Label
    Friend WithEvents rdbLS As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 入力チェックCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblStdLimitI As System.Windows.Forms.Label
    Friend WithEvents lblStdeV As System.Windows.Forms.Label
    Friend WithEvents 公式SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents グラフGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
