' Runs a branching troubleshooting walkthrough for a pressure sensor, compressor fuse, relay and
' air line, shown as one prompt and help page at a time. Each step method writes its question to
' lblProcedure, loads that step's help page into webBrowser and shows and enables its own buttons.
' Each button handler hides and disables that step's buttons, then calls the next step method, so
' the whole flow is a chain of these calls. Two form values steer the route: intCompressors
' decides whether compressor steps are included, and strStep is written by some steps and read by
' two Back handlers to choose which step to return to.
Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The No answer on step 7 leads to the pressure sensor connector check in step 15. Both of
    ''' step 15's buttons come back to D_PSNMU7, so this pair forms a loop the user can repeat until
    ''' another answer is chosen.
    ''' </summary>
    Private Sub btnD_PSNMU7_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU7_No.Click
        ' The three step 7 buttons are hidden before the next step runs, so only the next step's
        ' controls stay on screen. Every handler in this file uses the same hide-then-call order.
        btnD_PSNMU7_Yes.Visible = False
        btnD_PSNMU7_No.Visible = False
        btnD_PSNMU7_Back.Visible = False
        btnD_PSNMU7_Yes.Enabled = False
        btnD_PSNMU7_No.Enabled = False
        btnD_PSNMU7_Back.Enabled = False
        D_PSNMU15()
    End Sub

    ''' <summary>
    ''' Back from step 7 leaves the numbered sequence and calls Diagnostic(). Every other Back
    ''' handler here moves to another D_PSNMU step instead.
    ''' </summary>
    Private Sub btnD_PSNMU7_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU7_Back.Click
        btnD_PSNMU7_Yes.Visible = False
        btnD_PSNMU7_No.Visible = False
        btnD_PSNMU7_Back.Visible = False
        btnD_PSNMU7_Yes.Enabled = False
        btnD_PSNMU7_No.Enabled = False
        btnD_PSNMU7_Back.Enabled = False
        Diagnostic()
    End Sub

    ''' <summary>
    ''' Fuse replacement step, reached from a No on step 9.
    ''' </summary>
    Private Sub D_PSNMU8()
        lblProcedure.Text = "Replace fuse"
        ' The help page name is the step name plus ".htm", appended directly to strHelpPath.
        ' strHelpPath must therefore already end with whatever separator the location needs.
        webBrowser.Navigate(strHelpPath & "D_PSNMU8.htm")
        btnD_PSNMU8_Next.Visible = True
        btnD_PSNMU8_Back.Visible = True
        btnD_PSNMU8_Next.Enabled = True
        btnD_PSNMU8_Back.Enabled = True
        ' The two readers of strStep in this file compare it with "D_PSNMU2" and "D_PSNMU13". This
        ' value matches neither, so both of their Back buttons go to their Else targets, D_PSNMU6
        ' and D_PSNMU18.
        strStep = "D_PSNMU8"
    End Sub

    ''' <summary>
    ''' After the fuse is replaced, the route depends on intCompressors. Any count above zero, for
    ''' example 2, goes to D_PSNMU0; zero or a negative count goes to D_PSNMU1.
    ''' </summary>
    Private Sub btnD_PSNMU8_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU8_Next.Click
        btnD_PSNMU8_Next.Visible = False
        btnD_PSNMU8_Back.Visible = False
        btnD_PSNMU8_Next.Enabled = False
        btnD_PSNMU8_Back.Enabled = False
        If intCompressors > 0 Then
            D_PSNMU0()
        Else
            D_PSNMU1()
        End If
    End Sub

    ''' <summary>
    ''' Back returns to the fuse question in step 9. Step 9's No answer is also what opens this
    ''' step, so the user can move back and forth between steps 8 and 9.
    ''' </summary>
    Private Sub btnD_PSNMU8_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU8_Back.Click
        btnD_PSNMU8_Next.Visible = False
        btnD_PSNMU8_Back.Visible = False
        btnD_PSNMU8_Next.Enabled = False
        btnD_PSNMU8_Back.Enabled = False
        D_PSNMU9()
    End Sub

    ''' <summary>
    ''' Compressor fuse question. Unlike steps 8, 13 and 18, it leaves strStep untouched, so the
    ''' last marker written stays in force.
    ''' </summary>
    Private Sub D_PSNMU9()
        lblProcedure.Text = "Is compressor fuse good?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU9.htm")
        btnD_PSNMU9_Yes.Visible = True
        btnD_PSNMU9_No.Visible = True
        btnD_PSNMU9_Back.Visible = True
        btnD_PSNMU9_Yes.Enabled = True
        btnD_PSNMU9_No.Enabled = True
        btnD_PSNMU9_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' A good fuse moves on to the relay ground check in step 20.
    ''' </summary>
    Private Sub btnD_PSNMU9_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU9_Yes.Click
        btnD_PSNMU9_Yes.Visible = False
        btnD_PSNMU9_No.Visible = False
        btnD_PSNMU9_Back.Visible = False
        btnD_PSNMU9_Yes.Enabled = False
        btnD_PSNMU9_No.Enabled = False
        btnD_PSNMU9_Back.Enabled = False
        D_PSNMU20()
    End Sub

    ''' <summary>
    ''' A bad fuse sends the user to replace it in step 8.
    ''' </summary>
    Private Sub btnD_PSNMU9_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU9_No.Click
        btnD_PSNMU9_Yes.Visible = False
        btnD_PSNMU9_No.Visible = False
        btnD_PSNMU9_Back.Visible = False
        btnD_PSNMU9_Yes.Enabled = False
        btnD_PSNMU9_No.Enabled = False
        btnD_PSNMU9_Back.Enabled = False
        D_PSNMU8()
    End Sub

    ''' <summary>
    ''' Back goes to D_PSNMU1. This is the same target step 8's Next uses when intCompressors is not
    ''' above zero.
    ''' </summary>
    Private Sub btnD_PSNMU9_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU9_Back.Click
        btnD_PSNMU9_Yes.Visible = False
        btnD_PSNMU9_No.Visible = False
        btnD_PSNMU9_Back.Visible = False
        btnD_PSNMU9_Yes.Enabled = False
        btnD_PSNMU9_No.Enabled = False
        btnD_PSNMU9_Back.Enabled = False
        D_PSNMU1()
    End Sub

    ''' <summary>
    ''' Air line inspection question. Its Back button has two possible destinations, chosen by
    ''' strStep in the Back handler.
    ''' </summary>
    Private Sub D_PSNMU10()
        lblProcedure.Text = "Are there any leak points or crushed/pinched air line?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU10.htm")
        btnD_PSNMU10_Yes.Visible = True
        btnD_PSNMU10_No.Visible = True
        btnD_PSNMU10_Back.Visible = True
        btnD_PSNMU10_Yes.Enabled = True
        btnD_PSNMU10_No.Enabled = True
        btnD_PSNMU10_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' Yes (a leak or a damaged line was found) leads to the repair step 11. Step 11's Next
    ''' finishes the procedure.
    ''' </summary>
    Private Sub btnD_PSNMU10_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU10_Yes.Click
        btnD_PSNMU10_Yes.Visible = False
        btnD_PSNMU10_No.Visible = False
        btnD_PSNMU10_Back.Visible = False
        btnD_PSNMU10_Yes.Enabled = False
        btnD_PSNMU10_No.Enabled = False
        btnD_PSNMU10_Back.Enabled = False
        D_PSNMU11()
    End Sub

    ''' <summary>
    ''' No (the line is intact) moves on to the electrical checks, starting with the measurement in
    ''' step 16.
    ''' </summary>
    Private Sub btnD_PSNMU10_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU10_No.Click
        btnD_PSNMU10_Yes.Visible = False
        btnD_PSNMU10_No.Visible = False
        btnD_PSNMU10_Back.Visible = False
        btnD_PSNMU10_Yes.Enabled = False
        btnD_PSNMU10_No.Enabled = False
        btnD_PSNMU10_Back.Enabled = False
        D_PSNMU16()
    End Sub

    Private Sub btnD_PSNMU10_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU10_Back.Click
        btnD_PSNMU10_Yes.Visible = False
        btnD_PSNMU10_No.Visible = False
        btnD_PSNMU10_Back.Visible = False
        btnD_PSNMU10_Yes.Enabled = False
        btnD_PSNMU10_No.Enabled = False
        btnD_PSNMU10_Back.Enabled = False
        ' Only an exact "D_PSNMU2" in strStep returns to D_PSNMU2. Any other value, including
        ' "D_PSNMU8", "D_PSNMU13" or "D_PSNMU18" written by steps in this file, goes to D_PSNMU6.
        If strStep = "D_PSNMU2" Then
            D_PSNMU2()
        Else
            D_PSNMU6()
        End If
    End Sub

    ''' <summary>
    ''' Repair step. Its Next button is the only path in this file that reaches D_PSNMU_Done.
    ''' </summary>
    Private Sub D_PSNMU11()
        lblProcedure.Text = "Repair or replace air line"
        webBrowser.Navigate(strHelpPath & "D_PSNMU11.htm")
        btnD_PSNMU11_Next.Visible = True
        btnD_PSNMU11_Back.Visible = True
        btnD_PSNMU11_Next.Enabled = True
        btnD_PSNMU11_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU11_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU11_Next.Click
        btnD_PSNMU11_Next.Visible = False
        btnD_PSNMU11_Back.Visible = False
        btnD_PSNMU11_Next.Enabled = False
        btnD_PSNMU11_Back.Enabled = False
        D_PSNMU_Done()
    End Sub

    ''' <summary>
    ''' Back returns to the air line question in step 10, not to any earlier step.
    ''' </summary>
    Private Sub btnD_PSNMU11_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU11_Back.Click
        btnD_PSNMU11_Next.Visible = False
        btnD_PSNMU11_Back.Visible = False
        btnD_PSNMU11_Next.Enabled = False
        btnD_PSNMU11_Back.Enabled = False
        D_PSNMU10()
    End Sub

    ''' <summary>
    ''' Resistance check, reached from a Yes on step 17. Yes branches to D_PSNMU5 and No to
    ''' D_PSNMU4.
    ''' </summary>
    Private Sub D_PSNMU12()
        lblProcedure.Text = "Is pressure sensor resistance within 5.1k ohm?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU12.htm")
        btnD_PSNMU12_Yes.Visible = True
        btnD_PSNMU12_No.Visible = True
        btnD_PSNMU12_Back.Visible = True
        btnD_PSNMU12_Yes.Enabled = True
        btnD_PSNMU12_No.Enabled = True
        btnD_PSNMU12_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU12_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU12_Yes.Click
        btnD_PSNMU12_Yes.Visible = False
        btnD_PSNMU12_No.Visible = False
        btnD_PSNMU12_Back.Visible = False
        btnD_PSNMU12_Yes.Enabled = False
        btnD_PSNMU12_No.Enabled = False
        btnD_PSNMU12_Back.Enabled = False
        D_PSNMU5()
    End Sub

    Private Sub btnD_PSNMU12_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU12_No.Click
        btnD_PSNMU12_Yes.Visible = False
        btnD_PSNMU12_No.Visible = False
        btnD_PSNMU12_Back.Visible = False
        btnD_PSNMU12_Yes.Enabled = False
        btnD_PSNMU12_No.Enabled = False
        btnD_PSNMU12_Back.Enabled = False
        D_PSNMU4()
    End Sub

    ''' <summary>
    ''' Back goes to step 17, the voltage question that leads here, so the user can move between
    ''' steps 17 and 12.
    ''' </summary>
    Private Sub btnD_PSNMU12_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU12_Back.Click
        btnD_PSNMU12_Yes.Visible = False
        btnD_PSNMU12_No.Visible = False
        btnD_PSNMU12_Back.Visible = False
        btnD_PSNMU12_Yes.Enabled = False
        btnD_PSNMU12_No.Enabled = False
        btnD_PSNMU12_Back.Enabled = False
        D_PSNMU17()
    End Sub

    ''' <summary>
    ''' Height sensor voltage check. For example, 2.7V is in range and counts as Yes, while 0.2V or
    ''' 4.8V count as No.
    ''' </summary>
    Private Sub D_PSNMU13()
        lblProcedure.Text = "Is height sensor value in range (0.5V to 4.5V) at ECU?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU13.htm")
        btnD_PSNMU13_Yes.Visible = True
        btnD_PSNMU13_No.Visible = True
        btnD_PSNMU13_Back.Visible = True
        btnD_PSNMU13_Yes.Enabled = True
        btnD_PSNMU13_No.Enabled = True
        btnD_PSNMU13_Back.Enabled = True
        ' Writing "D_PSNMU13" here is what makes step 19's Back handler return to this step
        ' instead of step 18.
        strStep = "D_PSNMU13"
    End Sub

    Private Sub btnD_PSNMU13_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU13_Yes.Click
        btnD_PSNMU13_Yes.Visible = False
        btnD_PSNMU13_No.Visible = False
        btnD_PSNMU13_Back.Visible = False
        btnD_PSNMU13_Yes.Enabled = False
        btnD_PSNMU13_No.Enabled = False
        btnD_PSNMU13_Back.Enabled = False
        ' An in-range reading goes to D_PSNMU25. Step 18 sends its No answer to the same place.
        D_PSNMU25()
    End Sub

    Private Sub btnD_PSNMU13_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU13_No.Click
        btnD_PSNMU13_Yes.Visible = False
        btnD_PSNMU13_No.Visible = False
        btnD_PSNMU13_Back.Visible = False
        btnD_PSNMU13_Yes.Enabled = False
        btnD_PSNMU13_No.Enabled = False
        btnD_PSNMU13_Back.Enabled = False
        ' An out-of-range reading goes to the wiring fault step 19.
        D_PSNMU19()
    End Sub

    Private Sub btnD_PSNMU13_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU13_Back.Click
        btnD_PSNMU13_Yes.Visible = False
        btnD_PSNMU13_No.Visible = False
        btnD_PSNMU13_Back.Visible = False
        btnD_PSNMU13_Yes.Enabled = False
        btnD_PSNMU13_No.Enabled = False
        btnD_PSNMU13_Back.Enabled = False
        ' Back goes to D_PSNMU5, which is also the Yes target of step 12.
        D_PSNMU5()
    End Sub

    ''' <summary>
    ''' Compressor run step, reached from step 19's Next only when intCompressors is above zero. It
    ''' is the only step here that also shows btnCompressor.
    ''' </summary>
    Private Sub D_PSNMU14()
        lblProcedure.Text = "Press Compressor to turn compressor on"
        webBrowser.Navigate(strHelpPath & "D_PSNMU14.htm")
        btnD_PSNMU14_Next.Visible = True
        btnD_PSNMU14_Back.Visible = True
        btnD_PSNMU14_Next.Enabled = True
        btnD_PSNMU14_Back.Enabled = True
        btnCompressor.Visible = True
        btnCompressor.Enabled = True
    End Sub

    Private Sub btnD_PSNMU14_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU14_Next.Click
        btnD_PSNMU14_Next.Visible = False
        btnD_PSNMU14_Back.Visible = False
        btnD_PSNMU14_Next.Enabled = False
        btnD_PSNMU14_Back.Enabled = False
        ' btnCompressor is hidden in both of this step's handlers, so it is on screen only while
        ' step 14 is active.
        btnCompressor.Visible = False
        btnCompressor.Enabled = False
        ' After running the compressor, the flow joins D_PSNMU6. Step 19's Next also goes there
        ' when there are no compressors.
        D_PSNMU6()
    End Sub

    Private Sub btnD_PSNMU14_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU14_Back.Click
        btnD_PSNMU14_Next.Visible = False
        btnD_PSNMU14_Back.Visible = False
        btnD_PSNMU14_Next.Enabled = False
        btnD_PSNMU14_Back.Enabled = False
        btnCompressor.Visible = False
        btnCompressor.Enabled = False
        ' Back returns to step 19. Step 14 does not write strStep, so step 19's own Back still
        ' finds the marker written earlier by step 13 or step 18.
        D_PSNMU19()
    End Sub

    ''' <summary>
    ''' Connector check, reached from a No on step 7.
    ''' </summary>
    Private Sub D_PSNMU15()
        lblProcedure.Text = "Check pressure sensor connector"
        webBrowser.Navigate(strHelpPath & "D_PSNMU15.htm")
        btnD_PSNMU15_Next.Visible = True
        btnD_PSNMU15_Back.Visible = True
        btnD_PSNMU15_Next.Enabled = True
        btnD_PSNMU15_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU15_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU15_Next.Click
        ' Next and Back both clear the prompt and both call D_PSNMU7. The button pressed here
        ' therefore does not change the route.
        lblProcedure.Text = ""
        btnD_PSNMU15_Next.Visible = False
        btnD_PSNMU15_Back.Visible = False
        btnD_PSNMU15_Next.Enabled = False
        btnD_PSNMU15_Back.Enabled = False
        D_PSNMU7()
    End Sub

    Private Sub btnD_PSNMU15_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU15_Back.Click
        lblProcedure.Text = ""
        btnD_PSNMU15_Next.Visible = False
        btnD_PSNMU15_Back.Visible = False
        btnD_PSNMU15_Next.Enabled = False
        btnD_PSNMU15_Back.Enabled = False
        D_PSNMU7()
    End Sub

    ''' <summary>
    ''' Measurement instruction, reached from a No on step 10 when the air line is intact.
    ''' </summary>
    Private Sub D_PSNMU16()
        lblProcedure.Text = "Unplug pressure sensor and test voltage at connector harness"
        webBrowser.Navigate(strHelpPath & "D_PSNMU16.htm")
        btnD_PSNMU16_Next.Visible = True
        btnD_PSNMU16_Back.Visible = True
        btnD_PSNMU16_Next.Enabled = True
        btnD_PSNMU16_Back.Enabled = True
    End Sub

    ''' <summary>
    ''' Next moves to the voltage question in step 17, where the reading taken here is judged.
    ''' </summary>
    Private Sub btnD_PSNMU16_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU16_Next.Click
        btnD_PSNMU16_Next.Visible = False
        btnD_PSNMU16_Back.Visible = False
        btnD_PSNMU16_Next.Enabled = False
        btnD_PSNMU16_Back.Enabled = False
        D_PSNMU17()
    End Sub

    Private Sub btnD_PSNMU16_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU16_Back.Click
        btnD_PSNMU16_Next.Visible = False
        btnD_PSNMU16_Back.Visible = False
        btnD_PSNMU16_Next.Enabled = False
        btnD_PSNMU16_Back.Enabled = False
        D_PSNMU10()
    End Sub

    ''' <summary>
    ''' Sensor supply voltage question. For example, 4.8V counts as Yes and leads to the resistance
    ''' check in step 12, while 3.9V counts as No and leads to the ECU supply check in step 18.
    ''' </summary>
    Private Sub D_PSNMU17()
        lblProcedure.Text = "Is pressure sensor voltage within 4.5V to 5V?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU17.htm")
        btnD_PSNMU17_Yes.Visible = True
        btnD_PSNMU17_No.Visible = True
        btnD_PSNMU17_Back.Visible = True
        btnD_PSNMU17_Yes.Enabled = True
        btnD_PSNMU17_No.Enabled = True
        btnD_PSNMU17_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU17_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU17_Yes.Click
        btnD_PSNMU17_Yes.Visible = False
        btnD_PSNMU17_No.Visible = False
        btnD_PSNMU17_Back.Visible = False
        btnD_PSNMU17_Yes.Enabled = False
        btnD_PSNMU17_No.Enabled = False
        btnD_PSNMU17_Back.Enabled = False
        D_PSNMU12()
    End Sub

    Private Sub btnD_PSNMU17_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU17_No.Click
        btnD_PSNMU17_Yes.Visible = False
        btnD_PSNMU17_No.Visible = False
        btnD_PSNMU17_Back.Visible = False
        btnD_PSNMU17_Yes.Enabled = False
        btnD_PSNMU17_No.Enabled = False
        btnD_PSNMU17_Back.Enabled = False
        D_PSNMU18()
    End Sub

    Private Sub btnD_PSNMU17_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU17_Back.Click
        btnD_PSNMU17_Yes.Visible = False
        btnD_PSNMU17_No.Visible = False
        btnD_PSNMU17_Back.Visible = False
        btnD_PSNMU17_Yes.Enabled = False
        btnD_PSNMU17_No.Enabled = False
        btnD_PSNMU17_Back.Enabled = False
        ' Back returns to step 16 so the measurement can be taken again.
        D_PSNMU16()
    End Sub

    ''' <summary>
    ''' ECU +5V check, reached from a No on step 17.
    ''' </summary>
    Private Sub D_PSNMU18()
        lblProcedure.Text = "Is +5V on ECU within 4.5 to 5V?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU18.htm")
        btnD_PSNMU18_Yes.Visible = True
        btnD_PSNMU18_No.Visible = True
        btnD_PSNMU18_Back.Visible = True
        btnD_PSNMU18_Yes.Enabled = True
        btnD_PSNMU18_No.Enabled = True
        btnD_PSNMU18_Back.Enabled = True
        ' Step 19's Back picks step 18 for any marker other than "D_PSNMU13". Overwriting the
        ' marker here makes sure a user who reached step 19 from this step returns to it.
        strStep = "D_PSNMU18"
    End Sub

    Private Sub btnD_PSNMU18_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU18_Yes.Click
        btnD_PSNMU18_Yes.Visible = False
        btnD_PSNMU18_No.Visible = False
        btnD_PSNMU18_Back.Visible = False
        btnD_PSNMU18_Yes.Enabled = False
        btnD_PSNMU18_No.Enabled = False
        btnD_PSNMU18_Back.Enabled = False
        ' The ECU supply is good but the reading at the sensor connector was not. This points to
        ' the wire between them, step 19.
        D_PSNMU19()
    End Sub

    Private Sub btnD_PSNMU18_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU18_No.Click
        btnD_PSNMU18_Yes.Visible = False
        btnD_PSNMU18_No.Visible = False
        btnD_PSNMU18_Back.Visible = False
        btnD_PSNMU18_Yes.Enabled = False
        btnD_PSNMU18_No.Enabled = False
        btnD_PSNMU18_Back.Enabled = False
        ' A low ECU supply goes to D_PSNMU25. Step 13's Yes answer goes to the same place.
        D_PSNMU25()
    End Sub

    Private Sub btnD_PSNMU18_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU18_Back.Click
        btnD_PSNMU18_Yes.Visible = False
        btnD_PSNMU18_No.Visible = False
        btnD_PSNMU18_Back.Visible = False
        btnD_PSNMU18_Yes.Enabled = False
        btnD_PSNMU18_No.Enabled = False
        btnD_PSNMU18_Back.Enabled = False
        D_PSNMU17()
    End Sub

    ''' <summary>
    ''' ControlChars.CrLf splits the prompt across two lines of lblProcedure. Step 19 is reached
    ''' from a No on step 13, a Yes on step 18, or Back on step 14.
    ''' </summary>
    Private Sub D_PSNMU19()
        lblProcedure.Text = "Faulty wire between pressure " & ControlChars.CrLf & "sensor and ECU connector"
        webBrowser.Navigate(strHelpPath & "D_PSNMU19.htm")
        btnD_PSNMU19_Next.Visible = True
        btnD_PSNMU19_Back.Visible = True
        btnD_PSNMU19_Next.Enabled = True
        btnD_PSNMU19_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU19_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU19_Next.Click
        btnD_PSNMU19_Next.Visible = False
        btnD_PSNMU19_Back.Visible = False
        btnD_PSNMU19_Next.Enabled = False
        btnD_PSNMU19_Back.Enabled = False
        ' Example: intCompressors = 1 goes to the compressor run in step 14. A count of 0 skips it
        ' and goes straight to D_PSNMU6, where step 14's Next would also end up.
        If intCompressors > 0 Then
            D_PSNMU14()
        Else
            D_PSNMU6()
        End If
    End Sub

    Private Sub btnD_PSNMU19_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU19_Back.Click
        btnD_PSNMU19_Next.Visible = False
        btnD_PSNMU19_Back.Visible = False
        btnD_PSNMU19_Next.Enabled = False
        btnD_PSNMU19_Back.Enabled = False
        ' Only the exact marker "D_PSNMU13" returns to the height sensor check; every other value
        ' returns to step 18. The route works only because steps 13 and 18 each write their own
        ' marker before step 19 can be reached from them.
        If strStep = "D_PSNMU13" Then
            D_PSNMU13()
        Else
            D_PSNMU18()
        End If
    End Sub

    ''' <summary>
    ''' Relay ground check, reached from a Yes on step 9. Yes leads to step 21, No to D_PSNMU26, and
    ''' Back to step 9.
    ''' </summary>
    Private Sub D_PSNMU20()
        lblProcedure.Text = "Is ground connected on the relay?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU20.htm")
        btnD_PSNMU20_Yes.Visible = True
        btnD_PSNMU20_No.Visible = True
        btnD_PSNMU20_Back.Visible = True
        btnD_PSNMU20_Yes.Enabled = True
        btnD_PSNMU20_No.Enabled = True
        btnD_PSNMU20_Back.Enabled = True
    End Sub

    Private Sub btnD_PSNMU20_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU20_Yes.Click
        btnD_PSNMU20_Yes.Visible = False
        btnD_PSNMU20_No.Visible = False
        btnD_PSNMU20_Back.Visible = False
        btnD_PSNMU20_Yes.Enabled = False
        btnD_PSNMU20_No.Enabled = False
        btnD_PSNMU20_Back.Enabled = False
        D_PSNMU21()
    End Sub

    Private Sub btnD_PSNMU20_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU20_No.Click
        btnD_PSNMU20_Yes.Visible = False
        btnD_PSNMU20_No.Visible = False
        btnD_PSNMU20_Back.Visible = False
        btnD_PSNMU20_Yes.Enabled = False
        btnD_PSNMU20_No.Enabled = False
        btnD_PSNMU20_Back.Enabled = False
        D_PSNMU26()
    End Sub

    ''' <summary>
    ''' Back skips the fuse replacement step and returns directly to the fuse question in step 9.
    ''' </summary>
    Private Sub btnD_PSNMU20_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnD_PSNMU20_Back.Click
        btnD_PSNMU20_Yes.Visible = False
        btnD_PSNMU20_No.Visible = False
        btnD_PSNMU20_Back.Visible = False
        btnD_PSNMU20_Yes.Enabled = False
        btnD_PSNMU20_No.Enabled = False
        btnD_PSNMU20_Back.Enabled = False
        D_PSNMU9()
    End Sub

    ''' <summary>
    ''' Relay control voltage question, reached from a Yes on step 20. The threshold is strict: a
    ''' reading of 12V is a Yes, while 10V or 9V is a No.
    ''' </summary>
    Private Sub D_PSNMU21()
        lblProcedure.Text = "Is relay control line out of the ECU > 10V?"
        webBrowser.Navigate(strHelpPath & "D_PSNMU21.htm")
        btnD_PSNMU21_Yes.Visible = True
        btnD_PSNMU21_No.Visible = True
        btnD_PSNMU21_Back.Visible = True
        btnD_PSNMU21_Yes.Enabled = True
        btnD_PSNMU21_No.Enabled = True
        ' Like most question steps, this one shows and enables its Yes, No and Back buttons but
        ' leaves strStep unchanged. The markers written by steps 8, 13 and 18 therefore still
        ' decide the two strStep-based Back routes.
        btnD_PSNMU21_Back.Enabled = True
    End Sub

End Class
