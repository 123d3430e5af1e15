' Runs a chain of troubleshooting screens on the form, one screen per step. Each step method puts
' a prompt in lblProcedure, loads a matching help page into webBrowser, and shows that step's
' Yes/No/Back or Next/Back buttons. Each click handler hides and disables its own buttons before
' calling the step it leads to, so the screen is left to the next step's controls. The shared
' field strStep is written by some steps and not by others, and the Back handlers of steps
' reachable from more than one place read it to decide where to return. Paths end in D_HSOOR_Done
' or D_AOOR_Done, or go back to Diagnostic; D_HSOOR_Done first clears the fault for the corner in
' strCorner and resets the shared strings.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "D_HSOOR13 - Is LF height sensor value in range (0.5V to 4.5V) at ECU?"

    ''' <summary>
    ''' Shows the range question for the corner named in strCorner and records "D_HSOOR13" in
    ''' strStep, which D_HSOOR19's Back handler later tests to return here rather than to D_HSOOR17.
    ''' </summary>
    Private Sub D_HSOOR13()
        lblProcedure.Text = "Is " & strCorner & " height sensor value in range (0.5V to 4.5V) at ECU?"
        ' The page name is appended directly to strHelpPath, so that path must already end with
        ' whatever separator the help folder needs; the same holds for every step below.
        webBrowser.Navigate(strHelpPath & "D_HSOOR13.htm")
        btnD_HSOOR13_Yes.Visible = True
        btnD_HSOOR13_No.Visible = True
        btnD_HSOOR13_Back.Visible = True
        btnD_HSOOR13_Yes.Enabled = True
        btnD_HSOOR13_No.Enabled = True
        btnD_HSOOR13_Back.Enabled = True
        strStep = "D_HSOOR13"
    End Sub

    ''' <summary>
    ''' Yes leads to D_HSOOR14; the buttons are hidden first so only the next step's controls remain
    ''' on screen.
    ''' </summary>
    Private Sub btnD_HSOOR13_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR13_Yes.Click
        btnD_HSOOR13_Yes.Visible = False
        btnD_HSOOR13_No.Visible = False
        btnD_HSOOR13_Back.Visible = False
        btnD_HSOOR13_Yes.Enabled = False
        btnD_HSOOR13_No.Enabled = False
        btnD_HSOOR13_Back.Enabled = False
        D_HSOOR14()
    End Sub

    ''' <summary>
    ''' No goes straight to D_HSOOR19, where strStep still reads "D_HSOOR13", which is how that
    ''' step's Back finds its way here.
    ''' </summary>
    Private Sub btnD_HSOOR13_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR13_No.Click
        btnD_HSOOR13_Yes.Visible = False
        btnD_HSOOR13_No.Visible = False
        btnD_HSOOR13_Back.Visible = False
        btnD_HSOOR13_Yes.Enabled = False
        btnD_HSOOR13_No.Enabled = False
        btnD_HSOOR13_Back.Enabled = False
        D_HSOOR19()
    End Sub

    ''' <summary>
    ''' Back returns to D_HSOOR4; this handler leaves strStep as it is.
    ''' </summary>
    Private Sub btnD_HSOOR13_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR13_Back.Click
        btnD_HSOOR13_Yes.Visible = False
        btnD_HSOOR13_No.Visible = False
        btnD_HSOOR13_Back.Visible = False
        btnD_HSOOR13_Yes.Enabled = False
        btnD_HSOOR13_No.Enabled = False
        btnD_HSOOR13_Back.Enabled = False
        D_HSOOR4()
    End Sub

#End Region

#Region "D_HSOOR14 - Faulty wire between LF height sensor and ECU connector"

    ''' <summary>
    ''' Reached from Yes at D_HSOOR13 or at D_HSOOR17; it overwrites strStep with "D_HSOOR14" so
    ''' that D_HSOOR16's Back can return here, and the vbCrLf splits the prompt over two lines of
    ''' the label.
    ''' </summary>
    Private Sub D_HSOOR14()
        lblProcedure.Text = "Faulty wire between " & strCorner & " height sensor" & vbCrLf & "and ECU connector"
        webBrowser.Navigate(strHelpPath & "D_HSOOR14.htm")
        btnD_HSOOR14_Next.Visible = True
        btnD_HSOOR14_Back.Visible = True
        btnD_HSOOR14_Next.Enabled = True
        btnD_HSOOR14_Back.Enabled = True
        strStep = "D_HSOOR14"
    End Sub

    Private Sub btnD_HSOOR14_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR14_Next.Click
        btnD_HSOOR14_Next.Visible = False
        btnD_HSOOR14_Back.Visible = False
        btnD_HSOOR14_Next.Enabled = False
        btnD_HSOOR14_Back.Enabled = False
        D_HSOOR16()
    End Sub

    ''' <summary>
    ''' Back returns to D_HSOOR13 whichever step led here, since strStep now holds "D_HSOOR14" and
    ''' keeps no trace of the step before.
    ''' </summary>
    Private Sub btnD_HSOOR14_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR14_Back.Click
        btnD_HSOOR14_Next.Visible = False
        btnD_HSOOR14_Back.Visible = False
        btnD_HSOOR14_Next.Enabled = False
        btnD_HSOOR14_Back.Enabled = False
        D_HSOOR13()
    End Sub

