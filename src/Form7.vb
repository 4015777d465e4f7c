<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    'Form1 の setLimitI が既定のインスタンスに書き込むため、閉じても破棄せずに隠します。
    Private Sub Form7_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close started by the user is turned into a hide; closes for other reasons, such
        ' as Application.Exit, go through.
        If e.CloseReason = CloseReason.UserClosing Then
            ' Keeping the instance keeps its label texts, so reopening from the menu shows the
            ' last values at once.
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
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
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ALimitI2 = New System.Windows.Forms.Label()
        Me.ALimitI35 = New System.Windows.Forms.Label()
        Me.ALimitI55 = New System.Windows.Forms.Label()
        Me.ALimitI8 = New System.Windows.Forms.Label()
        Me.ALimitI14 = New System.Windows.Forms.Label()
        Me.ALimitI22 = New System.Windows.Forms.Label()
        Me.ALimitI38 = New System.Windows.Forms.Label()
        Me.ALimitI60 = New System.Windows.Forms.Label()
        Me.ALimitI100 = New System.Windows.Forms.Label()
        Me.ALimitI150 = New System.Windows.Forms.Label()
        Me.ALimitI200 = New System.Windows.Forms.Label()
        Me.ALimitI250 = New System.Windows.Forms.Label()
        Me.ALimitI325 = New System.Windows.Forms.Label()
        Me.ALimitI400 = New System.Windows.Forms.Label()
        Me.ALimitI500 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Text = "許容電流(A)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 36)
        Me.Label2.Text = "2.0 mm²"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 56)
        Me.Label3.Text = "3.5 mm²"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 76)
        Me.Label4.Text = "5.5 mm²"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 96)
        Me.Label5.Text = "8 mm²"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 116)
        Me.Label6.Text = "14 mm²"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 136)
        Me.Label7.Text = "22 mm²"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(20, 156)
        Me.Label8.Text = "38 mm²"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(20, 176)
        Me.Label9.Text = "60 mm²"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 196)
        Me.Label10.Text = "100 mm²"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(20, 216)
        Me.Label11.Text = "150 mm²"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 236)
        Me.Label12.Text = "200 mm²"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 256)
        Me.Label13.Text = "250 mm²"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 276)
        Me.Label14.Text = "325 mm²"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 296)
        Me.Label15.Text = "400 mm²"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 316)
        Me.Label16.Text = "500 mm²"
        '
        'ALimitI2
        '
        Me.ALimitI2.Location = New System.Drawing.Point(90, 34)
        Me.ALimitI2.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI35
        '
        Me.ALimitI35.Location = New System.Drawing.Point(90, 54)
        Me.ALimitI35.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI55
        '
        Me.ALimitI55.Location = New System.Drawing.Point(90, 74)
        Me.ALimitI55.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI8
        '
        Me.ALimitI8.Location = New System.Drawing.Point(90, 94)
        Me.ALimitI8.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI14
        '
        Me.ALimitI14.Location = New System.Drawing.Point(90, 114)
        Me.ALimitI14.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI22
        '
        Me.ALimitI22.Location = New System.Drawing.Point(90, 134)
        Me.ALimitI22.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI38
        '
        Me.ALimitI38.Location = New System.Drawing.Point(90, 154)
        Me.ALimitI38.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI60
        '
        Me.ALimitI60.Location = New System.Drawing.Point(90, 174)
        Me.ALimitI60.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI100
        '
        Me.ALimitI100.Location = New System.Drawing.Point(90, 194)
        Me.ALimitI100.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI150
        '
        Me.ALimitI150.Location = New System.Drawing.Point(90, 214)
        Me.ALimitI150.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI150.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI200
        '
        Me.ALimitI200.Location = New System.Drawing.Point(90, 234)
        Me.ALimitI200.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI250
        '
        Me.ALimitI250.Location = New System.Drawing.Point(90, 254)
        Me.ALimitI250.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI250.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI325
        '
        Me.ALimitI325.Location = New System.Drawing.Point(90, 274)
        Me.ALimitI325.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI325.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI400
        '
        Me.ALimitI400.Location = New System.Drawing.Point(90, 294)
        Me.ALimitI400.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI400.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ALimitI500
        '
        Me.ALimitI500.Location = New System.Drawing.Point(90, 314)
        Me.ALimitI500.Size = New System.Drawing.Size(50, 18)
        Me.ALimitI500.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form7
        '
        Me.ClientSize = New System.Drawing.Size(170, 340)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ALimitI2)
        Me.Controls.Add(Me.ALimitI35)
        Me.Controls.Add(Me.ALimitI55)
        Me.Controls.Add(Me.ALimitI8)
        Me.Controls.Add(Me.ALimitI14)
        Me.Controls.Add(Me.ALimitI22)
        Me.Controls.Add(Me.ALimitI38)
        Me.Controls.Add(Me.ALimitI60)
        Me.Controls.Add(Me.ALimitI100)
        Me.Controls.Add(Me.ALimitI150)
        Me.Controls.Add(Me.ALimitI200)
        Me.Controls.Add(Me.ALimitI250)
        Me.Controls.Add(Me.ALimitI325)
        Me.Controls.Add(Me.ALimitI400)
        Me.Controls.Add(Me.ALimitI500)
        Me.Text = "グラフ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label2 to Label16 caption the fifteen cross-sections from 2.0 to 500 mm², one row every 20
    ''' pixels from y = 36.
    ''' </summary>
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
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' ALimitI2 to ALimitI500 hold the allowable current for the size in their name, with the
    ''' decimal point dropped (ALimitI35 sits on the 3.5 mm² row). Each sits 2 pixels above its
    ''' caption row, starts empty and is right-aligned so the figures line up.
    ''' </summary>
    Friend WithEvents ALimitI2 As System.Windows.Forms.Label
    Friend WithEvents ALimitI35 As System.Windows.Forms.Label
    Friend WithEvents ALimitI55 As System.Windows.Forms.Label
    Friend WithEvents ALimitI8 As System.Windows.Forms.Label
    Friend WithEvents ALimitI14 As System.Windows.Forms.Label
    Friend WithEvents ALimitI22 As System.Windows.Forms.Label
    Friend WithEvents ALimitI38 As System.Windows.Forms.Label
    Friend WithEvents ALimitI60 As System.Windows.Forms.Label
    Friend WithEvents ALimitI100 As System.Windows.Forms.Label
    Friend WithEvents ALimitI150 As System.Windows.Forms.Label
    Friend WithEvents ALimitI200 As System.Windows.Forms.Label
    Friend WithEvents ALimitI250 As System.Windows.Forms.Label
    Friend WithEvents ALimitI325 As System.Windows.Forms.Label
    Friend WithEvents ALimitI400 As System.Windows.Forms.Label
    Friend WithEvents ALimitI500 As System.Windows.Forms.Label
End Class
