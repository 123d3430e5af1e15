' Runs a yes/no troubleshooting wizard for an accelerometer out-of-range fault, plus calibration
' storage, manual ride-height controls and corner selection. Each step method sets lblProcedure,
' loads that step's help page into webBrowser from strHelpPath, and shows and enables the step's
' buttons. Each button handler hides and disables its own step's buttons before calling the next
' or previous step method, so only one step's buttons are live at a time. strStep records the last
' question screen shown; Back from the wire-repair step and the compressor button both branch on
' it. strCorner chooses which corner the raise and lower handlers drive, and D_AOOR_Done clears it
' along with the other shared selection strings.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons are hidden and disabled before moving on; without this, step 6's Next and Back would
    ''' stay visible and clickable alongside the buttons of the step being shown.
    ''' </summary>
    Private Sub btnD_AOOR6_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR6_Next.Click
        btnD_AOOR6_Next.Visible = False
        btnD_AOOR6_Back.Visible = False
        btnD_AOOR6_Next.Enabled = False
        btnD_AOOR6_Back.Enabled = False
        D_AOOR7()
    End Sub

    ''' <summary>
    ''' Back from step 6 re-enters step 5 and leaves strStep as it is.
    ''' </summary>
    Private Sub btnD_AOOR6_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR6_Back.Click
        btnD_AOOR6_Next.Visible = False
        btnD_AOOR6_Back.Visible = False
        btnD_AOOR6_Next.Enabled = False
        btnD_AOOR6_Back.Enabled = False
        D_AOOR5()
    End Sub

    ''' <summary>
    ''' Question step: Yes goes to the connector check (D_AOOR8), No goes straight to wire repair
    ''' (D_AOOR14).
    ''' </summary>
    Private Sub D_AOOR7()
        lblProcedure.Text = "Is there continuity in the wires?"

        webBrowser.Navigate(strHelpPath & "D_AOOR7.htm")

        btnD_AOOR7_Yes.Visible = True
        btnD_AOOR7_No.Visible = True
        btnD_AOOR7_Back.Visible = True

        btnD_AOOR7_Yes.Enabled = True
        btnD_AOOR7_No.Enabled = True
        btnD_AOOR7_Back.Enabled = True

        ' btnD_AOOR14_Back_Click tests for this exact string; any other value sends Back from step
        ' 14 to D_AOOR9 instead of here.
        strStep = "D_AOOR7"
    End Sub

    Private Sub btnD_AOOR7_Yes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR7_Yes.Click
        btnD_AOOR7_Yes.Visible = False
        btnD_AOOR7_No.Visible = False
        btnD_AOOR7_Back.Visible = False

        btnD_AOOR7_Yes.Enabled = False
        btnD_AOOR7_No.Enabled = False
        btnD_AOOR7_Back.Enabled = False
        D_AOOR8()
    End Sub

    Private Sub btnD_AOOR7_No_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR7_No.Click
        btnD_AOOR7_Yes.Visible = False
        btnD_AOOR7_No.Visible = False
        btnD_AOOR7_Back.Visible = False

        btnD_AOOR7_Yes.Enabled = False
        btnD_AOOR7_No.Enabled = False
        btnD_AOOR7_Back.Enabled = False
        ' strStep still holds "D_AOOR7" at this point, so Back from the wire-repair screen returns
        ' to this question.
        D_AOOR14()
    End Sub

    Private Sub btnD_AOOR7_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR7_Back.Click
        btnD_AOOR7_Yes.Visible = False
        btnD_AOOR7_No.Visible = False
        btnD_AOOR7_Back.Visible = False

        btnD_AOOR7_Yes.Enabled = False
        btnD_AOOR7_No.Enabled = False
        btnD_AOOR7_Back.Enabled = False
        ' Back re-enters step 6, which shows its own Next and Back buttons again.
        D_AOOR6()
    End Sub

    ''' <summary>
    ''' Instruction-only step with Next and Back. It does not touch strStep, so the value "D_AOOR7"
    ''' set by the previous question survives through it.
    ''' </summary>
    Private Sub D_AOOR8()
        lblProcedure.Text = "Check Accelerometer connector for backed-out pins or missing wires"

        webBrowser.Navigate(strHelpPath & "D_AOOR8.htm")

        btnD_AOOR8_Next.Visible = True
        btnD_AOOR8_Back.Visible = True

        btnD_AOOR8_Next.Enabled = True
        btnD_AOOR8_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR8_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR8_Next.Click
        btnD_AOOR8_Next.Visible = False
        btnD_AOOR8_Back.Visible = False
        btnD_AOOR8_Next.Enabled = False
        btnD_AOOR8_Back.Enabled = False
        D_AOOR9()
    End Sub

    Private Sub btnD_AOOR8_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR8_Back.Click
        btnD_AOOR8_Next.Visible = False
        btnD_AOOR8_Back.Visible = False
        btnD_AOOR8_Next.Enabled = False
        btnD_AOOR8_Back.Enabled = False
        D_AOOR7()
    End Sub

    ''' <summary>
    ''' Question step: Yes leads to replacing the accelerometer (D_AOOR10), No leads to wire repair
    ''' (D_AOOR14).
    ''' </summary>
    Private Sub D_AOOR9()
        lblProcedure.Text = "Everything checks out?"

        webBrowser.Navigate(strHelpPath & "D_AOOR9.htm")

        btnD_AOOR9_Yes.Visible = True
        btnD_AOOR9_No.Visible = True
        btnD_AOOR9_Back.Visible = True

        btnD_AOOR9_Yes.Enabled = True
        btnD_AOOR9_No.Enabled = True
        btnD_AOOR9_Back.Enabled = True

        ' Overwrites "D_AOOR7". Trace: 7 Yes, then 8 Next, then 9 No, then 14 Back. strStep is now
        ' "D_AOOR9", so Back returns to this screen rather than step 7.
        strStep = "D_AOOR9"
    End Sub

    Private Sub btnD_AOOR9_Yes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR9_Yes.Click
        btnD_AOOR9_Yes.Visible = False
        btnD_AOOR9_No.Visible = False
        btnD_AOOR9_Back.Visible = False

        btnD_AOOR9_Yes.Enabled = False
        btnD_AOOR9_No.Enabled = False
        btnD_AOOR9_Back.Enabled = False
        D_AOOR10()
    End Sub

    Private Sub btnD_AOOR9_No_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR9_No.Click
        btnD_AOOR9_Yes.Visible = False
        btnD_AOOR9_No.Visible = False
        btnD_AOOR9_Back.Visible = False

        btnD_AOOR9_Yes.Enabled = False
        btnD_AOOR9_No.Enabled = False
        btnD_AOOR9_Back.Enabled = False
        D_AOOR14()
    End Sub

    Private Sub btnD_AOOR9_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR9_Back.Click
        btnD_AOOR9_Yes.Visible = False
        btnD_AOOR9_No.Visible = False
        btnD_AOOR9_Back.Visible = False

        btnD_AOOR9_Yes.Enabled = False
        btnD_AOOR9_No.Enabled = False
        btnD_AOOR9_Back.Enabled = False
        ' Back steps to the connector check. D_AOOR8 does not reset strStep, so strStep stays
        ' "D_AOOR9" until D_AOOR7 is shown again.
        D_AOOR8()
    End Sub

    ''' <summary>
    ''' End-of-branch repair step: Next finishes through D_AOOR_Done, and Back returns to the step 9
    ''' question.
    ''' </summary>
    Private Sub D_AOOR10()
        lblProcedure.Text = "Replace Accelerometer and calibrate"

        webBrowser.Navigate(strHelpPath & "D_AOOR10.htm")

        btnD_AOOR10_Next.Visible = True
        btnD_AOOR10_Back.Visible = True

        btnD_AOOR10_Next.Enabled = True
        btnD_AOOR10_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR10_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR10_Next.Click
        btnD_AOOR10_Next.Visible = False
        btnD_AOOR10_Back.Visible = False
        btnD_AOOR10_Next.Enabled = False
        btnD_AOOR10_Back.Enabled = False
        D_AOOR_Done()
    End Sub

    Private Sub btnD_AOOR10_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR10_Back.Click
        btnD_AOOR10_Next.Visible = False
        btnD_AOOR10_Back.Visible = False
        btnD_AOOR10_Next.Enabled = False
        btnD_AOOR10_Back.Enabled = False
        D_AOOR9()
    End Sub

    ''' <summary>
    ''' Repair step whose Back goes to step 3, not to a neighbouring step. Its Next finishes the
    ''' procedure like the other repair steps.
    ''' </summary>
    Private Sub D_AOOR11()
        lblProcedure.Text = "Replace or fix connector"

        webBrowser.Navigate(strHelpPath & "D_AOOR11.htm")

        btnD_AOOR11_Next.Visible = True
        btnD_AOOR11_Back.Visible = True

        btnD_AOOR11_Next.Enabled = True
        btnD_AOOR11_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR11_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR11_Next.Click
        btnD_AOOR11_Next.Visible = False
        btnD_AOOR11_Back.Visible = False
        btnD_AOOR11_Next.Enabled = False
        btnD_AOOR11_Back.Enabled = False
        D_AOOR_Done()
    End Sub

    Private Sub btnD_AOOR11_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR11_Back.Click
        btnD_AOOR11_Next.Visible = False
        btnD_AOOR11_Back.Visible = False
        btnD_AOOR11_Next.Enabled = False
        btnD_AOOR11_Back.Enabled = False
        D_AOOR3()
    End Sub

    ''' <summary>
    ''' Voltage question that does not set strStep. Yes leads to the faulty-wire result (D_AOOR13),
    ''' No leads to replacing the ECU (D_AOOR15), and Back goes to step 5.
    ''' </summary>
    Private Sub D_AOOR12()
        lblProcedure.Text = "Is +5V on ECU within 4.5V to 5V?"

        webBrowser.Navigate(strHelpPath & "D_AOOR12.htm")

        btnD_AOOR12_Yes.Visible = True
        btnD_AOOR12_No.Visible = True
        btnD_AOOR12_Back.Visible = True

        btnD_AOOR12_Yes.Enabled = True
        btnD_AOOR12_No.Enabled = True
        btnD_AOOR12_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR12_Yes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR12_Yes.Click
        btnD_AOOR12_Yes.Visible = False
        btnD_AOOR12_No.Visible = False
        btnD_AOOR12_Back.Visible = False

        btnD_AOOR12_Yes.Enabled = False
        btnD_AOOR12_No.Enabled = False
        btnD_AOOR12_Back.Enabled = False
        D_AOOR13()
    End Sub

    Private Sub btnD_AOOR12_No_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR12_No.Click
        btnD_AOOR12_Yes.Visible = False
        btnD_AOOR12_No.Visible = False
        btnD_AOOR12_Back.Visible = False

        btnD_AOOR12_Yes.Enabled = False
        btnD_AOOR12_No.Enabled = False
        btnD_AOOR12_Back.Enabled = False
        D_AOOR15()
    End Sub

    Private Sub btnD_AOOR12_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR12_Back.Click
        btnD_AOOR12_Yes.Visible = False
        btnD_AOOR12_No.Visible = False
        btnD_AOOR12_Back.Visible = False

        btnD_AOOR12_Yes.Enabled = False
        btnD_AOOR12_No.Enabled = False
        btnD_AOOR12_Back.Enabled = False
        D_AOOR5()
    End Sub

    Private Sub D_AOOR13()
        ' vbNewLine splits the result text across two label lines.
        lblProcedure.Text = "Faulty wire between Accelerometer" & vbNewLine & "and ECU connector"

        webBrowser.Navigate(strHelpPath & "D_AOOR13.htm")

        btnD_AOOR13_Next.Visible = True
        btnD_AOOR13_Back.Visible = True

        btnD_AOOR13_Next.Enabled = True
        btnD_AOOR13_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' Every Next on a result or repair screen ends at D_AOOR_Done, so each branch finishes the
    ''' same way.
    ''' </summary>
    Private Sub btnD_AOOR13_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR13_Next.Click
        btnD_AOOR13_Next.Visible = False
        btnD_AOOR13_Back.Visible = False
        btnD_AOOR13_Next.Enabled = False
        btnD_AOOR13_Back.Enabled = False
        D_AOOR_Done()
    End Sub

    Private Sub btnD_AOOR13_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR13_Back.Click
        btnD_AOOR13_Next.Visible = False
        btnD_AOOR13_Back.Visible = False
        btnD_AOOR13_Next.Enabled = False
        btnD_AOOR13_Back.Enabled = False
        D_AOOR12()
    End Sub

    ''' <summary>
    ''' Wire-repair step shared by two entry points: No on step 7 and No on step 9.
    ''' </summary>
    Private Sub D_AOOR14()
        lblProcedure.Text = "Replace or fix wires"

        webBrowser.Navigate(strHelpPath & "D_AOOR14.htm")

        btnD_AOOR14_Next.Visible = True
        btnD_AOOR14_Back.Visible = True

        btnD_AOOR14_Next.Enabled = True
        btnD_AOOR14_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR14_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR14_Next.Click
        btnD_AOOR14_Next.Visible = False
        btnD_AOOR14_Back.Visible = False
        btnD_AOOR14_Next.Enabled = False
        btnD_AOOR14_Back.Enabled = False
        D_AOOR_Done()
    End Sub

    Private Sub btnD_AOOR14_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR14_Back.Click
        btnD_AOOR14_Next.Visible = False
        btnD_AOOR14_Back.Visible = False
        btnD_AOOR14_Next.Enabled = False
        btnD_AOOR14_Back.Enabled = False

        'Figure out which screen to go back to
        If strStep = "D_AOOR7" Then
            D_AOOR7()
        Else
            D_AOOR9()
        End If
    End Sub

    ''' <summary>
    ''' Reached only from No on step 12 in this code, and its Back returns there.
    ''' </summary>
    Private Sub D_AOOR15()
        lblProcedure.Text = "Replace ECU and calibrate"

        webBrowser.Navigate(strHelpPath & "D_AOOR15.htm")

        btnD_AOOR15_Next.Visible = True
        btnD_AOOR15_Back.Visible = True

        btnD_AOOR15_Next.Enabled = True
        btnD_AOOR15_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR15_Next_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR15_Next.Click
        btnD_AOOR15_Next.Visible = False
        btnD_AOOR15_Back.Visible = False
        btnD_AOOR15_Next.Enabled = False
        btnD_AOOR15_Back.Enabled = False
        D_AOOR_Done()
    End Sub

    Private Sub btnD_AOOR15_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnD_AOOR15_Back.Click
        btnD_AOOR15_Next.Visible = False
        btnD_AOOR15_Back.Visible = False
        btnD_AOOR15_Next.Enabled = False
        btnD_AOOR15_Back.Enabled = False
        D_AOOR12()
    End Sub

    ''' <summary>
    ''' Common exit for all repair branches. It clears the X and Y axis accelerometer faults, then
    ''' empties the shared selection strings so the next diagnosis starts with no leftover corner,
    ''' direction, axis or step. Resetting strStep matters because D_AOOR14's Back and
    ''' btnCompressor_Click both branch on it. Control then returns to Diagnostic.
    ''' </summary>
    Private Sub D_AOOR_Done()
        'Clear the accel sensor faults
        ClearFault(EcuFaults.F_ECU_ACCELEROMETER_XAXIS)
        ClearFault(EcuFaults.F_ECU_ACCELEROMETER_YAXIS)

        strCorner = ""
        strDirection = ""
        strAxis = ""
        strStep = ""

        Diagnostic()
    End Sub

    ''' <summary>
    ''' Shared by three calibrate buttons. It appends a wait notice and hides every calibration
    ''' button so the store cannot be triggered twice. It pauses monitoring around ECU_Calibrate,
    ''' then continues to Calibration10 whether or not the send reported an error.
    ''' </summary>
    Private Sub btnCalibrate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCalibrate.Click, btnCalibrate_HS_Only.Click, btnCalibrate_Accel_Only.Click
        lblProcedure.Text = lblProcedure.Text & vbNewLine & vbNewLine & "WAIT:  Storing calibrations..."

        ' Calibration step 7's navigation is hidden too, so Back cannot be pressed while the
        ' calibrations are being sent.
        btnCalibration7_Next.Visible = False
        btnCalibration7_Back.Visible = False
        btnCalibration7_Next.Enabled = False
        btnCalibration7_Back.Enabled = False

        btnCalibrate.Visible = False
        btnCalibrate.Enabled = False
        btnCalibrate_Accel_Only.Visible = False
        btnCalibrate_HS_Only.Visible = False
        btnCalibrate_Accel_Only.Enabled = False
        btnCalibrate_HS_Only.Enabled = False

        'Send a message to stop the monitoring
        UpdateLabelsStop()

        Dim intLocalRetVal As Integer
        intLocalRetVal = ECU_Calibrate()

        ' Only -1 is reported to the user; any other return value is passed over without a
        ' message.
        If intLocalRetVal = -1 Then
            MessageBox.Show("Communications error sending calbrations")
        End If

        'Send a message to restart the monitoring
        UpdateLabelsStart()

        Calibration10()
    End Sub

    ''' <summary>
    ''' Sets deactivate flags for the inlet, the exhaust and all four corners before requesting the
    ''' compressor, so the compressor runs with nothing else flagged to open. The button is then
    ''' disabled, so one press counts once.
    ''' </summary>
    Private Sub btnCompressor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCompressor.Click
        DeactivateInlet = True
        DeactivateExhaust = True
        DeactivateLF = True
        DeactivateRF = True
        DeactivateLR = True
        DeactivateRR = True
        ActivateCompressor = True
        btnCompressor.Enabled = False
        ' Advances the pressure procedure according to the current screen: D_PSNMU2 goes to 3,
        ' D_PSNMU14 goes to 6 and D_PSNMU19 goes to 14. Any other strStep value leaves the screen
        ' unchanged, although the flags above are still set.
        Select Case strStep
            Case "D_PSNMU2"
                D_PSNMU3()
            Case "D_PSNMU14"
                D_PSNMU6()
            Case "D_PSNMU19"
                D_PSNMU14()
        End Select
    End Sub

    Private Sub btnRaise_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRaise.MouseDown
        ' InStr with CompareMethod.Text returns 0 only when "moving" is absent in any letter case,
        ' so the caution is appended once however often the button is pressed.
        If InStr(1, lblProcedure.Text, "moving", CompareMethod.Text) = 0 Then lblProcedure.Text = lblProcedure.Text & vbNewLine & vbNewLine & "CAUTION: Vehicle moving"
        ' strCorner picks one corner flag. An empty string or any unexpected value activates all
        ' four corners, which is how the general Raise button works.
        Select Case strCorner
            Case "LF"
                ActivateLF = True
            Case "RF"
                ActivateRF = True
            Case "LR"
                ActivateLR = True
            Case "RR"
                ActivateRR = True
            Case Else
                ActivateLF = True
                ActivateRF = True
                ActivateLR = True
                ActivateRR = True
        End Select
        ' The inlet is activated after the corner flags, so raising needs both a corner and the
        ' inlet.
        ActivateInlet = True
    End Sub

    ''' <summary>
    ''' On release, this reverses MouseDown: it deactivates the inlet and the same set of corners
    ''' chosen by strCorner. Press and release must therefore see the same strCorner, or a corner
    ''' flagged on press would not be flagged off.
    ''' </summary>
    Private Sub btnRaise_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRaise.MouseUp
        DeactivateInlet = True
        Select Case strCorner
            Case "LF"
                DeactivateLF = True
            Case "RF"
                DeactivateRF = True
            Case "LR"
                DeactivateLR = True
            Case "RR"
                DeactivateRR = True
            Case Else
                DeactivateLF = True
                DeactivateRF = True
                DeactivateLR = True
                DeactivateRR = True
        End Select
    End Sub

    ''' <summary>
    ''' Same scheme as raising, but lowering activates the exhaust instead of the inlet.
    ''' </summary>
    Private Sub btnLower_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLower.MouseDown
        If InStr(1, lblProcedure.Text, "moving", CompareMethod.Text) = 0 Then lblProcedure.Text = lblProcedure.Text & vbNewLine & vbNewLine & "CAUTION: Vehicle moving"
        Select Case strCorner
            Case "LF"
                ActivateLF = True
            Case "RF"
                ActivateRF = True
            Case "LR"
                ActivateLR = True
            Case "RR"
                ActivateRR = True
            Case Else
                ActivateLF = True
                ActivateRF = True
                ActivateLR = True
                ActivateRR = True
        End Select
        ActivateExhaust = True
    End Sub

    ''' <summary>
    ''' Release counterpart of lowering. It deactivates the exhaust and the corners chosen by
    ''' strCorner, using the same empty-means-all rule.
    ''' </summary>
    Private Sub btnLower_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLower.MouseUp
        DeactivateExhaust = True
        Select Case strCorner
            Case "LF"
                DeactivateLF = True
            Case "RF"
                DeactivateRF = True
            Case "LR"
                DeactivateLR = True
            Case "RR"
                DeactivateRR = True
            Case Else
                DeactivateLF = True
                DeactivateRF = True
                DeactivateLR = True
                DeactivateRR = True
        End Select
    End Sub

    ''' <summary>
    ''' Per-corner wrapper: it sets strCorner so the shared handler acts on LF alone, then clears it
    ''' so the general buttons drive all corners again. The wrappers below follow the same pattern.
    ''' Clearing also wipes any corner set earlier, for example "RF" set by btnRF_Click.
    ''' </summary>
    Private Sub btnLF_Up_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLF_Up.MouseDown
        strCorner = "LF"
        btnRaise_MouseDown(sender, e)
        strCorner = ""
    End Sub

    ''' <summary>
    ''' Release sets the same corner as press, so the flags set on press for LF are the ones
    ''' deactivated here.
    ''' </summary>
    Private Sub btnLF_Up_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLF_Up.MouseUp
        strCorner = "LF"
        btnRaise_MouseUp(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnLF_Dn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLF_Dn.MouseDown
        strCorner = "LF"
        btnLower_MouseDown(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnLF_Dn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLF_Dn.MouseUp
        strCorner = "LF"
        btnLower_MouseUp(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRF_Up_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRF_Up.MouseDown
        strCorner = "RF"
        btnRaise_MouseDown(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRF_Up_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRF_Up.MouseUp
        strCorner = "RF"
        btnRaise_MouseUp(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRF_Dn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRF_Dn.MouseDown
        strCorner = "RF"
        btnLower_MouseDown(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRF_Dn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRF_Dn.MouseUp
        strCorner = "RF"
        btnLower_MouseUp(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnLR_Up_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLR_Up.MouseDown
        strCorner = "LR"
        btnRaise_MouseDown(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnLR_Up_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLR_Up.MouseUp
        strCorner = "LR"
        btnRaise_MouseUp(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnLR_Dn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLR_Dn.MouseDown
        strCorner = "LR"
        btnLower_MouseDown(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnLR_Dn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLR_Dn.MouseUp
        strCorner = "LR"
        btnLower_MouseUp(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRR_Up_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRR_Up.MouseDown
        strCorner = "RR"
        btnRaise_MouseDown(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRR_Up_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRR_Up.MouseUp
        strCorner = "RR"
        btnRaise_MouseUp(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRR_Dn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRR_Dn.MouseDown
        strCorner = "RR"
        btnLower_MouseDown(sender, e)
        strCorner = ""
    End Sub

    Private Sub btnRR_Dn_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnRR_Dn.MouseUp
        strCorner = "RR"
        btnLower_MouseUp(sender, e)
        strCorner = ""
    End Sub

    ''' <summary>
    ''' Selects the right-front corner and hides all four corner buttons so no second corner can be
    ''' chosen.
    ''' </summary>
    Private Sub btnRF_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRF.Click
        strCorner = "RF"
        btnRF.Visible = False
        btnRF.Enabled = False
        btnLF.Visible = False
        btnLF.Enabled = False
        btnRR.Visible = False
        btnRR.Enabled = False
        btnLR.Visible = False
        btnLR.Enabled = False
        ' An active RF sensor fault sends the user into the sensor-out-of-range procedure
        ' (D_HSOOR0). Otherwise the Up and Down buttons are offered so a direction can be chosen,
        ' with strCorner already holding "RF".
        If IsActiveFault(EcuFaults.F_ECU_RF_SENSOR) Then
            lblProcedure.Text = "This corner is reporting a Sensor Out of Range fault"
            D_HSOOR0()
        Else
            lblProcedure.Text = "Select which direction of movement you'd like to diagnose"
            btnUp.Visible = True
            btnUp.Enabled = True
            btnDown.Visible = True
            btnDown.Enabled = True
        End If

    End Sub
End Class