#End Region

#Region "D_HSOOR15 - Replace LF height sensor"

    ''' <summary>
    ''' Sets strStep to "D_HSOOR15", the value that D_HSOOR16's Back handles through its Else
    ''' branch.
    ''' </summary>
    Private Sub D_HSOOR15()
        lblProcedure.Text = "Replace " & strCorner & " height sensor"
        webBrowser.Navigate(strHelpPath & "D_HSOOR15.htm")
        btnD_HSOOR15_Next.Visible = True
        btnD_HSOOR15_Back.Visible = True
        btnD_HSOOR15_Next.Enabled = True
        btnD_HSOOR15_Back.Enabled = True
        strStep = "D_HSOOR15"
    End Sub

    Private Sub btnD_HSOOR15_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR15_Next.Click
        btnD_HSOOR15_Next.Visible = False
        btnD_HSOOR15_Back.Visible = False
        btnD_HSOOR15_Next.Enabled = False
        btnD_HSOOR15_Back.Enabled = False
        D_HSOOR16()
    End Sub

    ''' <summary>
    ''' Back returns to D_HSOOR9 unconditionally.
    ''' </summary>
    Private Sub btnD_HSOOR15_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR15_Back.Click
        btnD_HSOOR15_Next.Visible = False
        btnD_HSOOR15_Back.Visible = False
        btnD_HSOOR15_Next.Enabled = False
        btnD_HSOOR15_Back.Enabled = False
        D_HSOOR9()
    End Sub

#End Region

#Region "D_HSOOR16 - Press down or up until LF corner of vehicle moves to full down or up"

    ''' <summary>
    ''' Unlike most steps, this one does not write strStep, so strStep keeps the value of the step
    ''' that led here for the Back handler to read. It also shows the shared btnLower and btnRaise,
    ''' which both handlers below hide again on leaving.
    ''' </summary>
    Private Sub D_HSOOR16()
        lblProcedure.Text = "Press Lower to exhaust " & strCorner & " corner or Raise to raise " & strCorner & " corner"
        webBrowser.Navigate(strHelpPath & "D_HSOOR16.htm")
        btnD_HSOOR16_Next.Visible = True
        btnD_HSOOR16_Back.Visible = True
        btnD_HSOOR16_Next.Enabled = True
        btnD_HSOOR16_Back.Enabled = True
        btnLower.Visible = True
        btnLower.Enabled = True
        btnRaise.Visible = True
        btnRaise.Enabled = True
    End Sub

    ''' <summary>
    ''' Next hides the Lower and Raise buttons along with the step buttons, so they cannot be
    ''' pressed during the question at D_HSOOR18.
    ''' </summary>
    Private Sub btnD_HSOOR16_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR16_Next.Click
        btnD_HSOOR16_Next.Visible = False
        btnD_HSOOR16_Back.Visible = False
        btnD_HSOOR16_Next.Enabled = False
        btnD_HSOOR16_Back.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False
        D_HSOOR18()
    End Sub

    ''' <summary>
    ''' Chooses the return step from strStep. Example: D_HSOOR13 Yes then D_HSOOR14 Next leaves
    ''' strStep as "D_HSOOR14", so Back opens D_HSOOR14; any value not listed, "D_HSOOR15" among
    ''' them, falls to the Else branch and opens D_HSOOR15.
    ''' </summary>
    Private Sub btnD_HSOOR16_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR16_Back.Click
        btnD_HSOOR16_Next.Visible = False
        btnD_HSOOR16_Back.Visible = False
        btnD_HSOOR16_Next.Enabled = False
        btnD_HSOOR16_Back.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False
        ' D_HSOOR18 does not write strStep, so coming back here from that step still finds the
        ' value set before D_HSOOR16 was first shown.
        If strStep = "D_HSOOR10" Then
            D_HSOOR10()
        ElseIf strStep = "D_HSOOR11" Then
            D_HSOOR11()
        ElseIf strStep = "D_HSOOR14" Then
            D_HSOOR14()
        Else
            D_HSOOR15()
        End If
    End Sub

#End Region

#Region "D_HSOOR17 - Is +5V output connected or shorted to GND?"

    ''' <summary>
    ''' Sets strStep to "D_HSOOR17" so that D_HSOOR19's Back, which tests only for "D_HSOOR13",
    ''' takes its Else branch back here.
    ''' </summary>
    Private Sub D_HSOOR17()
        lblProcedure.Text = "Is +5V output connected or shorted to GND?"
        webBrowser.Navigate(strHelpPath & "D_HSOOR17.htm")
        btnD_HSOOR17_Yes.Visible = True
        btnD_HSOOR17_No.Visible = True
        btnD_HSOOR17_Back.Visible = True
        btnD_HSOOR17_Yes.Enabled = True
        btnD_HSOOR17_No.Enabled = True
        btnD_HSOOR17_Back.Enabled = True
        strStep = "D_HSOOR17"
    End Sub

    ''' <summary>
    ''' Yes shares its target with Yes at D_HSOOR13: both lead to D_HSOOR14.
    ''' </summary>
    Private Sub btnD_HSOOR17_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR17_Yes.Click
        btnD_HSOOR17_Yes.Visible = False
        btnD_HSOOR17_No.Visible = False
        btnD_HSOOR17_Back.Visible = False
        btnD_HSOOR17_Yes.Enabled = False
        btnD_HSOOR17_No.Enabled = False
        btnD_HSOOR17_Back.Enabled = False
        D_HSOOR14()
    End Sub

    ''' <summary>
    ''' No leads to D_HSOOR19, as it does at D_HSOOR13.
    ''' </summary>
    Private Sub btnD_HSOOR17_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR17_No.Click
        btnD_HSOOR17_Yes.Visible = False
        btnD_HSOOR17_No.Visible = False
        btnD_HSOOR17_Back.Visible = False
        btnD_HSOOR17_Yes.Enabled = False
        btnD_HSOOR17_No.Enabled = False
        btnD_HSOOR17_Back.Enabled = False
        D_HSOOR19()
    End Sub

    ''' <summary>
    ''' Back returns to D_HSOOR12 unconditionally.
    ''' </summary>
    Private Sub btnD_HSOOR17_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR17_Back.Click
        btnD_HSOOR17_Yes.Visible = False
        btnD_HSOOR17_No.Visible = False
        btnD_HSOOR17_Back.Visible = False
        btnD_HSOOR17_Yes.Enabled = False
        btnD_HSOOR17_No.Enabled = False
        btnD_HSOOR17_Back.Enabled = False
        D_HSOOR12()
    End Sub

