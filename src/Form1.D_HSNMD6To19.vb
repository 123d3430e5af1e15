' Runs steps 6 through 19 of a guided check for a height sensor whose corner does not move while
' the vehicle is lifted, as a chain of screens on the form. Each step method writes a prompt
' naming the corner held in strCorner, loads the matching help page from strHelpPath into
' webBrowser, and shows and enables its own buttons. Each button handler hides and disables those
' buttons before calling the next or previous step, so along these paths one step's buttons are
' live at a time. strStep records which branch led to a shared step, and the Back handlers of
' steps 8 and 17 read it to return the same way. Steps 9 and 13 raise Activate flags for the
' exhaust and the chosen corner's valve, while steps 14, 15, 16 and 19 raise the matching
' Deactivate flags.
Option Strict Off
Option Explicit On

Partial Public Class Form1
	Inherits System.Windows.Forms.Form

#Region "Component Testing - Diagnostics - Height Sensor - No movement of the vehicle during lifting the vehicle"

    ''' <summary>
    ''' Leaving step 6 also hides and disables btnLower together with the step's own buttons, so
    ''' step 7 starts without it; the step 6 controls are cleared before D_HSNMD7 draws its own.
    ''' </summary>
    Private Sub btnD_HSNMD6_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD6_Next.Click
        btnD_HSNMD6_Next.Visible = False
        btnD_HSNMD6_Back.Visible = False
        btnD_HSNMD6_Next.Enabled = False
        btnD_HSNMD6_Back.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False

        D_HSNMD7()
    End Sub

    ''' <summary>
    ''' Back from step 6 clears the same controls as Next, btnLower included, and returns to step 5.
    ''' </summary>
    Private Sub btnD_HSNMD6_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD6_Back.Click
        btnD_HSNMD6_Next.Visible = False
        btnD_HSNMD6_Back.Visible = False
        btnD_HSNMD6_Next.Enabled = False
        btnD_HSNMD6_Back.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False

        D_HSNMD5()
    End Sub

    ''' <summary>
    ''' Step 7 asks whether the sensor reading fell. For strCorner = "RF" the prompt reads "Did RF
    ''' height sensor value decrease?" and the help page is strHelpPath followed by "D_HSNMD7.htm".
    ''' </summary>
    Private Sub D_HSNMD7()
        lblProcedure.Text = "Did " & strCorner & " height sensor value decrease?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD7.htm")
        btnD_HSNMD7_Yes.Visible = True
        btnD_HSNMD7_No.Visible = True
        btnD_HSNMD7_Back.Visible = True
        btnD_HSNMD7_Yes.Enabled = True
        btnD_HSNMD7_No.Enabled = True
        btnD_HSNMD7_Back.Enabled = True
        ' Recording "D_HSNMD7" lets Back from step 8 return here. D_HSNMD8 does not change
        ' strStep, so the value is still "D_HSNMD7" when the user reaches step 8 through No.
        strStep = "D_HSNMD7"
    End Sub

    ''' <summary>
    ''' Yes ends the procedure through D_HSNMD_Done; No continues the wiring checks at step 8.
    ''' </summary>
    Private Sub btnD_HSNMD7_Yes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD7_Yes.Click
        btnD_HSNMD7_Yes.Visible = False
        btnD_HSNMD7_No.Visible = False
        btnD_HSNMD7_Back.Visible = False
        btnD_HSNMD7_Yes.Enabled = False
        btnD_HSNMD7_No.Enabled = False
        btnD_HSNMD7_Back.Enabled = False

        D_HSNMD_Done()
    End Sub

    Private Sub btnD_HSNMD7_No_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD7_No.Click
        btnD_HSNMD7_Yes.Visible = False
        btnD_HSNMD7_No.Visible = False
        btnD_HSNMD7_Back.Visible = False
        btnD_HSNMD7_Yes.Enabled = False
        btnD_HSNMD7_No.Enabled = False
        btnD_HSNMD7_Back.Enabled = False

        D_HSNMD8()
    End Sub

    ''' <summary>
    ''' Back calls D_HSNMD6 and leaves strStep at "D_HSNMD7".
    ''' </summary>
    Private Sub btnD_HSNMD7_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD7_Back.Click
        btnD_HSNMD7_Yes.Visible = False
        btnD_HSNMD7_No.Visible = False
        btnD_HSNMD7_Back.Visible = False
        btnD_HSNMD7_Yes.Enabled = False
        btnD_HSNMD7_No.Enabled = False
        btnD_HSNMD7_Back.Enabled = False

        D_HSNMD6()
    End Sub

    ''' <summary>
    ''' Step 8 leaves strStep untouched, so the value written by whichever step came before is still
    ''' there when Back is pressed.
    ''' </summary>
    Private Sub D_HSNMD8()
        lblProcedure.Text = "Unplug Valve Block connector and check " & strCorner & " connection"
        webBrowser.Navigate(strHelpPath & "D_HSNMD8.htm")
        btnD_HSNMD8_Next.Visible = True
        btnD_HSNMD8_Back.Visible = True
        btnD_HSNMD8_Next.Enabled = True
        btnD_HSNMD8_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD8_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD8_Next.Click
        btnD_HSNMD8_Next.Visible = False
        btnD_HSNMD8_Back.Visible = False
        btnD_HSNMD8_Next.Enabled = False
        btnD_HSNMD8_Back.Enabled = False

        D_HSNMD9()
    End Sub

    Private Sub btnD_HSNMD8_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD8_Back.Click
        btnD_HSNMD8_Next.Visible = False
        btnD_HSNMD8_Back.Visible = False
        btnD_HSNMD8_Next.Enabled = False
        btnD_HSNMD8_Back.Enabled = False

        ' strStep routes Back: "D_HSNMD2" goes to step 2 and "D_HSNMD4" to step 4. Any other value
        ' falls to step 7, including one written by a later step. For example, 7 No, 8 Next, 9
        ' Next, 10 No and 13 Yes reach step 16, which writes "D_HSNMD16"; stepping Back through
        ' 13, 10, 9 and 8 from there lands on step 7.
        Select Case strStep
            Case "D_HSNMD2"
                D_HSNMD2()
            Case "D_HSNMD4"
                D_HSNMD4()
            Case Else
                D_HSNMD7()
        End Select
    End Sub

    ''' <summary>
    ''' Step 9 only shows a prompt. The valve flags are raised by its Next handler, not on entry, so
    ''' arriving here by Back from step 10 sets nothing.
    ''' </summary>
    Private Sub D_HSNMD9()
        lblProcedure.Text = "Press Next to turn on exhaust valve and " & strCorner & " corner valve"
        webBrowser.Navigate(strHelpPath & "D_HSNMD9.htm")
        btnD_HSNMD9_Next.Visible = True
        btnD_HSNMD9_Back.Visible = True
        btnD_HSNMD9_Next.Enabled = True
        btnD_HSNMD9_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' Next turns on the exhaust valve and only the selected corner's valve. strCorner must be LF,
    ''' RF, LR or RR; with any other value only the exhaust flag is set. Step 13 sets the
    ''' same flags again. Steps 14, 15, 16 and 19 set the matching Deactivate flags.
    ''' </summary>
    Private Sub btnD_HSNMD9_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD9_Next.Click
        btnD_HSNMD9_Next.Visible = False
        btnD_HSNMD9_Back.Visible = False
        btnD_HSNMD9_Next.Enabled = False
        btnD_HSNMD9_Back.Enabled = False
        ActivateExhaust = True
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
        D_HSNMD10()
    End Sub

    ''' <summary>
    ''' Back returns to step 8 without clearing any Activate flag that an earlier Next at this step
    ''' set.
    ''' </summary>
    Private Sub btnD_HSNMD9_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD9_Back.Click
        btnD_HSNMD9_Next.Visible = False
        btnD_HSNMD9_Back.Visible = False
        btnD_HSNMD9_Next.Enabled = False
        btnD_HSNMD9_Back.Enabled = False

        D_HSNMD8()
    End Sub

    ''' <summary>
    ''' Step 10 checks the voltage at the harness connector. Yes moves to the valve block inspection
    ''' at step 11; No moves to the ECU output check at step 13.
    ''' </summary>
    Private Sub D_HSNMD10()
        lblProcedure.Text = "Is there > 10V at the " & strCorner & " corner pin on wire harness connector?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD10.htm")
        btnD_HSNMD10_Yes.Visible = True
        btnD_HSNMD10_No.Visible = True
        btnD_HSNMD10_Back.Visible = True
        btnD_HSNMD10_Yes.Enabled = True
        btnD_HSNMD10_No.Enabled = True
        btnD_HSNMD10_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD10_Yes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD10_Yes.Click
        btnD_HSNMD10_Yes.Visible = False
        btnD_HSNMD10_No.Visible = False
        btnD_HSNMD10_Back.Visible = False
        btnD_HSNMD10_Yes.Enabled = False
        btnD_HSNMD10_No.Enabled = False
        btnD_HSNMD10_Back.Enabled = False
        D_HSNMD11()
    End Sub

    Private Sub btnD_HSNMD10_No_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD10_No.Click
        btnD_HSNMD10_Yes.Visible = False
        btnD_HSNMD10_No.Visible = False
        btnD_HSNMD10_Back.Visible = False
        btnD_HSNMD10_Yes.Enabled = False
        btnD_HSNMD10_No.Enabled = False
        btnD_HSNMD10_Back.Enabled = False

        D_HSNMD13()
    End Sub

    ''' <summary>
    ''' Back returns to step 9, whose Next raises the same flags again; setting a flag that is
    ''' already True changes nothing.
    ''' </summary>
    Private Sub btnD_HSNMD10_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD10_Back.Click
        btnD_HSNMD10_Yes.Visible = False
        btnD_HSNMD10_No.Visible = False
        btnD_HSNMD10_Back.Visible = False
        btnD_HSNMD10_Yes.Enabled = False
        btnD_HSNMD10_No.Enabled = False
        btnD_HSNMD10_Back.Enabled = False

        D_HSNMD9()
    End Sub

    ''' <summary>
    ''' Step 11 only gives an instruction; its Next leads to the yes/no question at step 12.
    ''' </summary>
    Private Sub D_HSNMD11()
        lblProcedure.Text = "Inspect " & strCorner & " wire connection on valve block"
        webBrowser.Navigate(strHelpPath & "D_HSNMD11.htm")
        btnD_HSNMD11_Next.Visible = True
        btnD_HSNMD11_Back.Visible = True
        btnD_HSNMD11_Next.Enabled = True
        btnD_HSNMD11_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD11_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD11_Next.Click
        btnD_HSNMD11_Next.Visible = False
        btnD_HSNMD11_Back.Visible = False
        btnD_HSNMD11_Next.Enabled = False
        btnD_HSNMD11_Back.Enabled = False

        D_HSNMD12()
    End Sub

    Private Sub btnD_HSNMD11_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD11_Back.Click
        btnD_HSNMD11_Next.Visible = False
        btnD_HSNMD11_Back.Visible = False
        btnD_HSNMD11_Next.Enabled = False
        btnD_HSNMD11_Back.Enabled = False

        D_HSNMD10()
    End Sub

    ''' <summary>
    ''' The answer at step 12 picks the repair: Yes goes to step 15, valve block replacement, and No
    ''' goes to step 14, connector repair. Unlike the other prompts here, this one does not include
    ''' strCorner.
    ''' </summary>
    Private Sub D_HSNMD12()
        lblProcedure.Text = "Did everything look in place?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD12.htm")
        btnD_HSNMD12_Yes.Visible = True
        btnD_HSNMD12_No.Visible = True
        btnD_HSNMD12_Back.Visible = True
        btnD_HSNMD12_Yes.Enabled = True
        btnD_HSNMD12_No.Enabled = True
        btnD_HSNMD12_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD12_Yes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD12_Yes.Click
        btnD_HSNMD12_Yes.Visible = False
        btnD_HSNMD12_No.Visible = False
        btnD_HSNMD12_Back.Visible = False
        btnD_HSNMD12_Yes.Enabled = False
        btnD_HSNMD12_No.Enabled = False
        btnD_HSNMD12_Back.Enabled = False

        D_HSNMD15()
    End Sub

    Private Sub btnD_HSNMD12_No_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD12_No.Click
        btnD_HSNMD12_Yes.Visible = False
        btnD_HSNMD12_No.Visible = False
        btnD_HSNMD12_Back.Visible = False
        btnD_HSNMD12_Yes.Enabled = False
        btnD_HSNMD12_No.Enabled = False
        btnD_HSNMD12_Back.Enabled = False

        D_HSNMD14()
    End Sub

    ''' <summary>
    ''' Back goes to step 11 rather than step 10.
    ''' </summary>
    Private Sub btnD_HSNMD12_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD12_Back.Click
        btnD_HSNMD12_Yes.Visible = False
        btnD_HSNMD12_No.Visible = False
        btnD_HSNMD12_Back.Visible = False
        btnD_HSNMD12_Yes.Enabled = False
        btnD_HSNMD12_No.Enabled = False
        btnD_HSNMD12_Back.Enabled = False

        D_HSNMD11()
    End Sub

    ''' <summary>
    ''' Step 13 is reached by No at step 10 and checks the ECU output side: Yes leads to the wiring
    ''' fault at step 16, No to ECU replacement at step 19.
    ''' </summary>
    Private Sub D_HSNMD13()
        ' The valves of step 9 go on again, as Back from step 16 or 19, which turned them off, leads
        ' here too.
        ActivateExhaust = True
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
        ' The flags are set before the prompt and buttons appear, so they are already True by the
        ' time the user can answer.
        lblProcedure.Text = "Is there > 10V at the " & strCorner & " corner pin output of the ECU?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD13.htm")
        btnD_HSNMD13_Yes.Visible = True
        btnD_HSNMD13_No.Visible = True
        btnD_HSNMD13_Back.Visible = True
        btnD_HSNMD13_Yes.Enabled = True
        btnD_HSNMD13_No.Enabled = True
        btnD_HSNMD13_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD13_Yes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD13_Yes.Click
        btnD_HSNMD13_Yes.Visible = False
        btnD_HSNMD13_No.Visible = False
        btnD_HSNMD13_Back.Visible = False
        btnD_HSNMD13_Yes.Enabled = False
        btnD_HSNMD13_No.Enabled = False
        btnD_HSNMD13_Back.Enabled = False

        D_HSNMD16()
    End Sub

    Private Sub btnD_HSNMD13_No_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD13_No.Click
        btnD_HSNMD13_Yes.Visible = False
        btnD_HSNMD13_No.Visible = False
        btnD_HSNMD13_Back.Visible = False
        btnD_HSNMD13_Yes.Enabled = False
        btnD_HSNMD13_No.Enabled = False
        btnD_HSNMD13_Back.Enabled = False

        D_HSNMD19()
    End Sub

    ''' <summary>
    ''' Back skips step 9 and returns to step 10; the Activate flags stay as this step set them.
    ''' </summary>
    Private Sub btnD_HSNMD13_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD13_Back.Click
        btnD_HSNMD13_Yes.Visible = False
        btnD_HSNMD13_No.Visible = False
        btnD_HSNMD13_Back.Visible = False
        btnD_HSNMD13_Yes.Enabled = False
        btnD_HSNMD13_No.Enabled = False
        btnD_HSNMD13_Back.Enabled = False

        D_HSNMD10()
    End Sub

    ''' <summary>
    ''' Step 14 raises its Deactivate flags on entry rather than from a button, so they are set
    ''' again each time Back from step 17 re-enters it. With strCorner = "LR", DeactivateExhaust and
    ''' DeactivateLR become True; a value outside the four corner codes raises DeactivateExhaust
    ''' alone.
    ''' </summary>
    Private Sub D_HSNMD14()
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
        End Select
        ' vbCrLf splits the prompt across two lines in lblProcedure.
        lblProcedure.Text = "Repair connector" & vbCrLf & "(Replace valve block if wire damage at valve)"
        webBrowser.Navigate(strHelpPath & "D_HSNMD14.htm")
        btnD_HSNMD14_Next.Visible = True
        btnD_HSNMD14_Back.Visible = True
        btnD_HSNMD14_Next.Enabled = True
        btnD_HSNMD14_Back.Enabled = True

        ' Step 17's Back reads "D_HSNMD14" to return here instead of to step 15 or 16.
        strStep = "D_HSNMD14"
    End Sub

    Private Sub btnD_HSNMD14_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD14_Next.Click
        btnD_HSNMD14_Next.Visible = False
        btnD_HSNMD14_Back.Visible = False
        btnD_HSNMD14_Next.Enabled = False
        btnD_HSNMD14_Back.Enabled = False

        D_HSNMD17()
    End Sub

    ''' <summary>
    ''' Back returns to step 12, whose answer can then lead to step 15 instead; strStep keeps
    ''' "D_HSNMD14" until another step overwrites it.
    ''' </summary>
    Private Sub btnD_HSNMD14_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD14_Back.Click
        btnD_HSNMD14_Next.Visible = False
        btnD_HSNMD14_Back.Visible = False
        btnD_HSNMD14_Next.Enabled = False
        btnD_HSNMD14_Back.Enabled = False

        D_HSNMD12()
    End Sub

    ''' <summary>
    ''' Step 15 raises the Deactivate flags on entry in the same way as step 14 and records
    ''' "D_HSNMD15" so that Back from step 17 can find it.
    ''' </summary>
    Private Sub D_HSNMD15()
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
        End Select
        lblProcedure.Text = "Replace valve block"
        webBrowser.Navigate(strHelpPath & "D_HSNMD15.htm")
        btnD_HSNMD15_Next.Visible = True
        btnD_HSNMD15_Back.Visible = True
        btnD_HSNMD15_Next.Enabled = True
        btnD_HSNMD15_Back.Enabled = True

        strStep = "D_HSNMD15"
    End Sub

    Private Sub btnD_HSNMD15_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD15_Next.Click
        btnD_HSNMD15_Next.Visible = False
        btnD_HSNMD15_Back.Visible = False
        btnD_HSNMD15_Next.Enabled = False
        btnD_HSNMD15_Back.Enabled = False

        D_HSNMD17()
    End Sub

    ''' <summary>
    ''' Like step 14, Back returns to step 12, not to step 11.
    ''' </summary>
    Private Sub btnD_HSNMD15_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD15_Back.Click
        btnD_HSNMD15_Next.Visible = False
        btnD_HSNMD15_Back.Visible = False
        btnD_HSNMD15_Next.Enabled = False
        btnD_HSNMD15_Back.Enabled = False

        D_HSNMD12()
    End Sub

    ''' <summary>
    ''' Step 16 is reached by Yes at step 13 and reports the wire between the sensor and the ECU
    ''' connector.
    ''' </summary>
    Private Sub D_HSNMD16()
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
        End Select
        lblProcedure.Text = "Faulty wire between " & strCorner & " height sensor" & vbCrLf & "and ECU connector"
        webBrowser.Navigate(strHelpPath & "D_HSNMD16.htm")
        btnD_HSNMD16_Next.Visible = True
        btnD_HSNMD16_Back.Visible = True
        btnD_HSNMD16_Next.Enabled = True
        btnD_HSNMD16_Back.Enabled = True

        strStep = "D_HSNMD16"
    End Sub

    Private Sub btnD_HSNMD16_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD16_Next.Click
        btnD_HSNMD16_Next.Visible = False
        btnD_HSNMD16_Back.Visible = False
        btnD_HSNMD16_Next.Enabled = False
        btnD_HSNMD16_Back.Enabled = False

        D_HSNMD17()
    End Sub

    ''' <summary>
    ''' Back re-enters step 13, which raises the Activate flags again, while the Deactivate flags
    ''' set on entering this step stay True.
    ''' </summary>
    Private Sub btnD_HSNMD16_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD16_Back.Click
        btnD_HSNMD16_Next.Visible = False
        btnD_HSNMD16_Back.Visible = False
        btnD_HSNMD16_Next.Enabled = False
        btnD_HSNMD16_Back.Enabled = False

        D_HSNMD13()
    End Sub

    ''' <summary>
    ''' Step 17 is shared by steps 14, 15 and 16 and shows btnLower and btnRaise alongside Next and
    ''' Back, so both of its handlers must hide all four. It does not set strStep, which keeps the
    ''' repair step that led here.
    ''' </summary>
    Private Sub D_HSNMD17()
        lblProcedure.Text = "Press Lower to exhaust " & strCorner & " corner or Raise to raise " & strCorner & " corner"
        webBrowser.Navigate(strHelpPath & "D_HSNMD17.htm")
        btnD_HSNMD17_Next.Visible = True
        btnD_HSNMD17_Back.Visible = True
        btnD_HSNMD17_Next.Enabled = True
        btnD_HSNMD17_Back.Enabled = True
        btnLower.Visible = True
        btnLower.Enabled = True
        btnRaise.Visible = True
        btnRaise.Enabled = True
    End Sub

    ''' <summary>
    ''' Next moves to step 18 to ask whether the corner moved.
    ''' </summary>
    Private Sub btnD_HSNMD17_Next_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD17_Next.Click
        btnD_HSNMD17_Next.Visible = False
        btnD_HSNMD17_Back.Visible = False
        btnD_HSNMD17_Next.Enabled = False
        btnD_HSNMD17_Back.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False

        D_HSNMD18()
    End Sub

    Private Sub btnD_HSNMD17_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD17_Back.Click
        btnD_HSNMD17_Next.Visible = False
        btnD_HSNMD17_Back.Visible = False
        btnD_HSNMD17_Next.Enabled = False
        btnD_HSNMD17_Back.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False

        ' strStep reopens the repair step the user came from; any value other than "D_HSNMD14" or
        ' "D_HSNMD15" opens step 16. Re-entering any of them sets the Deactivate flags again and
        ' rewrites strStep with the same value.
        Select Case strStep
            Case "D_HSNMD14"
                D_HSNMD14()
            Case "D_HSNMD15"
                D_HSNMD15()
            Case Else
                D_HSNMD16()
        End Select
    End Sub

    ''' <summary>
    ''' Step 18 confirms the repair. Yes ends through D_HSNMD_Done, and No sends the user to
    ''' D_HSNMD0.
    ''' </summary>
    Private Sub D_HSNMD18()
        lblProcedure.Text = "Did the " & strCorner & " corner change down or up?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD18.htm")
        btnD_HSNMD18_Yes.Visible = True
        btnD_HSNMD18_No.Visible = True
        btnD_HSNMD18_Back.Visible = True
        btnD_HSNMD18_Yes.Enabled = True
        btnD_HSNMD18_No.Enabled = True
        btnD_HSNMD18_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD18_Yes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD18_Yes.Click
        btnD_HSNMD18_Yes.Visible = False
        btnD_HSNMD18_No.Visible = False
        btnD_HSNMD18_Back.Visible = False
        btnD_HSNMD18_Yes.Enabled = False
        btnD_HSNMD18_No.Enabled = False
        btnD_HSNMD18_Back.Enabled = False

        D_HSNMD_Done()
    End Sub

    Private Sub btnD_HSNMD18_No_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD18_No.Click
        btnD_HSNMD18_Yes.Visible = False
        btnD_HSNMD18_No.Visible = False
        btnD_HSNMD18_Back.Visible = False
        btnD_HSNMD18_Yes.Enabled = False
        btnD_HSNMD18_No.Enabled = False
        btnD_HSNMD18_Back.Enabled = False

        D_HSNMD0()
    End Sub

    ''' <summary>
    ''' Back reopens step 17, which shows btnLower and btnRaise again.
    ''' </summary>
    Private Sub btnD_HSNMD18_Back_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnD_HSNMD18_Back.Click
        btnD_HSNMD18_Yes.Visible = False
        btnD_HSNMD18_No.Visible = False
        btnD_HSNMD18_Back.Visible = False
        btnD_HSNMD18_Yes.Enabled = False
        btnD_HSNMD18_No.Enabled = False
        btnD_HSNMD18_Back.Enabled = False

        D_HSNMD17()
    End Sub

    ''' <summary>
    ''' Step 19 is reached by No at step 13 and raises the Deactivate flags on entry like steps 14
    ''' to 16. It leaves strStep unchanged, and its name is not one of the values that Back from
    ''' step 17 checks.
    ''' </summary>
    Private Sub D_HSNMD19()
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
        End Select
        ' This prompt has no corner name, because the ECU is the same for every corner.
        lblProcedure.Text = "Replace ECU and calibrate"
        webBrowser.Navigate(strHelpPath & "D_HSNMD19.htm")
        btnD_HSNMD19_Next.Visible = True
        btnD_HSNMD19_Back.Visible = True
        btnD_HSNMD19_Next.Enabled = True
        btnD_HSNMD19_Back.Enabled = True
    End Sub

#End Region

End Class
