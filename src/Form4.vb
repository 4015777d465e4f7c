<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Text = "電線の電圧降下を計算するプログラムです。" & vbCrLf & "降下電圧計算: 配電方式・電圧・電線長・電流・断面積から" & vbCrLf & "　降下電圧(V)と降下率(%)を求めます。" & vbCrLf & "断面積計算: 許容する降下電圧(%)から必要な断面積を求め、" & vbCrLf & "　規格の断面積を選定します。" & vbCrLf & "結果は許容電圧降下と電線の許容電流で判定します。" & vbCrLf & "使い方: 全項目を入力し、ツール > 入力チェックの後、計算を押します。"
        '
        'Form4
        '
        Me.ClientSize = New System.Drawing.Size(420, 140)
        Me.Controls.Add(Me.Label1)
        Me.Text = "ソフトウェアについて"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Label1 holds all of the help text, and AutoSize fits it to the lines split by vbCrLf.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
