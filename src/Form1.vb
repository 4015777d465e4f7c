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
    Friend WithEvents rgbTR As System.Windows.Forms.RadioButton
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
