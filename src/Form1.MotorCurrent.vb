' Looks up a motor's rated full-load current from the supply voltage, wiring type and motor rating
' chosen in three combo boxes, and writes it into nudI. Each combo's text is compared with numeric
' Case values, so the text is converted to a number before matching. The voltage picks a band, the
' wiring string picks a table within that band, and the motor rating picks the current. Any
' combination that is not listed leaves the current at zero.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub setMotorKw()
        ' _I starts at the Single default of 0 and is only overwritten by a matching row, so an
        ' unlisted voltage, wiring type or rating yields 0.
        Dim _I As Single
        'Find AC  Fullloaded rated current without minus 3 degree.

        '100,200,400V  Single phase two-wire
        Select Case cobV.Text
            ' Voltages 100, 105 and 110 share one table, for example a rating of "0.4" gives 11.1.
            ' Only single-phase two-wire is listed, so "3φ3W" at these voltages gives 0.
            Case 100, 105, 110
                ' The wiring string must match exactly, including the φ character and letter case.
                If cobK.Text = "1φ2W" Then
                    Select Case cobMotor.Text
                        Case 0.035
                            _I = 2.2
                        Case 0.065
                            _I = 3.0
                        Case 0.1
                            _I = 5.1
                        Case 0.2
                            _I = 7.2
                        Case 0.4
                            _I = 11.1
                        Case 0.75
                            _I = 17.7
                        Case Else

                    End Select
                End If
            ' The 200 V band has both a single-phase table, which stops at 0.75, and a three-phase
            ' table, where for example "3.7" gives 17.4.
            Case 200, 210, 220
                If cobK.Text = "1φ2W" Then
                    Select Case cobMotor.Text
                        Case 0.035
                            _I = 1.1
                        Case 0.065
                            _I = 1.5
                        Case 0.1
                            _I = 2.5
                        Case 0.2
                            _I = 3.6
                        Case 0.4
                            _I = 5.5
                        Case 0.75
                            _I = 8.8
                        Case Else

                    End Select

                ElseIf cobK.Text = "3φ3W" Then
                    ' Ratings between the listed steps, such as 2.0, hit Case Else and give 0,
                    ' because there is no rounding to the nearest row.
                    Select Case cobMotor.Text
                        Case 0.2
                            _I = 1.8
                        Case 0.4
                            _I = 3.2
                        Case 0.75
                            _I = 4.8
                        Case 1.5
                            _I = 8.0
                        Case 2.2
                            _I = 11.1
                        Case 3.7
                            _I = 17.4
                        Case 5.5
                            _I = 26.0
                        Case 7.5
                            _I = 34.0
                        Case 11
                            _I = 48.0
                        Case 15
                            _I = 65.0
                        Case 18.5
                            _I = 79.0
                        Case 22
                            _I = 93.0
                        Case 30
                            _I = 124.0
                        Case 37
                            _I = 152.0
                        Case 45
                            _I = 190.0
                        Case 55
                            _I = 230.0
                        Case 75
                            _I = 310.0
                        Case 90
                            _I = 360.0
                        Case Else

                    End Select
                End If


            ' The 400 V band has only three-phase rows. Each current is about half the 200 V
            ' three-phase value for the same rating, for example 3.7 gives 8.7 against 17.4.
            Case 400, 420, 440
                If cobK.Text = "3φ3W" Then
                    Select Case cobMotor.Text
                        Case 0.2
                            _I = 0.9
                        Case 0.4
                            _I = 1.6
                        Case 0.75
                            _I = 2.4
                        Case 1.5
                            _I = 4.0
                        Case 2.2
                            _I = 5.5
                        Case 3.7
                            _I = 8.7
                        Case 5.5
                            _I = 13.0
                        Case 7.5
                            _I = 17.0
                        Case 11
                            _I = 24.0
                        Case 15
                            _I = 32.0
                        Case 18.5
                            _I = 39.0
                        Case 22
                            _I = 46.0
                        Case 30
                            _I = 62.0
                        Case 37
                            _I = 76.0
                        Case 45
                            _I = 95.0
                        Case 55
                            _I = 115.0
                        Case 75
                            _I = 155.0
                        Case 90
                            _I = 180.0
                        Case Else

                    End Select
                End If

            ' Any other voltage is matched by no case, so the result is 0.
            Case Else

        End Select

        ' The Single result is converted to Decimal. A NumericUpDown rejects values outside its
        ' Minimum and Maximum, so nudI's range must admit both 0 and the largest table value, 360.
        nudI.Value = _I
    End Sub
End Class
