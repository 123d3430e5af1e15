' Drives one part of a wizard-style diagnostic walk-through on the form. Each numbered step method
' writes a prompt into lblProcedure, loads a matching help page into webBrowser, and shows and
' enables that step's own buttons. Each button handler hides and disables its step's buttons
' before calling the next or previous step, so only the current step's controls stay visible and
' clickable. The out-of-range branch starts at D_HSOOR0 and moves on Yes/No answers through
' movement, mounting, connector, supply-voltage and resistance checks, leaving this file through
' D_HSOOR_Done, D_HSOOR13, D_HSOOR14, D_HSOOR15, D_HSOOR16 and D_HSOOR17. The steps share
' form-level strings: strCorner is spliced into prompts, strHelpPath prefixes every help page,
' strStep records certain steps, and strStepBeforeD_HSOOR5 remembers which question led to step 5.
' The D_HSNMD19 handlers end that earlier procedure either by going back to D_HSNMD13 or by
' clearing the shared strings and returning to Diagnostic.
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Finishing from step 19 hides both of its buttons first, so no D_HSNMD19 control stays
	''' visible or clickable once D_HSNMD_Done hands control to Diagnostic.
	''' </summary>
	Private Sub btnD_HSNMD19_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSNMD19_Next.Click
        btnD_HSNMD19_Next.Visible = False
        btnD_HSNMD19_Back.Visible = False
        btnD_HSNMD19_Next.Enabled = False
        btnD_HSNMD19_Back.Enabled = False
        D_HSNMD_Done()
	End Sub
	
	''' <summary>
	''' Back leaves step 19 for D_HSNMD13, using the same hide-then-call order as every other
	''' handler here.
	''' </summary>
	Private Sub btnD_HSNMD19_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSNMD19_Back.Click
        btnD_HSNMD19_Next.Visible = False
        btnD_HSNMD19_Back.Visible = False
        btnD_HSNMD19_Next.Enabled = False
        btnD_HSNMD19_Back.Enabled = False
        D_HSNMD13()
	End Sub
	
	''' <summary>
	''' Blanks the four shared strings before calling Diagnostic, so whatever runs next finds them
	''' empty instead of holding this run's corner, axis, direction and last step.
	''' </summary>
	Private Sub D_HSNMD_Done()
        strCorner = ""
        strAxis = ""
        strDirection = ""
        strStep = ""
        Diagnostic()
	End Sub
	
	''' <summary>
	''' Entry step of the out-of-range branch: Yes (the reading is outside 0.5V to 4.5V) jumps
	''' straight to the mounting check at step 5, and No goes to the raise/lower test at step 1.
	''' </summary>
	Private Sub D_HSOOR0()
        lblProcedure.Text = "Is " + strCorner + " height sensor value less than 0.5V or greater than 4.5V?"
        ' Help pages are found by plain concatenation, so strHelpPath must already end with a path
        ' separator; a path ending in "\help\" gives "\help\D_HSOOR0.htm", while one without the
        ' trailing separator would run the folder and file names together.
        webBrowser.Navigate(strHelpPath + "D_HSOOR0.htm")
        btnD_HSOOR0_Yes.Visible = True
        btnD_HSOOR0_No.Visible = True
        btnD_HSOOR0_Back.Visible = True
        btnD_HSOOR0_Yes.Enabled = True
        btnD_HSOOR0_No.Enabled = True
        btnD_HSOOR0_Back.Enabled = True
        ' strStepBeforeD_HSOOR5 is rewritten on every visit, including returns by Back from step 1
        ' or step 5, so in this file it always names whichever of steps 0 and 2 was shown last.
        strStep = "D_HSOOR0"
        strStepBeforeD_HSOOR5 = "D_HSOOR0"
	End Sub
	
	''' <summary>
	''' A reading already out of range skips the movement test and goes directly to step 5.
	''' </summary>
	Private Sub btnD_HSOOR0_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR0_Yes.Click
        btnD_HSOOR0_Yes.Visible = False
        btnD_HSOOR0_No.Visible = False
        btnD_HSOOR0_Back.Visible = False
        btnD_HSOOR0_Yes.Enabled = False
        btnD_HSOOR0_No.Enabled = False
        btnD_HSOOR0_Back.Enabled = False
        D_HSOOR5()
	End Sub
	
	''' <summary>
	''' An in-range reading leads into step 1, where the corner is lowered or raised to see whether
	''' the value follows.
	''' </summary>
	Private Sub btnD_HSOOR0_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR0_No.Click
        btnD_HSOOR0_Yes.Visible = False
        btnD_HSOOR0_No.Visible = False
        btnD_HSOOR0_Back.Visible = False
        btnD_HSOOR0_Yes.Enabled = False
        btnD_HSOOR0_No.Enabled = False
        btnD_HSOOR0_Back.Enabled = False
        D_HSOOR1()
	End Sub
	
	''' <summary>
	''' Back from the first step returns to Diagnostic without clearing strCorner or strStep, unlike
	''' D_HSNMD_Done.
	''' </summary>
	Private Sub btnD_HSOOR0_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR0_Back.Click
        btnD_HSOOR0_Yes.Visible = False
        btnD_HSOOR0_No.Visible = False
        btnD_HSOOR0_Back.Visible = False
        btnD_HSOOR0_Yes.Enabled = False
        btnD_HSOOR0_No.Enabled = False
        btnD_HSOOR0_Back.Enabled = False
        Diagnostic()
	End Sub
	
	''' <summary>
	''' Step 1 is the only step here that also shows the shared btnLower and btnRaise controls. It
	''' records nothing in strStep or strStepBeforeD_HSOOR5.
	''' </summary>
	Private Sub D_HSOOR1()
        lblProcedure.Text = "Press Lower to exhaust " + strCorner + " corner or Raise to raise " + strCorner + " corner"
        webBrowser.Navigate(strHelpPath + "D_HSOOR1.htm")
        btnD_HSOOR1_Next.Visible = True
        btnD_HSOOR1_Back.Visible = True
        btnD_HSOOR1_Next.Enabled = True
        btnD_HSOOR1_Back.Enabled = True
        btnLower.Visible = True
        btnLower.Enabled = True
        btnRaise.Visible = True
        btnRaise.Enabled = True
	End Sub
	
	''' <summary>
	''' Next moves on to step 2, which asks whether the reading moved after the Lower or Raise.
	''' </summary>
	Private Sub btnD_HSOOR1_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR1_Next.Click
        btnD_HSOOR1_Next.Visible = False
        btnD_HSOOR1_Back.Visible = False
        btnD_HSOOR1_Next.Enabled = False
        btnD_HSOOR1_Back.Enabled = False
        ' Hiding btnLower and btnRaise here and in the Back handler is required, because neither
        ' step 2 nor step 0 touches them, and they would otherwise stay on screen.
        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False
        D_HSOOR2()
	End Sub
	
	Private Sub btnD_HSOOR1_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR1_Back.Click
        btnD_HSOOR1_Next.Visible = False
        btnD_HSOOR1_Back.Visible = False
        btnD_HSOOR1_Next.Enabled = False
        btnD_HSOOR1_Back.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False
        D_HSOOR0()
	End Sub
	
	''' <summary>
	''' Step 2 branches two ways: Yes (the reading changed) ends at step 3's connection check, and
	''' No (it did not) joins step 0's Yes path at step 5.
	''' </summary>
	Private Sub D_HSOOR2()
        lblProcedure.Text = "Did " + strCorner + " height sensor value change down or up?"
        webBrowser.Navigate(strHelpPath + "D_HSOOR2.htm")
        btnD_HSOOR2_Yes.Visible = True
        btnD_HSOOR2_No.Visible = True
        btnD_HSOOR2_Back.Visible = True
        btnD_HSOOR2_Yes.Enabled = True
        btnD_HSOOR2_No.Enabled = True
        btnD_HSOOR2_Back.Enabled = True
        ' Worked route: 0 No, then 1 Next, then 2 No, reaches step 5 with strStepBeforeD_HSOOR5 =
        ' "D_HSOOR2", so Back there returns here. The route 0 Yes to step 5 leaves it "D_HSOOR0",
        ' and Back returns to step 0.
        strStep = "D_HSOOR2"
        strStepBeforeD_HSOOR5 = "D_HSOOR2"
	End Sub
	
	Private Sub btnD_HSOOR2_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR2_Yes.Click
        btnD_HSOOR2_Yes.Visible = False
        btnD_HSOOR2_No.Visible = False
        btnD_HSOOR2_Back.Visible = False
        btnD_HSOOR2_Yes.Enabled = False
        btnD_HSOOR2_No.Enabled = False
        btnD_HSOOR2_Back.Enabled = False
        D_HSOOR3()
	End Sub
	
	Private Sub btnD_HSOOR2_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR2_No.Click
        btnD_HSOOR2_Yes.Visible = False
        btnD_HSOOR2_No.Visible = False
        btnD_HSOOR2_Back.Visible = False
        btnD_HSOOR2_Yes.Enabled = False
        btnD_HSOOR2_No.Enabled = False
        btnD_HSOOR2_Back.Enabled = False
        D_HSOOR5()
	End Sub
	
	Private Sub btnD_HSOOR2_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR2_Back.Click
        btnD_HSOOR2_Yes.Visible = False
        btnD_HSOOR2_No.Visible = False
        btnD_HSOOR2_Back.Visible = False
        btnD_HSOOR2_Yes.Enabled = False
        btnD_HSOOR2_No.Enabled = False
        btnD_HSOOR2_Back.Enabled = False
        D_HSOOR1()
	End Sub
	
	''' <summary>
	''' Step 3 is a closing instruction and does not use strCorner. Next leaves the branch through
	''' D_HSOOR_Done, and Back returns to step 2.
	''' </summary>
	Private Sub D_HSOOR3()
        lblProcedure.Text = "Check all connections"
        webBrowser.Navigate(strHelpPath + "D_HSOOR3.htm")
        btnD_HSOOR3_Next.Visible = True
        btnD_HSOOR3_Back.Visible = True
        btnD_HSOOR3_Next.Enabled = True
        btnD_HSOOR3_Back.Enabled = True
	End Sub
	
	Private Sub btnD_HSOOR3_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR3_Next.Click
        btnD_HSOOR3_Next.Visible = False
        btnD_HSOOR3_Back.Visible = False
        btnD_HSOOR3_Next.Enabled = False
        btnD_HSOOR3_Back.Enabled = False
        D_HSOOR_Done()
	End Sub
	
	Private Sub btnD_HSOOR3_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR3_Back.Click
        btnD_HSOOR3_Next.Visible = False
        btnD_HSOOR3_Back.Visible = False
        btnD_HSOOR3_Next.Enabled = False
        btnD_HSOOR3_Back.Enabled = False
        D_HSOOR2()
	End Sub
	
	''' <summary>
	''' In this file, step 4 is reached only from step 9's Yes. Its Back therefore returns to step
	''' 9, and its Next hands off to D_HSOOR13.
	''' </summary>
	Private Sub D_HSOOR4()
        lblProcedure.Text = "Plug in " + strCorner + " height sensor"
        webBrowser.Navigate(strHelpPath + "D_HSOOR4.htm")
        btnD_HSOOR4_Next.Visible = True
        btnD_HSOOR4_Back.Visible = True
        btnD_HSOOR4_Next.Enabled = True
        btnD_HSOOR4_Back.Enabled = True
	End Sub
	
	Private Sub btnD_HSOOR4_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR4_Next.Click
        btnD_HSOOR4_Next.Visible = False
        btnD_HSOOR4_Back.Visible = False
        btnD_HSOOR4_Next.Enabled = False
        btnD_HSOOR4_Back.Enabled = False
        D_HSOOR13()
	End Sub
	
	Private Sub btnD_HSOOR4_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR4_Back.Click
        btnD_HSOOR4_Next.Visible = False
        btnD_HSOOR4_Back.Visible = False
        btnD_HSOOR4_Next.Enabled = False
        btnD_HSOOR4_Back.Enabled = False
        D_HSOOR9()
	End Sub
	
	Private Sub D_HSOOR5()
        ' Reached from step 0 (Yes) or step 2 (No). Each records itself in strStepBeforeD_HSOOR5
        ' for this step's Back handler.
        lblProcedure.Text = "Is " + strCorner + " height sensor mounting and linkage good?"
        webBrowser.Navigate(strHelpPath + "D_HSOOR5.htm")
        btnD_HSOOR5_Yes.Visible = True
        btnD_HSOOR5_No.Visible = True
        btnD_HSOOR5_Back.Visible = True
        btnD_HSOOR5_Yes.Enabled = True
        btnD_HSOOR5_No.Enabled = True
        btnD_HSOOR5_Back.Enabled = True
	End Sub
	
	''' <summary>
	''' A good mounting moves on to the connector check at step 6.
	''' </summary>
	Private Sub btnD_HSOOR5_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR5_Yes.Click
        btnD_HSOOR5_Yes.Visible = False
        btnD_HSOOR5_No.Visible = False
        btnD_HSOOR5_Back.Visible = False
        btnD_HSOOR5_Yes.Enabled = False
        btnD_HSOOR5_No.Enabled = False
        btnD_HSOOR5_Back.Enabled = False
        D_HSOOR6()
	End Sub
	
	''' <summary>
	''' A bad mounting sends the user to the linkage and mounting repair at step 10, whose Back
	''' comes back here.
	''' </summary>
	Private Sub btnD_HSOOR5_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR5_No.Click
        btnD_HSOOR5_Yes.Visible = False
        btnD_HSOOR5_No.Visible = False
        btnD_HSOOR5_Back.Visible = False
        btnD_HSOOR5_Yes.Enabled = False
        btnD_HSOOR5_No.Enabled = False
        btnD_HSOOR5_Back.Enabled = False
        D_HSOOR10()
	End Sub
	
	Private Sub btnD_HSOOR5_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR5_Back.Click
        btnD_HSOOR5_Yes.Visible = False
        btnD_HSOOR5_No.Visible = False
        btnD_HSOOR5_Back.Visible = False
        btnD_HSOOR5_Yes.Enabled = False
        btnD_HSOOR5_No.Enabled = False
        btnD_HSOOR5_Back.Enabled = False
        ' strStep is not used here, as steps 10 and 11 overwrite it before their Back buttons lead
        ' to step 5 and step 6.
        If strStepBeforeD_HSOOR5 = "D_HSOOR0" Then
            D_HSOOR0()
        Else
            ' Any value other than the exact text "D_HSOOR0" lands here, including an empty string
            ' or one left over from a previous run.
            D_HSOOR2()
        End If
	End Sub
	
	''' <summary>
	''' Step 6 checks the connector: Yes continues to the voltage test at step 7, and No goes to
	''' repair step 11. It records nothing in strStep, so the value from the step before remains.
	''' </summary>
	Private Sub D_HSOOR6()
        lblProcedure.Text = "Is electrical connector good?"
        webBrowser.Navigate(strHelpPath + "D_HSOOR6.htm")
        btnD_HSOOR6_Yes.Visible = True
        btnD_HSOOR6_No.Visible = True
        btnD_HSOOR6_Back.Visible = True
        btnD_HSOOR6_Yes.Enabled = True
        btnD_HSOOR6_No.Enabled = True
        btnD_HSOOR6_Back.Enabled = True
	End Sub
	
	Private Sub btnD_HSOOR6_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR6_Yes.Click
        btnD_HSOOR6_Yes.Visible = False
        btnD_HSOOR6_No.Visible = False
        btnD_HSOOR6_Back.Visible = False
        btnD_HSOOR6_Yes.Enabled = False
        btnD_HSOOR6_No.Enabled = False
        btnD_HSOOR6_Back.Enabled = False
        D_HSOOR7()
	End Sub
	
	Private Sub btnD_HSOOR6_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR6_No.Click
        btnD_HSOOR6_Yes.Visible = False
        btnD_HSOOR6_No.Visible = False
        btnD_HSOOR6_Back.Visible = False
        btnD_HSOOR6_Yes.Enabled = False
        btnD_HSOOR6_No.Enabled = False
        btnD_HSOOR6_Back.Enabled = False
        D_HSOOR11()
	End Sub
	
	Private Sub btnD_HSOOR6_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR6_Back.Click
        btnD_HSOOR6_Yes.Visible = False
        btnD_HSOOR6_No.Visible = False
        btnD_HSOOR6_Back.Visible = False
        btnD_HSOOR6_Yes.Enabled = False
        btnD_HSOOR6_No.Enabled = False
        btnD_HSOOR6_Back.Enabled = False
        D_HSOOR5()
	End Sub
	
	''' <summary>
	''' The prompt is split over three lines by CR+LF pairs (Chr(13) + Chr(10)), so lblProcedure
	''' must be tall enough to show all three. This is the only multi-line prompt in the file.
	''' </summary>
	Private Sub D_HSOOR7()
        lblProcedure.Text = "Unplug " + strCorner + " height sensor and" + Chr(13) + Chr(10) + "test voltage" + Chr(13) + Chr(10) + "at connector harness"
        webBrowser.Navigate(strHelpPath + "D_HSOOR7.htm")
        btnD_HSOOR7_Next.Visible = True
        btnD_HSOOR7_Back.Visible = True
        btnD_HSOOR7_Next.Enabled = True
        btnD_HSOOR7_Back.Enabled = True
	End Sub
	
	''' <summary>
	''' Next moves to step 8, where the harness voltage just measured is judged.
	''' </summary>
	Private Sub btnD_HSOOR7_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR7_Next.Click
        btnD_HSOOR7_Next.Visible = False
        btnD_HSOOR7_Back.Visible = False
        btnD_HSOOR7_Next.Enabled = False
        btnD_HSOOR7_Back.Enabled = False
        D_HSOOR8()
	End Sub
	
	Private Sub btnD_HSOOR7_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR7_Back.Click
        btnD_HSOOR7_Next.Visible = False
        btnD_HSOOR7_Back.Visible = False
        btnD_HSOOR7_Next.Enabled = False
        btnD_HSOOR7_Back.Enabled = False
        D_HSOOR6()
	End Sub
	
	''' <summary>
	''' Step 8 checks the harness supply against 4.5V to 5V. In range (Yes) goes on to the
	''' resistance check at step 9, and out of range (No) goes to the ECU supply check at step 12.
	''' </summary>
	Private Sub D_HSOOR8()
        lblProcedure.Text = "Is the voltage within 4.5V to 5V?"
        webBrowser.Navigate(strHelpPath + "D_HSOOR8.htm")
        btnD_HSOOR8_Yes.Visible = True
        btnD_HSOOR8_No.Visible = True
        btnD_HSOOR8_Back.Visible = True
        btnD_HSOOR8_Yes.Enabled = True
        btnD_HSOOR8_No.Enabled = True
        btnD_HSOOR8_Back.Enabled = True
	End Sub
	
	Private Sub btnD_HSOOR8_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR8_Yes.Click
        btnD_HSOOR8_Yes.Visible = False
        btnD_HSOOR8_No.Visible = False
        btnD_HSOOR8_Back.Visible = False
        btnD_HSOOR8_Yes.Enabled = False
        btnD_HSOOR8_No.Enabled = False
        btnD_HSOOR8_Back.Enabled = False
        D_HSOOR9()
	End Sub
	
	Private Sub btnD_HSOOR8_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR8_No.Click
        btnD_HSOOR8_Yes.Visible = False
        btnD_HSOOR8_No.Visible = False
        btnD_HSOOR8_Back.Visible = False
        btnD_HSOOR8_Yes.Enabled = False
        btnD_HSOOR8_No.Enabled = False
        btnD_HSOOR8_Back.Enabled = False
        D_HSOOR12()
	End Sub
	
	''' <summary>
	''' Back returns to step 7 so the measurement can be repeated. Steps 9 and 12 also return here,
	''' so step 8 is the shared way back from both of its branches.
	''' </summary>
	Private Sub btnD_HSOOR8_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR8_Back.Click
        btnD_HSOOR8_Yes.Visible = False
        btnD_HSOOR8_No.Visible = False
        btnD_HSOOR8_Back.Visible = False
        btnD_HSOOR8_Yes.Enabled = False
        btnD_HSOOR8_No.Enabled = False
        btnD_HSOOR8_Back.Enabled = False
        D_HSOOR7()
	End Sub
	
	''' <summary>
	''' Step 9 is reached from step 8's Yes and from step 4's Back. Yes (resistance within 1k to 2k
	''' ohms) goes to step 4 to plug the sensor back in, and No goes to D_HSOOR15.
	''' </summary>
	Private Sub D_HSOOR9()
        lblProcedure.Text = "Is " + strCorner + " height sensor resistance from power to ground within 1k to 2k ohms?"
        webBrowser.Navigate(strHelpPath + "D_HSOOR9.htm")
        btnD_HSOOR9_Yes.Visible = True
        btnD_HSOOR9_No.Visible = True
        btnD_HSOOR9_Back.Visible = True
        btnD_HSOOR9_Yes.Enabled = True
        btnD_HSOOR9_No.Enabled = True
        btnD_HSOOR9_Back.Enabled = True
	End Sub
	
	Private Sub btnD_HSOOR9_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR9_Yes.Click
        btnD_HSOOR9_Yes.Visible = False
        btnD_HSOOR9_No.Visible = False
        btnD_HSOOR9_Back.Visible = False
        btnD_HSOOR9_Yes.Enabled = False
        btnD_HSOOR9_No.Enabled = False
        btnD_HSOOR9_Back.Enabled = False
        D_HSOOR4()
	End Sub
	
	Private Sub btnD_HSOOR9_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR9_No.Click
        btnD_HSOOR9_Yes.Visible = False
        btnD_HSOOR9_No.Visible = False
        btnD_HSOOR9_Back.Visible = False
        btnD_HSOOR9_Yes.Enabled = False
        btnD_HSOOR9_No.Enabled = False
        btnD_HSOOR9_Back.Enabled = False
        D_HSOOR15()
	End Sub
	
	''' <summary>
	''' Back always returns to step 8, even when step 9 was entered from step 4.
	''' </summary>
	Private Sub btnD_HSOOR9_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR9_Back.Click
        btnD_HSOOR9_Yes.Visible = False
        btnD_HSOOR9_No.Visible = False
        btnD_HSOOR9_Back.Visible = False
        btnD_HSOOR9_Yes.Enabled = False
        btnD_HSOOR9_No.Enabled = False
        btnD_HSOOR9_Back.Enabled = False
        D_HSOOR8()
	End Sub
	
	''' <summary>
	''' Repair step for linkage or mounting, reached only from step 5's No. Its Next leads to
	''' D_HSOOR16, the same step that step 11's Next leads to.
	''' </summary>
	Private Sub D_HSOOR10()
        lblProcedure.Text = "Replace or fix " + strCorner + " linkage and/or mounting"
        webBrowser.Navigate(strHelpPath + "D_HSOOR10.htm")
        btnD_HSOOR10_Next.Visible = True
        btnD_HSOOR10_Back.Visible = True
        btnD_HSOOR10_Next.Enabled = True
        btnD_HSOOR10_Back.Enabled = True
        ' Records this step in strStep for the Back button of step 16. From here Back goes to step 5.
        strStep = "D_HSOOR10"
	End Sub
	
	Private Sub btnD_HSOOR10_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR10_Next.Click
        btnD_HSOOR10_Next.Visible = False
        btnD_HSOOR10_Back.Visible = False
        btnD_HSOOR10_Next.Enabled = False
        btnD_HSOOR10_Back.Enabled = False
        D_HSOOR16()
	End Sub
	
	Private Sub btnD_HSOOR10_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR10_Back.Click
        btnD_HSOOR10_Next.Visible = False
        btnD_HSOOR10_Back.Visible = False
        btnD_HSOOR10_Next.Enabled = False
        btnD_HSOOR10_Back.Enabled = False
        D_HSOOR5()
	End Sub
	
	''' <summary>
	''' Connector repair step, reached only from step 6's No. It writes strStep in the same way as
	''' step 10, but its own Back ignores that value and always returns to step 6.
	''' </summary>
	Private Sub D_HSOOR11()
        lblProcedure.Text = "Replace or fix the " + strCorner + " connector"
        webBrowser.Navigate(strHelpPath + "D_HSOOR11.htm")
        btnD_HSOOR11_Next.Visible = True
        btnD_HSOOR11_Back.Visible = True
        btnD_HSOOR11_Next.Enabled = True
        btnD_HSOOR11_Back.Enabled = True
        strStep = "D_HSOOR11"
	End Sub
	
	Private Sub btnD_HSOOR11_Next_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR11_Next.Click
        btnD_HSOOR11_Next.Visible = False
        btnD_HSOOR11_Back.Visible = False
        btnD_HSOOR11_Next.Enabled = False
        btnD_HSOOR11_Back.Enabled = False
        D_HSOOR16()
	End Sub
	
	Private Sub btnD_HSOOR11_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR11_Back.Click
        btnD_HSOOR11_Next.Visible = False
        btnD_HSOOR11_Back.Visible = False
        btnD_HSOOR11_Next.Enabled = False
        btnD_HSOOR11_Back.Enabled = False
        D_HSOOR6()
	End Sub
	
	''' <summary>
	''' Step 12 is reached only from step 8's No, after a bad harness voltage. It checks the ECU's
	''' +5V against the same 4.5V to 5V band: Yes hands off to D_HSOOR14, No to D_HSOOR17, and Back
	''' returns to step 8.
	''' </summary>
	Private Sub D_HSOOR12()
        lblProcedure.Text = "Is +5V on the ECU within 4.5V to 5V?"
        webBrowser.Navigate(strHelpPath + "D_HSOOR12.htm")
        btnD_HSOOR12_Yes.Visible = True
        btnD_HSOOR12_No.Visible = True
        btnD_HSOOR12_Back.Visible = True
        btnD_HSOOR12_Yes.Enabled = True
        btnD_HSOOR12_No.Enabled = True
        btnD_HSOOR12_Back.Enabled = True
	End Sub
	
	Private Sub btnD_HSOOR12_Yes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR12_Yes.Click
        btnD_HSOOR12_Yes.Visible = False
        btnD_HSOOR12_No.Visible = False
        btnD_HSOOR12_Back.Visible = False
        btnD_HSOOR12_Yes.Enabled = False
        btnD_HSOOR12_No.Enabled = False
        btnD_HSOOR12_Back.Enabled = False
        D_HSOOR14()
	End Sub
	
	Private Sub btnD_HSOOR12_No_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR12_No.Click
        btnD_HSOOR12_Yes.Visible = False
        btnD_HSOOR12_No.Visible = False
        btnD_HSOOR12_Back.Visible = False
        btnD_HSOOR12_Yes.Enabled = False
        btnD_HSOOR12_No.Enabled = False
        btnD_HSOOR12_Back.Enabled = False
        D_HSOOR17()
	End Sub
	
	Private Sub btnD_HSOOR12_Back_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnD_HSOOR12_Back.Click
        btnD_HSOOR12_Yes.Visible = False
        btnD_HSOOR12_No.Visible = False
        btnD_HSOOR12_Back.Visible = False
        btnD_HSOOR12_Yes.Enabled = False
        btnD_HSOOR12_No.Enabled = False
        btnD_HSOOR12_Back.Enabled = False
        D_HSOOR8()
	End Sub
End Class