#End Region

#Region "D_HSOOR18 - Did LF height sensor value change down or up?"

    ''' <summary>
    ''' Writes no strStep, so the value set before D_HSOOR16 survives this visit and D_HSOOR16's
    ''' Back still works after returning from here.
    ''' </summary>
    Private Sub D_HSOOR18()
        lblProcedure.Text = "Did " & strCorner & " height sensor value change down or up?"
        webBrowser.Navigate(strHelpPath & "D_HSOOR18.htm")
        btnD_HSOOR18_Yes.Visible = True
        btnD_HSOOR18_No.Visible = True
        btnD_HSOOR18_Back.Visible = True
        btnD_HSOOR18_Yes.Enabled = True
        btnD_HSOOR18_No.Enabled = True
        btnD_HSOOR18_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' A change in the sensor value ends the procedure through D_HSOOR_Done.
    ''' </summary>
    Private Sub btnD_HSOOR18_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR18_Yes.Click
        btnD_HSOOR18_Yes.Visible = False
        btnD_HSOOR18_No.Visible = False
        btnD_HSOOR18_Back.Visible = False
        btnD_HSOOR18_Yes.Enabled = False
        btnD_HSOOR18_No.Enabled = False
        btnD_HSOOR18_Back.Enabled = False
        D_HSOOR_Done()
    End Sub

    ''' <summary>
    ''' No change restarts the procedure at D_HSOOR0; this handler resets neither strCorner nor
    ''' strStep.
    ''' </summary>
    Private Sub btnD_HSOOR18_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR18_No.Click
        btnD_HSOOR18_Yes.Visible = False
        btnD_HSOOR18_No.Visible = False
        btnD_HSOOR18_Back.Visible = False
        btnD_HSOOR18_Yes.Enabled = False
        btnD_HSOOR18_No.Enabled = False
        btnD_HSOOR18_Back.Enabled = False
        D_HSOOR0()
    End Sub

    Private Sub btnD_HSOOR18_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR18_Back.Click
        btnD_HSOOR18_Yes.Visible = False
        btnD_HSOOR18_No.Visible = False
        btnD_HSOOR18_Back.Visible = False
        btnD_HSOOR18_Yes.Enabled = False
        btnD_HSOOR18_No.Enabled = False
        btnD_HSOOR18_Back.Enabled = False
        D_HSOOR16()
    End Sub

#End Region

#Region "D_HSOOR19 - Replace ECU and calibrate"

    ''' <summary>
    ''' Reached from No at D_HSOOR13 or at D_HSOOR17, and writes no strStep, so the Back handler can
    ''' still tell which of the two it came from.
    ''' </summary>
    Private Sub D_HSOOR19()
        lblProcedure.Text = "Replace ECU and calibrate"
        webBrowser.Navigate(strHelpPath & "D_HSOOR19.htm")
        btnD_HSOOR19_Next.Visible = True
        btnD_HSOOR19_Back.Visible = True
        btnD_HSOOR19_Next.Enabled = True
        btnD_HSOOR19_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' Next finishes the procedure through D_HSOOR_Done.
    ''' </summary>
    Private Sub btnD_HSOOR19_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR19_Next.Click
        btnD_HSOOR19_Next.Visible = False
        btnD_HSOOR19_Back.Visible = False
        btnD_HSOOR19_Next.Enabled = False
        btnD_HSOOR19_Back.Enabled = False
        D_HSOOR_Done()
    End Sub

    Private Sub btnD_HSOOR19_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSOOR19_Back.Click
        btnD_HSOOR19_Next.Visible = False
        btnD_HSOOR19_Back.Visible = False
        btnD_HSOOR19_Next.Enabled = False
        btnD_HSOOR19_Back.Enabled = False
        ' Example: after No at D_HSOOR17, strStep is "D_HSOOR17", the test fails and the Else
        ' branch reopens D_HSOOR17; any value other than "D_HSOOR13" does the same.
        If strStep = "D_HSOOR13" Then
            D_HSOOR13()
        Else
            D_HSOOR17()
        End If
    End Sub

