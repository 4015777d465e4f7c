' Main form of a voltage-drop and cable cross-section tool. It collects the inputs: distribution
' system, voltage, length, current, either a cross-section or a drop percentage, laying condition,
' cable type and an optional motor kW. Selection handlers keep derived boxes such as txtK, txteV
' and the motor kW list in step with the inputs. Hover handlers write a hint into the class-level
' strMessage field and the status bar, and leave handlers blank it. The calculate button is gated:
' CheckInputData fills class-level error counters and the strErrorNullString slots, and only a run
' that finds no error enables btnCalc, whose click calls calcstart.
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once when the form loads, so the size and default inputs below are in place before the
    ''' user touches anything.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        FormLoadProcess()

    End Sub

    ''' <summary>
    ''' Application.Exit closes every open form of the application, including any of the secondary
    ''' forms opened from the menu.
    ''' </summary>
    Private Sub 終了XToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' These menu handlers open other forms through their default instances with Show, which is
    ''' modeless, so this form stays usable while they are open.
    ''' </summary>
    Private Sub 許容電圧降下表TToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 許容電圧降下表TToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub 電線別許容電流表IToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 電線別許容電流表IToolStripMenuItem.Click
        Form6.Show()

    End Sub

    Private Sub 電動機電流入力MToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 電動機電流入力MToolStripMenuItem.Click
        Form5.Show()
    End Sub

    Private Sub グラフGToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles グラフGToolStripMenuItem.Click

        Form7.Show()
    End Sub

    Private Sub ソフトウェアについてSToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ソフトウェアについてSToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub バージョン情報VToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles バージョン情報VToolStripMenuItem.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' The menu item's Checked state doubles as the toggle flag that ShowStd reads.
    ''' </summary>
    Private Sub 公式SToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 公式SToolStripMenuItem.Click

        ShowStd()


    End Sub


    ''' <summary>
    ''' This is the only route to enabling btnCalc, which the check disables at its start and
    ''' re-enables only on success.
    ''' </summary>
    Private Sub 入力チェックCToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles 入力チェックCToolStripMenuItem.Click
        ' 入力チェック 
        CheckInputData()
    End Sub



    Private Sub Form1_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested

    End Sub



    ''' <summary>
    ''' Each MouseEnter handler stores its hint in the shared strMessage field and then passes that
    ''' field to strShowMessage; the matching MouseLeave handler calls ClearMsg.
    ''' </summary>
    Private Sub GroupBox3_MouseEnter(sender As System.Object, e As System.EventArgs) Handles GroupBox3.MouseEnter
        strMessage = "降下電圧計算/断面積計算の何れかを選択下さい。"
        Call strShowMessage(strMessage)

    End Sub

    Private Sub rdbe_MouseEnter(sender As System.Object, e As System.EventArgs) Handles rdbe.MouseEnter
        strMessage = "降下電圧計算/断面積計算の何れかを選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub rdbA_MouseEnter(sender As System.Object, e As System.EventArgs) Handles rdbA.MouseEnter
        strMessage = "降下電圧計算/断面積計算の何れかを選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub GroupBox4_MouseEnter(sender As System.Object, e As System.EventArgs) Handles GroupBox4.MouseEnter
        strMessage = "変圧器2次(高圧)/低圧受電の何れかを選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub rdbTR_MouseEnter(sender As System.Object, e As System.EventArgs) Handles rdbTR.MouseEnter
        strMessage = "変圧器2次(高圧)/低圧受電の何れかを選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub rdbLS_MouseEnter(sender As System.Object, e As System.EventArgs) Handles rdbLS.MouseEnter
        strMessage = "変圧器2次(高圧)/低圧受電の何れかを選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub cobK_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cobK.MouseEnter
        strMessage = "配電方式を選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub cobV_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cobV.MouseEnter
        strMessage = "配電電圧を選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub nudL_MouseEnter(sender As System.Object, e As System.EventArgs) Handles nudL.MouseEnter
        strMessage = "電線長(m)を数値入力下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub nudI_MouseEnter(sender As System.Object, e As System.EventArgs) Handles nudI.MouseEnter
        strMessage = "電流(A)を数値入力下さい。"
        Call strShowMessage(strMessage)
    End Sub

    ''' <summary>
    ''' The hint appears only while the combo is enabled, which depends on the calculation mode
    ''' chosen in categorichange.
    ''' </summary>
    Private Sub cobA_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cobA.MouseEnter
        If cobA.Enabled Then
            strMessage = "断面積を選択下さい。"
            Call strShowMessage(strMessage)
        End If
    End Sub

    Private Sub nudeP_MouseEnter(sender As System.Object, e As System.EventArgs) Handles nudeP.MouseEnter
        If nudeP.Enabled Then
            strMessage = "降下電圧(%)を数値入力下さい。"
            Call strShowMessage(strMessage)
        End If
    End Sub

    Private Sub cobCondition_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cobCondition.MouseEnter
        strMessage = "布設条件を選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub cobCable_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cobCable.MouseEnter
        strMessage = "電線種別を選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub chkMotor_MouseEnter(sender As System.Object, e As System.EventArgs) Handles chkMotor.MouseEnter
        strMessage = "電動機電流入力時チェック下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub cobMotor_MouseEnter(sender As System.Object, e As System.EventArgs) Handles cobMotor.MouseEnter
        strMessage = "電動機容量kW選択下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub btnCalc_MouseEnter(sender As System.Object, e As System.EventArgs) Handles btnCalc.MouseEnter

        strMessage = "全入力完了後ツールメニュー--入力チェック実施下さい。"
        Call strShowMessage(strMessage)
    End Sub

    Private Sub GroupBox3_MouseLeave(sender As System.Object, e As System.EventArgs) Handles GroupBox3.MouseLeave

        ClearMsg()
    End Sub

    Private Sub GroupBox4_MouseLeave(sender As System.Object, e As System.EventArgs) Handles GroupBox4.MouseLeave

        ClearMsg()
    End Sub
    Private Sub rdbe_MouseLeave(sender As System.Object, e As System.EventArgs) Handles rdbe.MouseLeave


        ClearMsg()

    End Sub

    Private Sub rdbA_MouseLeave(sender As System.Object, e As System.EventArgs) Handles rdbA.MouseLeave


        ClearMsg()

    End Sub

    Private Sub rdbTR_MouseLeave(sender As System.Object, e As System.EventArgs) Handles rdbTR.MouseLeave


        ClearMsg()

    End Sub

    Private Sub rdbLS_MouseLeave(sender As System.Object, e As System.EventArgs) Handles rdbLS.MouseLeave


        ClearMsg()

    End Sub


    Private Sub cobK_MouseLeave(sender As System.Object, e As System.EventArgs) Handles cobK.MouseLeave


        ClearMsg()

    End Sub

    Private Sub cobV_MouseLeave(sender As System.Object, e As System.EventArgs) Handles cobV.MouseLeave

        ClearMsg()

    End Sub

    Private Sub nudL_MouseLeave(sender As System.Object, e As System.EventArgs) Handles nudL.MouseLeave

        ClearMsg()

    End Sub

    Private Sub nudI_MouseLeave(sender As System.Object, e As System.EventArgs) Handles nudI.MouseLeave

        ClearMsg()

    End Sub

    ''' <summary>
    ''' Clears only when enabled, mirroring the guard on MouseEnter, so a disabled combo neither
    ''' writes nor erases the status bar.
    ''' </summary>
    Private Sub cobA_MouseLeave(sender As System.Object, e As System.EventArgs) Handles cobA.MouseLeave
        If cobA.Enabled Then

            ClearMsg()
        End If
    End Sub

    Private Sub nudeP_MouseLeave(sender As System.Object, e As System.EventArgs) Handles nudeP.MouseLeave
        If nudeP.Enabled Then

            ClearMsg()
        End If
    End Sub

    Private Sub cobCondition_MouseLeave(sender As System.Object, e As System.EventArgs) Handles cobCondition.MouseLeave

        ClearMsg()
    End Sub

    Private Sub cobCable_MouseLeave(sender As System.Object, e As System.EventArgs) Handles cobCable.MouseLeave

        ClearMsg()
    End Sub

    Private Sub chkMotor_MouseLeave(sender As System.Object, e As System.EventArgs) Handles chkMotor.MouseLeave

        ClearMsg()
    End Sub

    Private Sub cobMotor_MouseLeave(sender As System.Object, e As System.EventArgs) Handles cobMotor.MouseLeave


        ClearMsg()

    End Sub

    Private Sub btnCalc_MouseLeave(sender As System.Object, e As System.EventArgs) Handles btnCalc.MouseLeave

        ClearMsg()
    End Sub

    ''' <summary>
    ''' Both mode radio buttons route to one routine, which reads rdbA.Checked to decide which
    ''' inputs to enable.
    ''' </summary>
    Private Sub rdbA_Click(sender As System.Object, e As System.EventArgs) Handles rdbA.Click

        Call categorichange()
    End Sub

    Private Sub rdbe_Click(sender As System.Object, e As System.EventArgs) Handles rdbe.Click
        Call categorichange()
    End Sub

    ''' <summary>
    ''' The motor kW list depends on the system, so it is rebuilt after k is updated.
    ''' </summary>
    Private Sub cobK_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cobK.SelectedIndexChanged

        Call setK()
        Call EnabledSelectMotorKw()
    End Sub

    ''' <summary>
    ''' The voltage feeds both the drop voltage in txteV and the motor kW list, so both are
    ''' refreshed.
    ''' </summary>
    Private Sub cobV_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cobV.SelectedIndexChanged

        Call setDropVoltage()
        Call EnabledSelectMotorKw()
    End Sub

    ''' <summary>
    ''' The drop voltage follows both the percentage and the voltage selection.
    ''' </summary>
    Private Sub nudeP_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nudeP.ValueChanged

        Call setDropVoltage()

    End Sub

    Private Sub chkMotor_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkMotor.CheckedChanged

        Call EnabledSelectMotorKw()
    End Sub

    Private Sub cobMotor_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cobMotor.SelectedIndexChanged
        Call setMotorKw()
    End Sub

    ''' <summary>
    ''' Cross-section, cable type and laying condition all call setLimitI, so a change to any one of
    ''' the three re-runs it.
    ''' </summary>
    Private Sub cobA_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cobA.SelectedIndexChanged

        Call setLimitI()
    End Sub


    Private Sub cobCable_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cobCable.SelectedIndexChanged

        Call setLimitI()
    End Sub

    Private Sub cobCondition_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cobCondition.SelectedIndexChanged
        Call setLimitI()
    End Sub

    ''' <summary>
    ''' Reachable only after a successful input check, because btnCalc stays disabled otherwise.
    ''' </summary>
    Private Sub btnCalc_Click(sender As System.Object, e As System.EventArgs) Handles btnCalc.Click
        Call calcstart()

    End Sub
#Region "Form Load Process"
    ''' <summary>
    ''' Sets the default layout and inputs. The defaults pass the checks below: 3φ3W at 200 is not
    ''' below 200, and length 9 and current 3 are non-zero.
    ''' </summary>
    Private Sub FormLoadProcess()
        With Me
            ' 528 is the collapsed height that ShowStd also uses, so the form starts in the state
            ' matching the unchecked menu item.
            .Size = New Size(370, 528)

        End With
        strMessage = "入力完了後ツールメニューより入力チェックを選択してください"
        Call strShowMessage(strMessage)
        ' 配電方式
        cobK.Text = "3φ3W"
        ' 配電電圧
        cobV.Text = "200"
        ' 電線長(m)
        nudL.Value = 9
        ' 電流(A)
        nudI.Value = 3
        ' 断面積 
        cobA.Text = "2"
        ' 布設条件
        cobCondition.Text = "VE管"
        ' 電線種別
        cobCable.Text = "CV2C"

    End Sub

#End Region

    ''' <summary>
    ''' Switches the form height between 690 when the menu item is checked and 528 when it is not,
    ''' keeping the width at 370.
    ''' </summary>
    Private Sub ShowStd()

        If 公式SToolStripMenuItem.Checked = False Then
            公式SToolStripMenuItem.Checked = True
            Me.Size = New Size(370, 690)

        Else
            公式SToolStripMenuItem.Checked = False
            Me.Size = New Size(370, 528)
        End If
    End Sub


#Region "入力チェック関数-未入力/ロジック矛盾チェック"

    ''' <summary>
    ''' Counts empty required fields and one system/voltage conflict, records each empty field's
    ''' name in a fixed slot, and then shows the matching message boxes.
    ''' </summary>
    Private Sub CheckInputData()
        ' input data check routine
        '2013_12_10
        Dim i As Integer

        ' The counters reset on every run so that repeated checks do not accumulate, and btnCalc
        ' is disabled until this run succeeds.
        bytNullErrorCount = 0
        bytLogicErrorCount = 0
        btnCalc.Enabled = False

        ' All eight slots are cleared, so a field fixed since the last run no longer shows up in
        ' the message.
        For i = 0 To 7
            strErrorNullString(i) = ""
        Next

        '  配電方式
        If cobK.Text = "" Then
            strErrorNullString(0) = "配電方式"
            bytNullErrorCount = bytNullErrorCount + 1
        End If

        '  配電電圧
        If cobV.Text = "" Then
            strErrorNullString(1) = "配電電圧"
            bytNullErrorCount = bytNullErrorCount + 1

        End If
        ' 電線長(m)
        If nudL.Value = 0 Then
            strErrorNullString(2) = "電線長"
            bytNullErrorCount = bytNullErrorCount + 1

        End If

        ' 電流(A)
        If nudI.Value = 0 Then
            strErrorNullString(3) = "電流"
            bytNullErrorCount = bytNullErrorCount + 1

        End If

        ' 布設条件
        If cobCondition.Text = "" Then
            strErrorNullString(4) = "布設条件"
            bytNullErrorCount = bytNullErrorCount + 1

        End If

        ' 電線種別
        If cobCable.Text = "" Then
            strErrorNullString(5) = "電線種別"
            bytNullErrorCount = bytNullErrorCount + 1

        End If


        ' Only the input for the active mode is checked: the cross-section when rdbe is checked,
        ' otherwise the drop percentage. The other slot stays blank.
        Select Case rdbe.Checked
            Case True
                ' 断面積選択時
                If cobA.Text = "" Then
                    strErrorNullString(6) = "断面積"
                    bytNullErrorCount = bytNullErrorCount + 1

                End If
            Case Else
                ' False  降下電圧選択時

                If nudeP.Value = 0 Then
                    strErrorNullString(7) = "降下電圧"
                    bytNullErrorCount = bytNullErrorCount + 1

                End If
        End Select

        '　3相3線式時の電圧チェック
        If (cobK.Text = "3φ3W") And (Val(cobV.Text) < 200) Then
            bytLogicErrorCount = bytLogicErrorCount + 1
        End If
        ' to check number of error and meassage


        If bytNullErrorCount >= 1 And bytLogicErrorCount >= 1 Then
            Call Nullerrmsg()
            Call Logicerrmsg()
        Else
            If bytNullErrorCount >= 1 Then

                Call Nullerrmsg()
            End If

            If bytLogicErrorCount >= 1 Then

                Call Logicerrmsg()
            End If

            If bytNullErrorCount = 0 And bytLogicErrorCount = 0 Then

                Call okmsg()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Shows the count of empty fields and all eight slots joined by commas, blanks included. For
    ''' example, with only the length missing, the list reads ",,電線長,,,,,".
    ''' </summary>
    Private Sub Nullerrmsg()

        ' error when null exists.
        MsgBox("入力エラー項目" & vbCrLf & _
         " 空白数=" & bytNullErrorCount & vbCrLf & _
        " 空白欄=" & strErrorNullString(0) & "," & _
                      strErrorNullString(1) & "," & _
                      strErrorNullString(2) & "," & _
                      strErrorNullString(3) & "," & _
                      strErrorNullString(4) & "," & _
                      strErrorNullString(5) & "," & _
                      strErrorNullString(6) & "," & _
                      strErrorNullString(7) _
                      , MsgBoxStyle.Exclamation)
    End Sub


    ''' <summary>
    ''' The message does not name the values; the only logic rule counted is 3φ3W below 200.
    ''' </summary>
    Private Sub Logicerrmsg()

        ' error when logic error.
        MsgBox("配電方式と配電電圧の組合せの確認が必要" _
        , MsgBoxStyle.Exclamation)
    End Sub

    Private Sub okmsg()

        ' ok
        MsgBox("入力ＯＫです。", MsgBoxStyle.Information)
        btnCalc.ForeColor = Color.Blue

        ' The calculate button is disabled at the start of each check and enabled only here, so a
        ' calculation needs a check that found no empty field and no logic error.
        btnCalc.Enabled = True

    End Sub

