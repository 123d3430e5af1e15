' Runs steps 3 through 11 of a step-by-step ride height calibration wizard on the main form. Each
' step is a CalibrationN routine that sets the instruction in lblProcedure, often loads a matching
' help page into webBrowser, and shows and enables that step's buttons. Each button handler hides
' and disables the buttons it owns and then calls the routine of the step it leads to, so control
' passes from click to click with one step's navigation set on screen at a time. The eight corner
' Up/Dn buttons are shared by steps 3, 5 and 8, and the handler that leaves one of those steps
' must hide them. Step 3 compares the ECU_Height reading of each corner with its INI ride height
' limits to choose between recalibration and sending values. Step 8 clears the shared corner,
' direction, axis and step strings before handing control to StartAppCalDiag.
Option Strict Off
Option Explicit On 

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Calibration Process Procedures "

#Region " Step 3 - Check Factory Calibration "


    ''' <summary>
    ''' Shows the step 3 prompt and help page, and turns on Next, Back and all eight corner Up/Dn
    ''' buttons so each corner can be adjusted before the heights are checked. Both exits from this
    ''' step, Next and Back, hide the same twelve buttons again.
    ''' </summary>
    Private Sub Calibration3()
        lblProcedure.Text = "Press UP or DN buttons to set each corner to proper ride height"
        ' The page name is appended to strHelpPath by plain string concatenation, with no
        ' separator added here. Steps 3, 4, 7, 8 and 10 load pages this way.
        webBrowser.Navigate(strHelpPath & "Calibration3.htm")

        btnCalibration3_Next.Visible = True
        btnCalibration3_Back.Visible = True
        btnCalibration3_Next.Enabled = True
        btnCalibration3_Back.Enabled = True

        ' These corner buttons are also shown by steps 5 and 8, and each of those steps hides them
        ' again when it hands off.
        btnLF_Up.Visible = True
        btnLF_Up.Enabled = True
        btnLF_Dn.Visible = True
        btnLF_Dn.Enabled = True
        btnRF_Up.Visible = True
        btnRF_Up.Enabled = True
        btnRF_Dn.Visible = True
        btnRF_Dn.Enabled = True
        btnLR_Up.Visible = True
        btnLR_Up.Enabled = True
        btnLR_Dn.Visible = True
        btnLR_Dn.Enabled = True
        btnRR_Up.Visible = True
        btnRR_Up.Enabled = True
        btnRR_Dn.Visible = True
        btnRR_Dn.Enabled = True
    End Sub
   

    Private Sub btnCalibration3_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration3_Next.Click
        'Runs when user selects Next in Calibration step #3.  Checks the ride height at each corner and decides if
        'factory calibration is OK to proceed or requires a new calibration.
        btnCalibration3_Next.Visible = False
        btnCalibration3_Back.Visible = False
        btnCalibration3_Next.Enabled = False
        btnCalibration3_Back.Enabled = False
        btnLF_Up.Visible = False
        btnLF_Up.Enabled = False
        btnLF_Dn.Visible = False
        btnLF_Dn.Enabled = False
        btnRF_Up.Visible = False
        btnRF_Up.Enabled = False
        btnRF_Dn.Visible = False
        btnRF_Dn.Enabled = False
        btnLR_Up.Visible = False
        btnLR_Up.Enabled = False
        btnLR_Dn.Visible = False
        btnLR_Dn.Enabled = False
        btnRR_Up.Visible = False
        btnRR_Up.Enabled = False
        btnRR_Dn.Visible = False
        btnRR_Dn.Enabled = False

        ' A corner passes only when its reading lies within the inclusive range from its INI
        ' minimum to its INI maximum, so a reading equal to either limit passes. With limits of
        ' 100 and 200, a reading of 200 passes and 201 sends the wizard to step 4. The corners are
        ' tested LF, RF, LR, RR, and the first failure stops the chain. Every failing branch calls
        ' Calibration4, so the order does not change the outcome.
        If ECU_Height_LF < INI_MIN_RIDE_LF Or ECU_Height_LF > INI_MAX_RIDE_LF Then
            Calibration4()  'Recalibrate so bad sensors can be detected
        ElseIf ECU_Height_RF < INI_MIN_RIDE_RF Or ECU_Height_RF > INI_MAX_RIDE_RF Then
            Calibration4()  'Recalibrate so bad sensors can be detected
        ElseIf ECU_Height_LR < INI_MIN_RIDE_LR Or ECU_Height_LR > INI_MAX_RIDE_LR Then
            Calibration4()  'Recalibrate so bad sensors can be detected
        ElseIf ECU_Height_RR < INI_MIN_RIDE_RR Or ECU_Height_RR > INI_MAX_RIDE_RR Then
            Calibration4()  'Recalibrate so bad sensors can be detected
        Else
            ' Reached only when all four corners pass. This skips steps 4 to 6 and goes straight
            ' to the calibrate choice in step 7.
            Calibration7()  'Go to Calibration7 as the calibration values are within spec
        End If

    End Sub


    ''' <summary>
    ''' Hides the same controls as Next before returning to step 2, so step 2 starts with none of
    ''' step 3's buttons left showing.
    ''' </summary>
    Private Sub btnCalibration3_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration3_Back.Click
        btnCalibration3_Next.Visible = False
        btnCalibration3_Back.Visible = False
        btnCalibration3_Next.Enabled = False
        btnCalibration3_Back.Enabled = False
        btnLF_Up.Visible = False
        btnLF_Up.Enabled = False
        btnLF_Dn.Visible = False
        btnLF_Dn.Enabled = False
        btnRF_Up.Visible = False
        btnRF_Up.Enabled = False
        btnRF_Dn.Visible = False
        btnRF_Dn.Enabled = False
        btnLR_Up.Visible = False
        btnLR_Up.Enabled = False
        btnLR_Dn.Visible = False
        btnLR_Dn.Enabled = False
        btnRR_Up.Visible = False
        btnRR_Up.Enabled = False
        btnRR_Dn.Visible = False
        btnRR_Dn.Enabled = False

        Calibration2()
    End Sub


#End Region

#Region " Step 4 - Calibration is Bad "


    ''' <summary>
    ''' Shows only a message, the help page and step 4's own two buttons. This routine does not show
    ''' the corner buttons, and the step 3 Next and step 5 Back handlers hide them before calling
    ''' it.
    ''' </summary>
    Private Sub Calibration4()
        'Runs when a corner is outside the ride height range in the INI for Min and Max ride heights.

        lblProcedure.Text = "Sensors not in ride height range. Press Back to retry corners or Next to enter Diagnostics"
        webBrowser.Navigate(strHelpPath & "Calibration4.htm")

        btnCalibration4_Next.Visible = True
        btnCalibration4_Back.Visible = True
        btnCalibration4_Next.Enabled = True
        btnCalibration4_Back.Enabled = True

    End Sub


    ''' <summary>
    ''' Next leaves the calibration flow for Diagnostic. Back returns to step 3 to readjust the
    ''' corners and run the range check again.
    ''' </summary>
    Private Sub btnCalibration4_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration4_Next.Click
        btnCalibration4_Next.Visible = False
        btnCalibration4_Back.Visible = False
        btnCalibration4_Next.Enabled = False
        btnCalibration4_Back.Enabled = False

        Diagnostic()
    End Sub


    Private Sub btnCalibration4_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration4_Back.Click
        btnCalibration4_Next.Visible = False
        btnCalibration4_Back.Visible = False
        btnCalibration4_Next.Enabled = False
        btnCalibration4_Back.Enabled = False

        ' Re-entering step 3 turns the corner buttons back on, so the heights can be readjusted
        ' and checked again by step 3 Next.
        Calibration3()
    End Sub


