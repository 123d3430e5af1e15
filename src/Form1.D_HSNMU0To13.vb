' Walks the user through a branching check of one height sensor corner, one screen per step. Each
' D_HSNMUn step method writes a prompt into lblProcedure, loads the matching D_HSNMUn.htm page
' from strHelpPath into webBrowser, and shows and enables that step's own buttons. Each button
' handler hides and disables its step's buttons, then calls the step its answer leads to: Back
' returns to the earlier step, and Yes, No or Next move forward. strCorner is read here but only
' ever cleared, never assigned; it is spliced into prompts and picks which Activate flag turns on.
' strStep remembers which question sent the user to step 8.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No on step 0 leaves this flow for D_HSOOR0. It first clears step 0's buttons so they do not
    ''' stay on screen beside the next procedure's buttons.
    ''' </summary>
    Private Sub btnD_HSNMU0_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU0_No.Click

        Me.btnD_HSNMU0_Yes.Visible = False
        Me.btnD_HSNMU0_No.Visible = False
        Me.btnD_HSNMU0_Back.Visible = False

        Me.btnD_HSNMU0_Yes.Enabled = False
        Me.btnD_HSNMU0_No.Enabled = False
        Me.btnD_HSNMU0_Back.Enabled = False

        D_HSOOR0()

    End Sub
    ''' <summary>
    ''' Back on step 0 leaves the flow for Diagnostic and wipes the four shared strings first.
    ''' Clearing strStep matters because Back from step 8 branches on it; a stale value from an
    ''' earlier run would send the user to the wrong question.
    ''' </summary>
    Private Sub btnD_HSNMU0_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU0_Back.Click

        Me.btnD_HSNMU0_Yes.Visible = False
        Me.btnD_HSNMU0_No.Visible = False
        Me.btnD_HSNMU0_Back.Visible = False

        Me.btnD_HSNMU0_Yes.Enabled = False
        Me.btnD_HSNMU0_No.Enabled = False
        Me.btnD_HSNMU0_Back.Enabled = False

        strCorner = ""
        strDirection = ""
        strAxis = ""
        strStep = ""

        Diagnostic()

    End Sub
    ''' <summary>
    ''' Step 1 asks the user to exhaust the corner with btnLower. btnLower is shown only while this
    ''' step is on screen, and both of its handlers hide it again.
    ''' </summary>
    Private Sub D_HSNMU1()

        Me.lblProcedure.Text = "Press Lower to exhaust " & strCorner & " corner"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU1.htm")
        Me.btnD_HSNMU1_Next.Visible = True
        Me.btnD_HSNMU1_Back.Visible = True

        Me.btnD_HSNMU1_Next.Enabled = True
        Me.btnD_HSNMU1_Back.Enabled = True

        Me.btnLower.Visible = True
        Me.btnLower.Enabled = True

    End Sub
    ''' <summary>
    ''' Next clears step 1's controls, including btnLower, before showing question 2, so the Lower
    ''' button cannot be pressed during later steps.
    ''' </summary>
    Private Sub btnD_HSNMU1_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU1_Next.Click

        Me.btnD_HSNMU1_Next.Visible = False
        Me.btnD_HSNMU1_Back.Visible = False
        Me.btnD_HSNMU1_Next.Enabled = False
        Me.btnD_HSNMU1_Back.Enabled = False
        Me.btnLower.Visible = False
        Me.btnLower.Enabled = False

        D_HSNMU2()

    End Sub
    ''' <summary>
    ''' Back returns to step 0, whose method redisplays its Yes/No/Back buttons.
    ''' </summary>
    Private Sub btnD_HSNMU1_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU1_Back.Click

        Me.btnD_HSNMU1_Next.Visible = False
        Me.btnD_HSNMU1_Back.Visible = False
        Me.btnD_HSNMU1_Next.Enabled = False
        Me.btnD_HSNMU1_Back.Enabled = False
        Me.btnLower.Visible = False
        Me.btnLower.Enabled = False

        D_HSNMU0()

    End Sub
    ''' <summary>
    ''' Question 2 asks whether the sensor value dropped after exhausting. It is one of the three
    ''' steps that can lead to step 8, so it records itself in strStep.
    ''' </summary>
    Private Sub D_HSNMU2()

        Me.lblProcedure.Text = "Did " & strCorner & " height sensor value decrease?"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU2.htm")
        Me.btnD_HSNMU2_Yes.Visible = True
        Me.btnD_HSNMU2_No.Visible = True
        Me.btnD_HSNMU2_Back.Visible = True

        Me.btnD_HSNMU2_Yes.Enabled = True
        Me.btnD_HSNMU2_No.Enabled = True
        Me.btnD_HSNMU2_Back.Enabled = True

        ' This is read by btnD_HSNMU8_Back_Click to return here. Without it, Back from step 8
        ' would fall through to step 7.
        strStep = "D_HSNMU2"

    End Sub
    ''' <summary>
    ''' Yes means the value did drop, so the flow goes on to inspect the inlet air lines in step 3.
    ''' </summary>
    Private Sub btnD_HSNMU2_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU2_Yes.Click

        Me.btnD_HSNMU2_Yes.Visible = False
        Me.btnD_HSNMU2_No.Visible = False
        Me.btnD_HSNMU2_Back.Visible = False
        Me.btnD_HSNMU2_Yes.Enabled = False
        Me.btnD_HSNMU2_No.Enabled = False
        Me.btnD_HSNMU2_Back.Enabled = False

        D_HSNMU3()

    End Sub
    ''' <summary>
    ''' No at question 2 skips the air line checks and goes straight to the electrical check at step
    ''' 8, with strStep still "D_HSNMU2".
    ''' </summary>
    Private Sub btnD_HSNMU2_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU2_No.Click

        Me.btnD_HSNMU2_Yes.Visible = False
        Me.btnD_HSNMU2_No.Visible = False
        Me.btnD_HSNMU2_Back.Visible = False
        Me.btnD_HSNMU2_Yes.Enabled = False
        Me.btnD_HSNMU2_No.Enabled = False
        Me.btnD_HSNMU2_Back.Enabled = False

        D_HSNMU8()

    End Sub
    Private Sub btnD_HSNMU2_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU2_Back.Click

        Me.btnD_HSNMU2_Yes.Visible = False
        Me.btnD_HSNMU2_No.Visible = False
        Me.btnD_HSNMU2_Back.Visible = False
        Me.btnD_HSNMU2_Yes.Enabled = False
        Me.btnD_HSNMU2_No.Enabled = False
        Me.btnD_HSNMU2_Back.Enabled = False

        D_HSNMU1()

    End Sub
    ''' <summary>
    ''' Step 3 is an instruction-only screen. The prompt wording depends on intInletValves: a value
    ''' of 0 names the combined exhaust/inlet valve lines, and any other value names only the inlet
    ''' valve lines.
    ''' </summary>
    Private Sub D_HSNMU3()

        If intInletValves = 0 Then
            Me.lblProcedure.Text = "Inspect exhaust/inlet valve air lines"
        Else
            Me.lblProcedure.Text = "Inspect inlet valve air lines"
        End If

        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU3.htm")
        Me.btnD_HSNMU3_Next.Visible = True
        Me.btnD_HSNMU3_Back.Visible = True

        Me.btnD_HSNMU3_Next.Enabled = True
        Me.btnD_HSNMU3_Back.Enabled = True

    End Sub
    ''' <summary>
    ''' Next moves to question 4 about blockages.
    ''' </summary>
    Private Sub btnD_HSNMU3_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU3_Next.Click

        Me.btnD_HSNMU3_Next.Visible = False
        Me.btnD_HSNMU3_Back.Visible = False
        Me.btnD_HSNMU3_Next.Enabled = False
        Me.btnD_HSNMU3_Back.Enabled = False

        D_HSNMU4()

    End Sub
    ''' <summary>
    ''' Back returns to question 2, which sets strStep to "D_HSNMU2" again.
    ''' </summary>
    Private Sub btnD_HSNMU3_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU3_Back.Click

        Me.btnD_HSNMU3_Next.Visible = False
        Me.btnD_HSNMU3_Back.Visible = False
        Me.btnD_HSNMU3_Next.Enabled = False
        Me.btnD_HSNMU3_Back.Enabled = False

        D_HSNMU2()

    End Sub
    ''' <summary>
    ''' Question 4 is the second step that can route to step 8, so it overwrites strStep with its
    ''' own name.
    ''' </summary>
    Private Sub D_HSNMU4()

        Me.lblProcedure.Text = "Any blockages or broken air line?"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU4.htm")
        Me.btnD_HSNMU4_Yes.Visible = True
        Me.btnD_HSNMU4_No.Visible = True
        Me.btnD_HSNMU4_Back.Visible = True

        Me.btnD_HSNMU4_Yes.Enabled = True
        Me.btnD_HSNMU4_No.Enabled = True
        Me.btnD_HSNMU4_Back.Enabled = True

        strStep = "D_HSNMU4"

    End Sub
    ''' <summary>
    ''' Yes means a blockage or broken line was found, so the flow goes to the repair instruction at
    ''' step 5.
    ''' </summary>
    Private Sub btnD_HSNMU4_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU4_Yes.Click

        Me.btnD_HSNMU4_Yes.Visible = False
        Me.btnD_HSNMU4_No.Visible = False
        Me.btnD_HSNMU4_Back.Visible = False

        Me.btnD_HSNMU4_Yes.Enabled = False
        Me.btnD_HSNMU4_No.Enabled = False
        Me.btnD_HSNMU4_Back.Enabled = False

        D_HSNMU5()

    End Sub
    ''' <summary>
    ''' No means no fault was seen in the lines, so the flow goes to the electrical check. strStep
    ''' holds "D_HSNMU4" so Back from step 8 lands on question 4.
    ''' </summary>
    Private Sub btnD_HSNMU4_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU4_No.Click

        Me.btnD_HSNMU4_Yes.Visible = False
        Me.btnD_HSNMU4_No.Visible = False
        Me.btnD_HSNMU4_Back.Visible = False

        Me.btnD_HSNMU4_Yes.Enabled = False
        Me.btnD_HSNMU4_No.Enabled = False
        Me.btnD_HSNMU4_Back.Enabled = False

        D_HSNMU8()

    End Sub
    Private Sub btnD_HSNMU4_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU4_Back.Click

        Me.btnD_HSNMU4_Yes.Visible = False
        Me.btnD_HSNMU4_No.Visible = False
        Me.btnD_HSNMU4_Back.Visible = False

        Me.btnD_HSNMU4_Yes.Enabled = False
        Me.btnD_HSNMU4_No.Enabled = False
        Me.btnD_HSNMU4_Back.Enabled = False

        D_HSNMU3()

    End Sub
    ''' <summary>
    ''' Step 5 tells the user to repair the air line. Its Next continues to step 6 to retest the
    ''' corner after the repair.
    ''' </summary>
    Private Sub D_HSNMU5()

        Me.lblProcedure.Text = "Remove blockage or repair air line"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU5.htm")
        Me.btnD_HSNMU5_Next.Visible = True
        Me.btnD_HSNMU5_Back.Visible = True

        Me.btnD_HSNMU5_Next.Enabled = True
        Me.btnD_HSNMU5_Back.Enabled = True

    End Sub
    Private Sub btnD_HSNMU5_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU5_Next.Click

        Me.btnD_HSNMU5_Next.Visible = False
        Me.btnD_HSNMU5_Back.Visible = False
        Me.btnD_HSNMU5_Next.Enabled = False
        Me.btnD_HSNMU5_Back.Enabled = False

        D_HSNMU6()

    End Sub
    ''' <summary>
    ''' Back goes to question 4, which resets strStep to "D_HSNMU4".
    ''' </summary>
    Private Sub btnD_HSNMU5_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU5_Back.Click

        Me.btnD_HSNMU5_Next.Visible = False
        Me.btnD_HSNMU5_Back.Visible = False
        Me.btnD_HSNMU5_Next.Enabled = False
        Me.btnD_HSNMU5_Back.Enabled = False

        D_HSNMU4()

    End Sub
    ''' <summary>
    ''' Step 6 mirrors step 1 but with btnRaise, so the user can add air and watch the sensor rise.
    ''' btnRaise is visible only while this step is showing.
    ''' </summary>
    Private Sub D_HSNMU6()

        Me.lblProcedure.text = "Press Raise to add air to " & strCorner & " corner"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU6.htm")
        Me.btnD_HSNMU6_Next.Visible = True
        Me.btnD_HSNMU6_Back.Visible = True

        Me.btnD_HSNMU6_Next.Enabled = True
        Me.btnD_HSNMU6_Back.Enabled = True

        Me.btnRaise.Visible = True
        Me.btnRaise.Enabled = True

    End Sub
    ''' <summary>
    ''' Next hides btnRaise along with the step buttons before asking question 7 about the result.
    ''' </summary>
    Private Sub btnD_HSNMU6_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU6_Next.Click

        Me.btnD_HSNMU6_Next.Visible = False
        Me.btnD_HSNMU6_Back.Visible = False
        Me.btnD_HSNMU6_Next.Enabled = False
        Me.btnD_HSNMU6_Back.Enabled = False

        Me.btnRaise.Visible = False
        Me.btnRaise.Enabled = False

        D_HSNMU7()

    End Sub
    ''' <summary>
    ''' Back hides btnRaise and returns to the repair instruction at step 5.
    ''' </summary>
    Private Sub btnD_HSNMU6_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU6_Back.Click

        Me.btnD_HSNMU6_Next.Visible = False
        Me.btnD_HSNMU6_Back.Visible = False
        Me.btnD_HSNMU6_Next.Enabled = False
        Me.btnD_HSNMU6_Back.Enabled = False

        Me.btnRaise.Visible = False
        Me.btnRaise.Enabled = False

        D_HSNMU5()

    End Sub
    ''' <summary>
    ''' Question 7 is the third step that can lead to step 8, and the last one to set strStep in
    ''' this flow.
    ''' </summary>
    Private Sub D_HSNMU7()

        Me.lblProcedure.Text = "Did " & strCorner & " height sensor value increase?"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU7.htm")
        Me.btnD_HSNMU7_Yes.Visible = True
        Me.btnD_HSNMU7_No.Visible = True
        Me.btnD_HSNMU7_Back.Visible = True

        Me.btnD_HSNMU7_Yes.Enabled = True
        Me.btnD_HSNMU7_No.Enabled = True
        Me.btnD_HSNMU7_Back.Enabled = True

        strStep = "D_HSNMU7"

    End Sub
    ''' <summary>
    ''' Yes at question 7 ends the flow through D_HSNMU_Done. This is the only exit from these steps
    ''' that reports the corner as working.
    ''' </summary>
    Private Sub btnD_HSNMU7_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU7_Yes.Click

        Me.btnD_HSNMU7_Yes.Visible = False
        Me.btnD_HSNMU7_No.Visible = False
        Me.btnD_HSNMU7_Back.Visible = False
        Me.btnD_HSNMU7_Yes.Enabled = False
        Me.btnD_HSNMU7_No.Enabled = False
        Me.btnD_HSNMU7_Back.Enabled = False

        D_HSNMU_Done()

    End Sub
    ''' <summary>
    ''' No sends the user to step 8 with strStep = "D_HSNMU7".
    ''' </summary>
    Private Sub btnD_HSNMU7_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU7_No.Click

        Me.btnD_HSNMU7_Yes.Visible = False
        Me.btnD_HSNMU7_No.Visible = False
        Me.btnD_HSNMU7_Back.Visible = False
        Me.btnD_HSNMU7_Yes.Enabled = False
        Me.btnD_HSNMU7_No.Enabled = False
        Me.btnD_HSNMU7_Back.Enabled = False

        D_HSNMU8()

    End Sub
    ''' <summary>
    ''' Back returns to step 6, which shows btnRaise again.
    ''' </summary>
    Private Sub btnD_HSNMU7_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU7_Back.Click

        Me.btnD_HSNMU7_Yes.Visible = False
        Me.btnD_HSNMU7_No.Visible = False
        Me.btnD_HSNMU7_Back.Visible = False
        Me.btnD_HSNMU7_Yes.Enabled = False
        Me.btnD_HSNMU7_No.Enabled = False
        Me.btnD_HSNMU7_Back.Enabled = False

        D_HSNMU6()

    End Sub
    ''' <summary>
    ''' Step 8 does not set strStep, so the value left by question 2, 4 or 7 survives while the user
    ''' moves on to step 9 and comes back.
    ''' </summary>
    Private Sub D_HSNMU8()

        ' vbCrLf breaks the prompt so "connection" appears on a second line of the label. For
        ' strCorner = "RF" the first line ends "check RF".
        Me.lblProcedure.Text = "Unplug Valve Block connector and check " & strCorner & vbCrLf & "connection"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU8.htm")
        Me.btnD_HSNMU8_Next.Visible = True
        Me.btnD_HSNMU8_Back.Visible = True

        Me.btnD_HSNMU8_Next.Enabled = True
        Me.btnD_HSNMU8_Back.Enabled = True

    End Sub
    ''' <summary>
    ''' Next continues to step 9, where the valves are switched on.
    ''' </summary>
    Private Sub btnD_HSNMU8_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU8_Next.Click

        Me.btnD_HSNMU8_Next.Visible = False
        Me.btnD_HSNMU8_Back.Visible = False

        Me.btnD_HSNMU8_Next.Enabled = False
        Me.btnD_HSNMU8_Back.Enabled = False

        D_HSNMU9()

    End Sub
    Private Sub btnD_HSNMU8_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU8_Back.Click

        Me.btnD_HSNMU8_Next.Visible = False
        Me.btnD_HSNMU8_Back.Visible = False

        Me.btnD_HSNMU8_Next.Enabled = False
        Me.btnD_HSNMU8_Back.Enabled = False

        ' strStep picks the question to return to. For example, reaching step 8 through No at
        ' question 4 leaves "D_HSNMU4", so D_HSNMU4 is shown. Any value other than "D_HSNMU2" or
        ' "D_HSNMU4", including an empty string, lands on question 7.
        If strStep = "D_HSNMU2" Then
            D_HSNMU2()
        ElseIf strStep = "D_HSNMU4" Then
            D_HSNMU4()
        Else
            D_HSNMU7()
        End If

    End Sub
    ''' <summary>
    ''' Step 9 only announces what Next will do; the valve flags are set in the Next handler, not
    ''' here. The intInletValves test again chooses between the combined exhaust/inlet wording and
    ''' the inlet-only wording.
    ''' </summary>
    Private Sub D_HSNMU9()

        If intInletValves = 0 Then
            Me.lblProcedure.Text = "Press Next to turn on exhaust/inlet valve and " + strCorner + " corner valve"
        Else
            Me.lblProcedure.Text = "Press Next to turn on inlet valve and " + strCorner + " corner valve"
        End If


        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU9.htm")
        Me.btnD_HSNMU9_Next.Visible = True
        Me.btnD_HSNMU9_Back.Visible = True

        Me.btnD_HSNMU9_Next.Enabled = True
        Me.btnD_HSNMU9_Back.Enabled = True

    End Sub
    ''' <summary>
    ''' Pressing Next commits the outputs: the compressor and inlet flags are always set, then one
    ''' corner flag chosen by strCorner.
    ''' </summary>
    Private Sub btnD_HSNMU9_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU9_Next.Click

        Me.btnD_HSNMU9_Next.Visible = False
        Me.btnD_HSNMU9_Back.Visible = False
        Me.btnD_HSNMU9_Next.Enabled = False
        Me.btnD_HSNMU9_Back.Enabled = False

        ActivateCompressor = True
        ActivateInlet = True

        ' Only "LF", "RF", "LR" and "RR" match. Any other strCorner, such as the empty string left
        ' by Back on step 0, turns on the compressor and inlet but no corner flag. Matching is
        ' case-sensitive under the default Option Compare Binary.
        Select Case strCorner

            Case "LF"
                ActivateLF = True
            Case "RF"
                ActivateRF = True
            Case "LR"
                ActivateLR = True
            Case "RR"
                ActivateRR = True

        End Select

        ' Step 10 is shown only after the flags are set, so the voltage question is asked with the
        ' valves already driven.
        D_HSNMU10()

    End Sub
    ''' <summary>
    ''' Back from step 9 returns to step 8 without touching any Activate flag, since none were set
    ''' until Next.
    ''' </summary>
    Private Sub btnD_HSNMU9_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU9_Back.Click

        Me.btnD_HSNMU9_Next.Visible = False
        Me.btnD_HSNMU9_Back.Visible = False

        Me.btnD_HSNMU9_Next.Enabled = False
        Me.btnD_HSNMU9_Back.Enabled = False

        D_HSNMU8()

    End Sub
    ''' <summary>
    ''' Question 10 asks for a reading at the harness connector while the valves from step 9 are on.
    ''' </summary>
    Private Sub D_HSNMU10()

        If intInletValves = 0 Then
            Me.lblProcedure.Text = "Is there > 10V at the " + strCorner + " corner pin on wire harness connector?"
        Else
            Me.lblProcedure.Text = "Is there > 10V at the " + strCorner + " corner pin on wire harness connector?"
        End If

        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU10.htm")
        Me.btnD_HSNMU10_Yes.Visible = True
        Me.btnD_HSNMU10_No.Visible = True
        Me.btnD_HSNMU10_Back.Visible = True

        Me.btnD_HSNMU10_Yes.Enabled = True
        Me.btnD_HSNMU10_No.Enabled = True
        Me.btnD_HSNMU10_Back.Enabled = True

    End Sub
    ''' <summary>
    ''' Yes means voltage reaches the harness connector, so the fault is looked for at the valve
    ''' block wiring in step 11.
    ''' </summary>
    Private Sub btnD_HSNMU10_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU10_Yes.Click

        Me.btnD_HSNMU10_Yes.Visible = False
        Me.btnD_HSNMU10_No.Visible = False
        Me.btnD_HSNMU10_Back.Visible = False

        Me.btnD_HSNMU10_Yes.Enabled = False
        Me.btnD_HSNMU10_No.Enabled = False
        Me.btnD_HSNMU10_Back.Enabled = False

        D_HSNMU11()

    End Sub
    ''' <summary>
    ''' No means no voltage at the harness connector, so the flow moves one stage back along the
    ''' wiring to the ECU output in step 13.
    ''' </summary>
    Private Sub btnD_HSNMU10_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU10_No.Click

        Me.btnD_HSNMU10_Yes.Visible = False
        Me.btnD_HSNMU10_No.Visible = False
        Me.btnD_HSNMU10_Back.Visible = False

        Me.btnD_HSNMU10_Yes.Enabled = False
        Me.btnD_HSNMU10_No.Enabled = False
        Me.btnD_HSNMU10_Back.Enabled = False

        D_HSNMU13()

    End Sub
    ''' <summary>
    ''' Back redisplays step 9's prompt. Nothing here clears the Activate flags, so they stay set,
    ''' and pressing Next there again sets the same flags once more.
    ''' </summary>
    Private Sub btnD_HSNMU10_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU10_Back.Click

        Me.btnD_HSNMU10_Yes.Visible = False
        Me.btnD_HSNMU10_No.Visible = False
        Me.btnD_HSNMU10_Back.Visible = False
        Me.btnD_HSNMU10_Yes.Enabled = False
        Me.btnD_HSNMU10_No.Enabled = False
        Me.btnD_HSNMU10_Back.Enabled = False

        D_HSNMU9()

    End Sub
    ''' <summary>
    ''' Step 11 is an inspection instruction only; its answer is collected at question 12.
    ''' </summary>
    Private Sub D_HSNMU11()

        Me.lblProcedure.Text = "Inspect " & strCorner & " wire connection on valve block"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU11.htm")
        Me.btnD_HSNMU11_Next.Visible = True
        Me.btnD_HSNMU11_Back.Visible = True

        Me.btnD_HSNMU11_Next.Enabled = True
        Me.btnD_HSNMU11_Back.Enabled = True

    End Sub
    ''' <summary>
    ''' Next leads to question 12, which asks about the inspection.
    ''' </summary>
    Private Sub btnD_HSNMU11_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU11_Next.Click

        Me.btnD_HSNMU11_Next.Visible = False
        Me.btnD_HSNMU11_Back.Visible = False
        Me.btnD_HSNMU11_Next.Enabled = False
        Me.btnD_HSNMU11_Back.Enabled = False

        D_HSNMU12()

    End Sub
    ''' <summary>
    ''' Back returns to question 10 while the valve flags stay on.
    ''' </summary>
    Private Sub btnD_HSNMU11_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU11_Back.Click

        Me.btnD_HSNMU11_Next.Visible = False
        Me.btnD_HSNMU11_Back.Visible = False
        Me.btnD_HSNMU11_Next.Enabled = False
        Me.btnD_HSNMU11_Back.Enabled = False

        D_HSNMU10()

    End Sub
    ''' <summary>
    ''' Question 12 is the last question on the harness branch. Its two answers leave this flow for
    ''' step 15 or step 14.
    ''' </summary>
    Private Sub D_HSNMU12()

        Me.lblProcedure.Text = "Did everything look in place?"
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU12.htm")
        Me.btnD_HSNMU12_Yes.Visible = True
        Me.btnD_HSNMU12_No.Visible = True
        Me.btnD_HSNMU12_Back.Visible = True

        Me.btnD_HSNMU12_Yes.Enabled = True
        Me.btnD_HSNMU12_No.Enabled = True
        Me.btnD_HSNMU12_Back.Enabled = True

    End Sub
    ''' <summary>
    ''' Yes, meaning the connection looked correct, goes to D_HSNMU15.
    ''' </summary>
    Private Sub btnD_HSNMU12_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU12_Yes.Click

        Me.btnD_HSNMU12_Yes.Visible = False
        Me.btnD_HSNMU12_No.Visible = False
        Me.btnD_HSNMU12_Back.Visible = False

        Me.btnD_HSNMU12_Yes.Enabled = False
        Me.btnD_HSNMU12_No.Enabled = False
        Me.btnD_HSNMU12_Back.Enabled = False

        D_HSNMU15()


    End Sub
    ''' <summary>
    ''' No, meaning something looked out of place, goes to D_HSNMU14.
    ''' </summary>
    Private Sub btnD_HSNMU12_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU12_No.Click

        Me.btnD_HSNMU12_Yes.Visible = False
        Me.btnD_HSNMU12_No.Visible = False
        Me.btnD_HSNMU12_Back.Visible = False

        Me.btnD_HSNMU12_Yes.Enabled = False
        Me.btnD_HSNMU12_No.Enabled = False
        Me.btnD_HSNMU12_Back.Enabled = False

        D_HSNMU14()

    End Sub
    ''' <summary>
    ''' Back returns to the step 11 instruction.
    ''' </summary>
    Private Sub btnD_HSNMU12_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU12_Back.Click

        Me.btnD_HSNMU12_Yes.Visible = False
        Me.btnD_HSNMU12_No.Visible = False
        Me.btnD_HSNMU12_Back.Visible = False

        Me.btnD_HSNMU12_Yes.Enabled = False
        Me.btnD_HSNMU12_No.Enabled = False
        Me.btnD_HSNMU12_Back.Enabled = False

        D_HSNMU11()

    End Sub
    ''' <summary>
    ''' Step 13 is reached both from No at question 10 and by Back from later steps. It re-drives
    ''' the compressor, inlet and corner flags before asking for the ECU output voltage.
    ''' </summary>
    Private Sub D_HSNMU13()

        ' The valves of step 9 go on again, as Back from step 17 or 19, which turned them off, leads
        ' here too.
        ActivateCompressor = True
        ActivateInlet = True
        ' This uses the same four-way corner match as step 9, so an unmatched strCorner again sets
        ' no corner flag.
        Select Case strCorner
            Case "LF"
                ActivateLF = True
            Case "RF"
                ActivateRF = True
            Case "LR"
                ActivateLR = True
            Case "RR"
                ActivateRR = True
        End Select

        If intInletValves = 0 Then
            Me.lblProcedure.Text = "Is there > 10V at the " + strCorner + " corner pin output of the ECU?"
        Else
            Me.lblProcedure.Text = "Is there > 10V at the " + strCorner + " corner pin output of the ECU?"
        End If

        ' The help page is loaded only after the flags are set, matching the order used on the
        ' step 9 to step 10 path.
        Me.webBrowser.Navigate(strHelpPath & "D_HSNMU13.htm")
        Me.btnD_HSNMU13_Yes.Visible = True
        Me.btnD_HSNMU13_No.Visible = True
        Me.btnD_HSNMU13_Back.Visible = True

        Me.btnD_HSNMU13_Yes.Enabled = True
        Me.btnD_HSNMU13_No.Enabled = True
        Me.btnD_HSNMU13_Back.Enabled = True

    End Sub
    ''' <summary>
    ''' Yes, meaning voltage is present at the ECU output, leads to D_HSNMU19.
    ''' </summary>
    Private Sub btnD_HSNMU13_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU13_Yes.Click

        Me.btnD_HSNMU13_Yes.Visible = False
        Me.btnD_HSNMU13_No.Visible = False
        Me.btnD_HSNMU13_Back.Visible = False

        Me.btnD_HSNMU13_Yes.Enabled = False
        Me.btnD_HSNMU13_No.Enabled = False
        Me.btnD_HSNMU13_Back.Enabled = False

        D_HSNMU19()

    End Sub
    ''' <summary>
    ''' No, meaning no voltage at the ECU output, leads to D_HSNMU17.
    ''' </summary>
    Private Sub btnD_HSNMU13_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU13_No.Click

        Me.btnD_HSNMU13_Yes.Visible = False
        Me.btnD_HSNMU13_No.Visible = False
        Me.btnD_HSNMU13_Back.Visible = False

        Me.btnD_HSNMU13_Yes.Enabled = False
        Me.btnD_HSNMU13_No.Enabled = False
        Me.btnD_HSNMU13_Back.Enabled = False

        D_HSNMU17()

    End Sub
    ''' <summary>
    ''' Back returns to question 10 without clearing the Activate flags just set on entry, so the
    ''' valves stay driven there too.
    ''' </summary>
    Private Sub btnD_HSNMU13_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU13_Back.Click

        Me.btnD_HSNMU13_Yes.Visible = False
        Me.btnD_HSNMU13_No.Visible = False
        Me.btnD_HSNMU13_Back.Visible = False

        Me.btnD_HSNMU13_Yes.Enabled = False
        Me.btnD_HSNMU13_No.Enabled = False
        Me.btnD_HSNMU13_Back.Enabled = False

        D_HSNMU10()

    End Sub

End Class