#End Region

#Region "メッセージ関数"
    ''' <summary>
    ''' The untyped parameter is Object and shadows the class-level strMessage field, which callers
    ''' pass in.
    ''' </summary>
    Private Sub strShowMessage(strMessage)
        ' message
        ToolStripStatusLabel1.Text = strMessage

    End Sub

    Private Sub ClearMsg()
        ' clear message
        ToolStripStatusLabel1.Text = ""

    End Sub
#End Region


#Region "モード切替関数"

    ''' <summary>
    ''' In cross-section mode (rdbA), the drop percentage and drop voltage are inputs and the
    ''' cross-section combo is locked. In drop-voltage mode, it is the reverse.
    ''' </summary>
    Private Sub categorichange()
        ' 断面積計算(降下電圧入力)の場合
        If rdbA.Checked = True Then
            ' 断面積選択停止
            cobA.Enabled = False
            ' Li選択入力
            nudeP.Enabled = True
            ' Lv選択入力
            txteV.Enabled = True

        Else
            '　降下電圧計算(断面積入力)の場合
            ' 断面積選択入力
            cobA.Enabled = True
            ' Li選択停止
            nudeP.Enabled = False
            ' Lv選択停止
            txteV.Enabled = False

        End If

    End Sub
#End Region

#Region "定数k設定関数(電圧降下式用の定数)"
    ''' <summary>
    ''' Maps the system text in cobK to the constant k written to txtK.
    ''' </summary>
    Private Sub setK()

        Select Case cobK.Text

            ' 普通配電式の場合
            Case "1φ2W", "DC2W"
                ' 定数k=35.6
                txtK.Text = "35.6"
            Case "3φ3W"
                ' 定数k=30.8
                txtK.Text = "30.8"

            Case "1φ3W", "DC3W", _
                 "3φ4W"
                ' 定数k=17.8
                txtK.Text = "17.8"

            ' An unrecognised system text leaves txtK unchanged, so it keeps the previous k.
            Case Else
        End Select
    End Sub
#End Region

#Region "電動機容量選択可能関数"

    ''' <summary>
    ''' Refills the motor kW list for the current system and voltage, or disables and empties it
    ''' when the checkbox is clear. It is called whenever the checkbox, the system or the voltage
    ''' changes.
    ''' </summary>
    Private Sub EnabledSelectMotorKw()

        ' enabled select motor kw

        If chkMotor.Checked = True Then
            ' The list is cleared before refilling, so repeated calls from the system, voltage and
            ' checkbox handlers never duplicate entries.
            cobMotor.Enabled = True
            '' KW値クリア
            SetKwDataClear()
            ' 1単相2線式かつ、配電電圧が220V以内かAC200Vの場合
            If (cobK.Text = "1φ2W") And (Val(cobV.Text) <= 220) Then
                SetKwDataSet1()
            ElseIf (cobK.Text = "3φ3W") And (Val(cobV.Text) <= 440) Then
                SetKwDataSet2()
                Exit Sub
            End If
        Else
            cobMotor.Enabled = False
            SetKwDataClear()
        End If
    End Sub
