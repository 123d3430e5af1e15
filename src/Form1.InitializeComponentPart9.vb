Partial Public Class Form1
	Inherits System.Windows.Forms.Form


#Region "Method InitializeComponentPart9"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
		'
		'btnRR_Up
		'
		btnRR_Up.Size = New System.Drawing.Size(45, 40)
		btnRR_Up.TabIndex = 358
		btnRR_Up.Text = "RR UP"
		btnRR_Up.Visible = False
		'
		'btnRF_Dn
		'
		btnRF_Dn.BackColor = System.Drawing.Color.Red
		btnRF_Dn.Enabled = False
		btnRF_Dn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnRF_Dn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnRF_Dn.ForeColor = System.Drawing.Color.White
		btnRF_Dn.Location = New System.Drawing.Point(52, 376)
		btnRF_Dn.Name = "btnRF_Dn"
		btnRF_Dn.Size = New System.Drawing.Size(45, 40)
		btnRF_Dn.TabIndex = 355
		btnRF_Dn.Text = "RF DN"
		btnRF_Dn.Visible = False
		'
		'btnLR_Dn
		'
		btnLR_Dn.BackColor = System.Drawing.Color.Red
		btnLR_Dn.Enabled = False
		btnLR_Dn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnLR_Dn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnLR_Dn.ForeColor = System.Drawing.Color.White
		btnLR_Dn.Location = New System.Drawing.Point(100, 376)
		btnLR_Dn.Name = "btnLR_Dn"
		btnLR_Dn.Size = New System.Drawing.Size(45, 40)
		btnLR_Dn.TabIndex = 357
		btnLR_Dn.Text = "LR DN"
		btnLR_Dn.Visible = False
		'
		'btnRR
		'
		btnRR.BackColor = System.Drawing.Color.White
		btnRR.Enabled = False
		btnRR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnRR.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnRR.Location = New System.Drawing.Point(149, 406)
		btnRR.Name = "btnRR"
		btnRR.Size = New System.Drawing.Size(45, 33)
		btnRR.TabIndex = 344
		btnRR.Text = "RR"
		btnRR.Visible = False
		'
		'btnLR
		'
		btnLR.BackColor = System.Drawing.Color.White
		btnLR.Enabled = False
		btnLR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnLR.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnLR.Location = New System.Drawing.Point(100, 406)
		btnLR.Name = "btnLR"
		btnLR.Size = New System.Drawing.Size(45, 33)
		btnLR.TabIndex = 343
		btnLR.Text = "LR"
		btnLR.Visible = False
		'
		'btnRF
		'
		btnRF.BackColor = System.Drawing.Color.White
		btnRF.Enabled = False
		btnRF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnRF.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnRF.Location = New System.Drawing.Point(52, 406)
		btnRF.Name = "btnRF"
		btnRF.Size = New System.Drawing.Size(45, 33)
		btnRF.TabIndex = 345
		btnRF.Text = "RF"
		btnRF.Visible = False
		'
		'btnLF
		'
		btnLF.BackColor = System.Drawing.Color.White
		btnLF.Enabled = False
		btnLF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnLF.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnLF.Location = New System.Drawing.Point(4, 406)
		btnLF.Name = "btnLF"
		btnLF.Size = New System.Drawing.Size(45, 33)
		btnLF.TabIndex = 342
		btnLF.Text = "LF"
		btnLF.Visible = False
		'
		'btnPressureSensors
		'
		btnPressureSensors.BackColor = System.Drawing.Color.Red
		btnPressureSensors.Enabled = False
		btnPressureSensors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnPressureSensors.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnPressureSensors.ForeColor = System.Drawing.Color.White
		btnPressureSensors.Location = New System.Drawing.Point(23, 406)
		btnPressureSensors.Name = "btnPressureSensors"
		btnPressureSensors.Size = New System.Drawing.Size(152, 32)
		btnPressureSensors.TabIndex = 338
		btnPressureSensors.Text = "Pressure Sensors"
		btnPressureSensors.Visible = False
		'
		'btnAccelerometers
		'
		btnAccelerometers.BackColor = System.Drawing.Color.Red
		btnAccelerometers.Enabled = False
		btnAccelerometers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnAccelerometers.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnAccelerometers.ForeColor = System.Drawing.Color.White
		btnAccelerometers.Location = New System.Drawing.Point(23, 331)
		btnAccelerometers.Name = "btnAccelerometers"
		btnAccelerometers.Size = New System.Drawing.Size(152, 32)
		btnAccelerometers.TabIndex = 336
		btnAccelerometers.Text = "Accelerometers"
		btnAccelerometers.Visible = False
		'
		'btnHeightSensors
		'
		btnHeightSensors.BackColor = System.Drawing.Color.Red
		btnHeightSensors.Enabled = False
		btnHeightSensors.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnHeightSensors.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnHeightSensors.ForeColor = System.Drawing.Color.White
		btnHeightSensors.Location = New System.Drawing.Point(23, 368)
		btnHeightSensors.Name = "btnHeightSensors"
		btnHeightSensors.Size = New System.Drawing.Size(152, 32)
		btnHeightSensors.TabIndex = 337
		btnHeightSensors.Text = "Height Sensors"
		btnHeightSensors.Visible = False
		'
		'btnRaise
		'
		btnRaise.BackColor = System.Drawing.Color.Red
		btnRaise.Enabled = False
		btnRaise.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnRaise.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnRaise.ForeColor = System.Drawing.Color.White
		btnRaise.Location = New System.Drawing.Point(27, 331)
		btnRaise.Name = "btnRaise"
		btnRaise.Size = New System.Drawing.Size(144, 32)
		btnRaise.TabIndex = 54
		btnRaise.Text = "Raise"
		btnRaise.Visible = False
		'
		'btnCompressor
		'
		btnCompressor.BackColor = System.Drawing.Color.Red
		btnCompressor.Enabled = False
		btnCompressor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCompressor.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCompressor.ForeColor = System.Drawing.Color.White
		btnCompressor.Location = New System.Drawing.Point(27, 368)
		btnCompressor.Name = "btnCompressor"
		btnCompressor.Size = New System.Drawing.Size(144, 32)
		btnCompressor.TabIndex = 55
		btnCompressor.Text = "Compressor"
		btnCompressor.Visible = False
		'
		'btnInletValve
		'
		btnInletValve.BackColor = System.Drawing.Color.Red
		btnInletValve.Enabled = False
		btnInletValve.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnInletValve.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnInletValve.ForeColor = System.Drawing.Color.White
		btnInletValve.Location = New System.Drawing.Point(26, 368)
		btnInletValve.Name = "btnInletValve"
		btnInletValve.Size = New System.Drawing.Size(144, 32)
		btnInletValve.TabIndex = 53
		btnInletValve.Text = "Inlet Valve"
		btnInletValve.Visible = False
		'
		'btnAddAir
		'
		btnAddAir.BackColor = System.Drawing.Color.Red
		btnAddAir.Enabled = False
		btnAddAir.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnAddAir.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnAddAir.ForeColor = System.Drawing.Color.White
		btnAddAir.Location = New System.Drawing.Point(27, 368)
		btnAddAir.Name = "btnAddAir"
		btnAddAir.Size = New System.Drawing.Size(144, 32)
		btnAddAir.TabIndex = 52
		btnAddAir.Text = "Add Air"
		btnAddAir.Visible = False
		'
		'btnExhaust
		'
		btnExhaust.BackColor = System.Drawing.Color.Red
		btnExhaust.Enabled = False
		btnExhaust.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnExhaust.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnExhaust.ForeColor = System.Drawing.Color.White
		btnExhaust.Location = New System.Drawing.Point(26, 368)
		btnExhaust.Name = "btnExhaust"
		btnExhaust.Size = New System.Drawing.Size(144, 32)
		btnExhaust.TabIndex = 51
		btnExhaust.Text = "Exhaust"
		btnExhaust.Visible = False
		'
		'btnLower
		'
		btnLower.BackColor = System.Drawing.Color.Red
		btnLower.Enabled = False
		btnLower.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnLower.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnLower.ForeColor = System.Drawing.Color.White
		btnLower.Location = New System.Drawing.Point(27, 368)
		btnLower.Name = "btnLower"
		btnLower.Size = New System.Drawing.Size(144, 32)
		btnLower.TabIndex = 339
		btnLower.Text = "Lower"
		btnLower.Visible = False
		'
		'btnUp
		'
		btnUp.BackColor = System.Drawing.Color.White
		btnUp.Enabled = False
		btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnUp.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnUp.Location = New System.Drawing.Point(17, 405)
		btnUp.Name = "btnUp"
		btnUp.Size = New System.Drawing.Size(72, 33)
		btnUp.TabIndex = 348
		btnUp.Text = "Up"
		btnUp.Visible = False
		'
		'btnDown
		'
		btnDown.BackColor = System.Drawing.Color.White
		btnDown.Enabled = False
		btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnDown.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnDown.Location = New System.Drawing.Point(104, 405)
		btnDown.Name = "btnDown"
		btnDown.Size = New System.Drawing.Size(72, 33)
		btnDown.TabIndex = 349
		btnDown.Text = "Down"
		btnDown.Visible = False
		'
		'btnCalibration
		'
		btnCalibration.BackColor = System.Drawing.Color.White
		btnCalibration.Enabled = False
		btnCalibration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration.Location = New System.Drawing.Point(4, 453)
		btnCalibration.Name = "btnCalibration"
		btnCalibration.Size = New System.Drawing.Size(93, 33)
		btnCalibration.TabIndex = 341
		btnCalibration.Text = "Calibrate"
		btnCalibration.Visible = False
		'
		'btnDiagnostic
		'
		btnDiagnostic.BackColor = System.Drawing.Color.White
		btnDiagnostic.Enabled = False
		btnDiagnostic.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnDiagnostic.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnDiagnostic.Location = New System.Drawing.Point(101, 453)
		btnDiagnostic.Name = "btnDiagnostic"
		btnDiagnostic.Size = New System.Drawing.Size(93, 33)
		btnDiagnostic.TabIndex = 340
		btnDiagnostic.Text = "Diagnose"
		btnDiagnostic.Visible = False
		'
		'btnDiagnosticHS_Next
		'
		btnDiagnosticHS_Next.BackColor = System.Drawing.Color.White
		btnDiagnosticHS_Next.Enabled = False
		btnDiagnosticHS_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnDiagnosticHS_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnDiagnosticHS_Next.Location = New System.Drawing.Point(57, 453)
		btnDiagnosticHS_Next.Name = "btnDiagnosticHS_Next"
		btnDiagnosticHS_Next.Size = New System.Drawing.Size(85, 33)
		btnDiagnosticHS_Next.TabIndex = 347
		btnDiagnosticHS_Next.Text = "Next"
		btnDiagnosticHS_Next.Visible = False
		'
		'btnCalibration19_Next
		'
		btnCalibration19_Next.BackColor = System.Drawing.Color.White
		btnCalibration19_Next.Enabled = False
		btnCalibration19_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration19_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration19_Next.Location = New System.Drawing.Point(57, 453)
		btnCalibration19_Next.Name = "btnCalibration19_Next"
		btnCalibration19_Next.Size = New System.Drawing.Size(85, 33)
		btnCalibration19_Next.TabIndex = 334
		btnCalibration19_Next.Text = "Next"
		btnCalibration19_Next.Visible = False
		'
		'btnCalibration1_Next
		'
		btnCalibration1_Next.BackColor = System.Drawing.Color.White
		btnCalibration1_Next.Enabled = False
		btnCalibration1_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration1_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration1_Next.Location = New System.Drawing.Point(57, 453)
		btnCalibration1_Next.Name = "btnCalibration1_Next"
		btnCalibration1_Next.Size = New System.Drawing.Size(85, 33)
		btnCalibration1_Next.TabIndex = 333
		btnCalibration1_Next.Text = "Next"
		btnCalibration1_Next.Visible = False
		'
		'btnCalibration21_Next
		'
		btnCalibration21_Next.BackColor = System.Drawing.Color.White
		btnCalibration21_Next.Enabled = False
		btnCalibration21_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration21_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration21_Next.Location = New System.Drawing.Point(57, 453)
		btnCalibration21_Next.Name = "btnCalibration21_Next"
		btnCalibration21_Next.Size = New System.Drawing.Size(85, 33)
		btnCalibration21_Next.TabIndex = 331
		btnCalibration21_Next.Text = "Next"
		btnCalibration21_Next.Visible = False
		'
		'btnStartAppCheckPS_Next
		'
		btnStartAppCheckPS_Next.BackColor = System.Drawing.Color.White
		btnStartAppCheckPS_Next.Enabled = False
		btnStartAppCheckPS_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnStartAppCheckPS_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnStartAppCheckPS_Next.Location = New System.Drawing.Point(57, 453)
		btnStartAppCheckPS_Next.Name = "btnStartAppCheckPS_Next"
		btnStartAppCheckPS_Next.Size = New System.Drawing.Size(85, 33)
		btnStartAppCheckPS_Next.TabIndex = 329
		btnStartAppCheckPS_Next.Text = "Next"
		btnStartAppCheckPS_Next.Visible = False
		'
		'btnStartAppServiceMode_Retry
		'
		btnStartAppServiceMode_Retry.BackColor = System.Drawing.Color.White
		btnStartAppServiceMode_Retry.Enabled = False
		btnStartAppServiceMode_Retry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnStartAppServiceMode_Retry.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnStartAppServiceMode_Retry.Location = New System.Drawing.Point(6, 453)
		btnStartAppServiceMode_Retry.Name = "btnStartAppServiceMode_Retry"
		btnStartAppServiceMode_Retry.Size = New System.Drawing.Size(85, 33)
		btnStartAppServiceMode_Retry.TabIndex = 323
		btnStartAppServiceMode_Retry.Text = "Retry"
		btnStartAppServiceMode_Retry.Visible = False
		'
		'btnStartAppServiceMode_NewUnit
		'
		btnStartAppServiceMode_NewUnit.BackColor = System.Drawing.Color.White
		btnStartAppServiceMode_NewUnit.Enabled = False
		btnStartAppServiceMode_NewUnit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnStartAppServiceMode_NewUnit.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnStartAppServiceMode_NewUnit.Location = New System.Drawing.Point(107, 453)
		btnStartAppServiceMode_NewUnit.Name = "btnStartAppServiceMode_NewUnit"
		btnStartAppServiceMode_NewUnit.Size = New System.Drawing.Size(85, 33)
		btnStartAppServiceMode_NewUnit.TabIndex = 322
		btnStartAppServiceMode_NewUnit.Text = "New Unit"
		btnStartAppServiceMode_NewUnit.Visible = False
		'
		'btnD_HSOOR18_Yes
		'
		btnD_HSOOR18_Yes.BackColor = System.Drawing.Color.White
		btnD_HSOOR18_Yes.Enabled = False
		btnD_HSOOR18_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnD_HSOOR18_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnD_HSOOR18_Yes.Location = New System.Drawing.Point(6, 453)
		btnD_HSOOR18_Yes.Name = "btnD_HSOOR18_Yes"
		btnD_HSOOR18_Yes.Size = New System.Drawing.Size(85, 33)
		btnD_HSOOR18_Yes.TabIndex = 317
		btnD_HSOOR18_Yes.Text = "Yes"
		btnD_HSOOR18_Yes.Visible = False
		'
		'btnCalibration20_Yes
		'
		btnCalibration20_Yes.BackColor = System.Drawing.Color.White
		btnCalibration20_Yes.Enabled = False
		btnCalibration20_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration20_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration20_Yes.Location = New System.Drawing.Point(6, 453)
		btnCalibration20_Yes.Name = "btnCalibration20_Yes"
		btnCalibration20_Yes.Size = New System.Drawing.Size(85, 33)
		btnCalibration20_Yes.TabIndex = 295
		btnCalibration20_Yes.Text = "Yes"
		btnCalibration20_Yes.Visible = False
		'
		'btnCalibration17_Yes
		'
		btnCalibration17_Yes.BackColor = System.Drawing.Color.White
		btnCalibration17_Yes.Enabled = False
		btnCalibration17_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration17_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration17_Yes.Location = New System.Drawing.Point(6, 453)
		btnCalibration17_Yes.Name = "btnCalibration17_Yes"
		btnCalibration17_Yes.Size = New System.Drawing.Size(85, 33)
		btnCalibration17_Yes.TabIndex = 294
		btnCalibration17_Yes.Text = "Yes"
		btnCalibration17_Yes.Visible = False
		'
		'btnCalibration14_Yes
		'
		btnCalibration14_Yes.BackColor = System.Drawing.Color.White
		btnCalibration14_Yes.Enabled = False
		btnCalibration14_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration14_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration14_Yes.Location = New System.Drawing.Point(6, 453)
		btnCalibration14_Yes.Name = "btnCalibration14_Yes"
		btnCalibration14_Yes.Size = New System.Drawing.Size(85, 33)
		btnCalibration14_Yes.TabIndex = 293
		btnCalibration14_Yes.Text = "Yes"
		btnCalibration14_Yes.Visible = False
		'
		'btnCalibration9_Yes
		'
		btnCalibration9_Yes.BackColor = System.Drawing.Color.White
		btnCalibration9_Yes.Enabled = False
		btnCalibration9_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration9_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration9_Yes.Location = New System.Drawing.Point(6, 453)
		btnCalibration9_Yes.Name = "btnCalibration9_Yes"
		btnCalibration9_Yes.Size = New System.Drawing.Size(85, 33)
		btnCalibration9_Yes.TabIndex = 292
		btnCalibration9_Yes.Text = "Yes"
		btnCalibration9_Yes.Visible = False
		'
		'btnCalibration6_Yes
		'
		btnCalibration6_Yes.BackColor = System.Drawing.Color.White
		btnCalibration6_Yes.Enabled = False
		btnCalibration6_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration6_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration6_Yes.Location = New System.Drawing.Point(6, 453)
		btnCalibration6_Yes.Name = "btnCalibration6_Yes"
		btnCalibration6_Yes.Size = New System.Drawing.Size(85, 33)
		btnCalibration6_Yes.TabIndex = 291
		btnCalibration6_Yes.Text = "Yes"
		btnCalibration6_Yes.Visible = False
		'
		'btnCalibration20_No
		'
		btnCalibration20_No.BackColor = System.Drawing.Color.White
		btnCalibration20_No.Enabled = False
		btnCalibration20_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration20_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration20_No.Location = New System.Drawing.Point(107, 453)
		btnCalibration20_No.Name = "btnCalibration20_No"
		btnCalibration20_No.Size = New System.Drawing.Size(85, 33)
		btnCalibration20_No.TabIndex = 302
		btnCalibration20_No.Text = "No"
		btnCalibration20_No.Visible = False
		'
		'btnCalibration17_No
		'
		btnCalibration17_No.BackColor = System.Drawing.Color.White
		btnCalibration17_No.Enabled = False
		btnCalibration17_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration17_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration17_No.Location = New System.Drawing.Point(107, 453)
		btnCalibration17_No.Name = "btnCalibration17_No"
		btnCalibration17_No.Size = New System.Drawing.Size(85, 33)
		btnCalibration17_No.TabIndex = 301
		btnCalibration17_No.Text = "No"
		btnCalibration17_No.Visible = False
		'
		'btnCalibration14_No
		'
		btnCalibration14_No.BackColor = System.Drawing.Color.White
		btnCalibration14_No.Enabled = False
		btnCalibration14_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration14_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration14_No.Location = New System.Drawing.Point(107, 453)
		btnCalibration14_No.Name = "btnCalibration14_No"
		btnCalibration14_No.Size = New System.Drawing.Size(85, 33)
		btnCalibration14_No.TabIndex = 300
		btnCalibration14_No.Text = "No"
		btnCalibration14_No.Visible = False
		'
		'btnCalibration9_No
		'
		btnCalibration9_No.BackColor = System.Drawing.Color.White
		btnCalibration9_No.Enabled = False
		btnCalibration9_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration9_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration9_No.Location = New System.Drawing.Point(107, 453)
		btnCalibration9_No.Name = "btnCalibration9_No"
		btnCalibration9_No.Size = New System.Drawing.Size(85, 33)
		btnCalibration9_No.TabIndex = 299
		btnCalibration9_No.Text = "No"
		btnCalibration9_No.Visible = False
		'
		'btnCalibration6_No
		'
		btnCalibration6_No.BackColor = System.Drawing.Color.White
		btnCalibration6_No.Enabled = False
		btnCalibration6_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		btnCalibration6_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		btnCalibration6_No.Location = New System.Drawing.Point(107, 453)
		btnCalibration6_No.Name = "btnCalibration6_No"
		btnCalibration6_No.Size = New System.Drawing.Size(85, 33)
		btnCalibration6_No.TabIndex = 298
		btnCalibration6_No.Text = "No"
		btnCalibration6_No.Visible = False
		'
		'PictureBox1
		'
		PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
		PictureBox1.Location = New System.Drawing.Point(16, 560)
		PictureBox1.Name = "PictureBox1"
		PictureBox1.Size = New System.Drawing.Size(760, 96)
		PictureBox1.TabIndex = 5
		PictureBox1.TabStop = False
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.AutoScroll = True
		Me.BackColor = System.Drawing.Color.FromArgb(CType(210, Byte), CType(218, Byte), CType(229, Byte))
		Me.ClientSize = New System.Drawing.Size(792, 666)
		Me.Controls.Add(PictureBox1)
		Me.Controls.Add(pnlProcedures)
		Me.Controls.Add(pnlHelp)
		Me.Controls.Add(pnlReadings)
		Me.Controls.Add(picLogo)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.MaximumSize = New System.Drawing.Size(800, 700)
		Me.Name = "Form1"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		pnlHelp.ResumeLayout(False)
		CType(webBrowser, System.ComponentModel.ISupportInitialize).EndInit()
		pnlReadings.ResumeLayout(False)
		pnlHeightSensors.ResumeLayout(False)
		pnlAccel2.ResumeLayout(False)
		pnlPressAccel1.ResumeLayout(False)
		pnlProcedures.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
