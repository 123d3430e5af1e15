Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Form Designer"
    ''' <summary>
    ''' Handles clauses bind to these WithEvents fields. Assigning another control to a field
    ''' unhooks the old instance and hooks the new one, and renaming a field breaks every Handles
    ''' clause that names it.
    ''' </summary>
    Friend WithEvents btnCalibrate_Accel_Only As System.Windows.Forms.Button
    ''' <summary>
    ''' btnCalibrate_HS_Only, btnCalibrate_Accel_Only and btnCalibrate are three separate fields,
    ''' each raising its own Click. A single handler can still serve several of them, because one
    ''' Handles clause may list more than one event, separated by commas.
    ''' </summary>
    Friend WithEvents btnCalibrate_HS_Only As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The model radio buttons are declared from 8 down to 1. RadioButtons that share one parent
    ''' container, with AutoCheck on, clear each other when one is checked, so at most one in that
    ''' container reports Checked = True. Buttons in different containers do not affect each other.
    ''' </summary>
    Friend WithEvents btnRadioModel8 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRadioModel7 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRadioModel6 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRadioModel5 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRadioModel4 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRadioModel3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnRadioModel2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Field order in this list has no effect at run time. Tab order and layout follow each
    ''' control's TabIndex and Location properties, not the order of these declarations.
    ''' </summary>
    Friend WithEvents btnRadioModel1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Calibration step buttons are named by step number and an action (Next, Back, Yes or No).
    ''' They are scattered through this list rather than grouped, so find one by its full name.
    ''' </summary>
    Friend WithEvents btnCalibration3_Next As System.Windows.Forms.Button
    ''' <summary>
    ''' The corner buttons come as _Up and _Dn pairs for LF, RF, LR and RR. That gives eight fields,
    ''' each with its own Click event.
    ''' </summary>
    Friend WithEvents btnRR_Dn As System.Windows.Forms.Button
    Friend WithEvents btnRR_Up As System.Windows.Forms.Button
    Friend WithEvents btnLR_Dn As System.Windows.Forms.Button
    Friend WithEvents btnLR_Up As System.Windows.Forms.Button
    Friend WithEvents btnRF_Dn As System.Windows.Forms.Button
    Friend WithEvents btnRF_Up As System.Windows.Forms.Button
    Friend WithEvents btnLF_Dn As System.Windows.Forms.Button
    Friend WithEvents btnLF_Up As System.Windows.Forms.Button
    ''' <summary>
    ''' btnDiagnostics_Back and btnDiagnosticHS_Back differ by more than one word, so they are easy
    ''' to confuse. A Handles clause that names a field that does not exist is a compile error, so a
    ''' mistyped name shows up at build time rather than leaving a button unwired.
    ''' </summary>
    Friend WithEvents btnDiagnostics_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalDiagDone As System.Windows.Forms.Button
    Friend WithEvents btnDiagnosticHS_Next As System.Windows.Forms.Button
    Friend WithEvents btnDiagnosticHS_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' These four single-corner buttons are declared in LF, LR, RR, RF order. That differs from the
    ''' LF, RF, LR, RR order used by the ECU_Height and INI fields, so matching them up by position
    ''' would pair the wrong corners.
    ''' </summary>
    Friend WithEvents btnLF As System.Windows.Forms.Button
    Friend WithEvents btnLR As System.Windows.Forms.Button
    Friend WithEvents btnRR As System.Windows.Forms.Button
    Friend WithEvents btnRF As System.Windows.Forms.Button
    ''' <summary>
    ''' btnCalibration and btnDiagnostic carry no step number, which sets them apart from the
    ''' numbered btnCalibrationN_ and btnD_ step buttons.
    ''' </summary>
    Friend WithEvents btnCalibration As System.Windows.Forms.Button
    Friend WithEvents btnDiagnostic As System.Windows.Forms.Button
    Friend WithEvents btnCalibration1_Next As System.Windows.Forms.Button
    ''' <summary>
    ''' Calibration step 21 offers Next and Back, while step 0 offers Yes, No and Back. Which action
    ''' buttons exist differs from step to step.
    ''' </summary>
    Friend WithEvents btnCalibration21_Next As System.Windows.Forms.Button
    Friend WithEvents btnCalibration21_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU20_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' Most StartApp stages pair Next with Back. The first stage instead pairs Next with Quit, and
    ''' the ServiceMode stage pairs Retry with NewUnit.
    ''' </summary>
    Friend WithEvents btnStartApp_Next As System.Windows.Forms.Button
    Friend WithEvents btnStartApp_Quit As System.Windows.Forms.Button
    Friend WithEvents btnStartAppIgnitionOn_Next As System.Windows.Forms.Button
    Friend WithEvents btnStartAppIgnitionOn_Back As System.Windows.Forms.Button
    Friend WithEvents btnStartAppServiceMode_Retry As System.Windows.Forms.Button
    Friend WithEvents btnStartAppServiceMode_NewUnit As System.Windows.Forms.Button
    Friend WithEvents btnStartAppGetAllFaults_Next As System.Windows.Forms.Button
    Friend WithEvents btnStartAppGetAllFaults_Back As System.Windows.Forms.Button
    Friend WithEvents btnStartAppReadModelNumber_Next As System.Windows.Forms.Button
    Friend WithEvents btnStartAppReadModelNumber_Back As System.Windows.Forms.Button
    Friend WithEvents btnStartAppCheckPS_Next As System.Windows.Forms.Button
    Friend WithEvents btnStartAppCheckPS_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' Each btnD_HSOOR field names a step number and an action. One step's buttons can sit far
    ''' apart in this list: D_HSOOR19 has Yes, Next and Back, declared at widely separated places.
    ''' </summary>
    Friend WithEvents btnD_HSOOR18_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR6_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR7_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR8_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR12_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR14_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR0_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR0_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR5_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR6_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR17_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR3_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR10_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR14_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR2_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR6_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR8_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR9_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR12_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR19_Yes As System.Windows.Forms.Button
    Friend WithEvents lblHeightSensors As System.Windows.Forms.Label
    ''' <summary>
    ''' btnUp/btnDown and btnRaise/btnLower are two distinct pairs. btnRaise is declared much
    ''' further down, among the output buttons.
    ''' </summary>
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnLower As System.Windows.Forms.Button
    Friend WithEvents btnPressureSensors As System.Windows.Forms.Button
    Friend WithEvents btnHeightSensors As System.Windows.Forms.Button
    Friend WithEvents btnAccelerometers As System.Windows.Forms.Button
    Friend WithEvents btnCalibrate As System.Windows.Forms.Button
    Friend WithEvents btnCalibration19_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR17_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR5_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR19_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR16_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR15_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR7_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR18_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR8_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR2_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR18_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR19_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR17_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR16_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR9_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR5_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR4_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' A PictureBox shows one Image at a time. Assigning a new Image does not dispose the previous
    ''' one, so code that swaps images repeatedly has to dispose the old one itself.
    ''' </summary>
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Hiding a Panel hides every child control in it. A child whose own Visible is True still
    ''' stays off screen while its parent panel is hidden.
    ''' </summary>
    Friend WithEvents pnlHelp As System.Windows.Forms.Panel
    Friend WithEvents btnD_HSOOR3_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' An ActiveX control needs the UI thread to run in a single-threaded apartment, and its COM
    ''' library must be registered on the machine or form construction fails.
    ''' </summary>
    Friend WithEvents webBrowser As AxSHDocVw.AxWebBrowser
    Friend WithEvents lblBrowser As System.Windows.Forms.Label
    ''' <summary>
    ''' The pnlPressAccel1 reading labels run 1 to 4 in order. The Accel2 reading labels below run
    ''' 4, 3, 2, 1, with an unrelated button declared between them.
    ''' </summary>
    Friend WithEvents lblPressAccel As System.Windows.Forms.Label
    Friend WithEvents lblAccel2 As System.Windows.Forms.Label
    Friend WithEvents lblPressAccel1Reading1 As System.Windows.Forms.Label
    Friend WithEvents lblPressAccel1Reading2 As System.Windows.Forms.Label
    Friend WithEvents lblPressAccel1Reading3 As System.Windows.Forms.Label
    Friend WithEvents lblPressAccel1Reading4 As System.Windows.Forms.Label
    Friend WithEvents lblAccel2Reading4 As System.Windows.Forms.Label
    Friend WithEvents btnD_HSOOR2_Back As System.Windows.Forms.Button
    Friend WithEvents lblAccel2Reading3 As System.Windows.Forms.Label
    Friend WithEvents lblAccel2Reading2 As System.Windows.Forms.Label
    Friend WithEvents lblAccel2Reading1 As System.Windows.Forms.Label
    ''' <summary>
    ''' A control can have only one parent. Adding it to another panel's Controls collection removes
    ''' it from the panel it was in before.
    ''' </summary>
    Friend WithEvents pnlHeightSensors As System.Windows.Forms.Panel
    Friend WithEvents pnlAccel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlPressAccel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlReadings As System.Windows.Forms.Panel
    ''' <summary>
    ''' The readings labels spell one corner RL (lblHeightSensorRLReadings), while the caption
    ''' labels spell it LR (lblHeightSensorLR). Code that pairs a caption with its readings label
    ''' has to use each name exactly as declared.
    ''' </summary>
    Friend WithEvents lblHeightSensorLFReadings As System.Windows.Forms.Label
    Friend WithEvents lblHeightSensorRFReadings As System.Windows.Forms.Label
    Friend WithEvents lblHeightSensorRLReadings As System.Windows.Forms.Label
    Friend WithEvents lblHeightSensorRRReadings As System.Windows.Forms.Label
    Friend WithEvents lblHeightSensorLF As System.Windows.Forms.Label
    Friend WithEvents btnD_HSOOR13_Yes As System.Windows.Forms.Button
    Friend WithEvents lblHeightSensorRF As System.Windows.Forms.Label
    Friend WithEvents lblHeightSensorLR As System.Windows.Forms.Label
    Friend WithEvents lblHeightSensorRR As System.Windows.Forms.Label
    Friend WithEvents pnlProcedures As System.Windows.Forms.Panel
    Friend WithEvents lblProcedureTitle As System.Windows.Forms.Label
    Friend WithEvents lblProcedure As System.Windows.Forms.Label
    ''' <summary>
    ''' The HSNMU buttons follow the same step-number-and-action naming as HSOOR. Adding a step
    ''' means declaring its fields here with WithEvents and binding handlers to them.
    ''' </summary>
    Friend WithEvents btnD_HSNMU0_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU0_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU0_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU2_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU10_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU18_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR0_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU2_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU12_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU12_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU13_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU13_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU10_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU18_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU7_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU4_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU4_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU7_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU10_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR11_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU2_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU12_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU13_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU18_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU4_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU7_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU5_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU3_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU1_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU6_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU19_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU17_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR4_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU16_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU15_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU14_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU11_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU9_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU8_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU1_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU11_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU3_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU14_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU15_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU16_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR1_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU17_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU19_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU5_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU6_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU8_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMU9_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' The output buttons are separate from the Activate/Deactivate flags and the valve mask
    ''' constants further down. Nothing in these declarations ties a button to a flag or a mask.
    ''' </summary>
    Friend WithEvents btnExhaust As System.Windows.Forms.Button
    Friend WithEvents btnAddAir As System.Windows.Forms.Button
    Friend WithEvents btnInletValve As System.Windows.Forms.Button
    Friend WithEvents btnRaise As System.Windows.Forms.Button
    Friend WithEvents btnCompressor As System.Windows.Forms.Button
    ''' <summary>
    ''' The PSNMU buttons are declared in mixed order by step and action. For example, PSNMU20's
    ''' Back button sits near the top of the list while its Yes and No buttons come later.
    ''' </summary>
    Friend WithEvents btnD_PSNMU1_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR13_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU12_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU17_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU2_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU6_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU18_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU20_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU21_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU22_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU7_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU9_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU10_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU13_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR12_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU23_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU4_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU0_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU16_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU19_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU3_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU5_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU8_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU11_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU14_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU15_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU24_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR9_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU25_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU26_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU27_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU28_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU29_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU1_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU2_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU13_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU6_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU17_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU18_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU7_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR15_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU9_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU10_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU12_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU20_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU21_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU22_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU23_No As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU11_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU10_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU1_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU0_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU8_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR13_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU7_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU6_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU5_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU4_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU3_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU29_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU28_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU27_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU26_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU25_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU24_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU23_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR11_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU22_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU21_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU2_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU19_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU18_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU17_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU16_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU15_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU14_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU13_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU12_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_PSNMU9_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR10_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' The HSNMD buttons use the same naming as the HSNMU group. Only the group prefix tells a D
    ''' step from the matching U step, so a handler bound to the wrong prefix still compiles.
    ''' </summary>
    Friend WithEvents btnD_HSNMD10_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD0_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD12_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD2_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD4_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD13_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD18_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD7_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD11_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD14_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD15_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD16_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSOOR1_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD17_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD19_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD1_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD3_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD5_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD6_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD8_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD9_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD0_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD2_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD4_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD7_No As System.Windows.Forms.Button
    Friend WithEvents btnCalibration18_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD10_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD12_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD13_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD18_No As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD0_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD1_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD10_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD11_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD12_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD13_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD14_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD15_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration16_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD16_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD17_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD18_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD19_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD2_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD3_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD4_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD5_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD6_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD7_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD8_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_HSNMD9_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration15_Next As System.Windows.Forms.Button
    ''' <summary>
    ''' The AOOR Yes/No steps are 0, 1, 3, 5, 7, 9 and 12, as the paired _Yes and _No fields show.
    ''' The other AOOR steps have Next and Back.
    ''' </summary>
    Friend WithEvents btnD_AOOR0_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR1_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR3_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR5_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR7_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR9_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR12_Yes As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR2_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR4_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR6_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR8_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR10_Next As System.Windows.Forms.Button
    Friend WithEvents btnCalibration13_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR11_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR13_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR14_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR15_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR0_No As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR1_No As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR3_No As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR5_No As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR7_No As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR9_No As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR12_No As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR0_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration12_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR1_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR2_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR3_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR4_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR5_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR6_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR7_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR8_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR9_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR10_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR11_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR12_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration11_Next As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR13_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR14_Back As System.Windows.Forms.Button
    Friend WithEvents btnD_AOOR15_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' The calibration Back buttons are listed roughly in text order of their numbers (0, 1, 10,
    ''' 11, 12, … 19, 2, 20, 3, …), not in numeric order.
    ''' </summary>
    Friend WithEvents btnCalibration10_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration11_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration0_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration1_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration12_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration13_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration14_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration15_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration16_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration10_Next As System.Windows.Forms.Button
    Friend WithEvents btnCalibration17_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration18_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration19_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration2_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration20_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration3_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration4_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration5_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration6_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration7_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration8_Next As System.Windows.Forms.Button
    Friend WithEvents btnCalibration8_Back As System.Windows.Forms.Button
    Friend WithEvents btnCalibration9_Back As System.Windows.Forms.Button
    ''' <summary>
    ''' The calibration steps that have both Yes and No fields are 0, 6, 9, 14, 17 and 20.
    ''' </summary>
    Friend WithEvents btnCalibration0_Yes As System.Windows.Forms.Button
    Friend WithEvents btnCalibration6_Yes As System.Windows.Forms.Button
    Friend WithEvents btnCalibration9_Yes As System.Windows.Forms.Button
    Friend WithEvents btnCalibration14_Yes As System.Windows.Forms.Button
    Friend WithEvents btnCalibration17_Yes As System.Windows.Forms.Button
    Friend WithEvents btnCalibration20_Yes As System.Windows.Forms.Button
    Friend WithEvents btnCalibration0_No As System.Windows.Forms.Button
    Friend WithEvents btnCalibration6_No As System.Windows.Forms.Button
    Friend WithEvents btnCalibration9_No As System.Windows.Forms.Button
    Friend WithEvents btnCalibration14_No As System.Windows.Forms.Button
    Friend WithEvents btnCalibration7_Next As System.Windows.Forms.Button
    Friend WithEvents btnCalibration17_No As System.Windows.Forms.Button
    Friend WithEvents btnCalibration20_No As System.Windows.Forms.Button
    Friend WithEvents btnCalibration2_Next As System.Windows.Forms.Button
    Friend WithEvents btnCalibration4_Next As System.Windows.Forms.Button
    Friend WithEvents btnCalibration5_Next As System.Windows.Forms.Button
    ''' <summary>
    ''' This field is Nothing until a container is assigned to it. Code that disposes components
    ''' through it has to check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' Each of these four names is a String that starts as Nothing until it is assigned.
    ''' </summary>
    Public strBtnYes, strBtnNo, strBtnNext, strBtnBack As String
    ''' <summary>
    ''' The single trailing As Integer applies to every name in the list, so all five are Integer
    ''' and start at 0.
    ''' </summary>
    Public intHeightSensors, intAccelerometers, intPressureSensor, intCompressors, intInletValves As Integer
    ''' <summary>
    ''' Both start at 0. They are separate from intHeightSensors and intAccelerometers, and nothing
    ''' in these declarations copies one into the other.
    ''' </summary>
    Public intTmpHeightSensor, intTmpAccelerometers As Integer
    ''' <summary>
    ''' Starts False. Under Option Strict Off, assigning this Boolean to an Integer field compiles
    ''' silently and stores True as -1, not 1.
    ''' </summary>
    Public bolPressureSensor As Boolean
    ''' <summary>
    ''' This Integer is independent of the Boolean bolInServiceMode declared below. Copying that
    ''' Boolean in here gives -1 for True and 0 for False.
    ''' </summary>
    Public intServiceMode As Integer
    ''' <summary>
    ''' Both readings start at 0, so comparing them before either is set finds them equal.
    ''' </summary>
    Public intPSReading1, intPSReading2 As Integer

    ''' <summary>
    ''' Integer tops out at 2,147,483,647. With VB's default overflow checking, adding 1 beyond that
    ''' raises OverflowException instead of wrapping.
    ''' </summary>
    Public intTick As Integer
    ''' <summary>
    ''' Nothing until first set. Under the default Option Compare Binary, comparing with = is
    ''' case-sensitive, so "D_HSOOR5" and "d_hsoor5" are different steps.
    ''' </summary>
    Public strStep As String
    ''' <summary>D_HSOOR0 or D_HSOOR2, whichever led to D_HSOOR5, for its Back button.</summary>
    Public strStepBeforeD_HSOOR5 As String
    ''' <summary>
    ''' This array has no size until it is ReDim'd and is Nothing before that, so indexing it or
    ''' calling UBound on it first throws.
    ''' </summary>
    Public arrActiveFaults() As Integer
    ''' <summary>
    ''' This count is kept apart from the array. In VB, ReDim arrActiveFaults(3) creates four
    ''' elements, indexes 0 to 3, so UBound is one less than the element count. This field and
    ''' UBound can disagree unless both are updated together.
    ''' </summary>
    Public intNumActiveFaults As Integer
    ''' <summary>
    ''' strCorner, strDirection and strAxis are each Nothing until assigned.
    ''' </summary>
    Public strCorner As String
    Public strDirection As String
    Public strAxis As String
    ''' <summary>
    ''' This path string is Nothing until assigned.
    ''' </summary>
    Public strHelpPath As String

    ''' <summary>
    ''' Each output has its own activate and deactivate flag rather than one on/off value, so a
    ''' reader has to look at both flags of a pair.
    ''' </summary>
    Public ActivateInlet, DeactivateInlet As Boolean
    ''' <summary>
    ''' There are seven flag pairs, for inlet, exhaust, the four corners and the compressor. That
    ''' matches the seven mask constants further down, though nothing here links a pair to its mask.
    ''' </summary>
    Public ActivateExhaust, DeactivateExhaust As Boolean
    ''' <summary>
    ''' All fourteen flags start False. Nothing in these declarations stops both flags of a pair
    ''' from being True at the same time.
    ''' </summary>
    Public ActivateLF, DeactivateLF As Boolean
    Public ActivateRF, DeactivateRF As Boolean
    Public ActivateLR, DeactivateLR As Boolean
    Public ActivateRR, DeactivateRR As Boolean
    Public ActivateCompressor, DeactivateCompressor As Boolean


    ''' <summary>
    ''' Controls belong to the UI thread that created them, so any label update from this thread has
    ''' to go through Invoke or BeginInvoke. Touching a control directly from here raises a
    ''' cross-thread exception when the debugger is attached.
    ''' </summary>
    Private UpdateThread As System.Threading.Thread
    ''' <summary>
    ''' Like UpdateTimerCount and NoMoreUpdateErrors, this field is Public. Code outside this form
    ''' can change it while UpdateThread is running.
    ''' </summary>
    Public UpdateLabels_Active As Boolean
    ''' <summary>
    ''' Starts at 0. As an Integer, it raises OverflowException if incremented past 2,147,483,647
    ''' under default overflow checking.
    ''' </summary>
    Public UpdateTimerCount As Integer
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Public NoMoreUpdateErrors As Boolean

    ''' <summary>
    ''' Nothing until an Rs232 instance is assigned. Any member call through it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private m_CommPort As Rs232
    ''' <summary>
    ''' Starts False.
    ''' </summary>
    Private m_IsModemFound As Boolean

    ''' <summary>
    ''' Starts False. This Boolean is independent of intServiceMode, and each keeps its own value.
    ''' </summary>
    Public bolInServiceMode As Boolean


    ''' <summary>
    ''' Each of these Byte fields holds 0 to 255. Family, model and the two version parts are kept
    ''' as separate bytes, not packed together.
    ''' </summary>
    Public ECU_Family As System.Byte
    Public ECU_Model As System.Byte
    ''' <summary>
    ''' Because major and minor are separate bytes, an ordered comparison has to decide on the major
    ''' byte first. For example, 2.0 against 1.9 is settled by 2 &gt; 1, not by 0 &lt; 9.
    ''' </summary>
    Public ECU_MajorVer As System.Byte
    Public ECU_MinorVer As System.Byte

    ''' <summary>
    ''' Each corner has its own Integer reading, in the same LF, RF, LR, RR order used by the limit
    ''' groups below.
    ''' </summary>
    Public ECU_Height_LF As Integer
    ''' <summary>
    ''' The heights are Integers even though ECU_Family and the other header fields are Bytes, so a
    ''' height reading is not capped at 255.
    ''' </summary>
    Public ECU_Height_RF As Integer
    Public ECU_Height_LR As Integer
    Public ECU_Height_RR As Integer
    ''' <summary>
    ''' The X and Y accelerometer readings are separate Integers and are not tied to any corner.
    ''' </summary>
    Public ECU_Accel_Xaxis As Integer
    Public ECU_Accel_Yaxis As Integer
    ''' <summary>
    ''' A single pressure value, not one per corner like the heights.
    ''' </summary>
    Public ECU_Pressure As Integer


    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Public INI_COM_PORT As Integer
    ''' <summary>
    ''' Long holds values beyond Integer's limit of 2,147,483,647.
    ''' </summary>
    Public INI_COM_FACTOR As Long

    ''' <summary>
    ''' Every limit group below repeats the same four-corner order, LF, RF, LR, RR. A corner added
    ''' to or removed from one group has to change in all of them.
    ''' </summary>
    Public INI_OFR_LF As Integer
    ''' <summary>
    ''' Each INI limit is an Integer that starts at 0. A group that is never loaded holds zeros for
    ''' all four corners.
    ''' </summary>
    Public INI_OFR_RF As Integer
    Public INI_OFR_LR As Integer
    Public INI_OFR_RR As Integer

    ''' <summary>
    ''' The INI_ACC group follows the same LF, RF, LR, RR order as INI_OFR above it.
    ''' </summary>
    Public INI_ACC_LF As Integer
    Public INI_ACC_RF As Integer
    Public INI_ACC_LR As Integer
    Public INI_ACC_RR As Integer

    ''' <summary>
    ''' INI_MIN and INI_MAX pair up by corner, for example INI_MIN_LF with INI_MAX_LF.
    ''' </summary>
    Public INI_MIN_LF As Integer
    Public INI_MIN_RF As Integer
    Public INI_MIN_LR As Integer
    Public INI_MIN_RR As Integer

    ''' <summary>
    ''' Both bounds start at 0. If this pair is never loaded, a test of MIN &lt;= reading &lt;= MAX
    ''' passes only for a reading of exactly 0; for example, a reading of 5 fails because 5 &gt; 0.
    ''' </summary>
    Public INI_MAX_LF As Integer
    Public INI_MAX_RF As Integer
    Public INI_MAX_LR As Integer
    Public INI_MAX_RR As Integer

    '-------- Limits for checking Loading state.
    Public INI_STAT_LF As Integer
    ''' <summary>
    ''' Starts at 0, like every other INI field in this block.
    ''' </summary>
    Public INI_STAT_RF As Integer
    Public INI_STAT_LR As Integer
    Public INI_STAT_RR As Integer

    ''' <summary>
    ''' The INI_DYNA group is declared straight after INI_STAT with the same corner order.
    ''' </summary>
    Public INI_DYNA_LF As Integer
    Public INI_DYNA_RF As Integer
    Public INI_DYNA_LR As Integer
    Public INI_DYNA_RR As Integer

    ''' <summary>
    ''' The minimum and maximum ride limits come in per-corner pairs. For each corner, MIN_RIDE and
    ''' MAX_RIDE bound the same reading from opposite sides.
    ''' </summary>
    Public INI_MIN_RIDE_LF As Integer
    ''' <summary>
    ''' Like the other INI limits, each ride limit starts at 0 until assigned.
    ''' </summary>
    Public INI_MIN_RIDE_RF As Integer
    Public INI_MIN_RIDE_LR As Integer
    Public INI_MIN_RIDE_RR As Integer
    ''' <summary>
    ''' Each MAX_RIDE field pairs with the MIN_RIDE field four lines above it for the same corner,
    ''' for example MAX_RIDE_LF with MIN_RIDE_LF.
    ''' </summary>
    Public INI_MAX_RIDE_LF As Integer
    Public INI_MAX_RIDE_RF As Integer
    Public INI_MAX_RIDE_LR As Integer
    Public INI_MAX_RIDE_RR As Integer

    ''' <summary>
    ''' This is a Long because a 30-day count can pass Integer's range. At one tick per millisecond,
    ''' 30 days is already 2,592,000,000 ticks.
    ''' </summary>
    Public TICKS_IN_30_DAYS As Long


    '***********************************************************************************************

    '****************** ECU Command: Read EEPROM ***************************************************
    '***********************************************************************************************


    '*************EEPROM ADDRESSES / LENGTHS **************************************

    Private Const ASEC_Cals_EEP_CSUM_ADR As Short = 3074
    ''' <summary>
    ''' The checksum address is two bytes below the calibration block, so the checksum takes 3074
    ''' and 3075 and the 72 data bytes run from 3076 to 3147. The Short type caps every address here
    ''' at 32767.
    ''' </summary>
    Private Const ASEC_Cals_EEP_ADR As Short = 3076
    ''' <summary>
    ''' Byte caps this length at 255. A longer block needs a wider type, both here and in any
    ''' arithmetic that adds it to an address.
    ''' </summary>
    Private Const ASEC_Cals_EEP_LEN As Byte = 72

    ''' <summary>
    ''' The symptom block runs from 3180 to 3206 (3180 + 27 - 1), so the archive at 3207 follows
    ''' with no gap. Changing this length or address moves that boundary, and the archive address
    ''' has to move with it.
    ''' </summary>
    Private Const ASEC_FAULT_Symptom_EEP_ADR As Short = 3180
    ''' <summary>
    ''' This length is a Short while the other lengths are Byte. Mixing them in one expression
    ''' widens the result to Short.
    ''' </summary>
    Private Const ASEC_FAULT_Symptom_EEP_LEN As Short = 27

    ''' <summary>
    ''' The four archive bytes span 3207 to 3210, which is why the X angle center point starts at
    ''' 3211.
    ''' </summary>
    Private Const ASEC_FAULT_Archive_EEP_ADR As Short = 3207
    ''' <summary>
    ''' The Byte length and the Short address mix in any end-address sum. For example, 3207 + 4
    ''' gives 3211, which is exactly the next block's start.
    ''' </summary>
    Private Const ASEC_FAULT_Archive_EEP_LEN As Byte = 4

    ''' <summary>
    ''' The X and Y center points sit two bytes apart, at 3211 and 3213, so each has at most two
    ''' bytes before the next address begins.
    ''' </summary>
    Private Const ASEC_X_AngleCenterPt_EEP_ADR As Short = 3211
    ''' <summary>
    ''' The Y center point uses 3213 and 3214. That leaves 3215 free for ASEC_Max_Height_EEP_ADR.
    ''' </summary>
    Private Const ASEC_Y_AngleCenterPt_EEP_ADR As Short = 3213
    ''' <summary>
    ''' The max height block spans eight bytes, 3215 to 3222, and the min height address 3223 starts
    ''' right after it. Resizing either block means moving the addresses that follow.
    ''' </summary>
    Private Const ASEC_Max_Height_EEP_ADR As Short = 3215
    ''' <summary>
    ''' No length constant is declared for either height block. The max height block's size is
    ''' implied only by the address gap, 3223 − 3215 = 8, and nothing here bounds the min height
    ''' block.
    ''' </summary>
    Private Const ASEC_Min_Height_EEP_ADR As Short = 3223

    '******************************************************************************

    Private response() As System.Byte
    ''' <summary>
    ''' The response array is Nothing until ReDim'd. resp_count and resp_expected both start at 0,
    ''' so comparing them finds them already equal before any response is expected.
    ''' </summary>
    Private resp_count, resp_expected As Integer
    ''' <summary>
    ''' Each entry is a Byte, so any count stored here is capped at 255.
    ''' </summary>
    Private ResponseByteCounts() As System.Byte


    '***********************************************************************************************
    ' ECU COMMANDs and Variables
    '***********************************************************************************************

    '---------------------------------------------------------------------------------------
    Private Const ECU_READ_EEPROM_CMD As Byte = &H31

    '                    *** Valve Control Variables and Constants ***

    Private BitMask() As System.Byte
    ''' <summary>
    ''' Each mask is a single distinct bit, bits 0 to 6, so masks combine with Or and are tested
    ''' with And without overlap. Bit 7 (&amp;H80) is not assigned to any mask.
    ''' </summary>
    Private Const LF_VALVE_MASK As Byte = &H1
    ''' <summary>
    ''' Each corner mask is a single bit. The four corners together, &amp;H1 Or &amp;H2 Or &amp;H4
    ''' Or &amp;H8, give &amp;HF, the low four bits.
    ''' </summary>
    Private Const RF_VALVE_MASK As Byte = &H2
    Private Const LR_VALVE_MASK As Byte = &H4
    ''' <summary>
    ''' Testing one valve ANDs its mask against the state. With state &amp;H21, &amp;H21 And
    ''' RR_VALVE_MASK is 0, so RR is off, while &amp;H21 And LF_VALVE_MASK is &amp;H1, so LF is on.
    ''' </summary>
    Private Const RR_VALVE_MASK As Byte = &H8
    ''' <summary>
    ''' Exhaust and inlet together give &amp;H10 Or &amp;H20 = &amp;H30.
    ''' </summary>
    Private Const EX_VALVE_MASK As Byte = &H10  'Exhaust Valve
    ''' <summary>
    ''' On a Byte, Not IN_VALVE_MASK gives &amp;HDF. ANDing the state with that clears only bit 5
    ''' and leaves the other six mask bits as they were.
    ''' </summary>
    Private Const IN_VALVE_MASK As Byte = &H20  'Inlet Valve
    ''' <summary>
    ''' All seven masks together give &amp;H7F. For example, inlet plus LF gives &amp;H20 Or &amp;H1
    ''' = &amp;H21, and clearing LF again is state And Not &amp;H1.
    ''' </summary>
    Private Const CMP_CTL_MASK As Byte = &H40
    ''' <summary>
    ''' Starts at 0 with no mask bit set. A Byte holds exactly the eight bits the masks can address.
    ''' </summary>
    Private ValveControlState As Byte
    '************************************************************************************************

End Class
