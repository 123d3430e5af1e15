' Drives a step-by-step troubleshooting wizard on the form: each step method writes a prompt to
' lblProcedure, loads a matching help page into webBrowser and shows that step's buttons, and each
' button handler hides them again before calling the next step. Steps share state through form
' fields: strCorner names the corner being tested, strStep records which of several screens led to
' a shared step so Back can return there, and intCompressors decides whether the compressor prompt
' is shown. Some steps also raise the compressor, inlet and corner deactivation flags.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the repair-connector step, raises the deactivation flags and records itself in strStep
    ''' so D_HSNMU16's Back can return here.
    ''' </summary>
    Private Sub D_HSNMU14()
        DeactivateCompressor = True
        DeactivateInlet = True

        ' Only LF, RF, LR and RR raise a corner flag; any other value, including the empty string
        ' left by D_HSNMU_Done, raises none. No code in this file sets these flags back to False.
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

        ' vbCrLf splits the prompt onto two lines of the label.
        lblProcedure.Text = "Repair connector" + vbCrLf + "(Replace valve block if wire damage at valve)"
        ' The file name is appended directly to strHelpPath, so strHelpPath must already end with
        ' a path separator.
        webBrowser.Navigate(strHelpPath + "D_HSNMU14.htm")

        ' Visible and Enabled are set as a pair here and cleared as a pair in every handler, so
        ' only the current step's buttons are usable.
        btnD_HSNMU14_Next.Visible = True
        btnD_HSNMU14_Back.Visible = True
        btnD_HSNMU14_Next.Enabled = True
        btnD_HSNMU14_Back.Enabled = True

        ' This value is read by btnD_HSNMU16_Back_Click. D_HSNMU16 and D_HSNMU18 do not overwrite
        ' it, so Back still reaches this step after going forward to D_HSNMU18 and back.
        strStep = "D_HSNMU14"
    End Sub
    ''' <summary>
    ''' The buttons are hidden before the next step shows its own; skipping this would leave two
    ''' steps' buttons active at once.
    ''' </summary>
    Private Sub btnD_HSNMU14_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU14_Next.Click
        btnD_HSNMU14_Next.Visible = False
        btnD_HSNMU14_Back.Visible = False
        btnD_HSNMU14_Next.Enabled = False
        btnD_HSNMU14_Back.Enabled = False

        ' D_HSNMU14, D_HSNMU15 and D_HSNMU17 all lead forward to the same raise/lower test.
        D_HSNMU16()
    End Sub
    Private Sub btnD_HSNMU14_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU14_Back.Click
        btnD_HSNMU14_Next.Visible = False
        btnD_HSNMU14_Back.Visible = False
        btnD_HSNMU14_Next.Enabled = False
        btnD_HSNMU14_Back.Enabled = False

        D_HSNMU12()
    End Sub
    ''' <summary>
    ''' Same flags and button handling as D_HSNMU14 but with the replace-valve-block prompt; it
    ''' records itself in strStep for the same reason.
    ''' </summary>
    Private Sub D_HSNMU15()
        DeactivateCompressor = True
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
        End Select

        lblProcedure.Text = "Replace valve block"
        webBrowser.Navigate(strHelpPath + "D_HSNMU15.htm")

        btnD_HSNMU15_Next.Visible = True
        btnD_HSNMU15_Back.Visible = True
        btnD_HSNMU15_Next.Enabled = True
        btnD_HSNMU15_Back.Enabled = True

        strStep = "D_HSNMU15"
    End Sub
    Private Sub btnD_HSNMU15_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU15_Next.Click
        btnD_HSNMU15_Next.Visible = False
        btnD_HSNMU15_Back.Visible = False
        btnD_HSNMU15_Next.Enabled = False
        btnD_HSNMU15_Back.Enabled = False

        ' Like D_HSNMU14, Next goes to the shared raise/lower test and Back goes to D_HSNMU12.
        D_HSNMU16()
    End Sub
    Private Sub btnD_HSNMU15_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU15_Back.Click
        btnD_HSNMU15_Next.Visible = False
        btnD_HSNMU15_Back.Visible = False
        btnD_HSNMU15_Next.Enabled = False
        btnD_HSNMU15_Back.Enabled = False

        D_HSNMU12()
    End Sub
    ''' <summary>
    ''' Shared test step reached from D_HSNMU14, D_HSNMU15 and D_HSNMU17. It sets no deactivation
    ''' flag and leaves strStep unchanged, so the caller's value survives for Back.
    ''' </summary>
    Private Sub D_HSNMU16()
        ' With strCorner = "LF" the prompt reads "Press Lower to exhaust LF corner or Raise to
        ' raise LF corner".
        lblProcedure.Text = "Press Lower to exhaust " + strCorner + " corner or Raise to raise " + strCorner + " corner"
        webBrowser.Navigate(strHelpPath + "D_HSNMU16.htm")

        btnD_HSNMU16_Next.Visible = True
        btnD_HSNMU16_Back.Visible = True
        btnD_HSNMU16_Next.Enabled = True
        btnD_HSNMU16_Back.Enabled = True

        ' Lower and Raise appear only during this step. Both the Next and Back handlers hide them
        ' again.
        btnLower.Visible = True
        btnLower.Enabled = True
        btnRaise.Visible = True
        btnRaise.Enabled = True
    End Sub
    Private Sub btnD_HSNMU16_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU16_Next.Click
        btnD_HSNMU16_Next.Visible = False
        btnD_HSNMU16_Back.Visible = False
        btnD_HSNMU16_Next.Enabled = False
        btnD_HSNMU16_Back.Enabled = False

        ' Lower and Raise must be hidden here as well as the step buttons, because D_HSNMU18 does
        ' not touch them.
        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False

        D_HSNMU18()
    End Sub
    Private Sub btnD_HSNMU16_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU16_Back.Click
        btnD_HSNMU16_Next.Visible = False
        btnD_HSNMU16_Back.Visible = False
        btnD_HSNMU16_Next.Enabled = False
        btnD_HSNMU16_Back.Enabled = False

        btnLower.Visible = False
        btnLower.Enabled = False
        btnRaise.Visible = False
        btnRaise.Enabled = False

        ' Picks the screen that led here from strStep. "D_HSNMU14" and "D_HSNMU15" return to those
        ' steps; any other value, including "D_HSNMU17" or an empty string, goes to D_HSNMU17.
        If strStep = "D_HSNMU14" Then
            D_HSNMU14()
        ElseIf strStep = "D_HSNMU15" Then
            D_HSNMU15()
        Else
            D_HSNMU17()
        End If
    End Sub
    ''' <summary>
    ''' Shows the faulty-wire step with the same deactivation flags as D_HSNMU14. Unlike D_HSNMU14
    ''' and D_HSNMU15, its Back goes to D_HSNMU13.
    ''' </summary>
    Private Sub D_HSNMU17()
        DeactivateCompressor = True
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
        End Select

        lblProcedure.Text = "Faulty wire between Valve " + vbCrLf + "Block and ECU connector"
        webBrowser.Navigate(strHelpPath + "D_HSNMU17.htm")

        btnD_HSNMU17_Next.Visible = True
        btnD_HSNMU17_Back.Visible = True
        btnD_HSNMU17_Next.Enabled = True
        btnD_HSNMU17_Back.Enabled = True

        ' Recorded so the Back branch in D_HSNMU16 can return here.
        strStep = "D_HSNMU17"
    End Sub
    Private Sub btnD_HSNMU17_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU17_Next.Click
        btnD_HSNMU17_Next.Visible = False
        btnD_HSNMU17_Back.Visible = False
        btnD_HSNMU17_Next.Enabled = False
        btnD_HSNMU17_Back.Enabled = False

        D_HSNMU16()
    End Sub
    Private Sub btnD_HSNMU17_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU17_Back.Click
        btnD_HSNMU17_Next.Visible = False
        btnD_HSNMU17_Back.Visible = False
        btnD_HSNMU17_Next.Enabled = False
        btnD_HSNMU17_Back.Enabled = False

        D_HSNMU13()
    End Sub

    ''' <summary>
    ''' Asks whether the corner moved during the raise/lower test. Yes ends the sequence, No goes to
    ''' D_HSNMU0 and Back repeats the test.
    ''' </summary>
    Private Sub D_HSNMU18()
        lblProcedure.Text = "Did the " + strCorner + " corner change down or up?"
        webBrowser.Navigate(strHelpPath + "D_HSNMU18.htm")

        btnD_HSNMU18_Yes.Visible = True
        btnD_HSNMU18_No.Visible = True
        btnD_HSNMU18_Back.Visible = True
        btnD_HSNMU18_Yes.Enabled = True
        btnD_HSNMU18_No.Enabled = True
        btnD_HSNMU18_Back.Enabled = True
    End Sub
    Private Sub btnD_HSNMU18_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU18_Yes.Click
        btnD_HSNMU18_Yes.Visible = False
        btnD_HSNMU18_No.Visible = False
        btnD_HSNMU18_Back.Visible = False
        btnD_HSNMU18_Yes.Enabled = False
        btnD_HSNMU18_No.Enabled = False
        btnD_HSNMU18_Back.Enabled = False

        ' A corner that moved finishes the sequence through D_HSNMU_Done.
        D_HSNMU_Done()
    End Sub
    Private Sub btnD_HSNMU18_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU18_No.Click
        btnD_HSNMU18_Yes.Visible = False
        btnD_HSNMU18_No.Visible = False
        btnD_HSNMU18_Back.Visible = False
        btnD_HSNMU18_Yes.Enabled = False
        btnD_HSNMU18_No.Enabled = False
        btnD_HSNMU18_Back.Enabled = False

        ' A corner that did not move sends the user to D_HSNMU0 rather than to a repair step.
        D_HSNMU0()
    End Sub
    Private Sub btnD_HSNMU18_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU18_Back.Click
        btnD_HSNMU18_Yes.Visible = False
        btnD_HSNMU18_No.Visible = False
        btnD_HSNMU18_Back.Visible = False
        btnD_HSNMU18_Yes.Enabled = False
        btnD_HSNMU18_No.Enabled = False
        btnD_HSNMU18_Back.Enabled = False

        ' D_HSNMU16 shows Lower and Raise again, so the test can be repeated.
        D_HSNMU16()
    End Sub
    ''' <summary>
    ''' Shows the replace-ECU step with the usual deactivation flags. It does not set strStep, and
    ''' its Next ends the sequence instead of going to D_HSNMU16.
    ''' </summary>
    Private Sub D_HSNMU19()
        DeactivateCompressor = True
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
        End Select

        lblProcedure.Text = "Replace ECU and calibrate"
        webBrowser.Navigate(strHelpPath + "D_HSNMU19.htm")

        btnD_HSNMU19_Next.Visible = True
        btnD_HSNMU19_Back.Visible = True
        btnD_HSNMU19_Next.Enabled = True
        btnD_HSNMU19_Back.Enabled = True
    End Sub
    Private Sub btnD_HSNMU19_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU19_Next.Click
        btnD_HSNMU19_Next.Visible = False
        btnD_HSNMU19_Back.Visible = False
        btnD_HSNMU19_Next.Enabled = False
        btnD_HSNMU19_Back.Enabled = False

        D_HSNMU_Done()
    End Sub
    Private Sub btnD_HSNMU19_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_HSNMU19_Back.Click
        btnD_HSNMU19_Next.Visible = False
        btnD_HSNMU19_Back.Visible = False
        btnD_HSNMU19_Next.Enabled = False
        btnD_HSNMU19_Back.Enabled = False

        ' Like D_HSNMU17, Back returns to D_HSNMU13.
        D_HSNMU13()
    End Sub
    ''' <summary>
    ''' Ends the sequence by clearing the corner, axis, direction and step fields, then hands
    ''' control to Diagnostic. The deactivation flags are not reset here.
    ''' </summary>
    Private Sub D_HSNMU_Done()
        ' Clearing strStep means a later Back in D_HSNMU16 or D_PSNMU0 would fall through to its
        ' Else branch.
        strCorner = ""
        strAxis = ""
        strDirection = ""
        strStep = ""

        Diagnostic()
    End Sub
    ''' <summary>
    ''' Asks the user to start the compressor and shows the Compressor button next to Next and Back.
    ''' D_PSNMU7's Yes and D_PSNMU1's Back come here only when intCompressors &gt; 0.
    ''' </summary>
    Private Sub D_PSNMU0()
        lblProcedure.Text = "Press Compressor to turn compressor on"
        webBrowser.Navigate(strHelpPath + "D_PSNMU0.htm")

        btnD_PSNMU0_Next.Visible = True
        btnD_PSNMU0_Back.Visible = True
        btnD_PSNMU0_Next.Enabled = True
        btnD_PSNMU0_Back.Enabled = True

        btnCompressor.Visible = True
        btnCompressor.Enabled = True
    End Sub
    Private Sub btnD_PSNMU0_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU0_Next.Click
        btnD_PSNMU0_Next.Visible = False
        btnD_PSNMU0_Back.Visible = False
        btnD_PSNMU0_Next.Enabled = False
        btnD_PSNMU0_Back.Enabled = False

        ' The Compressor button belongs only to this step, so both handlers hide it.
        btnCompressor.Visible = False
        btnCompressor.Enabled = False

        D_PSNMU1()
    End Sub
    Private Sub btnD_PSNMU0_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU0_Back.Click
        btnD_PSNMU0_Next.Visible = False
        btnD_PSNMU0_Back.Visible = False
        btnD_PSNMU0_Next.Enabled = False
        btnD_PSNMU0_Back.Enabled = False

        btnCompressor.Visible = False
        btnCompressor.Enabled = False

        ' Returns to D_PSNMU7 only when strStep is exactly "D_PSNMU7". Any other value, such as
        ' "D_PSNMU2" after going forward to D_PSNMU2 and back, goes to D_PSNMU8.
        If strStep = "D_PSNMU7" Then
            D_PSNMU7()
        Else
            D_PSNMU8()
        End If
    End Sub
    ''' <summary>
    ''' Yes continues to the pressure-rise check and No goes to D_PSNMU9. This step does not set
    ''' strStep.
    ''' </summary>
    Private Sub D_PSNMU1()
        lblProcedure.Text = "Is compressor on?"
        webBrowser.Navigate(strHelpPath + "D_PSNMU1.htm")

        btnD_PSNMU1_Yes.Visible = True
        btnD_PSNMU1_No.Visible = True
        btnD_PSNMU1_Back.Visible = True
        btnD_PSNMU1_Yes.Enabled = True
        btnD_PSNMU1_No.Enabled = True
        btnD_PSNMU1_Back.Enabled = True
    End Sub
    Private Sub btnD_PSNMU1_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU1_Yes.Click
        btnD_PSNMU1_Yes.Visible = False
        btnD_PSNMU1_No.Visible = False
        btnD_PSNMU1_Back.Visible = False
        btnD_PSNMU1_Yes.Enabled = False
        btnD_PSNMU1_No.Enabled = False
        btnD_PSNMU1_Back.Enabled = False

        D_PSNMU2()
    End Sub
    Private Sub btnD_PSNMU1_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU1_No.Click
        btnD_PSNMU1_Yes.Visible = False
        btnD_PSNMU1_No.Visible = False
        btnD_PSNMU1_Back.Visible = False
        btnD_PSNMU1_Yes.Enabled = False
        btnD_PSNMU1_No.Enabled = False
        btnD_PSNMU1_Back.Enabled = False

        D_PSNMU9()
    End Sub
    Private Sub btnD_PSNMU1_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU1_Back.Click
        btnD_PSNMU1_Yes.Visible = False
        btnD_PSNMU1_No.Visible = False
        btnD_PSNMU1_Back.Visible = False
        btnD_PSNMU1_Yes.Enabled = False
        btnD_PSNMU1_No.Enabled = False
        btnD_PSNMU1_Back.Enabled = False

        ' Mirrors the forward branch in btnD_PSNMU7_Yes_Click: with intCompressors > 0 the
        ' previous screen was D_PSNMU0, and with 0 (or less) it was D_PSNMU7.
        If intCompressors > 0 Then
            D_PSNMU0()
        Else
            D_PSNMU7()
        End If
    End Sub
    ''' <summary>
    ''' Asks whether pressure rises. Yes goes to the leak-check step and No goes to D_PSNMU10.
    ''' </summary>
    Private Sub D_PSNMU2()
        lblProcedure.Text = "Is pressure going up?"
        webBrowser.Navigate(strHelpPath + "D_PSNMU2.htm")

        btnD_PSNMU2_Yes.Visible = True
        btnD_PSNMU2_No.Visible = True
        btnD_PSNMU2_Back.Visible = True
        btnD_PSNMU2_Yes.Enabled = True
        btnD_PSNMU2_No.Enabled = True
        btnD_PSNMU2_Back.Enabled = True

        ' This overwrites any earlier "D_PSNMU7" value, which changes where btnD_PSNMU0_Back_Click
        ' leads later.
        strStep = "D_PSNMU2"
    End Sub
    Private Sub btnD_PSNMU2_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU2_Yes.Click
        btnD_PSNMU2_Yes.Visible = False
        btnD_PSNMU2_No.Visible = False
        btnD_PSNMU2_Back.Visible = False
        btnD_PSNMU2_Yes.Enabled = False
        btnD_PSNMU2_No.Enabled = False
        btnD_PSNMU2_Back.Enabled = False

        D_PSNMU3()
    End Sub
    Private Sub btnD_PSNMU2_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU2_No.Click
        btnD_PSNMU2_Yes.Visible = False
        btnD_PSNMU2_No.Visible = False
        btnD_PSNMU2_Back.Visible = False
        btnD_PSNMU2_Yes.Enabled = False
        btnD_PSNMU2_No.Enabled = False
        btnD_PSNMU2_Back.Enabled = False

        ' D_PSNMU2 and D_PSNMU6 both send a No answer to D_PSNMU10.
        D_PSNMU10()
    End Sub
    Private Sub btnD_PSNMU2_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU2_Back.Click
        btnD_PSNMU2_Yes.Visible = False
        btnD_PSNMU2_No.Visible = False
        btnD_PSNMU2_Back.Visible = False
        btnD_PSNMU2_Yes.Enabled = False
        btnD_PSNMU2_No.Enabled = False
        btnD_PSNMU2_Back.Enabled = False

        D_PSNMU1()
    End Sub
    ''' <summary>
    ''' Leak-check instruction step; Next ends the sequence and Back returns to the pressure-rise
    ''' question.
    ''' </summary>
    Private Sub D_PSNMU3()
        lblProcedure.Text = "Check for all possible leak points and crushed/pinched air line"
        webBrowser.Navigate(strHelpPath + "D_PSNMU3.htm")

        btnD_PSNMU3_Next.Visible = True
        btnD_PSNMU3_Back.Visible = True
        btnD_PSNMU3_Next.Enabled = True
        btnD_PSNMU3_Back.Enabled = True
    End Sub
    Private Sub btnD_PSNMU3_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU3_Next.Click
        btnD_PSNMU3_Next.Visible = False
        btnD_PSNMU3_Back.Visible = False
        btnD_PSNMU3_Next.Enabled = False
        btnD_PSNMU3_Back.Enabled = False


        D_PSNMU_Done()
    End Sub
    Private Sub btnD_PSNMU3_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU3_Back.Click
        btnD_PSNMU3_Next.Visible = False
        btnD_PSNMU3_Back.Visible = False
        btnD_PSNMU3_Next.Enabled = False
        btnD_PSNMU3_Back.Enabled = False

        D_PSNMU2()
    End Sub
    ''' <summary>
    ''' Replace-pressure-sensor step. Next ends the sequence, and Back goes to D_PSNMU12 rather than
    ''' to any step in this file.
    ''' </summary>
    Private Sub D_PSNMU4()
        lblProcedure.Text = "Replace pressure sensor"
        webBrowser.Navigate(strHelpPath + "D_PSNMU4.htm")

        btnD_PSNMU4_Next.Visible = True
        btnD_PSNMU4_Back.Visible = True
        btnD_PSNMU4_Next.Enabled = True
        btnD_PSNMU4_Back.Enabled = True
    End Sub
    Private Sub btnD_PSNMU4_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU4_Next.Click
        btnD_PSNMU4_Next.Visible = False
        btnD_PSNMU4_Back.Visible = False
        btnD_PSNMU4_Next.Enabled = False
        btnD_PSNMU4_Back.Enabled = False


        D_PSNMU_Done()
    End Sub
    Private Sub btnD_PSNMU4_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU4_Back.Click
        btnD_PSNMU4_Next.Visible = False
        btnD_PSNMU4_Back.Visible = False
        btnD_PSNMU4_Next.Enabled = False
        btnD_PSNMU4_Back.Enabled = False

        D_PSNMU12()
    End Sub
    ''' <summary>
    ''' Tells the user to plug in the height sensor. Next goes to D_PSNMU13, and Back goes to
    ''' D_PSNMU12 like D_PSNMU4.
    ''' </summary>
    Private Sub D_PSNMU5()
        lblProcedure.Text = "Plug in height sensor"
        webBrowser.Navigate(strHelpPath + "D_PSNMU5.htm")

        btnD_PSNMU5_Next.Visible = True
        btnD_PSNMU5_Back.Visible = True
        btnD_PSNMU5_Next.Enabled = True
        btnD_PSNMU5_Back.Enabled = True
    End Sub
    Private Sub btnD_PSNMU5_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU5_Next.Click
        btnD_PSNMU5_Next.Visible = False
        btnD_PSNMU5_Back.Visible = False
        btnD_PSNMU5_Next.Enabled = False
        btnD_PSNMU5_Back.Enabled = False

        D_PSNMU13()
    End Sub
    Private Sub btnD_PSNMU5_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU5_Back.Click
        btnD_PSNMU5_Next.Visible = False
        btnD_PSNMU5_Back.Visible = False
        btnD_PSNMU5_Next.Enabled = False
        btnD_PSNMU5_Back.Enabled = False

        D_PSNMU12()
    End Sub
    ''' <summary>
    ''' Uses the same prompt as D_PSNMU2 but its own help page, and records "D_PSNMU6" in strStep. A
    ''' Yes here ends the sequence directly instead of asking for a leak check.
    ''' </summary>
    Private Sub D_PSNMU6()
        lblProcedure.Text = "Is pressure going up?"
        webBrowser.Navigate(strHelpPath + "D_PSNMU6.htm")

        btnD_PSNMU6_Yes.Visible = True
        btnD_PSNMU6_No.Visible = True
        btnD_PSNMU6_Back.Visible = True
        btnD_PSNMU6_Yes.Enabled = True
        btnD_PSNMU6_No.Enabled = True
        btnD_PSNMU6_Back.Enabled = True

        strStep = "D_PSNMU6"
    End Sub
    Private Sub btnD_PSNMU6_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU6_Yes.Click
        btnD_PSNMU6_Yes.Visible = False
        btnD_PSNMU6_No.Visible = False
        btnD_PSNMU6_Back.Visible = False
        btnD_PSNMU6_Yes.Enabled = False
        btnD_PSNMU6_No.Enabled = False
        btnD_PSNMU6_Back.Enabled = False

        D_PSNMU_Done()
    End Sub
    Private Sub btnD_PSNMU6_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU6_No.Click
        btnD_PSNMU6_Yes.Visible = False
        btnD_PSNMU6_No.Visible = False
        btnD_PSNMU6_Back.Visible = False
        btnD_PSNMU6_Yes.Enabled = False
        btnD_PSNMU6_No.Enabled = False
        btnD_PSNMU6_Back.Enabled = False

        D_PSNMU10()
    End Sub
    Private Sub btnD_PSNMU6_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU6_Back.Click
        btnD_PSNMU6_Yes.Visible = False
        btnD_PSNMU6_No.Visible = False
        btnD_PSNMU6_Back.Visible = False
        btnD_PSNMU6_Yes.Enabled = False
        btnD_PSNMU6_No.Enabled = False
        btnD_PSNMU6_Back.Enabled = False

        ' Back depends on intCompressors: above 0 it goes to D_PSNMU14, otherwise to D_PSNMU19.
        If intCompressors > 0 Then
            D_PSNMU14()
        Else
            D_PSNMU19()
        End If
    End Sub
    ''' <summary>
    ''' Asks whether the pressure sensor reading is in range and records "D_PSNMU7" so D_PSNMU0's
    ''' Back can return here.
    ''' </summary>
    Private Sub D_PSNMU7()
        lblProcedure.Text = "Is pressure sensor value within 0.5V to 4.5V?"
        webBrowser.Navigate(strHelpPath + "D_PSNMU7.htm")

        btnD_PSNMU7_Yes.Visible = True
        btnD_PSNMU7_No.Visible = True
        btnD_PSNMU7_Back.Visible = True
        btnD_PSNMU7_Yes.Enabled = True
        btnD_PSNMU7_No.Enabled = True
        btnD_PSNMU7_Back.Enabled = True

        strStep = "D_PSNMU7"
    End Sub
    Private Sub btnD_PSNMU7_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU7_Yes.Click
        btnD_PSNMU7_Yes.Visible = False
        btnD_PSNMU7_No.Visible = False
        btnD_PSNMU7_Back.Visible = False
        btnD_PSNMU7_Yes.Enabled = False
        btnD_PSNMU7_No.Enabled = False
        btnD_PSNMU7_Back.Enabled = False

        ' With intCompressors > 0 the user is first asked to turn the compressor on in D_PSNMU0.
        ' With 0 that prompt is skipped and D_PSNMU1 asks directly whether the compressor is
        ' running.
        If intCompressors > 0 Then
            D_PSNMU0()
        Else
            D_PSNMU1()
        End If
    End Sub

End Class