#End Region

#Region " Step 5 - Vehicle Level Outline "


    ''' <summary>
    ''' Step 5 reuses the corner Up/Dn buttons to level the vehicle or lower it onto blocks. It
    ''' loads no help page, so whatever page an earlier step loaded stays in webBrowser.
    ''' </summary>
    Private Sub Calibration5()
        lblProcedure.Text = "Press Up or Dn to level or lower vehicle onto blocks"

        btnCalibration5_Next.Visible = True
        btnCalibration5_Back.Visible = True
        btnCalibration5_Next.Enabled = True
        btnCalibration5_Back.Enabled = True

        btnLF_Up.Visible = True
        btnLF_Up.Enabled = True
        btnLF_Dn.Visible = True
        btnLF_Dn.Enabled = True
        btnRF_Up.Visible = True
        btnRF_Up.Enabled = True
        btnRF_Dn.Visible = True
        btnRF_Dn.Enabled = True
        btnLR_Up.Visible = True
        btnLR_Up.Enabled = True
        btnLR_Dn.Visible = True
        btnLR_Dn.Enabled = True
        btnRR_Up.Visible = True
        btnRR_Up.Enabled = True
        btnRR_Dn.Visible = True
        btnRR_Dn.Enabled = True


        ' Records this step in the shared strStep string. Step 5 is the only routine here that
        ' sets it, and step 8 Next empties it again.
        strStep = "Calibration5"

    End Sub


    Private Sub btnCalibration5_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration5_Next.Click
        'Runs when Next button is clicked in Calibration 5 after Up/Dn to lower or raise vehicle onto blocks
        btnCalibration5_Next.Visible = False
        btnCalibration5_Back.Visible = False
        btnCalibration5_Next.Enabled = False
        btnCalibration5_Back.Enabled = False

        btnLF_Up.Visible = False
        btnLF_Up.Enabled = False
        btnLF_Dn.Visible = False
        btnLF_Dn.Enabled = False
        btnRF_Up.Visible = False
        btnRF_Up.Enabled = False
        btnRF_Dn.Visible = False
        btnRF_Dn.Enabled = False
        btnLR_Up.Visible = False
        btnLR_Up.Enabled = False
        btnLR_Dn.Visible = False
        btnLR_Dn.Enabled = False
        btnRR_Up.Visible = False
        btnRR_Up.Enabled = False
        btnRR_Dn.Visible = False
        btnRR_Dn.Enabled = False

        ' The corner buttons are hidden before moving on, because step 6 offers only its Yes, No
        ' and Back buttons.
        Calibration6()

    End Sub


    Private Sub btnCalibration5_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration5_Back.Click
        btnCalibration5_Next.Visible = False
        btnCalibration5_Back.Visible = False
        btnCalibration5_Next.Enabled = False
        btnCalibration5_Back.Enabled = False
        btnLF_Up.Visible = False
        btnLF_Up.Enabled = False
        btnLF_Dn.Visible = False
        btnLF_Dn.Enabled = False
        btnRF_Up.Visible = False
        btnRF_Up.Enabled = False
        btnRF_Dn.Visible = False
        btnRF_Dn.Enabled = False
        btnLR_Up.Visible = False
        btnLR_Up.Enabled = False
        btnLR_Dn.Visible = False
        btnLR_Dn.Enabled = False
        btnRR_Up.Visible = False
        btnRR_Up.Enabled = False
        btnRR_Dn.Visible = False
        btnRR_Dn.Enabled = False

        ' Back from step 5 goes to step 4, the out-of-range screen, whose Back in turn reruns step
        ' 3.
        Calibration4()
    End Sub


