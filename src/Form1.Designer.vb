Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        tmrTimer2 = New System.Windows.Forms.Timer
        AddHandler tmrTimer2.Tick, AddressOf Timer2EventProcessor
        AddHandler Application.ApplicationExit, AddressOf OnApplicationExit
        strHelpPath = IO.Path.Combine(Application.StartupPath, "Help") & IO.Path.DirectorySeparatorChar
        OpenCommPort()
        StartApp()
    End Sub
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.pnlHelp = New System.Windows.Forms.Panel()
        Me.lblBrowser = New System.Windows.Forms.Label()
        Me.webBrowser = New AxSHDocVw.AxWebBrowser()
        Me.pnlReadings = New System.Windows.Forms.Panel()
        Me.pnlHeightSensors = New System.Windows.Forms.Panel()
        Me.lblHeightSensorRRReadings = New System.Windows.Forms.Label()
        Me.lblHeightSensorRLReadings = New System.Windows.Forms.Label()
        Me.lblHeightSensorRFReadings = New System.Windows.Forms.Label()
        Me.lblHeightSensorLFReadings = New System.Windows.Forms.Label()
        Me.lblHeightSensorRR = New System.Windows.Forms.Label()
        Me.lblHeightSensorLR = New System.Windows.Forms.Label()
        Me.lblHeightSensorRF = New System.Windows.Forms.Label()
        Me.lblHeightSensorLF = New System.Windows.Forms.Label()
        Me.lblHeightSensors = New System.Windows.Forms.Label()
        Me.pnlAccel2 = New System.Windows.Forms.Panel()
        Me.lblAccel2Reading4 = New System.Windows.Forms.Label()
        Me.lblAccel2Reading3 = New System.Windows.Forms.Label()
        Me.lblAccel2Reading2 = New System.Windows.Forms.Label()
        Me.lblAccel2Reading1 = New System.Windows.Forms.Label()
        Me.lblAccel2 = New System.Windows.Forms.Label()
        Me.pnlPressAccel1 = New System.Windows.Forms.Panel()
        Me.lblPressAccel1Reading4 = New System.Windows.Forms.Label()
        Me.lblPressAccel1Reading3 = New System.Windows.Forms.Label()
        Me.lblPressAccel1Reading2 = New System.Windows.Forms.Label()
        Me.lblPressAccel1Reading1 = New System.Windows.Forms.Label()
        Me.lblPressAccel = New System.Windows.Forms.Label()
        Me.pnlProcedures = New System.Windows.Forms.Panel()
        Me.btnCalibrate_Accel_Only = New System.Windows.Forms.Button()
        Me.btnRadioModel4 = New System.Windows.Forms.RadioButton()
        Me.btnCalibrate = New System.Windows.Forms.Button()
        Me.btnCalibrate_HS_Only = New System.Windows.Forms.Button()
        Me.btnRadioModel8 = New System.Windows.Forms.RadioButton()
        Me.btnRadioModel7 = New System.Windows.Forms.RadioButton()
        Me.btnRadioModel6 = New System.Windows.Forms.RadioButton()
        Me.btnRadioModel5 = New System.Windows.Forms.RadioButton()
        Me.btnRadioModel3 = New System.Windows.Forms.RadioButton()
        Me.btnRadioModel2 = New System.Windows.Forms.RadioButton()
        Me.btnRadioModel1 = New System.Windows.Forms.RadioButton()
        Me.btnCalibration3_Next = New System.Windows.Forms.Button()
        Me.btnLF_Up = New System.Windows.Forms.Button()
        Me.btnRR_Dn = New System.Windows.Forms.Button()
        Me.btnLF_Dn = New System.Windows.Forms.Button()
        Me.btnDiagnostics_Back = New System.Windows.Forms.Button()
        Me.btnCalDiagDone = New System.Windows.Forms.Button()
        Me.btnDiagnosticHS_Back = New System.Windows.Forms.Button()
        Me.btnCalibration21_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU20_Back = New System.Windows.Forms.Button()
        Me.btnStartAppCheckPS_Back = New System.Windows.Forms.Button()
        Me.btnStartAppReadModelNumber_Next = New System.Windows.Forms.Button()
        Me.btnStartAppReadModelNumber_Back = New System.Windows.Forms.Button()
        Me.btnStartAppGetAllFaults_Next = New System.Windows.Forms.Button()
        Me.btnStartAppGetAllFaults_Back = New System.Windows.Forms.Button()
        Me.btnStartAppIgnitionOn_Next = New System.Windows.Forms.Button()
        Me.btnStartAppIgnitionOn_Back = New System.Windows.Forms.Button()
        Me.btnStartApp_Next = New System.Windows.Forms.Button()
        Me.btnStartApp_Quit = New System.Windows.Forms.Button()
        Me.btnCalibration18_Next = New System.Windows.Forms.Button()
        Me.btnCalibration16_Next = New System.Windows.Forms.Button()
        Me.btnCalibration15_Next = New System.Windows.Forms.Button()
        Me.btnCalibration13_Next = New System.Windows.Forms.Button()
        Me.btnCalibration12_Next = New System.Windows.Forms.Button()
        Me.btnCalibration11_Next = New System.Windows.Forms.Button()
        Me.btnCalibration10_Next = New System.Windows.Forms.Button()
        Me.btnCalibration8_Next = New System.Windows.Forms.Button()
        Me.btnCalibration7_Next = New System.Windows.Forms.Button()
        Me.btnCalibration5_Next = New System.Windows.Forms.Button()
        Me.btnCalibration4_Next = New System.Windows.Forms.Button()
        Me.btnCalibration2_Next = New System.Windows.Forms.Button()
        Me.btnCalibration0_No = New System.Windows.Forms.Button()
        Me.btnCalibration0_Yes = New System.Windows.Forms.Button()
        Me.btnCalibration9_Back = New System.Windows.Forms.Button()
        Me.btnCalibration8_Back = New System.Windows.Forms.Button()
        Me.btnCalibration7_Back = New System.Windows.Forms.Button()
        Me.btnCalibration6_Back = New System.Windows.Forms.Button()
        Me.btnCalibration5_Back = New System.Windows.Forms.Button()
        Me.btnCalibration4_Back = New System.Windows.Forms.Button()
        Me.btnCalibration3_Back = New System.Windows.Forms.Button()
        Me.btnCalibration20_Back = New System.Windows.Forms.Button()
        Me.btnCalibration2_Back = New System.Windows.Forms.Button()
        Me.btnCalibration19_Back = New System.Windows.Forms.Button()
        Me.btnCalibration18_Back = New System.Windows.Forms.Button()
        Me.btnCalibration17_Back = New System.Windows.Forms.Button()
        Me.btnCalibration16_Back = New System.Windows.Forms.Button()
        Me.btnCalibration15_Back = New System.Windows.Forms.Button()
        Me.btnCalibration14_Back = New System.Windows.Forms.Button()
        Me.btnCalibration13_Back = New System.Windows.Forms.Button()
        Me.btnCalibration12_Back = New System.Windows.Forms.Button()
        Me.btnCalibration1_Back = New System.Windows.Forms.Button()
        Me.btnCalibration0_Back = New System.Windows.Forms.Button()
        Me.btnCalibration11_Back = New System.Windows.Forms.Button()
        Me.btnCalibration10_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR15_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR14_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR13_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR12_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR11_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR10_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR9_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR8_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR7_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR6_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR5_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR4_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR3_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR2_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR1_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR0_Back = New System.Windows.Forms.Button()
        Me.btnD_AOOR12_No = New System.Windows.Forms.Button()
        Me.btnD_AOOR9_No = New System.Windows.Forms.Button()
        Me.btnD_AOOR7_No = New System.Windows.Forms.Button()
        Me.btnD_AOOR5_No = New System.Windows.Forms.Button()
        Me.btnD_AOOR3_No = New System.Windows.Forms.Button()
        Me.btnD_AOOR1_No = New System.Windows.Forms.Button()
        Me.btnD_AOOR0_No = New System.Windows.Forms.Button()
        Me.btnD_AOOR15_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR14_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR13_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR11_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR10_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR8_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR6_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR4_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR2_Next = New System.Windows.Forms.Button()
        Me.btnD_AOOR12_Yes = New System.Windows.Forms.Button()
        Me.btnD_AOOR9_Yes = New System.Windows.Forms.Button()
        Me.btnD_AOOR7_Yes = New System.Windows.Forms.Button()
        Me.btnD_AOOR5_Yes = New System.Windows.Forms.Button()
        Me.btnD_AOOR3_Yes = New System.Windows.Forms.Button()
        Me.btnD_AOOR1_Yes = New System.Windows.Forms.Button()
        Me.btnD_AOOR0_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR19_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR17_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR13_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR12_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR9_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR8_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR6_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR5_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR2_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR0_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSOOR19_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR16_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR15_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR14_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR11_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR10_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR7_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR4_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR3_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR1_Next = New System.Windows.Forms.Button()
        Me.btnD_HSOOR18_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR17_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR13_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR12_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR9_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR8_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR6_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR5_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR2_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR0_No = New System.Windows.Forms.Button()
        Me.btnD_HSOOR0_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR18_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR19_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR17_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR15_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR16_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR14_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR13_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR12_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR11_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR10_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR9_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR8_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR7_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR6_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR5_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR4_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR3_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR2_Back = New System.Windows.Forms.Button()
        Me.btnD_HSOOR1_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD9_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD8_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD7_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD6_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD5_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD4_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD3_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD2_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD19_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD18_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD17_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD16_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD15_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD14_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD13_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD12_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD11_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD10_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD1_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD0_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMD18_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD13_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD12_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD10_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD7_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD4_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD2_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD0_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMD9_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD8_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD6_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD5_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD3_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD1_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD19_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD17_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD16_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD15_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD14_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD11_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMD7_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMD18_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMD13_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMD4_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMD2_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMD12_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMD0_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMD10_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU9_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU0_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU1_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU10_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU11_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU12_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU13_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU14_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU15_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU16_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU17_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU18_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU19_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU2_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU21_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU22_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU23_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU24_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU25_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU26_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU27_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU28_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU29_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU3_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU4_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU5_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU6_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU7_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU8_Back = New System.Windows.Forms.Button()
        Me.btnD_PSNMU23_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU22_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU21_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU20_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU12_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU10_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU9_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU7_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU18_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU17_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU6_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU13_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU2_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU1_No = New System.Windows.Forms.Button()
        Me.btnD_PSNMU29_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU28_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU27_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU26_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU25_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU24_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU15_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU14_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU11_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU8_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU5_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU3_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU19_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU16_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU0_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU4_Next = New System.Windows.Forms.Button()
        Me.btnD_PSNMU23_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU13_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU10_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU9_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU7_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU22_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU21_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU20_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU18_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU6_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU2_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU17_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU12_Yes = New System.Windows.Forms.Button()
        Me.btnD_PSNMU1_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU9_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU8_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU6_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU5_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU19_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU17_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU16_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU15_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU14_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU3_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU11_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU1_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU1_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU3_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU5_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU8_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU9_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU11_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU14_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU15_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU16_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU17_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU19_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU6_Next = New System.Windows.Forms.Button()
        Me.btnD_HSNMU4_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU7_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU7_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU7_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU4_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU4_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU10_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU18_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU18_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU13_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU13_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU13_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU12_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU12_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU12_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU18_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU2_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU2_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU2_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU10_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU10_Yes = New System.Windows.Forms.Button()
        Me.btnD_HSNMU0_Back = New System.Windows.Forms.Button()
        Me.btnD_HSNMU0_No = New System.Windows.Forms.Button()
        Me.btnD_HSNMU0_Yes = New System.Windows.Forms.Button()
        Me.lblProcedure = New System.Windows.Forms.Label()
        Me.lblProcedureTitle = New System.Windows.Forms.Label()
        Me.btnRF_Up = New System.Windows.Forms.Button()
        Me.btnLR_Up = New System.Windows.Forms.Button()
        Me.btnRR_Up = New System.Windows.Forms.Button()
        Me.btnRF_Dn = New System.Windows.Forms.Button()
        Me.btnLR_Dn = New System.Windows.Forms.Button()
        Me.btnRR = New System.Windows.Forms.Button()
        Me.btnLR = New System.Windows.Forms.Button()
        Me.btnRF = New System.Windows.Forms.Button()
        Me.btnLF = New System.Windows.Forms.Button()
        Me.btnPressureSensors = New System.Windows.Forms.Button()
        Me.btnAccelerometers = New System.Windows.Forms.Button()
        Me.btnHeightSensors = New System.Windows.Forms.Button()
        Me.btnRaise = New System.Windows.Forms.Button()
        Me.btnCompressor = New System.Windows.Forms.Button()
        Me.btnInletValve = New System.Windows.Forms.Button()
        Me.btnAddAir = New System.Windows.Forms.Button()
        Me.btnExhaust = New System.Windows.Forms.Button()
        Me.btnLower = New System.Windows.Forms.Button()
        Me.btnUp = New System.Windows.Forms.Button()
        Me.btnDown = New System.Windows.Forms.Button()
        Me.btnCalibration = New System.Windows.Forms.Button()
        Me.btnDiagnostic = New System.Windows.Forms.Button()
        Me.btnDiagnosticHS_Next = New System.Windows.Forms.Button()
        Me.btnCalibration19_Next = New System.Windows.Forms.Button()
        Me.btnCalibration1_Next = New System.Windows.Forms.Button()
        Me.btnCalibration21_Next = New System.Windows.Forms.Button()
        Me.btnStartAppCheckPS_Next = New System.Windows.Forms.Button()
        Me.btnStartAppServiceMode_Retry = New System.Windows.Forms.Button()
        Me.btnStartAppServiceMode_NewUnit = New System.Windows.Forms.Button()
        Me.btnD_HSOOR18_Yes = New System.Windows.Forms.Button()
        Me.btnCalibration20_Yes = New System.Windows.Forms.Button()
        Me.btnCalibration17_Yes = New System.Windows.Forms.Button()
        Me.btnCalibration14_Yes = New System.Windows.Forms.Button()
        Me.btnCalibration9_Yes = New System.Windows.Forms.Button()
        Me.btnCalibration6_Yes = New System.Windows.Forms.Button()
        Me.btnCalibration20_No = New System.Windows.Forms.Button()
        Me.btnCalibration17_No = New System.Windows.Forms.Button()
        Me.btnCalibration14_No = New System.Windows.Forms.Button()
        Me.btnCalibration9_No = New System.Windows.Forms.Button()
        Me.btnCalibration6_No = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlHelp.SuspendLayout()
        CType(Me.webBrowser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReadings.SuspendLayout()
        Me.pnlHeightSensors.SuspendLayout()
        Me.pnlAccel2.SuspendLayout()
        Me.pnlPressAccel1.SuspendLayout()
        Me.pnlProcedures.SuspendLayout()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.BackColor = System.Drawing.Color.White
        Me.picLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(218, 7)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(570, 150)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'pnlHelp
        '
        Me.pnlHelp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHelp.Controls.Add(Me.lblBrowser)
        Me.pnlHelp.Controls.Add(Me.webBrowser)
        Me.pnlHelp.Location = New System.Drawing.Point(218, 165)
        Me.pnlHelp.Name = "pnlHelp"
        Me.pnlHelp.Size = New System.Drawing.Size(570, 380)
        Me.pnlHelp.TabIndex = 2
        '
        'lblBrowser
        '
        Me.lblBrowser.BackColor = System.Drawing.Color.Navy
        Me.lblBrowser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBrowser.Font = New System.Drawing.Font("Arial Black", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrowser.ForeColor = System.Drawing.Color.White
        Me.lblBrowser.Location = New System.Drawing.Point(-1, -1)
        Me.lblBrowser.Name = "lblBrowser"
        Me.lblBrowser.Size = New System.Drawing.Size(570, 40)
        Me.lblBrowser.TabIndex = 1
        Me.lblBrowser.Text = "Hints && Help"
        Me.lblBrowser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'webBrowser
        '
        Me.webBrowser.ContainingControl = Me
        Me.webBrowser.Enabled = True
        Me.webBrowser.Location = New System.Drawing.Point(0, 40)
        Me.webBrowser.OcxState = CType(resources.GetObject("webBrowser.OcxState"), System.Windows.Forms.AxHost.State)
        Me.webBrowser.Size = New System.Drawing.Size(570, 345)
        Me.webBrowser.TabIndex = 0
        '
        'pnlReadings
        '
        Me.pnlReadings.BackColor = System.Drawing.Color.FromArgb(CType(CType(210, Byte), Integer), CType(CType(218, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.pnlReadings.Controls.Add(Me.pnlHeightSensors)
        Me.pnlReadings.Controls.Add(Me.pnlAccel2)
        Me.pnlReadings.Controls.Add(Me.pnlPressAccel1)
        Me.pnlReadings.Location = New System.Drawing.Point(216, 8)
        Me.pnlReadings.Name = "pnlReadings"
        Me.pnlReadings.Size = New System.Drawing.Size(570, 150)
        Me.pnlReadings.TabIndex = 3
        Me.pnlReadings.Visible = False
        '
        'pnlHeightSensors
        '
        Me.pnlHeightSensors.BackColor = System.Drawing.Color.White
        Me.pnlHeightSensors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorRRReadings)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorRLReadings)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorRFReadings)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorLFReadings)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorRR)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorLR)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorRF)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensorLF)
        Me.pnlHeightSensors.Controls.Add(Me.lblHeightSensors)
        Me.pnlHeightSensors.Location = New System.Drawing.Point(387, 4)
        Me.pnlHeightSensors.Name = "pnlHeightSensors"
        Me.pnlHeightSensors.Size = New System.Drawing.Size(177, 141)
        Me.pnlHeightSensors.TabIndex = 2
        '
        'lblHeightSensorRRReadings
        '
        Me.lblHeightSensorRRReadings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorRRReadings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorRRReadings.Location = New System.Drawing.Point(28, 113)
        Me.lblHeightSensorRRReadings.Name = "lblHeightSensorRRReadings"
        Me.lblHeightSensorRRReadings.Size = New System.Drawing.Size(143, 18)
        Me.lblHeightSensorRRReadings.TabIndex = 16
        Me.lblHeightSensorRRReadings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensorRLReadings
        '
        Me.lblHeightSensorRLReadings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorRLReadings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorRLReadings.Location = New System.Drawing.Point(28, 86)
        Me.lblHeightSensorRLReadings.Name = "lblHeightSensorRLReadings"
        Me.lblHeightSensorRLReadings.Size = New System.Drawing.Size(143, 18)
        Me.lblHeightSensorRLReadings.TabIndex = 15
        Me.lblHeightSensorRLReadings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensorRFReadings
        '
        Me.lblHeightSensorRFReadings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorRFReadings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorRFReadings.Location = New System.Drawing.Point(28, 58)
        Me.lblHeightSensorRFReadings.Name = "lblHeightSensorRFReadings"
        Me.lblHeightSensorRFReadings.Size = New System.Drawing.Size(143, 18)
        Me.lblHeightSensorRFReadings.TabIndex = 14
        Me.lblHeightSensorRFReadings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensorLFReadings
        '
        Me.lblHeightSensorLFReadings.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorLFReadings.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorLFReadings.Location = New System.Drawing.Point(28, 30)
        Me.lblHeightSensorLFReadings.Name = "lblHeightSensorLFReadings"
        Me.lblHeightSensorLFReadings.Size = New System.Drawing.Size(144, 18)
        Me.lblHeightSensorLFReadings.TabIndex = 13
        Me.lblHeightSensorLFReadings.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensorRR
        '
        Me.lblHeightSensorRR.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHeightSensorRR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorRR.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorRR.Location = New System.Drawing.Point(1, 113)
        Me.lblHeightSensorRR.Name = "lblHeightSensorRR"
        Me.lblHeightSensorRR.Size = New System.Drawing.Size(31, 18)
        Me.lblHeightSensorRR.TabIndex = 12
        Me.lblHeightSensorRR.Text = "RR:"
        Me.lblHeightSensorRR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensorLR
        '
        Me.lblHeightSensorLR.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHeightSensorLR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorLR.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorLR.Location = New System.Drawing.Point(1, 86)
        Me.lblHeightSensorLR.Name = "lblHeightSensorLR"
        Me.lblHeightSensorLR.Size = New System.Drawing.Size(31, 18)
        Me.lblHeightSensorLR.TabIndex = 11
        Me.lblHeightSensorLR.Text = "LR:"
        Me.lblHeightSensorLR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensorRF
        '
        Me.lblHeightSensorRF.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHeightSensorRF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorRF.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorRF.Location = New System.Drawing.Point(1, 58)
        Me.lblHeightSensorRF.Name = "lblHeightSensorRF"
        Me.lblHeightSensorRF.Size = New System.Drawing.Size(31, 18)
        Me.lblHeightSensorRF.TabIndex = 10
        Me.lblHeightSensorRF.Text = "RF:"
        Me.lblHeightSensorRF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensorLF
        '
        Me.lblHeightSensorLF.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHeightSensorLF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensorLF.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensorLF.Location = New System.Drawing.Point(1, 30)
        Me.lblHeightSensorLF.Name = "lblHeightSensorLF"
        Me.lblHeightSensorLF.Size = New System.Drawing.Size(31, 18)
        Me.lblHeightSensorLF.TabIndex = 9
        Me.lblHeightSensorLF.Text = "LF:"
        Me.lblHeightSensorLF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeightSensors
        '
        Me.lblHeightSensors.BackColor = System.Drawing.Color.Gainsboro
        Me.lblHeightSensors.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHeightSensors.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeightSensors.Location = New System.Drawing.Point(-2, -1)
        Me.lblHeightSensors.Name = "lblHeightSensors"
        Me.lblHeightSensors.Size = New System.Drawing.Size(175, 23)
        Me.lblHeightSensors.TabIndex = 1
        Me.lblHeightSensors.Text = "Height Sensors"
        Me.lblHeightSensors.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlAccel2
        '
        Me.pnlAccel2.BackColor = System.Drawing.Color.White
        Me.pnlAccel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlAccel2.Controls.Add(Me.lblAccel2Reading4)
        Me.pnlAccel2.Controls.Add(Me.lblAccel2Reading3)
        Me.pnlAccel2.Controls.Add(Me.lblAccel2Reading2)
        Me.pnlAccel2.Controls.Add(Me.lblAccel2Reading1)
        Me.pnlAccel2.Controls.Add(Me.lblAccel2)
        Me.pnlAccel2.Location = New System.Drawing.Point(196, 4)
        Me.pnlAccel2.Name = "pnlAccel2"
        Me.pnlAccel2.Size = New System.Drawing.Size(177, 142)
        Me.pnlAccel2.TabIndex = 1
        '
        'lblAccel2Reading4
        '
        Me.lblAccel2Reading4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccel2Reading4.Location = New System.Drawing.Point(1, 113)
        Me.lblAccel2Reading4.Name = "lblAccel2Reading4"
        Me.lblAccel2Reading4.Size = New System.Drawing.Size(170, 18)
        Me.lblAccel2Reading4.TabIndex = 8
        Me.lblAccel2Reading4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccel2Reading3
        '
        Me.lblAccel2Reading3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccel2Reading3.Location = New System.Drawing.Point(1, 86)
        Me.lblAccel2Reading3.Name = "lblAccel2Reading3"
        Me.lblAccel2Reading3.Size = New System.Drawing.Size(170, 18)
        Me.lblAccel2Reading3.TabIndex = 7
        Me.lblAccel2Reading3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccel2Reading2
        '
        Me.lblAccel2Reading2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccel2Reading2.Location = New System.Drawing.Point(1, 58)
        Me.lblAccel2Reading2.Name = "lblAccel2Reading2"
        Me.lblAccel2Reading2.Size = New System.Drawing.Size(170, 18)
        Me.lblAccel2Reading2.TabIndex = 6
        Me.lblAccel2Reading2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccel2Reading1
        '
        Me.lblAccel2Reading1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccel2Reading1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccel2Reading1.Location = New System.Drawing.Point(1, 30)
        Me.lblAccel2Reading1.Name = "lblAccel2Reading1"
        Me.lblAccel2Reading1.Size = New System.Drawing.Size(170, 18)
        Me.lblAccel2Reading1.TabIndex = 5
        Me.lblAccel2Reading1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccel2
        '
        Me.lblAccel2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAccel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAccel2.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccel2.Location = New System.Drawing.Point(-2, -1)
        Me.lblAccel2.Name = "lblAccel2"
        Me.lblAccel2.Size = New System.Drawing.Size(175, 23)
        Me.lblAccel2.TabIndex = 1
        Me.lblAccel2.Text = "Accel. 2"
        Me.lblAccel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlPressAccel1
        '
        Me.pnlPressAccel1.BackColor = System.Drawing.Color.White
        Me.pnlPressAccel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlPressAccel1.Controls.Add(Me.lblPressAccel1Reading4)
        Me.pnlPressAccel1.Controls.Add(Me.lblPressAccel1Reading3)
        Me.pnlPressAccel1.Controls.Add(Me.lblPressAccel1Reading2)
        Me.pnlPressAccel1.Controls.Add(Me.lblPressAccel1Reading1)
        Me.pnlPressAccel1.Controls.Add(Me.lblPressAccel)
        Me.pnlPressAccel1.Location = New System.Drawing.Point(5, 3)
        Me.pnlPressAccel1.Name = "pnlPressAccel1"
        Me.pnlPressAccel1.Size = New System.Drawing.Size(177, 143)
        Me.pnlPressAccel1.TabIndex = 0
        '
        'lblPressAccel1Reading4
        '
        Me.lblPressAccel1Reading4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPressAccel1Reading4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressAccel1Reading4.Location = New System.Drawing.Point(1, 113)
        Me.lblPressAccel1Reading4.Name = "lblPressAccel1Reading4"
        Me.lblPressAccel1Reading4.Size = New System.Drawing.Size(170, 18)
        Me.lblPressAccel1Reading4.TabIndex = 4
        Me.lblPressAccel1Reading4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPressAccel1Reading3
        '
        Me.lblPressAccel1Reading3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPressAccel1Reading3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressAccel1Reading3.Location = New System.Drawing.Point(1, 86)
        Me.lblPressAccel1Reading3.Name = "lblPressAccel1Reading3"
        Me.lblPressAccel1Reading3.Size = New System.Drawing.Size(170, 18)
        Me.lblPressAccel1Reading3.TabIndex = 3
        Me.lblPressAccel1Reading3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPressAccel1Reading2
        '
        Me.lblPressAccel1Reading2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPressAccel1Reading2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressAccel1Reading2.Location = New System.Drawing.Point(1, 58)
        Me.lblPressAccel1Reading2.Name = "lblPressAccel1Reading2"
        Me.lblPressAccel1Reading2.Size = New System.Drawing.Size(170, 18)
        Me.lblPressAccel1Reading2.TabIndex = 2
        Me.lblPressAccel1Reading2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPressAccel1Reading1
        '
        Me.lblPressAccel1Reading1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPressAccel1Reading1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressAccel1Reading1.Location = New System.Drawing.Point(1, 30)
        Me.lblPressAccel1Reading1.Name = "lblPressAccel1Reading1"
        Me.lblPressAccel1Reading1.Size = New System.Drawing.Size(170, 18)
        Me.lblPressAccel1Reading1.TabIndex = 1
        Me.lblPressAccel1Reading1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPressAccel
        '
        Me.lblPressAccel.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPressAccel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPressAccel.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPressAccel.Location = New System.Drawing.Point(-1, -1)
        Me.lblPressAccel.Name = "lblPressAccel"
        Me.lblPressAccel.Size = New System.Drawing.Size(174, 23)
        Me.lblPressAccel.TabIndex = 0
        Me.lblPressAccel.Text = "Pressure / Accel. 1"
        Me.lblPressAccel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlProcedures
        '
        Me.pnlProcedures.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlProcedures.Controls.Add(Me.btnCalibrate_Accel_Only)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel4)
        Me.pnlProcedures.Controls.Add(Me.btnCalibrate)
        Me.pnlProcedures.Controls.Add(Me.btnCalibrate_HS_Only)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel8)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel7)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel6)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel5)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel3)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel2)
        Me.pnlProcedures.Controls.Add(Me.btnRadioModel1)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration3_Next)
        Me.pnlProcedures.Controls.Add(Me.btnLF_Up)
        Me.pnlProcedures.Controls.Add(Me.btnRR_Dn)
        Me.pnlProcedures.Controls.Add(Me.btnLF_Dn)
        Me.pnlProcedures.Controls.Add(Me.btnDiagnostics_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalDiagDone)
        Me.pnlProcedures.Controls.Add(Me.btnDiagnosticHS_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration21_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU20_Back)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppCheckPS_Back)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppReadModelNumber_Next)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppReadModelNumber_Back)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppGetAllFaults_Next)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppGetAllFaults_Back)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppIgnitionOn_Next)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppIgnitionOn_Back)
        Me.pnlProcedures.Controls.Add(Me.btnStartApp_Next)
        Me.pnlProcedures.Controls.Add(Me.btnStartApp_Quit)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration18_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration16_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration15_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration13_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration12_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration11_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration10_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration8_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration7_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration5_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration4_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration2_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration0_No)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration0_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration9_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration8_Back)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
    End Sub
#End Region
End Class
