Imports DropVoltageCalcProgram_v001

' Each test drives a new main window the way a user does: FormLoadProcess runs on Show, and
' menu items and buttons are clicked. The other windows are the program's own default instances.
Public Class Form1Tests

    ''' <summary>
    ''' Default instances of the other windows. Form1's menus show these same objects, so the
    ''' assertions read what the user sees.
    ''' </summary>
    Private Shared ReadOnly Property Forms As DropVoltageCalcProgram_v001.My.MyProject.MyForms
        Get
            Return DropVoltageCalcProgram_v001.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' A new Form1 per test keeps inputs apart, but the other windows are shared default instances
    ''' whose state carries over between tests.
    ''' </summary>
    Private Shared Function Start() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ' Runs the action and closes each MsgBox it opens from a timer that ticks in the box's modal
    ' loop; returns how many boxes were closed.
    Private Shared Function ClosingMsgBoxes(action As Action) As Integer
        Dim closed As Integer = 0
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' ToList copies the list first, because closing a form removes
                                   ' it from OpenForms while the loop runs.
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If box.GetType().Name.Contains("MessageBox") Then
                                           box.Close()
                                           closed += 1
                                       End If
                                   Next
                               End Sub
        ' Started before the action, which blocks inside each MsgBox's modal loop until a tick
        ' closes the box.
        timer.Start()
        action()
        timer.Dispose()
        Return closed
    End Function

    ' ツール > 入力チェック; returns how many MsgBoxes it showed.
    Private Shared Function CheckInput(form As Form1) As Integer
        ' A check with no errors still shows one box here, so the count alone cannot tell success
        ' from one error; the tests read btnCalc.Enabled for that.
        Return ClosingMsgBoxes(AddressOf form.入力チェックCToolStripMenuItem.PerformClick)
    End Function

    ''' <summary>
    ''' btnCalc starts disabled, and PerformClick does nothing on a disabled button.
    ''' </summary>
    Private Shared Sub Calculate(form As Form1)
        CheckInput(form)
        form.btnCalc.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsFormLoadDefaults()
        Dim form = Start()
        Assert.Equal(New Drawing.Size(370, 528), form.Size)
        Assert.Equal("30.8", form.txtK.Text)
        Assert.Equal("23", form.txtLimitI.Text)
        Assert.Equal({"3φ3W", "200", "9", "3", "2", "VE管", "CV2C"},
                     {form.cobK.Text, form.cobV.Text, form.nudL.Value.ToString(), form.nudI.Value.ToString("0"), form.cobA.Text, form.cobCondition.Text, form.cobCable.Text})
        Assert.Contains("入力チェック", form.ToolStripStatusLabel1.Text)
        Assert.False(form.btnCalc.Enabled)
    End Sub

    <Fact>
    Public Sub InputCheckEnablesCalculationOnlyWithoutErrors()
        Dim form = Start()
        ' Length 0 and 100 V on 3φ3W give two boxes. Length 9 leaves only the voltage error. 200 V
        ' shows one box but enables calculation, and a current of 0 disables it again.
        form.nudL.Value = 0
        form.cobV.Text = "100"
        Assert.Equal(2, CheckInput(form))
        Assert.False(form.btnCalc.Enabled)
        form.nudL.Value = 9
        Assert.Equal(1, CheckInput(form))
        Assert.False(form.btnCalc.Enabled)
        form.cobV.Text = "200"
        Assert.Equal(1, CheckInput(form))
        Assert.True(form.btnCalc.Enabled)
        form.nudI.Value = 0
        Assert.Equal(1, CheckInput(form))
        Assert.False(form.btnCalc.Enabled)
    End Sub

    <Fact>
    Public Sub InputCheckLooksAtTheFieldOfTheChosenMode()
        Dim form = Start()
        ' In size mode the check fails at nudeP's start value and passes with nudeP at 2 even with
        ' cobA empty.
        form.rdbA.PerformClick()
        CheckInput(form)
        Assert.False(form.btnCalc.Enabled)
        form.nudeP.Value = 2
        form.cobA.Text = ""
        CheckInput(form)
        Assert.True(form.btnCalc.Enabled)
    End Sub

    <Fact>
    Public Sub VoltageDropCalculationGivesDropAndJudgements()
        Dim form = Start()
        ' The figures fit e = K·L·I/(1000·A): 35.6 × 50 × 20 / 5500 = 6.4727 V, which is also
        ' 6.4727 % of 100 V and over the allowed 2. 20 A is within Form6's 42 A for CV2C at 5.5
        ' mm².
        form.cobK.Text = "1φ2W"
        form.cobV.Text = "100"
        form.nudL.Value = 50
        form.nudI.Value = 20
        form.cobA.Text = "5.5"
        Calculate(form)
        Assert.Equal({"6.4727", "6.4727", "NoGood", "(2)", "Good", "(42)", "----", "----"},
                     {form.lbleV.Text, form.lbleP.Text, form.lblDropVJudge.Text, form.lblStdeV.Text,
                      form.lblLimitIJudge.Text, form.lblStdLimitI.Text, form.lblcalcA.Text, form.lblableL.Text})
    End Sub

    <Fact>
    Public Sub AllowedDropFollowsLengthBandAndSupply()
        ' The allowed drop steps up past 60, 120 and 200 m, and from 61 m on rdbLS allows one
        ' point less than rdbTR.
        Dim form = Start()
        CheckInput(form)
        For Each band In {(60, "(2)", "(2)"), (61, "(5)", "(4)"), (121, "(6)", "(5)"), (201, "(7)", "(6)")}
            form.nudL.Value = band.Item1
            form.rdbTR.Checked = True
            form.btnCalc.PerformClick()
            Assert.Equal(band.Item2, form.lblStdeV.Text)
            form.rdbLS.Checked = True
            form.btnCalc.PerformClick()
            Assert.Equal(band.Item3, form.lblStdeV.Text)
        Next
    End Sub

    <Fact>
    Public Sub CrossSectionCalculationChoosesStandardSize()
        Dim form = Start()
        ' txteV is 2 % of 200 V, which is 4. Solving for A gives 30.8 × 50 × 20 / 4000 = 7.7,
        ' raised to the standard size 8. With 8 mm², 4 V allows 32000 / (30.8 × 20) = 51.9 m and
        ' 32000 / (30.8 × 50) = 20.8 A.
        form.rdbA.PerformClick()
        form.nudeP.Value = 2
        Assert.Equal("4", form.txteV.Text)
        form.nudL.Value = 50
        form.nudI.Value = 20
        Calculate(form)
        Assert.Equal({"7.7", "8", "51.9", "20.8", "Good", "----", "----"},
                     {form.lblcalcA.Text, form.lblsetA.Text, form.lblableL.Text, form.lblableI.Text,
                      form.lblDropVJudge.Text, form.lbleV.Text, form.lbleP.Text})
        ' 30.8 × 1000 × 100 / 4000 = 770 mm², which is beyond the largest size of 500.
        form.nudL.Value = 1000
        form.nudI.Value = 100
        form.btnCalc.PerformClick()
        Assert.Equal("規格外", form.lblsetA.Text)
        ' 30.8 × 13 × 20 / 4000 = 2.002, just over 2.0, so the next size, 3.5, is chosen.
        form.nudL.Value = 13
        form.nudI.Value = 20
        form.btnCalc.PerformClick()
        Assert.Equal({"2.002", "3.5"}, {form.lblcalcA.Text, form.lblsetA.Text})
    End Sub

    <Fact>
    Public Sub InputHelpersFollowModeSystemAndVoltage()
        Dim form = Start()
        ' cobA is an input in drop mode and an output in size mode, so the enabled states swap.
        form.rdbA.PerformClick()
        Assert.Equal({False, True, True}, {form.cobA.Enabled, form.nudeP.Enabled, form.txteV.Enabled})
        form.rdbe.PerformClick()
        Assert.Equal({True, False, False}, {form.cobA.Enabled, form.nudeP.Enabled, form.txteV.Enabled})
        For Each wiring In {("1φ2W", "35.6"), ("3φ3W", "30.8"), ("3φ4W", "17.8")}
            form.cobK.Text = wiring.Item1
            Assert.Equal(wiring.Item2, form.txtK.Text)
        Next
        form.nudeP.Value = 5
        form.cobV.Text = "100"
        Assert.Equal("5", form.txteV.Text)
    End Sub

    <Fact>
    Public Sub MotorRatingSetsCurrent()
        ' cobMotor lists the Form5 ratings that have a figure for the wiring and voltage: 18 for
        ' 3φ3W, none for 1φ2W at 400 V and 6 at 100 V. A choice copies its cell into nudI.
        Dim form = Start()
        Assert.False(form.cobMotor.Enabled)
        form.chkMotor.Checked = True
        Assert.True(form.cobMotor.Enabled)
        Assert.Equal(18, form.cobMotor.Items.Count)
        form.cobMotor.Text = "3.7"
        Assert.Equal(17.4D, form.nudI.Value)
        form.cobV.Text = "400"
        form.cobMotor.Text = "3.7"
        Assert.Equal(8.7D, form.nudI.Value)
        form.cobK.Text = "1φ2W"
        Assert.Equal(0, form.cobMotor.Items.Count)
        form.cobV.Text = "100"
        Assert.Equal(6, form.cobMotor.Items.Count)
        form.cobMotor.Text = "0.4"
        Assert.Equal(11.1D, form.nudI.Value)
    End Sub

    <Fact>
    Public Sub AllowableCurrentComesFromCableConditionAndSize()
        ' CVT has no Form6 figure below 14 mm², and txtLimitI then shows 0.
        Dim form = Start()
        form.cobCable.Text = "VV3C"
        form.cobCondition.Text = "架空"
        form.cobA.Text = "14"
        Assert.Equal("32", form.txtLimitI.Text)
        form.nudI.Value = 40
        Calculate(form)
        Assert.Equal({"NoGood", "(32)"}, {form.lblLimitIJudge.Text, form.lblStdLimitI.Text})
        form.cobCable.Text = "CVT"
        form.cobA.Text = "2"
        Assert.Equal("0", form.txtLimitI.Text)
    End Sub

    <Fact>
    Public Sub GraphWindowKeepsTheTableOfTheChoice()
        ' Form7 gets one figure per size from the chosen row, with 0 where Form6 has "-".
        ' Reopening after Close finds the hidden instance, and a cable change updates it while it
        ' is open.
        Dim form = Start()
        form.cobCable.Text = "VV3C"
        form.cobCondition.Text = "架空"
        form.cobA.Text = "14"
        form.グラフGToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form7.Visible)
        Assert.Equal({"12", "32", "73", "0"}, {Forms.Form7.ALimitI2.Text, Forms.Form7.ALimitI14.Text, Forms.Form7.ALimitI150.Text, Forms.Form7.ALimitI200.Text})
        Forms.Form7.Close()
        form.グラフGToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form7.Visible)
        Assert.Equal({"32", "0"}, {Forms.Form7.ALimitI14.Text, Forms.Form7.ALimitI200.Text})
        form.cobCable.Text = "CVT"
        Assert.Equal({"0", "85", "700"}, {Forms.Form7.ALimitI2.Text, Forms.Form7.ALimitI14.Text, Forms.Form7.ALimitI500.Text})
    End Sub

    <Fact>
    Public Sub TableWindowsShowTheFiguresTheCalculationUses()
        Dim form = Start()
        form.許容電圧降下表TToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form2.Visible)
        Assert.Equal({"200m超", "7", "6"}, Forms.Form2.ListView1.Items(3).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        form.電線別許容電流表IToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form6.Visible)
        Assert.Equal({"VV3C", "架空", "32"}, {0, 1, 6}.Select(Function(i) Forms.Form6.ListView1.Items(3).SubItems(i).Text))
        form.電動機電流入力MToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form5.Visible)
        Assert.Equal({"3.7", "17.4", "8.7"}, {0, 3, 4}.Select(Function(i) Forms.Form5.ListView1.Items(8).SubItems(i).Text))
    End Sub

    <Fact>
    Public Sub FormulaMenuTogglesTheFormulaArea()
        Dim form = Start()
        form.公式SToolStripMenuItem.PerformClick()
        Assert.True(form.公式SToolStripMenuItem.Checked)
        Assert.Equal(690, form.Height)
        form.公式SToolStripMenuItem.PerformClick()
        Assert.False(form.公式SToolStripMenuItem.Checked)
        Assert.Equal(528, form.Height)
    End Sub

    <Fact>
    Public Sub HintIsShownWhilePointingAndClearedOnLeaving()
        Dim form = Start()
        ' The mouse handlers are protected, so reflection raises them without a real pointer.
        Dim raise = Sub(control As Control, name As String)
                        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
                    End Sub
        raise(form.cobK, "OnMouseEnter")
        Assert.Equal("配電方式を選択下さい。", form.ToolStripStatusLabel1.Text)
        raise(form.cobK, "OnMouseLeave")
        Assert.Equal("", form.ToolStripStatusLabel1.Text)
        raise(form.nudeP, "OnMouseEnter")
        Assert.Equal("", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub HelpWindowsOpen()
        Dim form = Start()
        form.ソフトウェアについてSToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form4.Visible)
        form.バージョン情報VToolStripMenuItem.PerformClick()
        Assert.True(Forms.Form3.Visible)
        Assert.Equal({"電圧降下計算プログラム", "Version 0.0.1.0"}, {Forms.Form3.Label1.Text, Forms.Form3.Label2.Text})
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim form = Start()
        form.終了XToolStripMenuItem.PerformClick()
        Assert.False(form.Visible)
        Assert.DoesNotContain(form, Application.OpenForms.Cast(Of Form)())
        ' Takes the quit message that Application.Exit posts, so that it does not end the next
        ' test's MsgBox loop.
        Application.DoEvents()
    End Sub

End Class