#End Region

#Region " Step 6 - Vehicle Level Outline "

    ''' <summary>
    ''' Step 6 is a yes/no question with no help page. Yes continues to step 7, No goes to
    ''' Diagnostic, and Back returns to step 5, where the corner buttons reappear.
    ''' </summary>
    Private Sub Calibration6()
        lblProcedure.Text = "Is vehicle level or on blocks?"

        btnCalibration6_Yes.Visible = True
        btnCalibration6_No.Visible = True
        btnCalibration6_Back.Visible = True
        btnCalibration6_Yes.Enabled = True
        btnCalibration6_No.Enabled = True
        btnCalibration6_Back.Enabled = True


    End Sub


    Private Sub btnCalibration6_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration6_Yes.Click
        btnCalibration6_Yes.Visible = False
        btnCalibration6_No.Visible = False
        btnCalibration6_Back.Visible = False
        btnCalibration6_Yes.Enabled = False
        btnCalibration6_No.Enabled = False
        btnCalibration6_Back.Enabled = False

        ' Yes reaches the same step 7 that a passing step 3 check reaches.
        Calibration7()
    End Sub


    Private Sub btnCalibration6_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration6_No.Click
        btnCalibration6_Yes.Visible = False
        btnCalibration6_No.Visible = False
        btnCalibration6_Back.Visible = False
        btnCalibration6_Yes.Enabled = False
        btnCalibration6_No.Enabled = False
        btnCalibration6_Back.Enabled = False

        ' No sends the wizard to Diagnostic, as step 4 Next and step 9 No also do.
        Diagnostic()
    End Sub


    Private Sub btnCalibration6_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration6_Back.Click
        btnCalibration6_Yes.Visible = False
        btnCalibration6_No.Visible = False
        btnCalibration6_Back.Visible = False
        btnCalibration6_Yes.Enabled = False
        btnCalibration6_No.Enabled = False
        btnCalibration6_Back.Enabled = False

        Calibration5()
    End Sub


