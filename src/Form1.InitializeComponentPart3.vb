Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'btnStartAppCheckPS_Back
        '
        Me.btnStartAppCheckPS_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnStartAppCheckPS_Back.Name = "btnStartAppCheckPS_Back"
        Me.btnStartAppCheckPS_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnStartAppCheckPS_Back.TabIndex = 328
        Me.btnStartAppCheckPS_Back.Text = "Back"
        Me.btnStartAppCheckPS_Back.Visible = False
        '
        'btnStartAppReadModelNumber_Next
        '
        Me.btnStartAppReadModelNumber_Next.BackColor = System.Drawing.Color.White
        Me.btnStartAppReadModelNumber_Next.Enabled = False
        Me.btnStartAppReadModelNumber_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartAppReadModelNumber_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartAppReadModelNumber_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnStartAppReadModelNumber_Next.Name = "btnStartAppReadModelNumber_Next"
        Me.btnStartAppReadModelNumber_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnStartAppReadModelNumber_Next.TabIndex = 327
        Me.btnStartAppReadModelNumber_Next.Text = "Next"
        Me.btnStartAppReadModelNumber_Next.Visible = False
        '
        'btnStartAppReadModelNumber_Back
        '
        Me.btnStartAppReadModelNumber_Back.BackColor = System.Drawing.Color.White
        Me.btnStartAppReadModelNumber_Back.Enabled = False
        Me.btnStartAppReadModelNumber_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartAppReadModelNumber_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartAppReadModelNumber_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnStartAppReadModelNumber_Back.Name = "btnStartAppReadModelNumber_Back"
        Me.btnStartAppReadModelNumber_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnStartAppReadModelNumber_Back.TabIndex = 326
        Me.btnStartAppReadModelNumber_Back.Text = "Back"
        Me.btnStartAppReadModelNumber_Back.Visible = False
        '
        'btnStartAppGetAllFaults_Next
        '
        Me.btnStartAppGetAllFaults_Next.BackColor = System.Drawing.Color.White
        Me.btnStartAppGetAllFaults_Next.Enabled = False
        Me.btnStartAppGetAllFaults_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartAppGetAllFaults_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartAppGetAllFaults_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnStartAppGetAllFaults_Next.Name = "btnStartAppGetAllFaults_Next"
        Me.btnStartAppGetAllFaults_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnStartAppGetAllFaults_Next.TabIndex = 325
        Me.btnStartAppGetAllFaults_Next.Text = "Next"
        Me.btnStartAppGetAllFaults_Next.Visible = False
        '
        'btnStartAppGetAllFaults_Back
        '
        Me.btnStartAppGetAllFaults_Back.BackColor = System.Drawing.Color.White
        Me.btnStartAppGetAllFaults_Back.Enabled = False
        Me.btnStartAppGetAllFaults_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartAppGetAllFaults_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartAppGetAllFaults_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnStartAppGetAllFaults_Back.Name = "btnStartAppGetAllFaults_Back"
        Me.btnStartAppGetAllFaults_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnStartAppGetAllFaults_Back.TabIndex = 324
        Me.btnStartAppGetAllFaults_Back.Text = "Back"
        Me.btnStartAppGetAllFaults_Back.Visible = False
        '
        'btnStartAppIgnitionOn_Next
        '
        Me.btnStartAppIgnitionOn_Next.BackColor = System.Drawing.Color.White
        Me.btnStartAppIgnitionOn_Next.Enabled = False
        Me.btnStartAppIgnitionOn_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartAppIgnitionOn_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartAppIgnitionOn_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnStartAppIgnitionOn_Next.Name = "btnStartAppIgnitionOn_Next"
        Me.btnStartAppIgnitionOn_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnStartAppIgnitionOn_Next.TabIndex = 321
        Me.btnStartAppIgnitionOn_Next.Text = "Next"
        Me.btnStartAppIgnitionOn_Next.Visible = False
        '
        'btnStartAppIgnitionOn_Back
        '
        Me.btnStartAppIgnitionOn_Back.BackColor = System.Drawing.Color.White
        Me.btnStartAppIgnitionOn_Back.Enabled = False
        Me.btnStartAppIgnitionOn_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartAppIgnitionOn_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartAppIgnitionOn_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnStartAppIgnitionOn_Back.Name = "btnStartAppIgnitionOn_Back"
        Me.btnStartAppIgnitionOn_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnStartAppIgnitionOn_Back.TabIndex = 320
        Me.btnStartAppIgnitionOn_Back.Text = "Back"
        Me.btnStartAppIgnitionOn_Back.Visible = False
        '
        'btnStartApp_Next
        '
        Me.btnStartApp_Next.BackColor = System.Drawing.Color.White
        Me.btnStartApp_Next.Enabled = False
        Me.btnStartApp_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartApp_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartApp_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnStartApp_Next.Name = "btnStartApp_Next"
        Me.btnStartApp_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnStartApp_Next.TabIndex = 319
        Me.btnStartApp_Next.Text = "Next"
        Me.btnStartApp_Next.Visible = False
        '
        'btnStartApp_Quit
        '
        Me.btnStartApp_Quit.BackColor = System.Drawing.Color.White
        Me.btnStartApp_Quit.Enabled = False
        Me.btnStartApp_Quit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartApp_Quit.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartApp_Quit.Location = New System.Drawing.Point(57, 493)
        Me.btnStartApp_Quit.Name = "btnStartApp_Quit"
        Me.btnStartApp_Quit.Size = New System.Drawing.Size(85, 33)
        Me.btnStartApp_Quit.TabIndex = 318
        Me.btnStartApp_Quit.Text = "Quit"
        Me.btnStartApp_Quit.Visible = False
        '
        'btnCalibration18_Next
        '
        Me.btnCalibration18_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration18_Next.Enabled = False
        Me.btnCalibration18_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration18_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration18_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration18_Next.Name = "btnCalibration18_Next"
        Me.btnCalibration18_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration18_Next.TabIndex = 314
        Me.btnCalibration18_Next.Text = "Next"
        Me.btnCalibration18_Next.Visible = False
        '
        'btnCalibration16_Next
        '
        Me.btnCalibration16_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration16_Next.Enabled = False
        Me.btnCalibration16_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration16_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration16_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration16_Next.Name = "btnCalibration16_Next"
        Me.btnCalibration16_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration16_Next.TabIndex = 313
        Me.btnCalibration16_Next.Text = "Next"
        Me.btnCalibration16_Next.Visible = False
        '
        'btnCalibration15_Next
        '
        Me.btnCalibration15_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration15_Next.Enabled = False
        Me.btnCalibration15_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration15_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration15_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration15_Next.Name = "btnCalibration15_Next"
        Me.btnCalibration15_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration15_Next.TabIndex = 312
        Me.btnCalibration15_Next.Text = "Next"
        Me.btnCalibration15_Next.Visible = False
        '
        'btnCalibration13_Next
        '
        Me.btnCalibration13_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration13_Next.Enabled = False
        Me.btnCalibration13_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration13_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration13_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration13_Next.Name = "btnCalibration13_Next"
        Me.btnCalibration13_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration13_Next.TabIndex = 311
        Me.btnCalibration13_Next.Text = "Next"
        Me.btnCalibration13_Next.Visible = False
        '
        'btnCalibration12_Next
        '
        Me.btnCalibration12_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration12_Next.Enabled = False
        Me.btnCalibration12_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration12_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration12_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration12_Next.Name = "btnCalibration12_Next"
        Me.btnCalibration12_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration12_Next.TabIndex = 310
        Me.btnCalibration12_Next.Text = "Next"
        Me.btnCalibration12_Next.Visible = False
        '
        'btnCalibration11_Next
        '
        Me.btnCalibration11_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration11_Next.Enabled = False
        Me.btnCalibration11_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration11_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration11_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration11_Next.Name = "btnCalibration11_Next"
        Me.btnCalibration11_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration11_Next.TabIndex = 309
        Me.btnCalibration11_Next.Text = "Next"
        Me.btnCalibration11_Next.Visible = False
        '
        'btnCalibration10_Next
        '
        Me.btnCalibration10_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration10_Next.Enabled = False
        Me.btnCalibration10_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration10_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration10_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration10_Next.Name = "btnCalibration10_Next"
        Me.btnCalibration10_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration10_Next.TabIndex = 308
        Me.btnCalibration10_Next.Text = "Next"
        Me.btnCalibration10_Next.Visible = False
        '
        'btnCalibration8_Next
        '
        Me.btnCalibration8_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration8_Next.Enabled = False
        Me.btnCalibration8_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration8_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration8_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration8_Next.Name = "btnCalibration8_Next"
        Me.btnCalibration8_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration8_Next.TabIndex = 307
        Me.btnCalibration8_Next.Text = "Next"
        Me.btnCalibration8_Next.Visible = False
        '
        'btnCalibration7_Next
        '
        Me.btnCalibration7_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration7_Next.Enabled = False
        Me.btnCalibration7_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration7_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration7_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration7_Next.Name = "btnCalibration7_Next"
        Me.btnCalibration7_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration7_Next.TabIndex = 306
        Me.btnCalibration7_Next.Text = "Next"
        Me.btnCalibration7_Next.Visible = False
        '
        'btnCalibration5_Next
        '
        Me.btnCalibration5_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration5_Next.Enabled = False
        Me.btnCalibration5_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration5_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration5_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration5_Next.Name = "btnCalibration5_Next"
        Me.btnCalibration5_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration5_Next.TabIndex = 305
        Me.btnCalibration5_Next.Text = "Next"
        Me.btnCalibration5_Next.Visible = False
        '
        'btnCalibration4_Next
        '
        Me.btnCalibration4_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration4_Next.Enabled = False
        Me.btnCalibration4_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration4_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration4_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration4_Next.Name = "btnCalibration4_Next"
        Me.btnCalibration4_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration4_Next.TabIndex = 304
        Me.btnCalibration4_Next.Text = "Next"
        Me.btnCalibration4_Next.Visible = False
        '
        'btnCalibration2_Next
        '
        Me.btnCalibration2_Next.BackColor = System.Drawing.Color.White
        Me.btnCalibration2_Next.Enabled = False
        Me.btnCalibration2_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration2_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration2_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnCalibration2_Next.Name = "btnCalibration2_Next"
        Me.btnCalibration2_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration2_Next.TabIndex = 303
        Me.btnCalibration2_Next.Text = "Next"
        Me.btnCalibration2_Next.Visible = False
        '
        'btnCalibration0_No
        '
        Me.btnCalibration0_No.BackColor = System.Drawing.Color.White
        Me.btnCalibration0_No.Enabled = False
        Me.btnCalibration0_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration0_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration0_No.Location = New System.Drawing.Point(107, 453)
        Me.btnCalibration0_No.Name = "btnCalibration0_No"
        Me.btnCalibration0_No.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration0_No.TabIndex = 296
        Me.btnCalibration0_No.Text = "No"
        Me.btnCalibration0_No.Visible = False
        '
        'btnCalibration0_Yes
        '
        Me.btnCalibration0_Yes.BackColor = System.Drawing.Color.White
        Me.btnCalibration0_Yes.Enabled = False
        Me.btnCalibration0_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration0_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration0_Yes.Location = New System.Drawing.Point(8, 453)
        Me.btnCalibration0_Yes.Name = "btnCalibration0_Yes"
        Me.btnCalibration0_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration0_Yes.TabIndex = 289
        Me.btnCalibration0_Yes.Text = "Yes"
        Me.btnCalibration0_Yes.Visible = False
        '
        'btnCalibration9_Back
        '
        Me.btnCalibration9_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration9_Back.Enabled = False
        Me.btnCalibration9_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration9_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration9_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration9_Back.Name = "btnCalibration9_Back"
        Me.btnCalibration9_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration9_Back.TabIndex = 288
        Me.btnCalibration9_Back.Text = "Back"
        Me.btnCalibration9_Back.Visible = False
        '
        'btnCalibration8_Back
        '
        Me.btnCalibration8_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration8_Back.Enabled = False
        Me.btnCalibration8_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration8_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration8_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration8_Back.Name = "btnCalibration8_Back"
        Me.btnCalibration8_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration8_Back.TabIndex = 287
        Me.btnCalibration8_Back.Text = "Back"
        Me.btnCalibration8_Back.Visible = False
        '
        'btnCalibration7_Back
        '
        Me.btnCalibration7_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration7_Back.Enabled = False
        Me.btnCalibration7_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration7_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration7_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration7_Back.Name = "btnCalibration7_Back"
        Me.btnCalibration7_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration7_Back.TabIndex = 286
        Me.btnCalibration7_Back.Text = "Back"
        Me.btnCalibration7_Back.Visible = False
        '
        'btnCalibration6_Back
        '
        Me.btnCalibration6_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration6_Back.Enabled = False
        Me.btnCalibration6_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration6_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration6_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration6_Back.Name = "btnCalibration6_Back"
        Me.btnCalibration6_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration6_Back.TabIndex = 285
        Me.btnCalibration6_Back.Text = "Back"
        Me.btnCalibration6_Back.Visible = False
        '
        'btnCalibration5_Back
        '
        Me.btnCalibration5_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration5_Back.Enabled = False
        Me.btnCalibration5_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration5_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration5_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration5_Back.Name = "btnCalibration5_Back"
        Me.btnCalibration5_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration5_Back.TabIndex = 284
        Me.btnCalibration5_Back.Text = "Back"
        Me.btnCalibration5_Back.Visible = False
        '
        'btnCalibration4_Back
        '
        Me.btnCalibration4_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration4_Back.Enabled = False
        Me.btnCalibration4_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration4_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration4_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration4_Back.Name = "btnCalibration4_Back"
        Me.btnCalibration4_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration4_Back.TabIndex = 283
        Me.btnCalibration4_Back.Text = "Back"
        Me.btnCalibration4_Back.Visible = False
        '
        'btnCalibration3_Back
        '
        Me.btnCalibration3_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration3_Back.Enabled = False
        Me.btnCalibration3_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration3_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration3_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration3_Back.Name = "btnCalibration3_Back"
        Me.btnCalibration3_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration3_Back.TabIndex = 282
        Me.btnCalibration3_Back.Text = "Back"
        Me.btnCalibration3_Back.Visible = False
        '
        'btnCalibration20_Back
        '
        Me.btnCalibration20_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration20_Back.Enabled = False
        Me.btnCalibration20_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration20_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration20_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration20_Back.Name = "btnCalibration20_Back"
        Me.btnCalibration20_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration20_Back.TabIndex = 280
        Me.btnCalibration20_Back.Text = "Back"
        Me.btnCalibration20_Back.Visible = False
        '
        'btnCalibration2_Back
        '
        Me.btnCalibration2_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration2_Back.Enabled = False
        Me.btnCalibration2_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration2_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration2_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration2_Back.Name = "btnCalibration2_Back"
        Me.btnCalibration2_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration2_Back.TabIndex = 279
        Me.btnCalibration2_Back.Text = "Back"
        Me.btnCalibration2_Back.Visible = False
        '
        'btnCalibration19_Back
        '
        Me.btnCalibration19_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration19_Back.Enabled = False
        Me.btnCalibration19_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration19_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration19_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration19_Back.Name = "btnCalibration19_Back"
        Me.btnCalibration19_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration19_Back.TabIndex = 278
        Me.btnCalibration19_Back.Text = "Back"
        Me.btnCalibration19_Back.Visible = False
        '
        'btnCalibration18_Back
        '
        Me.btnCalibration18_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration18_Back.Enabled = False
        Me.btnCalibration18_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration18_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration18_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration18_Back.Name = "btnCalibration18_Back"
        Me.btnCalibration18_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration18_Back.TabIndex = 277
        Me.btnCalibration18_Back.Text = "Back"
        Me.btnCalibration18_Back.Visible = False
        '
        'btnCalibration17_Back
        '
        Me.btnCalibration17_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration17_Back.Enabled = False
        Me.btnCalibration17_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration17_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration17_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration17_Back.Name = "btnCalibration17_Back"
        Me.btnCalibration17_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration17_Back.TabIndex = 276
        Me.btnCalibration17_Back.Text = "Back"
        Me.btnCalibration17_Back.Visible = False
        '
        'btnCalibration16_Back
        '
        Me.btnCalibration16_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration16_Back.Enabled = False
        Me.btnCalibration16_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration16_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration16_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration16_Back.Name = "btnCalibration16_Back"
        Me.btnCalibration16_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration16_Back.TabIndex = 275
        Me.btnCalibration16_Back.Text = "Back"
        Me.btnCalibration16_Back.Visible = False
        '
        'btnCalibration15_Back
        '
        Me.btnCalibration15_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration15_Back.Enabled = False
        Me.btnCalibration15_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration15_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration15_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration15_Back.Name = "btnCalibration15_Back"
        Me.btnCalibration15_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration15_Back.TabIndex = 274
        Me.btnCalibration15_Back.Text = "Back"
        Me.btnCalibration15_Back.Visible = False
        '
        'btnCalibration14_Back
        '
        Me.btnCalibration14_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration14_Back.Enabled = False
        Me.btnCalibration14_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration14_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration14_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration14_Back.Name = "btnCalibration14_Back"
        Me.btnCalibration14_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration14_Back.TabIndex = 273
        Me.btnCalibration14_Back.Text = "Back"
        Me.btnCalibration14_Back.Visible = False
        '
        'btnCalibration13_Back
        '
        Me.btnCalibration13_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration13_Back.Enabled = False
        Me.btnCalibration13_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration13_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration13_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration13_Back.Name = "btnCalibration13_Back"
        Me.btnCalibration13_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration13_Back.TabIndex = 272
        Me.btnCalibration13_Back.Text = "Back"
        Me.btnCalibration13_Back.Visible = False
        '
        'btnCalibration12_Back
        '
        Me.btnCalibration12_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration12_Back.Enabled = False
        Me.btnCalibration12_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration12_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration12_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration12_Back.Name = "btnCalibration12_Back"
        Me.btnCalibration12_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration12_Back.TabIndex = 271
        Me.btnCalibration12_Back.Text = "Back"
        Me.btnCalibration12_Back.Visible = False
        '
        'btnCalibration1_Back
        '
        Me.btnCalibration1_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration1_Back.Enabled = False
        Me.btnCalibration1_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration1_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration1_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration1_Back.Name = "btnCalibration1_Back"
        Me.btnCalibration1_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration1_Back.TabIndex = 270
        Me.btnCalibration1_Back.Text = "Back"
        Me.btnCalibration1_Back.Visible = False
        '
        'btnCalibration0_Back
        '
        Me.btnCalibration0_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration0_Back.Enabled = False
        Me.btnCalibration0_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration0_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration0_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration0_Back.Name = "btnCalibration0_Back"
        Me.btnCalibration0_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration0_Back.TabIndex = 269
        Me.btnCalibration0_Back.Text = "Back"
        Me.btnCalibration0_Back.Visible = False
        '
        'btnCalibration11_Back
        '
        Me.btnCalibration11_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration11_Back.Enabled = False
        Me.btnCalibration11_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration11_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration11_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration11_Back.Name = "btnCalibration11_Back"
        Me.btnCalibration11_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration11_Back.TabIndex = 268
        Me.btnCalibration11_Back.Text = "Back"
        Me.btnCalibration11_Back.Visible = False
        '
        'btnCalibration10_Back
        '
        Me.btnCalibration10_Back.BackColor = System.Drawing.Color.White
        Me.btnCalibration10_Back.Enabled = False
        Me.btnCalibration10_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalibration10_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalibration10_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnCalibration10_Back.Name = "btnCalibration10_Back"
        Me.btnCalibration10_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnCalibration10_Back.TabIndex = 267
        Me.btnCalibration10_Back.Text = "Back"
        Me.btnCalibration10_Back.Visible = False
        '
        'btnD_AOOR15_Back
        '
        Me.btnD_AOOR15_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR15_Back.Enabled = False
        Me.btnD_AOOR15_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR15_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR15_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR15_Back.Name = "btnD_AOOR15_Back"
        Me.btnD_AOOR15_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR15_Back.TabIndex = 266
        Me.btnD_AOOR15_Back.Text = "Back"
        Me.btnD_AOOR15_Back.Visible = False
        '
        'btnD_AOOR14_Back
        '
        Me.btnD_AOOR14_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR14_Back.Enabled = False
        Me.btnD_AOOR14_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR14_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR14_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR14_Back.Name = "btnD_AOOR14_Back"
        Me.btnD_AOOR14_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR14_Back.TabIndex = 265
        Me.btnD_AOOR14_Back.Text = "Back"
        Me.btnD_AOOR14_Back.Visible = False
        '
        'btnD_AOOR13_Back
        '
        Me.btnD_AOOR13_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR13_Back.Enabled = False
        Me.btnD_AOOR13_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR13_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR13_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR13_Back.Name = "btnD_AOOR13_Back"
        Me.btnD_AOOR13_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR13_Back.TabIndex = 264
        Me.btnD_AOOR13_Back.Text = "Back"
        Me.btnD_AOOR13_Back.Visible = False
        '
        'btnD_AOOR12_Back
        '
        Me.btnD_AOOR12_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR12_Back.Enabled = False
        Me.btnD_AOOR12_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR12_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR12_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR12_Back.Name = "btnD_AOOR12_Back"
        Me.btnD_AOOR12_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR12_Back.TabIndex = 263
        Me.btnD_AOOR12_Back.Text = "Back"
        Me.btnD_AOOR12_Back.Visible = False
        '
        'btnD_AOOR11_Back
        '
        Me.btnD_AOOR11_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR11_Back.Enabled = False
        Me.btnD_AOOR11_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR11_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR11_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR11_Back.Name = "btnD_AOOR11_Back"
        Me.btnD_AOOR11_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR11_Back.TabIndex = 262
        Me.btnD_AOOR11_Back.Text = "Back"
        Me.btnD_AOOR11_Back.Visible = False
        '
        'btnD_AOOR10_Back
        '
        Me.btnD_AOOR10_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR10_Back.Enabled = False
        Me.btnD_AOOR10_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR10_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

#End Region

End Class