#End Region

#Region "D_HSOOR_Done"

    ''' <summary>
    ''' Clears the ECU sensor fault that matches strCorner, then empties strCorner, strDirection,
    ''' strAxis and strStep so the next procedure starts without leftover state, and hands control
    ''' back to Diagnostic.
    ''' </summary>
    Private Sub D_HSOOR_Done()
        ' Only the four corner codes LF, RF, LR and RR clear a fault; any other strCorner value
        ' passes through the Select with no fault cleared, but the reset below still runs.
        Select Case strCorner
            Case "LF"
                ClearFault(EcuFaults.F_ECU_LF_SENSOR)
            Case "RF"
                ClearFault(EcuFaults.F_ECU_RF_SENSOR)
            Case "LR"
                ClearFault(EcuFaults.F_ECU_LR_SENSOR)
            Case "RR"
                ClearFault(EcuFaults.F_ECU_RR_SENSOR)
        End Select
        ' The reset has to come after the Select, since the Select reads strCorner to pick the
        ' fault.
        strCorner = ""
        strDirection = ""
        strAxis = ""
        strStep = ""
        Diagnostic()
    End Sub

#End Region

#Region "D_AOOR0 - Is the X-axis value in range (1V to 3.75V)?"

    ''' <summary>
    ''' Opens the accelerometer check with the X axis and records "D_AOOR0" in strStep; the Back
    ''' handlers at D_AOOR2 and D_AOOR3 use this to tell whether the Y-axis question was shown.
    ''' </summary>
    Private Sub D_AOOR0()
        lblProcedure.Text = "Is the X-axis value in range (1V to 3.75V)?"
        webBrowser.Navigate(strHelpPath & "D_AOOR0.htm")
        btnD_AOOR0_Yes.Visible = True
        btnD_AOOR0_No.Visible = True
        btnD_AOOR0_Back.Visible = True
        btnD_AOOR0_Yes.Enabled = True
        btnD_AOOR0_No.Enabled = True
        btnD_AOOR0_Back.Enabled = True
        strStep = "D_AOOR0"
    End Sub

    Private Sub btnD_AOOR0_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR0_Yes.Click
        btnD_AOOR0_Yes.Visible = False
        btnD_AOOR0_No.Visible = False
        btnD_AOOR0_Back.Visible = False
        btnD_AOOR0_Yes.Enabled = False
        btnD_AOOR0_No.Enabled = False
        btnD_AOOR0_Back.Enabled = False
        D_AOOR1()
    End Sub

    Private Sub btnD_AOOR0_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR0_No.Click
        btnD_AOOR0_Yes.Visible = False
        btnD_AOOR0_No.Visible = False
        btnD_AOOR0_Back.Visible = False
        btnD_AOOR0_Yes.Enabled = False
        btnD_AOOR0_No.Enabled = False
        btnD_AOOR0_Back.Enabled = False
        D_AOOR3()
    End Sub

    ''' <summary>
    ''' Back leaves the procedure for Diagnostic without clearing strStep.
    ''' </summary>
    Private Sub btnD_AOOR0_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR0_Back.Click
        btnD_AOOR0_Yes.Visible = False
        btnD_AOOR0_No.Visible = False
        btnD_AOOR0_Back.Visible = False
        btnD_AOOR0_Yes.Enabled = False
        btnD_AOOR0_No.Enabled = False
        btnD_AOOR0_Back.Enabled = False
        Diagnostic()
    End Sub