#End Region

#Region " Step 7 - Calibrate Axis "


    ''' <summary>
    ''' Step 7 offers the calibrate actions and shows Next with Back kept hidden and disabled. It
    ''' also hides the corner buttons and the navigation buttons of steps 8, 10 and 12. As a result,
    ''' arriving here from step 3, step 6, step 8 Back or step 10 Back leaves only step 7's controls
    ''' active.
    ''' </summary>
    Private Sub Calibration7()

        lblProcedure.Text = "Press Calibrate to send calibration values to the ECU. To skip Calibration and return to the begining, Press NEXT."
        webBrowser.Navigate(strHelpPath & "Calibration7.htm")

        btnCalibration7_Next.Visible = True
        btnCalibration7_Back.Visible = False
        btnCalibration7_Next.Enabled = True
        btnCalibration7_Back.Enabled = False

        ' The btnRadioModel4 choice decides which calibrate buttons appear. When it is unchecked,
        ' Calibrate and HS-only show and Accel-only is hidden. When it is checked, only Accel-only
        ' shows. Exactly one of the two sets is visible.
        If btnRadioModel4.Checked = False Then
            btnCalibrate.Visible = True
            btnCalibrate.Enabled = True
            btnCalibrate_HS_Only.Visible = True
            btnCalibrate_HS_Only.Enabled = True
            btnCalibrate_Accel_Only.Visible = False
            btnCalibrate_Accel_Only.Enabled = False
        Else
            btnCalibrate.Visible = False
            btnCalibrate.Enabled = False
            btnCalibrate_HS_Only.Visible = False
            btnCalibrate_HS_Only.Enabled = False
            btnCalibrate_Accel_Only.Visible = True
            btnCalibrate_Accel_Only.Enabled = True
        End If
        btnLF_Up.Visible = False
        btnLF_Up.Enabled = False
        btnLF_Dn.Visible = False
        btnLF_Dn.Enabled = False
        btnRF_Up.Visible = False
        btnRF_Up.Enabled = False
        btnRF_Dn.Visible = False
        btnRF_Dn.Enabled = False
        btnLR_Up.Visible = False
        btnLR_Up.Enabled = False
        btnLR_Dn.Visible = False
        btnLR_Dn.Enabled = False
        btnRR_Up.Visible = False
        btnRR_Up.Enabled = False
        btnRR_Dn.Visible = False
        btnRR_Dn.Enabled = False

        btnCalibration8_Next.Visible = False
        btnCalibration8_Back.Visible = False
        btnCalibration8_Next.Enabled = False
        btnCalibration8_Back.Enabled = False

        btnCalibration10_Next.Visible = False
        btnCalibration10_Back.Visible = False
        btnCalibration10_Next.Enabled = False
        btnCalibration10_Back.Enabled = False

        btnCalibration12_Next.Visible = False
        btnCalibration12_Back.Visible = False
        btnCalibration12_Next.Enabled = False
        btnCalibration12_Back.Enabled = False


    End Sub


    ''' <summary>
    ''' Next skips sending values and moves to step 8. It hides all three calibrate buttons
    ''' whichever set the model choice showed, so neither set carries into step 8.
    ''' </summary>
    Private Sub btnCalibration7_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration7_Next.Click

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

        Calibration8()

    End Sub


    Private Sub btnCalibration7_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration7_Back.Click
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

        ' Returning to step 3 shows the corner buttons again for another height check.
        Calibration3()
    End Sub


