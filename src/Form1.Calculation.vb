' Checks a drop against a limit that depends on length. With rdbe checked, it computes the drop
' and its percentage from a given size. Otherwise it solves for the size from an entered drop,
' rounds it up to a size table, and back-calculates the allowed length and current. calcstart
' fixes the order, because later steps read labels and bytStdDropV written by earlier ones.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Calc"
    Private Sub calcstart()
        ' A failing statement is skipped, so the remaining steps still run.
        On Error Resume Next
        calcDropVA()
        JudgeDropV()
        JudgeLimitI()
        ' Runs last because it reads lblsetA and blanks the unused mode's labels with "----".
        CalcLI()
    End Sub

    Private Sub calcDropVA()
        If rdbe.Checked = True Then
            ' For K 35.6, L 100, I 20 and A 8 the drop is 8.9, and with V 200 the percentage is
            ' 4.45.
            lbleV.Text = Format(Val(txtK.Text) * nudL.Value * nudI.Value / 1000 / Val(cobA.Text), "0.0000")
            lbleP.Text = Format(Val(lbleV.Text) / Val(cobV.Text) * 100, "0.0000")
        Else
            Dim sngCalcA As Single
            ' The same formula is solved for A and rounded to four decimals before conversion.
            sngCalcA = CType(Format(Val(txtK.Text) * nudL.Value * nudI.Value / 1000 / Val(txteV.Text), "0.0000"), Single)
            lblcalcA.Text = CStr(sngCalcA)
            setA(sngCalcA)
        End If
    End Sub

    Private Sub setA(ByVal sngCalcA As Single)
        ' The first matching Case wins, so exactly 2 gives "2" and 2.0001 gives "3.5"; negatives
        ' and values above 325 reach Case Else.
        Select Case sngCalcA
            Case 0 To 2
                lblsetA.Text = "2"
            Case 2 To 3.5
                lblsetA.Text = "3.5"
            Case 3.5 To 5.5
                lblsetA.Text = "5.5"
            Case 5.5 To 8
                lblsetA.Text = "8"
            Case 8 To 14
                lblsetA.Text = "14"
            Case 14 To 22
                lblsetA.Text = "22"
            Case 22 To 38
                lblsetA.Text = "38"
            Case 38 To 60
                lblsetA.Text = "60"
            Case 60 To 100
                lblsetA.Text = "100"
            Case 100 To 150
                lblsetA.Text = "150"
            Case 150 To 200
                lblsetA.Text = "200"
            Case 200 To 250
                lblsetA.Text = "250"
            Case 250 To 325
                lblsetA.Text = "325"
            Case Else
                lblsetA.Text = "規格外"
        End Select
    End Sub

    Private Sub JudgeDropV()
        ' The allowed drop in percent grows with length. rdbTR selects the higher table.
        If rdbTR.Checked = True Then
            ' A length between 60 and 61 or between 120 and 121 matches no Case and keeps the
            ' previous bytStdDropV.
            Select Case nudL.Value
                Case Is <= 60
                    bytStdDropV = 2
                Case 61 To 120
                    bytStdDropV = 5
                Case 121 To 200
                    bytStdDropV = 6
                Case Is > 200
                    bytStdDropV = 7
            End Select
        Else
            Select Case nudL.Value
                Case Is <= 60
                    bytStdDropV = 2
                Case 61 To 120
                    bytStdDropV = 4
                Case 121 To 200
                    bytStdDropV = 5
                Case Is > 200
                    bytStdDropV = 6
            End Select
        End If

        If rdbe.Checked = True Then
            ' For L 100 without rdbTR the limit is 4, so a computed 4.45 gives "NoGood".
            If bytStdDropV >= Val(lbleP.Text) Then
                lblDropVJudge.Text = "Good"
                lblDropVJudge.ForeColor = Color.Green
            Else
                lblDropVJudge.Text = "NoGood"
                lblDropVJudge.ForeColor = Color.Red
            End If
        Else
            If bytStdDropV >= nudeP.Value Then
                lblDropVJudge.Text = "Good"
                lblDropVJudge.ForeColor = Color.Green
            Else
                lblDropVJudge.Text = "NoGood"
                lblDropVJudge.ForeColor = Color.Red
            End If
        End If

        lblStdeV.Text = "(" + CStr(bytStdDropV) + ")"
    End Sub

    Private Sub JudgeLimitI()
        lblStdLimitI.Text = "(" + txtLimitI.Text + ")"

        ' An empty limit reads as 0, so any positive current gives "NoGood".
        If Val(txtLimitI.Text) >= nudI.Value Then
            lblLimitIJudge.Text = "Good"
            lblLimitIJudge.ForeColor = Color.Green
        Else
            lblLimitIJudge.Text = "NoGood"
            lblLimitIJudge.ForeColor = Color.Red
        End If
    End Sub

    Private Sub CalcLI()
        If rdbe.Checked = True Then
            lblableL.Text = "----"
            lblableI.Text = "----"
            lblcalcA.Text = "----"
            lblsetA.Text = "----"
        End If

        If rdbA.Checked = True Then
            ' With drop 4, size 14, K 35.6 and I 20 the length is 78.7; the out-of-table text
            ' reads as 0 and gives 0.0.
            lblableL.Text = Format(Val(txteV.Text) * 1000 * Val(lblsetA.Text) / Val(txtK.Text) / nudI.Value, "0.0")
            lblableI.Text = Format(Val(txteV.Text) * 1000 * Val(lblsetA.Text) / Val(txtK.Text) / nudL.Value, "0.0")
            lbleV.Text = "----"
            lbleP.Text = "----"
        End If
    End Sub
#End Region
End Class
