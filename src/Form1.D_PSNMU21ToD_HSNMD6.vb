' Runs a guided troubleshooting sequence on the form, one question or instruction at a time. Each
' step method puts its prompt in lblProcedure, loads the help page named after the step
' (strHelpPath plus, for example, "D_PSNMU22.htm") into webBrowser, and shows and enables only
' that step's buttons. Each button handler hides and disables those buttons before moving on, so
' just one step's controls are live at a time. Yes and No branch to different steps, Next
' advances, and Back returns to the step that normally precedes it. The form fields strCorner,
' strDirection, strAxis and strStep carry context between steps: strCorner is spliced into the
' height-sensor prompts, and strStep records a step that was reached so a later Back can tell
' which path was taken.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Step 21 branches three ways: Yes goes on to the relay control line check in D_PSNMU22, No
    ''' goes to the ECU replacement step D_PSNMU27, and Back goes to D_PSNMU20.
    ''' </summary>
    Private Sub btnD_PSNMU21_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU21_Yes.Click
        ' Each buttons are hidden and also disabled, so a button cannot still fire from the
        ' keyboard while another step is on screen.
        btnD_PSNMU21_Yes.Visible = False
        btnD_PSNMU21_No.Visible = False
        btnD_PSNMU21_Back.Visible = False
        btnD_PSNMU21_Yes.Enabled = False
        btnD_PSNMU21_No.Enabled = False
        btnD_PSNMU21_Back.Enabled = False
        ' The current buttons are hidden before the next step is called, so the next step starts
        ' with only its own controls shown.
        D_PSNMU22()
    End Sub

    Private Sub btnD_PSNMU21_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU21_No.Click
        btnD_PSNMU21_Yes.Visible = False
        btnD_PSNMU21_No.Visible = False
        btnD_PSNMU21_Back.Visible = False
        btnD_PSNMU21_Yes.Enabled = False
        btnD_PSNMU21_No.Enabled = False
        btnD_PSNMU21_Back.Enabled = False
        D_PSNMU27()
    End Sub

    Private Sub btnD_PSNMU21_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU21_Back.Click
        btnD_PSNMU21_Yes.Visible = False
        btnD_PSNMU21_No.Visible = False
        btnD_PSNMU21_Back.Visible = False
        btnD_PSNMU21_Yes.Enabled = False
        btnD_PSNMU21_No.Enabled = False
        btnD_PSNMU21_Back.Enabled = False
        D_PSNMU20()
    End Sub

    ''' <summary>
    ''' This is the first step in the chain whose Yes and No lead to different follow-up checks: 23
    ''' for connections, or 28 for a wiring fault.
    ''' </summary>
    Private Sub D_PSNMU22()
        lblProcedure.Text = "Is relay control line > 10V?"
        ' The help file name always matches the step name, so a new step needs a page called
        ' "<step>.htm" under strHelpPath.
        webBrowser.Navigate(strHelpPath & "D_PSNMU22.htm")
        btnD_PSNMU22_Yes.Visible = True
        btnD_PSNMU22_No.Visible = True
        btnD_PSNMU22_Back.Visible = True
        btnD_PSNMU22_Yes.Enabled = True
        btnD_PSNMU22_No.Enabled = True
        btnD_PSNMU22_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU22_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU22_Yes.Click
        btnD_PSNMU22_Yes.Visible = False
        btnD_PSNMU22_No.Visible = False
        btnD_PSNMU22_Back.Visible = False
        btnD_PSNMU22_Yes.Enabled = False
        btnD_PSNMU22_No.Enabled = False
        btnD_PSNMU22_Back.Enabled = False
        D_PSNMU23()
    End Sub

    Private Sub btnD_PSNMU22_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU22_No.Click
        btnD_PSNMU22_Yes.Visible = False
        btnD_PSNMU22_No.Visible = False
        btnD_PSNMU22_Back.Visible = False
        btnD_PSNMU22_Yes.Enabled = False
        btnD_PSNMU22_No.Enabled = False
        btnD_PSNMU22_Back.Enabled = False
        ' No means the control line does not exceed 10V, so the wiring between the pressure sensor
        ' and the ECU connector is reported as faulty in D_PSNMU28.
        D_PSNMU28()
    End Sub

    Private Sub btnD_PSNMU22_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU22_Back.Click
        btnD_PSNMU22_Yes.Visible = False
        btnD_PSNMU22_No.Visible = False
        btnD_PSNMU22_Back.Visible = False
        btnD_PSNMU22_Yes.Enabled = False
        btnD_PSNMU22_No.Enabled = False
        btnD_PSNMU22_Back.Enabled = False
        ' Back re-enters the step 21 question, so the user can answer it again. That step's own
        ' buttons are re-shown by its method.
        D_PSNMU21()
    End Sub

    Private Sub D_PSNMU23()
        lblProcedure.Text = "Are compressor power and compressor out on relay connected?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU23.htm")
        btnD_PSNMU23_Yes.Visible = True
        btnD_PSNMU23_No.Visible = True
        btnD_PSNMU23_Back.Visible = True
        btnD_PSNMU23_Yes.Enabled = True
        btnD_PSNMU23_No.Enabled = True
        btnD_PSNMU23_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU23_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU23_Yes.Click
        btnD_PSNMU23_Yes.Visible = False
        btnD_PSNMU23_No.Visible = False
        btnD_PSNMU23_Back.Visible = False
        btnD_PSNMU23_Yes.Enabled = False
        btnD_PSNMU23_No.Enabled = False
        btnD_PSNMU23_Back.Enabled = False
        D_PSNMU24()
    End Sub

    Private Sub btnD_PSNMU23_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU23_No.Click
        btnD_PSNMU23_Yes.Visible = False
        btnD_PSNMU23_No.Visible = False
        btnD_PSNMU23_Back.Visible = False
        btnD_PSNMU23_Yes.Enabled = False
        btnD_PSNMU23_No.Enabled = False
        btnD_PSNMU23_Back.Enabled = False
        ' No means the connections are missing, so the user is sent to D_PSNMU29 to make them,
        ' rather than to relay replacement.
        D_PSNMU29()
    End Sub

    Private Sub btnD_PSNMU23_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU23_Back.Click
        btnD_PSNMU23_Yes.Visible = False
        btnD_PSNMU23_No.Visible = False
        btnD_PSNMU23_Back.Visible = False
        btnD_PSNMU23_Yes.Enabled = False
        btnD_PSNMU23_No.Enabled = False
        btnD_PSNMU23_Back.Enabled = False
        D_PSNMU22()
    End Sub

    ''' <summary>
    ''' This is an action step with Next and Back instead of Yes and No. Next ends the procedure
    ''' through D_PSNMU_Done.
    ''' </summary>
    Private Sub D_PSNMU24()
        lblProcedure.Text = "Replace relay"
        webBrowser.Navigate(strHelpPath & "D_PSNMU24.htm")
        btnD_PSNMU24_Next.Visible = True
        btnD_PSNMU24_Back.Visible = True
        btnD_PSNMU24_Next.Enabled = True
        btnD_PSNMU24_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU24_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU24_Next.Click
        btnD_PSNMU24_Next.Visible = False
        btnD_PSNMU24_Back.Visible = False
        btnD_PSNMU24_Next.Enabled = False
        btnD_PSNMU24_Back.Enabled = False
        ' Finishing here clears the compressor fault and returns to the main diagnostic screen.
        D_PSNMU_Done()
    End Sub

    Private Sub btnD_PSNMU24_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU24_Back.Click
        btnD_PSNMU24_Next.Visible = False
        btnD_PSNMU24_Back.Visible = False
        btnD_PSNMU24_Next.Enabled = False
        btnD_PSNMU24_Back.Enabled = False
        D_PSNMU23()
    End Sub

    Private Sub D_PSNMU25()
        lblProcedure.Text = "Replace ECU and calibrate"
        webBrowser.Navigate(strHelpPath & "D_PSNMU25.htm")
        btnD_PSNMU25_Next.Visible = True
        btnD_PSNMU25_Back.Visible = True
        btnD_PSNMU25_Next.Enabled = True
        btnD_PSNMU25_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU25_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU25_Next.Click
        btnD_PSNMU25_Next.Visible = False
        btnD_PSNMU25_Back.Visible = False
        btnD_PSNMU25_Next.Enabled = False
        btnD_PSNMU25_Back.Enabled = False
        D_PSNMU_Done()
    End Sub

    Private Sub btnD_PSNMU25_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU25_Back.Click
        btnD_PSNMU25_Next.Visible = False
        btnD_PSNMU25_Back.Visible = False
        btnD_PSNMU25_Next.Enabled = False
        btnD_PSNMU25_Back.Enabled = False
        ' D_PSNMU25 can be reached along more than one path, so Back uses the step name stored in
        ' strStep to pick its target. The value "D_PSNMU13" returns to D_PSNMU13, and any other
        ' value falls through to D_PSNMU18. A new path into this step must set strStep first, or
        ' Back will land on D_PSNMU18.
        If strStep = "D_PSNMU13" Then
            D_PSNMU13()
        Else
            D_PSNMU18()
        End If
    End Sub

    Private Sub D_PSNMU26()
        lblProcedure.Text = "Connect ground on relay"
        webBrowser.Navigate(strHelpPath & "D_PSNMU26.htm")
        btnD_PSNMU26_Next.Visible = True
        btnD_PSNMU26_Back.Visible = True
        btnD_PSNMU26_Next.Enabled = True
        btnD_PSNMU26_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU26_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU26_Next.Click
        btnD_PSNMU26_Next.Visible = False
        btnD_PSNMU26_Back.Visible = False
        btnD_PSNMU26_Next.Enabled = False
        btnD_PSNMU26_Back.Enabled = False
        D_PSNMU_Done()
    End Sub

    Private Sub btnD_PSNMU26_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU26_Back.Click
        btnD_PSNMU26_Next.Visible = False
        btnD_PSNMU26_Back.Visible = False
        btnD_PSNMU26_Next.Enabled = False
        btnD_PSNMU26_Back.Enabled = False
        ' Back from this step goes to D_PSNMU20, the same target as Back from step 21.
        D_PSNMU20()
    End Sub

    Private Sub D_PSNMU27()
        lblProcedure.Text = "Replace ECU and recalibrate"
        webBrowser.Navigate(strHelpPath & "D_PSNMU27.htm")
        btnD_PSNMU27_Next.Visible = True
        btnD_PSNMU27_Back.Visible = True
        btnD_PSNMU27_Next.Enabled = True
        btnD_PSNMU27_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU27_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU27_Next.Click
        btnD_PSNMU27_Next.Visible = False
        btnD_PSNMU27_Back.Visible = False
        btnD_PSNMU27_Next.Enabled = False
        btnD_PSNMU27_Back.Enabled = False
        D_PSNMU_Done()
    End Sub

    Private Sub btnD_PSNMU27_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU27_Back.Click
        btnD_PSNMU27_Next.Visible = False
        btnD_PSNMU27_Back.Visible = False
        btnD_PSNMU27_Next.Enabled = False
        btnD_PSNMU27_Back.Enabled = False
        ' Back returns to step 21 because step 21's No answer is the only call to D_PSNMU27 in
        ' this code.
        D_PSNMU21()
    End Sub

    Private Sub D_PSNMU28()
        ' Chr(13) & Chr(10) inserts a carriage return and line feed, so the label shows the
        ' message on two lines, breaking after "pressure".
        lblProcedure.Text = "Faulty wire between pressure " & Chr(13) & Chr(10) & "sensor and ECU connector"
        webBrowser.Navigate(strHelpPath & "D_PSNMU28.htm")
        btnD_PSNMU28_Next.Visible = True
        btnD_PSNMU28_Back.Visible = True
        btnD_PSNMU28_Next.Enabled = True
        btnD_PSNMU28_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU28_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU28_Next.Click
        btnD_PSNMU28_Next.Visible = False
        btnD_PSNMU28_Back.Visible = False
        btnD_PSNMU28_Next.Enabled = False
        btnD_PSNMU28_Back.Enabled = False
        D_PSNMU_Done()
    End Sub

    Private Sub btnD_PSNMU28_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU28_Back.Click
        btnD_PSNMU28_Next.Visible = False
        btnD_PSNMU28_Back.Visible = False
        btnD_PSNMU28_Next.Enabled = False
        btnD_PSNMU28_Back.Enabled = False
        ' Back goes to step 22 because that step's No answer is what leads here.
        D_PSNMU22()
    End Sub

    Private Sub D_PSNMU29()
        lblProcedure.Text = "Make connections"
        webBrowser.Navigate(strHelpPath & "D_PSNMU29.htm")
        btnD_PSNMU29_Next.Visible = True
        btnD_PSNMU29_Back.Visible = True
        btnD_PSNMU29_Next.Enabled = True
        btnD_PSNMU29_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU29_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU29_Next.Click
        btnD_PSNMU29_Next.Visible = False
        btnD_PSNMU29_Back.Visible = False
        btnD_PSNMU29_Next.Enabled = False
        btnD_PSNMU29_Back.Enabled = False
        D_PSNMU_Done()
    End Sub

    Private Sub btnD_PSNMU29_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU29_Back.Click
        btnD_PSNMU29_Next.Visible = False
        btnD_PSNMU29_Back.Visible = False
        btnD_PSNMU29_Next.Enabled = False
        btnD_PSNMU29_Back.Enabled = False
        ' Back goes to step 23, whose No answer leads here.
        D_PSNMU23()
    End Sub

    Private Sub D_PSNMU_Done()
        ' All four context fields are reset before Diagnostic runs, so values from this run cannot
        ' leak into a corner, axis or step check that is started next.
        strCorner = ""
        strDirection = ""
        strAxis = ""
        strStep = ""

        ' Only the compressor fault is cleared; any other fault recorded through ClearFault's
        ' EcuFaults stays as it was.
        ClearFault(EcuFaults.F_ECU_COMPRESSOR)
        Diagnostic()
    End Sub

    Private Sub D_HSNMD0()
        ' strCorner must already be set by whoever starts this procedure. For example, strCorner =
        ' "front left" gives "Is front left height sensor value within 0.5V to 4.5V?", while an
        ' empty value leaves a double space in the question.
        lblProcedure.Text = "Is " & strCorner & " height sensor value within 0.5V to 4.5V?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD0.htm")
        btnD_HSNMD0_Yes.Visible = True
        btnD_HSNMD0_No.Visible = True
        btnD_HSNMD0_Back.Visible = True
        btnD_HSNMD0_Yes.Enabled = True
        btnD_HSNMD0_No.Enabled = True
        btnD_HSNMD0_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD0_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD0_Yes.Click
        btnD_HSNMD0_Yes.Visible = False
        btnD_HSNMD0_No.Visible = False
        btnD_HSNMD0_Back.Visible = False
        btnD_HSNMD0_Yes.Enabled = False
        btnD_HSNMD0_No.Enabled = False
        btnD_HSNMD0_Back.Enabled = False
        D_HSNMD1()
    End Sub

    Private Sub btnD_HSNMD0_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD0_No.Click
        btnD_HSNMD0_Yes.Visible = False
        btnD_HSNMD0_No.Visible = False
        btnD_HSNMD0_Back.Visible = False
        btnD_HSNMD0_Yes.Enabled = False
        btnD_HSNMD0_No.Enabled = False
        btnD_HSNMD0_Back.Enabled = False
        ' A reading outside the 0.5V to 4.5V range hands off to the out-of-range procedure
        ' D_HSOOR0 instead of continuing here.
        D_HSOOR0()
    End Sub

    Private Sub btnD_HSNMD0_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD0_Back.Click
        btnD_HSNMD0_Yes.Visible = False
        btnD_HSNMD0_No.Visible = False
        btnD_HSNMD0_Back.Visible = False
        btnD_HSNMD0_Yes.Enabled = False
        btnD_HSNMD0_No.Enabled = False
        btnD_HSNMD0_Back.Enabled = False
        ' Back from the first height-sensor step leaves the procedure. It resets the same context
        ' as D_PSNMU_Done but clears no fault before returning to Diagnostic.
        strCorner = ""
        strDirection = ""
        strAxis = ""
        strStep = ""
        Diagnostic()
    End Sub

    Private Sub D_HSNMD1()
        lblProcedure.Text = "Press Raise to raise " & strCorner & " corner"
        webBrowser.Navigate(strHelpPath & "D_HSNMD1.htm")
        btnD_HSNMD1_Next.Visible = True
        btnD_HSNMD1_Back.Visible = True
        btnD_HSNMD1_Next.Enabled = True
        btnD_HSNMD1_Back.Enabled = True
        ' btnRaise and btnLower are shared controls and not part of this step's own button set.
        ' Both are offered here so the user can move the corner, even though the prompt mentions
        ' only Raise.
        btnRaise.Visible = True
        btnRaise.Enabled = True
        btnLower.Visible = True
        btnLower.Enabled = True
    End Sub

    Private Sub btnD_HSNMD1_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD1_Next.Click
        btnD_HSNMD1_Next.Visible = False
        btnD_HSNMD1_Back.Visible = False
        btnD_HSNMD1_Next.Enabled = False
        btnD_HSNMD1_Back.Enabled = False
        ' Both Next and Back must also hide and disable Raise and Lower. Otherwise they would stay
        ' live on whatever step comes next.
        btnRaise.Visible = False
        btnRaise.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False
        D_HSNMD2()
    End Sub

    Private Sub btnD_HSNMD1_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD1_Back.Click
        btnD_HSNMD1_Next.Visible = False
        btnD_HSNMD1_Back.Visible = False
        btnD_HSNMD1_Next.Enabled = False
        btnD_HSNMD1_Back.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False
        btnLower.Visible = False
        btnLower.Enabled = False
        D_HSNMD0()
    End Sub

    Private Sub D_HSNMD2()
        ' This step asks whether the raise in D_HSNMD1 changed the reading, so it relies on the
        ' user having pressed Raise before Next.
        lblProcedure.Text = "Did " & strCorner & " height sensor value increase?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD2.htm")
        btnD_HSNMD2_Yes.Visible = True
        btnD_HSNMD2_No.Visible = True
        btnD_HSNMD2_Back.Visible = True
        btnD_HSNMD2_Yes.Enabled = True
        btnD_HSNMD2_No.Enabled = True
        btnD_HSNMD2_Back.Enabled = True
        ' strStep is set after the buttons are shown. Both D_HSNMD2 and D_HSNMD4 send No to
        ' D_HSNMD8 and each stores its own name here, so the value tells which of the two
        ' questions led there.
        strStep = "D_HSNMD2"
    End Sub

    Private Sub btnD_HSNMD2_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD2_Yes.Click
        btnD_HSNMD2_Yes.Visible = False
        btnD_HSNMD2_No.Visible = False
        btnD_HSNMD2_Back.Visible = False
        btnD_HSNMD2_Yes.Enabled = False
        btnD_HSNMD2_No.Enabled = False
        btnD_HSNMD2_Back.Enabled = False
        D_HSNMD3()
    End Sub

    Private Sub btnD_HSNMD2_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD2_No.Click
        btnD_HSNMD2_Yes.Visible = False
        btnD_HSNMD2_No.Visible = False
        btnD_HSNMD2_Back.Visible = False
        btnD_HSNMD2_Yes.Enabled = False
        btnD_HSNMD2_No.Enabled = False
        btnD_HSNMD2_Back.Enabled = False
        ' No means the sensor value did not rise, which goes straight to D_HSNMD8 and skips the
        ' exhaust inspection steps.
        D_HSNMD8()
    End Sub

    Private Sub btnD_HSNMD2_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD2_Back.Click
        btnD_HSNMD2_Yes.Visible = False
        btnD_HSNMD2_No.Visible = False
        btnD_HSNMD2_Back.Visible = False
        btnD_HSNMD2_Yes.Enabled = False
        btnD_HSNMD2_No.Enabled = False
        btnD_HSNMD2_Back.Enabled = False
        ' Back re-runs D_HSNMD1, which shows Raise and Lower again so the user can repeat the
        ' raise.
        D_HSNMD1()
    End Sub

    Private Sub D_HSNMD3()
        ' This step is reached only after a Yes in D_HSNMD2, meaning the sensor responded to
        ' raising.
        lblProcedure.Text = "Inspect exhaust valve output"
        webBrowser.Navigate(strHelpPath & "D_HSNMD3.htm")
        btnD_HSNMD3_Next.Visible = True
        btnD_HSNMD3_Back.Visible = True
        btnD_HSNMD3_Next.Enabled = True
        btnD_HSNMD3_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD3_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD3_Next.Click
        btnD_HSNMD3_Next.Visible = False
        btnD_HSNMD3_Back.Visible = False
        btnD_HSNMD3_Next.Enabled = False
        btnD_HSNMD3_Back.Enabled = False
        D_HSNMD4()
    End Sub

    Private Sub btnD_HSNMD3_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD3_Back.Click
        btnD_HSNMD3_Next.Visible = False
        btnD_HSNMD3_Back.Visible = False
        btnD_HSNMD3_Next.Enabled = False
        btnD_HSNMD3_Back.Enabled = False
        D_HSNMD2()
    End Sub

    Private Sub D_HSNMD4()
        lblProcedure.Text = "Any blockages?"
        webBrowser.Navigate(strHelpPath & "D_HSNMD4.htm")
        btnD_HSNMD4_Yes.Visible = True
        btnD_HSNMD4_No.Visible = True
        btnD_HSNMD4_Back.Visible = True
        btnD_HSNMD4_Yes.Enabled = True
        btnD_HSNMD4_No.Enabled = True
        btnD_HSNMD4_Back.Enabled = True
        ' Overwrites the "D_HSNMD2" value set earlier on this path, so D_HSNMD8 reached from here
        ' sees "D_HSNMD4".
        strStep = "D_HSNMD4"
    End Sub

    Private Sub btnD_HSNMD4_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD4_Yes.Click
        btnD_HSNMD4_Yes.Visible = False
        btnD_HSNMD4_No.Visible = False
        btnD_HSNMD4_Back.Visible = False
        btnD_HSNMD4_Yes.Enabled = False
        btnD_HSNMD4_No.Enabled = False
        btnD_HSNMD4_Back.Enabled = False
        ' A blockage was found, so the user is sent to remove it in D_HSNMD5 before the corner is
        ' exhausted.
        D_HSNMD5()
    End Sub

    Private Sub btnD_HSNMD4_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD4_No.Click
        btnD_HSNMD4_Yes.Visible = False
        btnD_HSNMD4_No.Visible = False
        btnD_HSNMD4_Back.Visible = False
        btnD_HSNMD4_Yes.Enabled = False
        btnD_HSNMD4_No.Enabled = False
        btnD_HSNMD4_Back.Enabled = False
        ' No blockage leads to the same D_HSNMD8 step as a failed sensor rise; only strStep tells
        ' the two cases apart.
        D_HSNMD8()
    End Sub

    Private Sub btnD_HSNMD4_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD4_Back.Click
        btnD_HSNMD4_Yes.Visible = False
        btnD_HSNMD4_No.Visible = False
        btnD_HSNMD4_Back.Visible = False
        btnD_HSNMD4_Yes.Enabled = False
        btnD_HSNMD4_No.Enabled = False
        btnD_HSNMD4_Back.Enabled = False
        D_HSNMD3()
    End Sub

    Private Sub D_HSNMD5()
        lblProcedure.Text = "Remove blockage"
        webBrowser.Navigate(strHelpPath & "D_HSNMD5.htm")
        btnD_HSNMD5_Next.Visible = True
        btnD_HSNMD5_Back.Visible = True
        btnD_HSNMD5_Next.Enabled = True
        btnD_HSNMD5_Back.Enabled = True
    End Sub

    Private Sub btnD_HSNMD5_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD5_Next.Click
        btnD_HSNMD5_Next.Visible = False
        btnD_HSNMD5_Back.Visible = False
        btnD_HSNMD5_Next.Enabled = False
        btnD_HSNMD5_Back.Enabled = False
        ' After the blockage is removed, the flow goes on to exhaust the corner in D_HSNMD6, so
        ' that the freed exhaust path can be tried.
        D_HSNMD6()
    End Sub

    Private Sub btnD_HSNMD5_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMD5_Back.Click
        btnD_HSNMD5_Next.Visible = False
        btnD_HSNMD5_Back.Visible = False
        btnD_HSNMD5_Next.Enabled = False
        btnD_HSNMD5_Back.Enabled = False
        D_HSNMD4()
    End Sub

    Private Sub D_HSNMD6()
        ' The prompt again depends on strCorner. For example, "rear right" gives "Press Lower to
        ' exhaust rear right corner".
        lblProcedure.Text = "Press Lower to exhaust " & strCorner & " corner"
        webBrowser.Navigate(strHelpPath & "D_HSNMD6.htm")
        btnD_HSNMD6_Next.Visible = True
        btnD_HSNMD6_Back.Visible = True
        btnD_HSNMD6_Next.Enabled = True
        btnD_HSNMD6_Back.Enabled = True
        ' Only Lower is shown here, not Raise, because this step is about letting air out of the
        ' corner. Whatever leaves this step must hide btnLower again, as the D_HSNMD1 handlers do.
        btnLower.Visible = True
        btnLower.Enabled = True
    End Sub

End Class