#End Region

#Region " Step 8 - Calibrate Front Up/Down Axis"


    ''' <summary>
    ''' Step 8 shows the corner buttons again so the corners can be raised. It offers only Next,
    ''' with Back left hidden and disabled.
    ''' </summary>
    Private Sub Calibration8()
        lblProcedure.Text = "Press UP to raise corners if necessary"
        webBrowser.Navigate(strHelpPath & "Calibration8.htm")

        btnCalibration8_Next.Visible = True
        btnCalibration8_Back.Visible = False
        btnCalibration8_Next.Enabled = True
        btnCalibration8_Back.Enabled = False


        btnLF_Up.Visible = True
        btnLF_Up.Enabled = True
        btnLF_Dn.Visible = True
        btnLF_Dn.Enabled = True
        btnRF_Up.Visible = True
        btnRF_Up.Enabled = True
        btnRF_Dn.Visible = True
        btnRF_Dn.Enabled = True
        btnLR_Up.Visible = True
        btnLR_Up.Enabled = True
        btnLR_Dn.Visible = True
        btnLR_Dn.Enabled = True
        btnRR_Up.Visible = True
        btnRR_Up.Enabled = True
        btnRR_Dn.Visible = True
        btnRR_Dn.Enabled = True


    End Sub


    Private Sub btnCalibration8_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration8_Next.Click
        btnCalibration8_Next.Visible = False
        btnCalibration8_Back.Visible = False
        btnCalibration8_Next.Enabled = False
        btnCalibration8_Back.Enabled = False

        btnLF_Up.Visible = False
        btnLF_Up.Enabled = False
        btnLF_Dn.Visible = False
        btnLF_Dn.Enabled = False
        btnRF_Up.Visible = False
        btnRF_Up.Enabled = False
        btnRF_Dn.Visible = False
        btnRF_Dn.Enabled = False
        btnLR_Up.Visible = False
        btnLR_Up.Enabled = False
        btnLR_Dn.Visible = False
        btnLR_Dn.Enabled = False
        btnRR_Up.Visible = False
        btnRR_Up.Enabled = False
        btnRR_Dn.Visible = False
        btnRR_Dn.Enabled = False

        'Clear out previous corner, direction, and axis global variables
        strCorner = ""
        strDirection = ""
        strAxis = ""
        strStep = ""

        ' UpdateLabelsStop and StartAppCalDiag run after the shared strings are reset, so neither
        ' sees the corner, direction, axis or step left from earlier steps, including the strStep
        ' value set in step 5. This handler does not call another CalibrationN routine; control
        ' passes to StartAppCalDiag.
        UpdateLabelsStop()
        StartAppCalDiag()

    End Sub


    Private Sub btnCalibration8_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration8_Back.Click
        btnCalibration8_Next.Visible = False
        btnCalibration8_Back.Visible = False
        btnCalibration8_Next.Enabled = False
        btnCalibration8_Back.Enabled = False

        btnLF_Up.Visible = False
        btnLF_Up.Enabled = False
        btnLF_Dn.Visible = False
        btnLF_Dn.Enabled = False
        btnRF_Up.Visible = False
        btnRF_Up.Enabled = False
        btnRF_Dn.Visible = False
        btnRF_Dn.Enabled = False
        btnLR_Up.Visible = False
        btnLR_Up.Enabled = False
        btnLR_Dn.Visible = False
        btnLR_Dn.Enabled = False
        btnRR_Up.Visible = False
        btnRR_Up.Enabled = False
        btnRR_Dn.Visible = False
        btnRR_Dn.Enabled = False

        ' Step 7 also hides the step 8 buttons on its own, so they are cleared twice on this path.
        Calibration7()
    End Sub


#End Region