#End Region

#Region "D_AOOR1 - Is the Y-axis value in range (1V to 3.75V)?"

    ''' <summary>
    ''' Asks about the Y axis only when intAccelerometers is greater than 1. Example: with
    ''' intAccelerometers = 1 it jumps straight to D_AOOR2 without writing strStep, which stays
    ''' "D_AOOR0", so D_AOOR2's Back skips the Y-axis question.
    ''' </summary>
    Private Sub D_AOOR1()
        If intAccelerometers > 1 Then
            lblProcedure.Text = "Is the Y-axis value in range (1V to 3.75V)?"
            webBrowser.Navigate(strHelpPath & "D_AOOR1.htm")
            btnD_AOOR1_Yes.Visible = True
            btnD_AOOR1_No.Visible = True
            btnD_AOOR1_Back.Visible = True
            btnD_AOOR1_Yes.Enabled = True
            btnD_AOOR1_No.Enabled = True
            btnD_AOOR1_Back.Enabled = True
            strStep = "D_AOOR1"
        Else
            D_AOOR2()
        End If
    End Sub

    ''' <summary>
    ''' Both axes answered Yes, so the flow goes on to the connection and mounting check.
    ''' </summary>
    Private Sub btnD_AOOR1_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR1_Yes.Click
        btnD_AOOR1_Yes.Visible = False
        btnD_AOOR1_No.Visible = False
        btnD_AOOR1_Back.Visible = False
        btnD_AOOR1_Yes.Enabled = False
        btnD_AOOR1_No.Enabled = False
        btnD_AOOR1_Back.Enabled = False
        D_AOOR2()
    End Sub

    ''' <summary>
    ''' No on the Y axis goes to D_AOOR3, the same as No on the X axis; strStep now reads "D_AOOR1",
    ''' which tells D_AOOR3 where Back should go.
    ''' </summary>
    Private Sub btnD_AOOR1_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR1_No.Click
        btnD_AOOR1_Yes.Visible = False
        btnD_AOOR1_No.Visible = False
        btnD_AOOR1_Back.Visible = False
        btnD_AOOR1_Yes.Enabled = False
        btnD_AOOR1_No.Enabled = False
        btnD_AOOR1_Back.Enabled = False
        D_AOOR3()
    End Sub

    Private Sub btnD_AOOR1_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR1_Back.Click
        btnD_AOOR1_Yes.Visible = False
        btnD_AOOR1_No.Visible = False
        btnD_AOOR1_Back.Visible = False
        btnD_AOOR1_Yes.Enabled = False
        btnD_AOOR1_No.Enabled = False
        btnD_AOOR1_Back.Enabled = False
        D_AOOR0()
    End Sub

