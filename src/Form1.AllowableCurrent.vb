' Looks up the allowable current for the cable type, installation condition and conductor size
' chosen in three combo boxes, and shows both that single value and the full column of values for
' the chosen cable and condition. All the work is in setLimitI, which reads cobCable, cobCondition
' and cobA and fills a 15-slot array indexed by conductor size from 2.0 SQ up to 500 SQ. It picks
' the single value through a parallel Select Case on the size text. The single value goes to
' txtLimitI on this form, and the array goes to fifteen text boxes on Form7, so Form7's table
' shows whatever was selected at the most recent call. Any combination that has no table leaves
' its values at zero.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "許容電流設定関数"
    '許容電流表を表示 ☆20130616 
    Private Sub setLimitI()
        ' LimitI starts at 0 and keeps that value when the cable, the condition or the size text
        ' matches no Case below, so txtLimitI then shows "0".
        Dim LimitI As Integer
        ' The bound 14 gives indices 0 to 14, which is fifteen slots, all zero at the start. The
        ' index follows the size: 0=2.0, 1=3.5, 2=5.5, 3=8.0, 4=14, 5=22, 6=38, 7=60, 8=100,
        ' 9=150, 10=200, 11=250, 12=325, 13=400, 14=500 SQ. A slot that the chosen branch does not
        ' set stays 0 and is written to Form7 as "0".
        Dim TmpLimitI(14) As Integer   'データテーブル中で最大のデータ数（15個）
        ' The cable text is matched as an exact string against five names. Any other text,
        ' including an empty box, skips every table, so all sixteen outputs are 0.
        Select Case cobCable.Text
            Case "VV2C"
                ' Inside each cable, the condition picks between two tables: one shared by three
                ' conditions and one for "架空". Any other condition text leaves both the array and
                ' LimitI at zero.
                Select Case cobCondition.Text
                    ' "気中", "暗渠" and "VE管" are listed in one Case, so they always get identical
                    ' values. To give one of them its own values, move it into a separate Case
                    ' with its own table.
                    Case "気中", "暗渠", "VE管"
                        TmpLimitI(0) = 15       '2.0SQ
                        TmpLimitI(1) = 21       '3.5SQ
                        TmpLimitI(2) = 28       '5.5SQ
                        TmpLimitI(3) = 34       '8.0SQ
                        TmpLimitI(4) = 48       '14SQ
                        TmpLimitI(5) = 65       '22SQ
                        TmpLimitI(6) = 90       '38SQ
                        TmpLimitI(7) = 120      '60SQ
                        TmpLimitI(8) = 165      '100SQ
                        TmpLimitI(9) = 215      '150SQ
                        TmpLimitI(10) = 260     '200SQ
                        TmpLimitI(11) = 300     '250SQ
                        TmpLimitI(12) = 345     '325SQ
                        ' cobA.Text is a String compared against numeric Case values, so the text
                        ' is converted to a number before each comparison. That lets "8" and "8.0"
                        ' both match Case 8. Each LimitI here repeats the TmpLimitI slot for the
                        ' same size; for example, "22" gives LimitI 65, which equals TmpLimitI(5).
                        ' A changed table value must therefore be edited in both places.
                        Select Case cobA.Text
                            Case 2
                                LimitI = 15
                            ' The comparison is numeric, so "3.5" and "3.50" both land here and
                            ' give 21, the value in TmpLimitI(1).
                            Case 3.5
                                LimitI = 21
                            Case 5.5
                                LimitI = 28
                            Case 8
                                LimitI = 34
                            Case 14
                                LimitI = 48
                            Case 22
                                LimitI = 65
                            Case 38
                                LimitI = 90
                            Case 60
                                LimitI = 120
                            Case 100
                                LimitI = 165
                            Case 150
                                LimitI = 215
                            Case 200
                                LimitI = 260
                            Case 250
                                LimitI = 300
                            Case 325
                                LimitI = 345
                        End Select
                    ' For VV2C the "架空" table stops at 150 SQ (index 9), so slots 10 to 12 stay 0.
                    ' Sizes 200, 250 and 325 have no Case here, so choosing 200 gives LimitI 0.
                    Case "架空"
                        TmpLimitI(0) = 14       '2.0SQ
                        TmpLimitI(1) = 19       '3.5SQ
                        TmpLimitI(2) = 24       '5.5SQ
                        TmpLimitI(3) = 29       '8.0SQ
                        TmpLimitI(4) = 38       '14SQ
                        TmpLimitI(5) = 48       '22SQ
                        TmpLimitI(6) = 61      '38SQ
                        TmpLimitI(7) = 75       '60SQ
                        TmpLimitI(8) = 89       '100SQ
                        TmpLimitI(9) = 96      '150SQ
                        ' This list covers the same ten sizes as the slots filled just above it;
                        ' for example, "100" gives 89, the value in TmpLimitI(8).
                        Select Case cobA.Text
                            Case 2
                                LimitI = 14
                            Case 3.5
                                LimitI = 19
                            Case 5.5
                                LimitI = 24
                            Case 8
                                LimitI = 29
                            Case 14
                                LimitI = 38
                            Case 22
                                LimitI = 48
                            Case 38
                                LimitI = 61
                            Case 60
                                LimitI = 75
                            Case 100
                                LimitI = 89
                            Case 150
                                LimitI = 96
                        End Select
                End Select
            ' VV3C uses the same slot layout and the same condition grouping as VV2C. Every value
            ' in both of its tables is lower than the VV2C value for the same size and condition;
            ' for example, 38 SQ in the shared table is 77 against 90.
            Case "VV3C"
                Select Case cobCondition.Text
                    Case "気中", "暗渠", "VE管"
                        TmpLimitI(0) = 12       '2.0SQ
                        TmpLimitI(1) = 17       '3.5SQ
                        TmpLimitI(2) = 23        '5.5SQ
                        TmpLimitI(3) = 29        '8.0SQ
                        TmpLimitI(4) = 40        '14SQ
                        TmpLimitI(5) = 54        '22SQ
                        TmpLimitI(6) = 77        '38SQ
                        TmpLimitI(7) = 100        '60SQ
                        TmpLimitI(8) = 135        '100SQ
                        TmpLimitI(9) = 180        '150SQ
                        TmpLimitI(10) = 220     '200SQ
                        TmpLimitI(11) = 250     '250SQ
                        TmpLimitI(12) = 295     '325SQ
                        ' Worked case: VV3C under "暗渠" with cobA "150" gives LimitI 180, which
                        ' matches TmpLimitI(9).
                        Select Case cobA.Text
                            Case 2
                                LimitI = 12
                            Case 3.5
                                LimitI = 17
                            Case 5.5
                                LimitI = 23
                            Case 8
                                LimitI = 29
                            Case 14
                                LimitI = 40
                            Case 22
                                LimitI = 54
                            Case 38
                                LimitI = 77
                            Case 60
                                LimitI = 100
                            Case 100
                                LimitI = 135
                            Case 150
                                LimitI = 180
                            Case 200
                                LimitI = 220
                            Case 250
                                LimitI = 250
                            Case 325
                                LimitI = 295
                        End Select
                    ' As with VV2C, the "架空" table covers only up to 150 SQ, so selecting 200, 250
                    ' or 325 here leaves LimitI at 0 and Form7 shows 0 for those three sizes.
                    Case "架空"
                        TmpLimitI(0) = 12       '2.0SQ
                        TmpLimitI(1) = 16       '3.5SQ
                        TmpLimitI(2) = 20       '5.5SQ
                        TmpLimitI(3) = 24       '8.0SQ
                        TmpLimitI(4) = 32       '14SQ
                        TmpLimitI(5) = 39       '22SQ
                        TmpLimitI(6) = 50       '38SQ
                        TmpLimitI(7) = 60       '60SQ
                        TmpLimitI(8) = 70       '100SQ
                        TmpLimitI(9) = 73      '150SQ
                        Select Case cobA.Text
                            Case 2
                                LimitI = 12
                            Case 3.5
                                LimitI = 16
                            Case 5.5
                                LimitI = 20
                            Case 8
                                LimitI = 24
                            Case 14
                                LimitI = 32
                            Case 22
                                LimitI = 39
                            Case 38
                                LimitI = 50
                            Case 60
                                LimitI = 60
                            Case 100
                                LimitI = 70
                            Case 150
                                LimitI = 73
                        End Select
                End Select
            ' For CV2C both condition groups fill all thirteen slots from 2.0 to 325 SQ. Unlike
            ' the VV cables, its "架空" values are higher than its shared-table values; for example,
            ' 14 SQ is 90 in "架空" against 73.
            Case "CV2C"
                Select Case cobCondition.Text
                    Case "気中", "暗渠", "VE管"
                        TmpLimitI(0) = 23       '2.0SQ
                        TmpLimitI(1) = 32       '3.5SQ
                        TmpLimitI(2) = 42       '5.5SQ
                        TmpLimitI(3) = 52       '8.0SQ
                        TmpLimitI(4) = 73       '14SQ
                        TmpLimitI(5) = 96       '22SQ
                        TmpLimitI(6) = 130      '38SQ
                        TmpLimitI(7) = 185      '60SQ
                        TmpLimitI(8) = 255      '100SQ
                        TmpLimitI(9) = 330      '150SQ
                        TmpLimitI(10) = 405     '200SQ
                        TmpLimitI(11) = 460     '250SQ
                        TmpLimitI(12) = 535     '325SQ
                        Select Case cobA.Text
                            Case 2
                                LimitI = 23
                            Case 3.5
                                LimitI = 32
                            Case 5.5
                                LimitI = 42
                            Case 8
                                LimitI = 52
                            Case 14
                                LimitI = 73
                            Case 22
                                LimitI = 96
                            Case 38
                                LimitI = 130
                            Case 60
                                LimitI = 185
                            Case 100
                                LimitI = 255
                            Case 150
                                LimitI = 330
                            Case 200
                                LimitI = 405
                            Case 250
                                LimitI = 460
                            Case 325
                                LimitI = 535
                        End Select
                    ' All thirteen sizes have a Case here, so every size from 2 to 325 gives a
                    ' nonzero LimitI for CV2C under "架空".
                    Case "架空"
                        TmpLimitI(0) = 29       '2.0SQ
                        TmpLimitI(1) = 40       '3.5SQ
                        TmpLimitI(2) = 52       '5.5SQ
                        TmpLimitI(3) = 65       '8.0SQ
                        TmpLimitI(4) = 90       '14SQ
                        TmpLimitI(5) = 115      '22SQ
                        TmpLimitI(6) = 160      '38SQ
                        TmpLimitI(7) = 215       '60SQ
                        TmpLimitI(8) = 290       '100SQ
                        TmpLimitI(9) = 370       '150SQ
                        TmpLimitI(10) = 430     '200SQ
                        TmpLimitI(11) = 490     '250SQ
                        TmpLimitI(12) = 570     '325SQ
                        Select Case cobA.Text
                            Case 2
                                LimitI = 29
                            Case 3.5
                                LimitI = 40
                            Case 5.5
                                LimitI = 52
                            Case 8
                                LimitI = 65
                            Case 14
                                LimitI = 90
                            Case 22
                                LimitI = 115
                            Case 38
                                LimitI = 160
                            Case 60
                                LimitI = 215
                            Case 100
                                LimitI = 290
                            Case 150
                                LimitI = 370
                            Case 200
                                LimitI = 430
                            Case 250
                                LimitI = 490
                            Case 325
                                LimitI = 570
                        End Select

                End Select
            ' CV3C follows the CV2C layout with thirteen slots in both groups. Its values are
            ' lower than CV2C's for each size; for example, 60 SQ in the shared table is 150
            ' against 185.
            Case "CV3C"
                Select Case cobCondition.Text
                    Case "気中", "暗渠", "VE管"
                        TmpLimitI(0) = 19       '2.0SQ
                        TmpLimitI(1) = 26       '3.5SQ
                        TmpLimitI(2) = 35        '5.5SQ
                        TmpLimitI(3) = 43        '8.0SQ
                        TmpLimitI(4) = 61        '14SQ
                        TmpLimitI(5) = 82        '22SQ
                        TmpLimitI(6) = 110        '38SQ
                        TmpLimitI(7) = 150        '60SQ
                        TmpLimitI(8) = 210        '100SQ
                        TmpLimitI(9) = 275        '150SQ
                        TmpLimitI(10) = 340     '200SQ
                        TmpLimitI(11) = 385     '250SQ
                        TmpLimitI(12) = 460     '325SQ
                        ' Worked case: CV3C under "気中" with cobA "325" gives LimitI 460, which
                        ' matches TmpLimitI(12).
                        Select Case cobA.Text
                            Case 2
                                LimitI = 19
                            Case 3.5
                                LimitI = 26
                            Case 5.5
                                LimitI = 35
                            Case 8
                                LimitI = 43
                            Case 14
                                LimitI = 61
                            Case 22
                                LimitI = 82
                            Case 38
                                LimitI = 110
                            Case 60
                                LimitI = 150
                            Case 100
                                LimitI = 210
                            Case 150
                                LimitI = 275
                            Case 200
                                LimitI = 340
                            Case 250
                                LimitI = 385
                            Case 325
                                LimitI = 460
                        End Select
                    ' Here too "架空" covers all thirteen sizes, up to 475 at 325 SQ.
                    Case "架空"
                        TmpLimitI(0) = 24       '2.0SQ
                        TmpLimitI(1) = 34       '3.5SQ
                        TmpLimitI(2) = 44       '5.5SQ
                        TmpLimitI(3) = 54        '8.0SQ
                        TmpLimitI(4) = 75       '14SQ
                        TmpLimitI(5) = 99      '22SQ
                        TmpLimitI(6) = 135      '38SQ
                        TmpLimitI(7) = 180      '60SQ
                        TmpLimitI(8) = 240       '100SQ
                        TmpLimitI(9) = 310       '150SQ
                        TmpLimitI(10) = 360     '200SQ
                        TmpLimitI(11) = 410     '250SQ
                        TmpLimitI(12) = 475     '325SQ
                        Select Case cobA.Text
                            Case 2
                                LimitI = 24
                            Case 3.5
                                LimitI = 34
                            Case 5.5
                                LimitI = 44
                            Case 8
                                LimitI = 54
                            Case 14
                                LimitI = 75
                            Case 22
                                LimitI = 99
                            Case 38
                                LimitI = 135
                            Case 60
                                LimitI = 180
                            Case 100
                                LimitI = 240
                            Case 150
                                LimitI = 310
                            Case 200
                                LimitI = 360
                            Case 250
                                LimitI = 410
                            Case 325
                                LimitI = 475
                        End Select
                End Select
            ' CVT starts at index 4 (14 SQ), and it is the only cable that fills slots 13 and 14
            ' (400 and 500 SQ). Slots 0 to 3 stay 0, and sizes 2 to 8 have no Case below, so
            ' choosing one of them gives LimitI 0.
            Case "CVT"
                Select Case cobCondition.Text
                    Case "気中", "暗渠", "VE管"
                        TmpLimitI(4) = 65       '14SQ
                        TmpLimitI(5) = 85       '22SQ
                        TmpLimitI(6) = 120      '38SQ
                        TmpLimitI(7) = 160      '60SQ
                        TmpLimitI(8) = 225      '100SQ
                        TmpLimitI(9) = 290     '150SQ
                        TmpLimitI(10) = 355     '200SQ
                        TmpLimitI(11) = 400     '250SQ
                        TmpLimitI(12) = 485     '325SQ
                        TmpLimitI(13) = 545     '400SQ
                        TmpLimitI(14) = 640     '500SQ
                        ' Worked case: CVT under "VE管" with cobA "400" gives LimitI 545, which
                        ' equals TmpLimitI(13). With cobA "500" it gives 640, which equals
                        ' TmpLimitI(14).
                        Select Case cobA.Text
                            Case 14
                                LimitI = 65
                            Case 22
                                LimitI = 85
                            Case 38
                                LimitI = 120
                            Case 60
                                LimitI = 160
                            Case 100
                                LimitI = 225
                            Case 150
                                LimitI = 290
                            Case 200
                                LimitI = 355
                            Case 250
                                LimitI = 400
                            Case 325
                                LimitI = 485
                            Case 400
                                LimitI = 545
                            Case 500
                                LimitI = 640
                        End Select
                    ' This is the CVT "架空" table, with eleven sizes from 14 to 500 SQ; each value
                    ' is higher than the shared-table value for the same size, for example 700
                    ' against 640 at 500 SQ.
                    Case "架空"
                        TmpLimitI(4) = 85       '14SQ
                        TmpLimitI(5) = 110       '22SQ
                        TmpLimitI(6) = 155       '38SQ
                        TmpLimitI(7) = 205       '60SQ
                        TmpLimitI(8) = 275        '100SQ
                        TmpLimitI(9) = 355       '150SQ
                        TmpLimitI(10) = 420      '200SQ
                        TmpLimitI(11) = 475      '250SQ
                        TmpLimitI(12) = 555      '325SQ
                        TmpLimitI(13) = 620      '400SQ
                        TmpLimitI(14) = 700      '500SQ
                        ' This Case list mirrors slots 4 to 14 just above; for example, "250"
                        ' gives 475, the value in TmpLimitI(11).
                        Select Case cobA.Text
                            Case 14
                                LimitI = 85
                            Case 22
                                LimitI = 110
                            Case 38
                                LimitI = 155
                            Case 60
                                LimitI = 205
                            Case 100
                                LimitI = 275
                            Case 150
                                LimitI = 355
                            Case 200
                                LimitI = 420
                            Case 250
                                LimitI = 475
                            Case 325
                                LimitI = 555
                            Case 400
                                LimitI = 620
                            Case 500
                                LimitI = 700
                        End Select
                End Select
        End Select
        ' The Integer is converted implicitly to its decimal text. When nothing matched, the box
        ' reads "0" rather than being cleared.
        Me.txtLimitI.Text = LimitI
        'テーブル
        Form7.ALimitI2.Text = TmpLimitI(0)
        Form7.ALimitI35.Text = TmpLimitI(1)
        Form7.ALimitI55.Text = TmpLimitI(2)
        Form7.ALimitI8.Text = TmpLimitI(3)
        Form7.ALimitI14.Text = TmpLimitI(4)
        Form7.ALimitI22.Text = TmpLimitI(5)
        Form7.ALimitI38.Text = TmpLimitI(6)
        Form7.ALimitI60.Text = TmpLimitI(7)
        Form7.ALimitI100.Text = TmpLimitI(8)
        Form7.ALimitI150.Text = TmpLimitI(9)
        Form7.ALimitI200.Text = TmpLimitI(10)
        Form7.ALimitI250.Text = TmpLimitI(11)
        Form7.ALimitI325.Text = TmpLimitI(12)
        ' Slots 13 and 14 are nonzero only when the cable is CVT. For every other cable, the 400
        ' and 500 SQ boxes show 0.
        Form7.ALimitI400.Text = TmpLimitI(13)
        Form7.ALimitI500.Text = TmpLimitI(14)
    End Sub
#End Region
End Class