#Region " Step 9 - Check Vehicle Raised "

    ''' <summary>
    ''' Step 9 asks whether the vehicle raised, with no help page, and does not touch the corner
    ''' buttons. Yes goes to step 4, No to Diagnostic and Back to step 8.
    ''' </summary>
    Private Sub Calibration9()
        lblProcedure.Text = "Did vehicle raise?"

        btnCalibration9_Yes.Visible = True
        btnCalibration9_No.Visible = True
        btnCalibration9_Back.Visible = True
        btnCalibration9_Yes.Enabled = True
        btnCalibration9_No.Enabled = True
        btnCalibration9_Back.Enabled = True
    End Sub


    Private Sub btnCalibration9_Yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration9_Yes.Click
        btnCalibration9_Yes.Visible = False
        btnCalibration9_No.Visible = False
        btnCalibration9_Back.Visible = False
        btnCalibration9_Yes.Enabled = False
        btnCalibration9_No.Enabled = False
        btnCalibration9_Back.Enabled = False


        ' Yes leads to step 4, the same screen used when ride heights are out of range. From
        ' there, Next enters Diagnostic and Back reruns step 3.
        Calibration4()
    End Sub


    Private Sub btnCalibration9_No_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration9_No.Click
        btnCalibration9_Yes.Visible = False
        btnCalibration9_No.Visible = False
        btnCalibration9_Back.Visible = False
        btnCalibration9_Yes.Enabled = False
        btnCalibration9_No.Enabled = False
        btnCalibration9_Back.Enabled = False

        Diagnostic()


    End Sub


    Private Sub btnCalibration9_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration9_Back.Click
        btnCalibration9_Yes.Visible = False
        btnCalibration9_No.Visible = False
        btnCalibration9_Back.Visible = False
        btnCalibration9_Yes.Enabled = False
        btnCalibration9_No.Enabled = False
        btnCalibration9_Back.Enabled = False

        Calibration8()
    End Sub


#End Region

#Region " Step 10"

    ''' <summary>
    ''' Step 10 reports the system as calibrated, with its own help page, and offers only Next while
    ''' Back stays hidden.
    ''' </summary>
    Private Sub Calibration10()
        lblProcedure.Text = "System calibrated"
        webBrowser.Navigate(strHelpPath & "Calibration10.htm")

        btnCalibration10_Next.Visible = True
        btnCalibration10_Back.Visible = False
        btnCalibration10_Next.Enabled = True
        btnCalibration10_Back.Enabled = False

    End Sub


    Private Sub btnCalibration10_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration10_Next.Click
        btnCalibration10_Next.Visible = False
        btnCalibration10_Back.Visible = False
        btnCalibration10_Next.Enabled = False
        btnCalibration10_Back.Enabled = False

        ' Next returns to step 8, so the corners can be raised again; step 8 Next then resets the
        ' shared strings and starts StartAppCalDiag.
        Calibration8()
    End Sub


    Private Sub btnCalibration10_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration10_Back.Click
        btnCalibration10_Next.Visible = False
        btnCalibration10_Back.Visible = False
        btnCalibration10_Next.Enabled = False
        btnCalibration10_Back.Enabled = False

        Calibration7()
    End Sub


#End Region

#Region " Step 11 - Reinstall Height Blocks / Remove Obstruction after calibration diagnostics is run"

    ''' <summary>
    ''' Step 11 prompts to reinstall the height blocks or remove an obstruction, with no help page.
    ''' Next goes back to step 5 to relevel onto the blocks, and Back goes to step 16.
    ''' </summary>
    Private Sub Calibration11()
        lblProcedure.Text = "Reinstall height blocks or remove obstruction"

        btnCalibration11_Next.Visible = True
        btnCalibration11_Back.Visible = True
        btnCalibration11_Next.Enabled = True
        btnCalibration11_Back.Enabled = True


    End Sub


    Private Sub btnCalibration11_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration11_Next.Click
        btnCalibration11_Next.Visible = False
        btnCalibration11_Back.Visible = False
        btnCalibration11_Next.Enabled = False
        btnCalibration11_Back.Enabled = False

        Calibration5()
    End Sub


    Private Sub btnCalibration11_Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalibration11_Back.Click
        btnCalibration11_Next.Visible = False
        btnCalibration11_Back.Visible = False
        btnCalibration11_Next.Enabled = False
        btnCalibration11_Back.Enabled = False

        Calibration16()
    End Sub


#End Region

#End Region


End Class