#End Region

#Region "KW設定関数1"
    Private Sub SetKwDataClear()

        ' KW値クリア
        cobMotor.Items.Clear()

    End Sub

#End Region

#Region "KW設定関数2"
    ''' <summary>
    ''' Six single-phase ratings, from 0.035 to 0.75 kW.
    ''' </summary>
    Private Sub SetKwDataSet1()

        ' KW設定().
        cobMotor.Items.Add("0.035")
        cobMotor.Items.Add("0.065")
        cobMotor.Items.Add("0.1")
        cobMotor.Items.Add("0.2")
        cobMotor.Items.Add("0.4")
        cobMotor.Items.Add("0.75")
    End Sub
#End Region

#Region "KW設定関数3"
    ''' <summary>
    ''' Eighteen three-phase ratings, from 0.2 to 90 kW. The first three are also in the
    ''' single-phase list.
    ''' </summary>
    Private Sub SetKwDataSet2()

        ' KW設定()
        cobMotor.Items.Add("0.2")
        cobMotor.Items.Add("0.4")
        cobMotor.Items.Add("0.75")
        cobMotor.Items.Add("1.5")
        cobMotor.Items.Add("2.2")
        cobMotor.Items.Add("3.7")
        cobMotor.Items.Add("5.5")
        cobMotor.Items.Add("7.5")
        cobMotor.Items.Add("11")
        cobMotor.Items.Add("15")
        cobMotor.Items.Add("18.5")
        cobMotor.Items.Add("22")
        cobMotor.Items.Add("30")
        cobMotor.Items.Add("37")
        cobMotor.Items.Add("45")
        cobMotor.Items.Add("55")
        cobMotor.Items.Add("75")
        cobMotor.Items.Add("90")
    End Sub


#End Region

#Region "降下電圧値設定"
    ''' <summary>
    ''' Drop voltage is the voltage times the percentage divided by 100. For example, 200 and 5 give
    ''' 200 × 5 × 0.01 = 10, shown in txteV. An empty voltage gives 0.
    ''' </summary>
    Private Sub setDropVoltage()

        ' volt drop

        ' calculate Volt drop
        txteV.Text = Val(cobV.Text) * nudeP.Value * 0.01


    End Sub

#End Region

End Class
