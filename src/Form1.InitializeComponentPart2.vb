Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.pnlProcedures.Controls.Add(Me.btnCalibration7_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration6_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration5_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration4_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration3_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration20_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration2_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration19_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration18_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration17_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration16_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration15_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration14_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration13_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration12_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration1_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration0_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration11_Back)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration10_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR15_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR14_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR13_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR12_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR11_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR10_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR9_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR8_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR7_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR6_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR5_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR4_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR3_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR2_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR1_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR0_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR12_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR9_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR7_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR5_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR3_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR1_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR0_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR15_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR14_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR13_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR11_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR10_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR8_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR6_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR4_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR2_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR12_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR9_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR7_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR5_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR3_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR1_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_AOOR0_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR19_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR17_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR13_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR12_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR9_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR8_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR6_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR5_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR2_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR0_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR19_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR16_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR15_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR14_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR11_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR10_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR7_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR4_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR3_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR1_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR18_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR17_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR13_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR12_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR9_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR8_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR6_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR5_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR2_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR0_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR0_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR18_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR19_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR17_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR15_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR16_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR14_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR13_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR12_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR11_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR10_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR9_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR8_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR7_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR6_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR5_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR4_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR3_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR2_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR1_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD9_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD8_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD7_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD6_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD5_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD4_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD3_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD2_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD19_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD18_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD17_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD16_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD15_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD14_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD13_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD12_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD11_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD10_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD1_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD0_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD18_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD13_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD12_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD10_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD7_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD4_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD2_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD0_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD9_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD8_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD6_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD5_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD3_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD1_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD19_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD17_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD16_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD15_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD14_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD11_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD7_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD18_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD13_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD4_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD2_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD12_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD0_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMD10_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU9_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU0_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU1_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU10_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU11_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU12_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU13_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU14_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU15_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU16_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU17_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU18_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU19_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU2_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU21_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU22_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU23_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU24_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU25_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU26_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU27_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU28_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU29_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU3_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU4_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU5_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU6_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU7_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU8_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU23_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU22_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU21_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU20_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU12_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU10_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU9_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU7_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU18_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU17_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU6_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU13_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU2_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU1_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU29_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU28_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU27_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU26_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU25_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU24_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU15_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU14_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU11_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU8_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU5_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU3_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU19_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU16_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU0_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU4_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU23_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU13_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU10_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU9_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU7_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU22_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU21_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU20_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU18_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU6_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU2_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU17_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU12_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_PSNMU1_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU9_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU8_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU6_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU5_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU19_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU17_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU16_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU15_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU14_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU3_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU11_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU1_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU1_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU3_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU5_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU8_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU9_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU11_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU14_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU15_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU16_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU17_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU19_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU6_Next)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU4_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU7_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU7_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU7_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU4_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU4_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU10_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU18_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU18_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU13_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU13_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU13_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU12_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU12_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU12_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU18_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU2_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU2_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU2_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU10_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU10_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU0_Back)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU0_No)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSNMU0_Yes)
        Me.pnlProcedures.Controls.Add(Me.lblProcedure)
        Me.pnlProcedures.Controls.Add(Me.lblProcedureTitle)
        Me.pnlProcedures.Controls.Add(Me.btnRF_Up)
        Me.pnlProcedures.Controls.Add(Me.btnLR_Up)
        Me.pnlProcedures.Controls.Add(Me.btnRR_Up)
        Me.pnlProcedures.Controls.Add(Me.btnRF_Dn)
        Me.pnlProcedures.Controls.Add(Me.btnLR_Dn)
        Me.pnlProcedures.Controls.Add(Me.btnRR)
        Me.pnlProcedures.Controls.Add(Me.btnLR)
        Me.pnlProcedures.Controls.Add(Me.btnRF)
        Me.pnlProcedures.Controls.Add(Me.btnLF)
        Me.pnlProcedures.Controls.Add(Me.btnPressureSensors)
        Me.pnlProcedures.Controls.Add(Me.btnAccelerometers)
        Me.pnlProcedures.Controls.Add(Me.btnHeightSensors)
        Me.pnlProcedures.Controls.Add(Me.btnRaise)
        Me.pnlProcedures.Controls.Add(Me.btnCompressor)
        Me.pnlProcedures.Controls.Add(Me.btnInletValve)
        Me.pnlProcedures.Controls.Add(Me.btnAddAir)
        Me.pnlProcedures.Controls.Add(Me.btnExhaust)
        Me.pnlProcedures.Controls.Add(Me.btnLower)
        Me.pnlProcedures.Controls.Add(Me.btnUp)
        Me.pnlProcedures.Controls.Add(Me.btnDown)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration)
        Me.pnlProcedures.Controls.Add(Me.btnDiagnostic)
        Me.pnlProcedures.Controls.Add(Me.btnDiagnosticHS_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration19_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration1_Next)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration21_Next)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppCheckPS_Next)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppServiceMode_Retry)
        Me.pnlProcedures.Controls.Add(Me.btnStartAppServiceMode_NewUnit)
        Me.pnlProcedures.Controls.Add(Me.btnD_HSOOR18_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration20_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration17_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration14_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration9_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration6_Yes)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration20_No)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration17_No)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration14_No)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration9_No)
        Me.pnlProcedures.Controls.Add(Me.btnCalibration6_No)
        Me.pnlProcedures.Location = New System.Drawing.Point(8, 8)
        Me.pnlProcedures.Name = "pnlProcedures"
        Me.pnlProcedures.Size = New System.Drawing.Size(200, 537)
        Me.pnlProcedures.TabIndex = 4
        Me.btnCalibrate_Accel_Only.BackColor = System.Drawing.Color.Red
        Me.btnCalibrate_Accel_Only.Enabled = False
        Me.btnCalibrate_Accel_Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibrate_Accel_Only.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibrate_Accel_Only.ForeColor = System.Drawing.Color.White
        Me.btnCalibrate_Accel_Only.Location = New System.Drawing.Point(24, 408)
        Me.btnCalibrate_Accel_Only.Name = "btnCalibrate_Accel_Only"
        Me.btnCalibrate_Accel_Only.Size = New System.Drawing.Size(144, 40)
        Me.btnCalibrate_Accel_Only.TabIndex = 370
        Me.btnCalibrate_Accel_Only.Text = "Calibrate Accelerometer Only"
        Me.btnCalibrate_Accel_Only.Visible = False
        Me.btnRadioModel4.Location = New System.Drawing.Point(8, 416)
        Me.btnRadioModel4.Name = "btnRadioModel4"
        Me.btnRadioModel4.Size = New System.Drawing.Size(120, 32)
        Me.btnRadioModel4.TabIndex = 364
        Me.btnRadioModel4.Text = """Calibrate Horizon Leveling Only"""
        Me.btnCalibrate.BackColor = System.Drawing.Color.Red
        Me.btnCalibrate.Enabled = False
        Me.btnCalibrate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibrate.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibrate.ForeColor = System.Drawing.Color.White
        Me.btnCalibrate.Location = New System.Drawing.Point(24, 320)
        Me.btnCalibrate.Name = "btnCalibrate"
        Me.btnCalibrate.Size = New System.Drawing.Size(144, 32)
        Me.btnCalibrate.TabIndex = 335
        Me.btnCalibrate.Text = "Calibrate Whole Vehicle"
        Me.btnCalibrate.Visible = False
        Me.btnCalibrate_HS_Only.BackColor = System.Drawing.Color.Red
        Me.btnCalibrate_HS_Only.Enabled = False
        Me.btnCalibrate_HS_Only.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibrate_HS_Only.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibrate_HS_Only.ForeColor = System.Drawing.Color.White
        Me.btnCalibrate_HS_Only.Location = New System.Drawing.Point(24, 360)
        Me.btnCalibrate_HS_Only.Name = "btnCalibrate_HS_Only"
        Me.btnCalibrate_HS_Only.Size = New System.Drawing.Size(144, 40)
        Me.btnCalibrate_HS_Only.TabIndex = 369
        Me.btnCalibrate_HS_Only.Text = "Calibrate Height Sensors Only"
        Me.btnCalibrate_HS_Only.Visible = False
        Me.btnRadioModel8.Location = New System.Drawing.Point(104, 424)
        Me.btnRadioModel8.Name = "btnRadioModel8"
        Me.btnRadioModel8.Size = New System.Drawing.Size(80, 24)
        Me.btnRadioModel8.TabIndex = 368
        Me.btnRadioModel8.Text = "Model 8"
        Me.btnRadioModel7.Location = New System.Drawing.Point(104, 392)
        Me.btnRadioModel7.Name = "btnRadioModel7"
        Me.btnRadioModel7.Size = New System.Drawing.Size(80, 24)
        Me.btnRadioModel7.TabIndex = 367
        Me.btnRadioModel7.Text = "Model 7"
        Me.btnRadioModel6.Location = New System.Drawing.Point(104, 360)
        Me.btnRadioModel6.Name = "btnRadioModel6"
        Me.btnRadioModel6.Size = New System.Drawing.Size(80, 24)
        Me.btnRadioModel6.TabIndex = 366
        Me.btnRadioModel6.Text = "Model 6"
        Me.btnRadioModel5.Location = New System.Drawing.Point(104, 328)
        Me.btnRadioModel5.Name = "btnRadioModel5"
        Me.btnRadioModel5.Size = New System.Drawing.Size(80, 24)
        Me.btnRadioModel5.TabIndex = 365
        Me.btnRadioModel5.Text = "Model 5"
        Me.btnRadioModel3.Location = New System.Drawing.Point(8, 384)
        Me.btnRadioModel3.Name = "btnRadioModel3"
        Me.btnRadioModel3.Size = New System.Drawing.Size(80, 24)
        Me.btnRadioModel3.TabIndex = 363
        Me.btnRadioModel3.Text = "Sceptor"
        Me.btnRadioModel2.Location = New System.Drawing.Point(8, 352)
        Me.btnRadioModel2.Name = "btnRadioModel2"
        Me.btnRadioModel2.Size = New System.Drawing.Size(80, 24)
        Me.btnRadioModel2.TabIndex = 362
        Me.btnRadioModel2.Text = "Winsor"
        Me.btnRadioModel1.Checked = True
        Me.btnRadioModel1.Location = New System.Drawing.Point(8, 320)
        Me.btnRadioModel1.Name = "btnRadioModel1"
        Me.btnRadioModel1.Size = New System.Drawing.Size(80, 24)
        Me.btnRadioModel1.TabIndex = 361
        Me.btnRadioModel1.TabStop = True
        Me.btnRadioModel1.Text = "Imperial"
        Me.btnCalibration3_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration3_Next.Enabled = False
        Me.btnCalibration3_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration3_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration3_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration3_Next.Name = "btnCalibration3_Next"
        Me.btnCalibration3_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration3_Next.TabIndex = 360
        Me.btnCalibration3_Next.Text = "Next"
        Me.btnCalibration3_Next.Visible = False
        Me.btnLF_Up.BackColor = System.Drawing.Color.Red
        Me.btnLF_Up.Enabled = False
        Me.btnLF_Up.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLF_Up.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLF_Up.ForeColor = System.Drawing.Color.White
        Me.btnLF_Up.Location = New System.Drawing.Point(4, 328)
        Me.btnLF_Up.Name = "btnLF_Up"
        Me.btnLF_Up.Size = New System.Drawing.Size(45, 40)
        Me.btnLF_Up.TabIndex = 352
        Me.btnLF_Up.Text = "LF UP"
        Me.btnLF_Up.Visible = False
        Me.btnRR_Dn.BackColor = System.Drawing.Color.Red
        Me.btnRR_Dn.Enabled = False
        Me.btnRR_Dn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRR_Dn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRR_Dn.ForeColor = System.Drawing.Color.White
        Me.btnRR_Dn.Location = New System.Drawing.Point(148, 376)
        Me.btnRR_Dn.Name = "btnRR_Dn"
        Me.btnRR_Dn.Size = New System.Drawing.Size(45, 40)
        Me.btnRR_Dn.TabIndex = 359
        Me.btnRR_Dn.Text = "RR DN"
        Me.btnRR_Dn.Visible = False
        Me.btnLF_Dn.BackColor = System.Drawing.Color.Red
        Me.btnLF_Dn.Enabled = False
        Me.btnLF_Dn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLF_Dn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLF_Dn.ForeColor = System.Drawing.Color.White
        Me.btnLF_Dn.Location = New System.Drawing.Point(4, 376)
        Me.btnLF_Dn.Name = "btnLF_Dn"
        Me.btnLF_Dn.Size = New System.Drawing.Size(45, 40)
        Me.btnLF_Dn.TabIndex = 353
        Me.btnLF_Dn.Text = "LF DN"
        Me.btnLF_Dn.Visible = False
        Me.btnDiagnostics_Back.BackColor = System.Drawing.Color.White
        Me.btnDiagnostics_Back.Enabled = False
        Me.btnDiagnostics_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiagnostics_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiagnostics_Back.Location = New System.Drawing.Point(56, 496)
        Me.btnDiagnostics_Back.Name = "btnDiagnostics_Back"
        Me.btnDiagnostics_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnDiagnostics_Back.TabIndex = 351
        Me.btnDiagnostics_Back.Text = "Back"
        Me.btnDiagnostics_Back.Visible = False
        Me.btnCalDiagDone.BackColor = System.Drawing.Color.White
        Me.btnCalDiagDone.Enabled = False
        Me.btnCalDiagDone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalDiagDone.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalDiagDone.Location = New System.Drawing.Point(56, 496)
        Me.btnCalDiagDone.Name = "btnCalDiagDone"
        Me.btnCalDiagDone.Size = New System.Drawing.Size(85, 33)
        Me.btnCalDiagDone.TabIndex = 350
        Me.btnCalDiagDone.Text = "Done"
        Me.btnCalDiagDone.Visible = False
        Me.btnDiagnosticHS_Back.BackColor = System.Drawing.Color.White
        Me.btnDiagnosticHS_Back.Enabled = False
        Me.btnDiagnosticHS_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiagnosticHS_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiagnosticHS_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnDiagnosticHS_Back.Name = "btnDiagnosticHS_Back"
        Me.btnDiagnosticHS_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnDiagnosticHS_Back.TabIndex = 346
        Me.btnDiagnosticHS_Back.Text = "Back"
        Me.btnDiagnosticHS_Back.Visible = False
        Me.btnCalibration21_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration21_Back.Enabled = False
        Me.btnCalibration21_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration21_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration21_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration21_Back.Name = "btnCalibration21_Back"
        Me.btnCalibration21_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration21_Back.TabIndex = 332
        Me.btnCalibration21_Back.Text = "Back"
        Me.btnCalibration21_Back.Visible = False
        Me.btnD_PSNMU20_Back.BackColor = System.Drawing.Color.White
        Me.btnD_PSNMU20_Back.Enabled = False
        Me.btnD_PSNMU20_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_PSNMU20_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_PSNMU20_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_PSNMU20_Back.Name = "btnD_PSNMU20_Back"
        Me.btnD_PSNMU20_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_PSNMU20_Back.TabIndex = 330
        Me.btnD_PSNMU20_Back.Text = "Back"
        Me.btnD_PSNMU20_Back.Visible = False
        Me.btnStartAppCheckPS_Back.BackColor = System.Drawing.Color.White
        Me.btnStartAppCheckPS_Back.Enabled = False
        Me.btnStartAppCheckPS_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartAppCheckPS_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
