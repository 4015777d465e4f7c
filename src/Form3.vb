<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'タイトルとバージョンはアセンブリ情報(.vbproj)から表示します。
    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The title and version are read from the assembly when the form loads, which is why the
        ' designer gives both labels no text.
        Label1.Text = My.Application.Info.Title
        ' Version.ToString joins the parts of the assembly version with dots.
        Label2.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        '
        'Form3
        '
        Me.ClientSize = New System.Drawing.Size(260, 80)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Text = "バージョン情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