#End Region

#Region "D_AOOR2 - Check all connections and Accelerometer mounting"

    ''' <summary>
    ''' Last step before D_AOOR_Done; it writes no strStep, so Back can read the value left by
    ''' D_AOOR0 or D_AOOR1.
    ''' </summary>
    Private Sub D_AOOR2()
        lblProcedure.Text = "Check all connections and Accelerometer mounting"
        webBrowser.Navigate(strHelpPath & "D_AOOR2.htm")
        btnD_AOOR2_Next.Visible = True
        btnD_AOOR2_Back.Visible = True
        btnD_AOOR2_Next.Enabled = True
        btnD_AOOR2_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR2_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR2_Next.Click
        btnD_AOOR2_Next.Visible = False
        btnD_AOOR2_Back.Visible = False
        btnD_AOOR2_Next.Enabled = False
        btnD_AOOR2_Back.Enabled = False
        D_AOOR_Done()
    End Sub

    Private Sub btnD_AOOR2_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR2_Back.Click
        btnD_AOOR2_Next.Visible = False
        btnD_AOOR2_Back.Visible = False
        btnD_AOOR2_Next.Enabled = False
        btnD_AOOR2_Back.Enabled = False
        ' Example: with two accelerometers and Yes at both axes, strStep is "D_AOOR1" and Back
        ' shows the Y-axis question; with one accelerometer it is still "D_AOOR0" and Back returns
        ' to the X-axis question.
        If strStep = "D_AOOR1" Then
            D_AOOR1()
        Else
            D_AOOR0()
        End If
    End Sub

#End Region

#Region "D_AOOR3 - Is electrical connector good?"

    ''' <summary>
    ''' Reached from No at either axis; it writes no strStep, so "D_AOOR0" or "D_AOOR1" still marks
    ''' which axis question failed.
    ''' </summary>
    Private Sub D_AOOR3()
        lblProcedure.Text = "Is electrical connector good?"
        webBrowser.Navigate(strHelpPath & "D_AOOR3.htm")
        btnD_AOOR3_Yes.Visible = True
        btnD_AOOR3_No.Visible = True
        btnD_AOOR3_Back.Visible = True
        btnD_AOOR3_Yes.Enabled = True
        btnD_AOOR3_No.Enabled = True
        btnD_AOOR3_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR3_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR3_Yes.Click
        btnD_AOOR3_Yes.Visible = False
        btnD_AOOR3_No.Visible = False
        btnD_AOOR3_Back.Visible = False
        btnD_AOOR3_Yes.Enabled = False
        btnD_AOOR3_No.Enabled = False
        btnD_AOOR3_Back.Enabled = False
        D_AOOR4()
    End Sub

    ''' <summary>
    ''' A bad connector branches off to D_AOOR11.
    ''' </summary>
    Private Sub btnD_AOOR3_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR3_No.Click
        btnD_AOOR3_Yes.Visible = False
        btnD_AOOR3_No.Visible = False
        btnD_AOOR3_Back.Visible = False
        btnD_AOOR3_Yes.Enabled = False
        btnD_AOOR3_No.Enabled = False
        btnD_AOOR3_Back.Enabled = False
        D_AOOR11()
    End Sub

    Private Sub btnD_AOOR3_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR3_Back.Click
        btnD_AOOR3_Yes.Visible = False
        btnD_AOOR3_No.Visible = False
        btnD_AOOR3_Back.Visible = False
        btnD_AOOR3_Yes.Enabled = False
        btnD_AOOR3_No.Enabled = False
        btnD_AOOR3_Back.Enabled = False
        ' Any value other than "D_AOOR0" returns to D_AOOR1; because D_AOOR4 and D_AOOR5 write no
        ' strStep, the value is unchanged when the user goes forward and then comes back here.
        If strStep = "D_AOOR0" Then
            D_AOOR0()
        Else
            D_AOOR1()
        End If
    End Sub

#End Region

#Region "D_AOOR4 - Unplug Accelerometer and test voltage at vehicle harness connector"

    ''' <summary>
    ''' Writes no strStep, which keeps the axis marker intact for D_AOOR3's Back.
    ''' </summary>
    Private Sub D_AOOR4()
        lblProcedure.Text = "Unplug Accelerometer and test voltage at vehicle harness connector"
        webBrowser.Navigate(strHelpPath & "D_AOOR4.htm")
        btnD_AOOR4_Next.Visible = True
        btnD_AOOR4_Back.Visible = True
        btnD_AOOR4_Next.Enabled = True
        btnD_AOOR4_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR4_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR4_Next.Click
        btnD_AOOR4_Next.Visible = False
        btnD_AOOR4_Back.Visible = False
        btnD_AOOR4_Next.Enabled = False
        btnD_AOOR4_Back.Enabled = False
        D_AOOR5()
    End Sub

    Private Sub btnD_AOOR4_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR4_Back.Click
        btnD_AOOR4_Next.Visible = False
        btnD_AOOR4_Back.Visible = False
        btnD_AOOR4_Next.Enabled = False
        btnD_AOOR4_Back.Enabled = False
        D_AOOR3()
    End Sub

#End Region

#Region "D_AOOR5 - Is the voltage within 4.5V to 5V?"

    ''' <summary>
    ''' Asks whether the voltage measured at D_AOOR4 is within range; Yes goes on to D_AOOR6.
    ''' </summary>
    Private Sub D_AOOR5()
        lblProcedure.Text = "Is the voltage within 4.5V to 5V?"
        webBrowser.Navigate(strHelpPath & "D_AOOR5.htm")
        btnD_AOOR5_Yes.Visible = True
        btnD_AOOR5_No.Visible = True
        btnD_AOOR5_Back.Visible = True
        btnD_AOOR5_Yes.Enabled = True
        btnD_AOOR5_No.Enabled = True
        btnD_AOOR5_Back.Enabled = True
    End Sub

    Private Sub btnD_AOOR5_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR5_Yes.Click
        btnD_AOOR5_Yes.Visible = False
        btnD_AOOR5_No.Visible = False
        btnD_AOOR5_Back.Visible = False
        btnD_AOOR5_Yes.Enabled = False
        btnD_AOOR5_No.Enabled = False
        btnD_AOOR5_Back.Enabled = False
        D_AOOR6()
    End Sub

    ''' <summary>
    ''' A voltage outside 4.5V to 5V branches to D_AOOR12.
    ''' </summary>
    Private Sub btnD_AOOR5_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR5_No.Click
        btnD_AOOR5_Yes.Visible = False
        btnD_AOOR5_No.Visible = False
        btnD_AOOR5_Back.Visible = False
        btnD_AOOR5_Yes.Enabled = False
        btnD_AOOR5_No.Enabled = False
        btnD_AOOR5_Back.Enabled = False
        D_AOOR12()
    End Sub

    Private Sub btnD_AOOR5_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_AOOR5_Back.Click
        btnD_AOOR5_Yes.Visible = False
        btnD_AOOR5_No.Visible = False
        btnD_AOOR5_Back.Visible = False
        btnD_AOOR5_Yes.Enabled = False
        btnD_AOOR5_No.Enabled = False
        btnD_AOOR5_Back.Enabled = False
        D_AOOR4()
    End Sub

#End Region

#Region "D_AOOR6 - Check X and Y axis wires from Accelerometer to ECU"

    ''' <summary>
    ''' Shows only Next and Back for the wiring check and writes no strStep, so strStep still holds
    ''' "D_AOOR0" or "D_AOOR1" from the axis questions.
    ''' </summary>
    Private Sub D_AOOR6()
        lblProcedure.Text = "Check X and Y axis wires from Accelerometer to ECU"
        webBrowser.Navigate(strHelpPath & "D_AOOR6.htm")
        btnD_AOOR6_Next.Visible = True
        btnD_AOOR6_Back.Visible = True
        btnD_AOOR6_Next.Enabled = True
        btnD_AOOR6_Back.Enabled = True
    End Sub

#End Region

End Class
