Option Strict On
Option Explicit On 

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'btnD_AOOR10_Back
        '
        Me.btnD_AOOR10_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR10_Back.Name = "btnD_AOOR10_Back"
        Me.btnD_AOOR10_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR10_Back.TabIndex = 261
        Me.btnD_AOOR10_Back.Text = "Back"
        Me.btnD_AOOR10_Back.Visible = False
        '
        'btnD_AOOR9_Back
        '
        Me.btnD_AOOR9_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR9_Back.Enabled = False
        Me.btnD_AOOR9_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR9_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR9_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR9_Back.Name = "btnD_AOOR9_Back"
        Me.btnD_AOOR9_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR9_Back.TabIndex = 260
        Me.btnD_AOOR9_Back.Text = "Back"
        Me.btnD_AOOR9_Back.Visible = False
        '
        'btnD_AOOR8_Back
        '
        Me.btnD_AOOR8_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR8_Back.Enabled = False
        Me.btnD_AOOR8_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR8_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR8_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR8_Back.Name = "btnD_AOOR8_Back"
        Me.btnD_AOOR8_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR8_Back.TabIndex = 259
        Me.btnD_AOOR8_Back.Text = "Back"
        Me.btnD_AOOR8_Back.Visible = False
        '
        'btnD_AOOR7_Back
        '
        Me.btnD_AOOR7_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR7_Back.Enabled = False
        Me.btnD_AOOR7_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR7_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR7_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR7_Back.Name = "btnD_AOOR7_Back"
        Me.btnD_AOOR7_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR7_Back.TabIndex = 258
        Me.btnD_AOOR7_Back.Text = "Back"
        Me.btnD_AOOR7_Back.Visible = False
        '
        'btnD_AOOR6_Back
        '
        Me.btnD_AOOR6_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR6_Back.Enabled = False
        Me.btnD_AOOR6_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR6_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR6_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR6_Back.Name = "btnD_AOOR6_Back"
        Me.btnD_AOOR6_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR6_Back.TabIndex = 257
        Me.btnD_AOOR6_Back.Text = "Back"
        Me.btnD_AOOR6_Back.Visible = False
        '
        'btnD_AOOR5_Back
        '
        Me.btnD_AOOR5_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR5_Back.Enabled = False
        Me.btnD_AOOR5_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR5_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR5_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR5_Back.Name = "btnD_AOOR5_Back"
        Me.btnD_AOOR5_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR5_Back.TabIndex = 256
        Me.btnD_AOOR5_Back.Text = "Back"
        Me.btnD_AOOR5_Back.Visible = False
        '
        'btnD_AOOR4_Back
        '
        Me.btnD_AOOR4_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR4_Back.Enabled = False
        Me.btnD_AOOR4_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR4_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR4_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR4_Back.Name = "btnD_AOOR4_Back"
        Me.btnD_AOOR4_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR4_Back.TabIndex = 255
        Me.btnD_AOOR4_Back.Text = "Back"
        Me.btnD_AOOR4_Back.Visible = False
        '
        'btnD_AOOR3_Back
        '
        Me.btnD_AOOR3_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR3_Back.Enabled = False
        Me.btnD_AOOR3_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR3_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR3_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR3_Back.Name = "btnD_AOOR3_Back"
        Me.btnD_AOOR3_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR3_Back.TabIndex = 254
        Me.btnD_AOOR3_Back.Text = "Back"
        Me.btnD_AOOR3_Back.Visible = False
        '
        'btnD_AOOR2_Back
        '
        Me.btnD_AOOR2_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR2_Back.Enabled = False
        Me.btnD_AOOR2_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR2_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR2_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR2_Back.Name = "btnD_AOOR2_Back"
        Me.btnD_AOOR2_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR2_Back.TabIndex = 253
        Me.btnD_AOOR2_Back.Text = "Back"
        Me.btnD_AOOR2_Back.Visible = False
        '
        'btnD_AOOR1_Back
        '
        Me.btnD_AOOR1_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR1_Back.Enabled = False
        Me.btnD_AOOR1_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR1_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR1_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR1_Back.Name = "btnD_AOOR1_Back"
        Me.btnD_AOOR1_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR1_Back.TabIndex = 252
        Me.btnD_AOOR1_Back.Text = "Back"
        Me.btnD_AOOR1_Back.Visible = False
        '
        'btnD_AOOR0_Back
        '
        Me.btnD_AOOR0_Back.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR0_Back.Enabled = False
        Me.btnD_AOOR0_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR0_Back.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR0_Back.Location = New System.Drawing.Point(57, 493)
        Me.btnD_AOOR0_Back.Name = "btnD_AOOR0_Back"
        Me.btnD_AOOR0_Back.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR0_Back.TabIndex = 251
        Me.btnD_AOOR0_Back.Text = "Back"
        Me.btnD_AOOR0_Back.Visible = False
        '
        'btnD_AOOR12_No
        '
        Me.btnD_AOOR12_No.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR12_No.Enabled = False
        Me.btnD_AOOR12_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR12_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR12_No.Location = New System.Drawing.Point(107, 453)
        Me.btnD_AOOR12_No.Name = "btnD_AOOR12_No"
        Me.btnD_AOOR12_No.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR12_No.TabIndex = 250
        Me.btnD_AOOR12_No.Text = "No"
        Me.btnD_AOOR12_No.Visible = False
        '
        'btnD_AOOR9_No
        '
        Me.btnD_AOOR9_No.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR9_No.Enabled = False
        Me.btnD_AOOR9_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR9_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR9_No.Location = New System.Drawing.Point(107, 453)
        Me.btnD_AOOR9_No.Name = "btnD_AOOR9_No"
        Me.btnD_AOOR9_No.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR9_No.TabIndex = 249
        Me.btnD_AOOR9_No.Text = "No"
        Me.btnD_AOOR9_No.Visible = False
        '
        'btnD_AOOR7_No
        '
        Me.btnD_AOOR7_No.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR7_No.Enabled = False
        Me.btnD_AOOR7_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR7_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR7_No.Location = New System.Drawing.Point(107, 453)
        Me.btnD_AOOR7_No.Name = "btnD_AOOR7_No"
        Me.btnD_AOOR7_No.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR7_No.TabIndex = 248
        Me.btnD_AOOR7_No.Text = "No"
        Me.btnD_AOOR7_No.Visible = False
        '
        'btnD_AOOR5_No
        '
        Me.btnD_AOOR5_No.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR5_No.Enabled = False
        Me.btnD_AOOR5_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR5_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR5_No.Location = New System.Drawing.Point(107, 453)
        Me.btnD_AOOR5_No.Name = "btnD_AOOR5_No"
        Me.btnD_AOOR5_No.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR5_No.TabIndex = 247
        Me.btnD_AOOR5_No.Text = "No"
        Me.btnD_AOOR5_No.Visible = False
        '
        'btnD_AOOR3_No
        '
        Me.btnD_AOOR3_No.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR3_No.Enabled = False
        Me.btnD_AOOR3_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR3_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR3_No.Location = New System.Drawing.Point(107, 453)
        Me.btnD_AOOR3_No.Name = "btnD_AOOR3_No"
        Me.btnD_AOOR3_No.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR3_No.TabIndex = 246
        Me.btnD_AOOR3_No.Text = "No"
        Me.btnD_AOOR3_No.Visible = False
        '
        'btnD_AOOR1_No
        '
        Me.btnD_AOOR1_No.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR1_No.Enabled = False
        Me.btnD_AOOR1_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR1_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR1_No.Location = New System.Drawing.Point(107, 453)
        Me.btnD_AOOR1_No.Name = "btnD_AOOR1_No"
        Me.btnD_AOOR1_No.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR1_No.TabIndex = 245
        Me.btnD_AOOR1_No.Text = "No"
        Me.btnD_AOOR1_No.Visible = False
        '
        'btnD_AOOR0_No
        '
        Me.btnD_AOOR0_No.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR0_No.Enabled = False
        Me.btnD_AOOR0_No.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR0_No.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR0_No.Location = New System.Drawing.Point(107, 453)
        Me.btnD_AOOR0_No.Name = "btnD_AOOR0_No"
        Me.btnD_AOOR0_No.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR0_No.TabIndex = 244
        Me.btnD_AOOR0_No.Text = "No"
        Me.btnD_AOOR0_No.Visible = False
        '
        'btnD_AOOR15_Next
        '
        Me.btnD_AOOR15_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR15_Next.Enabled = False
        Me.btnD_AOOR15_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR15_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR15_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR15_Next.Name = "btnD_AOOR15_Next"
        Me.btnD_AOOR15_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR15_Next.TabIndex = 242
        Me.btnD_AOOR15_Next.Text = "Next"
        Me.btnD_AOOR15_Next.Visible = False
        '
        'btnD_AOOR14_Next
        '
        Me.btnD_AOOR14_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR14_Next.Enabled = False
        Me.btnD_AOOR14_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR14_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR14_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR14_Next.Name = "btnD_AOOR14_Next"
        Me.btnD_AOOR14_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR14_Next.TabIndex = 241
        Me.btnD_AOOR14_Next.Text = "Next"
        Me.btnD_AOOR14_Next.Visible = False
        '
        'btnD_AOOR13_Next
        '
        Me.btnD_AOOR13_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR13_Next.Enabled = False
        Me.btnD_AOOR13_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR13_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR13_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR13_Next.Name = "btnD_AOOR13_Next"
        Me.btnD_AOOR13_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR13_Next.TabIndex = 240
        Me.btnD_AOOR13_Next.Text = "Next"
        Me.btnD_AOOR13_Next.Visible = False
        '
        'btnD_AOOR11_Next
        '
        Me.btnD_AOOR11_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR11_Next.Enabled = False
        Me.btnD_AOOR11_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR11_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR11_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR11_Next.Name = "btnD_AOOR11_Next"
        Me.btnD_AOOR11_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR11_Next.TabIndex = 239
        Me.btnD_AOOR11_Next.Text = "Next"
        Me.btnD_AOOR11_Next.Visible = False
        '
        'btnD_AOOR10_Next
        '
        Me.btnD_AOOR10_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR10_Next.Enabled = False
        Me.btnD_AOOR10_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR10_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR10_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR10_Next.Name = "btnD_AOOR10_Next"
        Me.btnD_AOOR10_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR10_Next.TabIndex = 238
        Me.btnD_AOOR10_Next.Text = "Next"
        Me.btnD_AOOR10_Next.Visible = False
        '
        'btnD_AOOR8_Next
        '
        Me.btnD_AOOR8_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR8_Next.Enabled = False
        Me.btnD_AOOR8_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR8_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR8_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR8_Next.Name = "btnD_AOOR8_Next"
        Me.btnD_AOOR8_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR8_Next.TabIndex = 237
        Me.btnD_AOOR8_Next.Text = "Next"
        Me.btnD_AOOR8_Next.Visible = False
        '
        'btnD_AOOR6_Next
        '
        Me.btnD_AOOR6_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR6_Next.Enabled = False
        Me.btnD_AOOR6_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR6_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR6_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR6_Next.Name = "btnD_AOOR6_Next"
        Me.btnD_AOOR6_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR6_Next.TabIndex = 236
        Me.btnD_AOOR6_Next.Text = "Next"
        Me.btnD_AOOR6_Next.Visible = False
        '
        'btnD_AOOR4_Next
        '
        Me.btnD_AOOR4_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR4_Next.Enabled = False
        Me.btnD_AOOR4_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR4_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR4_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR4_Next.Name = "btnD_AOOR4_Next"
        Me.btnD_AOOR4_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR4_Next.TabIndex = 235
        Me.btnD_AOOR4_Next.Text = "Next"
        Me.btnD_AOOR4_Next.Visible = False
        '
        'btnD_AOOR2_Next
        '
        Me.btnD_AOOR2_Next.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR2_Next.Enabled = False
        Me.btnD_AOOR2_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR2_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR2_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_AOOR2_Next.Name = "btnD_AOOR2_Next"
        Me.btnD_AOOR2_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR2_Next.TabIndex = 234
        Me.btnD_AOOR2_Next.Text = "Next"
        Me.btnD_AOOR2_Next.Visible = False
        '
        'btnD_AOOR12_Yes
        '
        Me.btnD_AOOR12_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR12_Yes.Enabled = False
        Me.btnD_AOOR12_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR12_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR12_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_AOOR12_Yes.Name = "btnD_AOOR12_Yes"
        Me.btnD_AOOR12_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR12_Yes.TabIndex = 233
        Me.btnD_AOOR12_Yes.Text = "Yes"
        Me.btnD_AOOR12_Yes.Visible = False
        '
        'btnD_AOOR9_Yes
        '
        Me.btnD_AOOR9_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR9_Yes.Enabled = False
        Me.btnD_AOOR9_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR9_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR9_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_AOOR9_Yes.Name = "btnD_AOOR9_Yes"
        Me.btnD_AOOR9_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR9_Yes.TabIndex = 232
        Me.btnD_AOOR9_Yes.Text = "Yes"
        Me.btnD_AOOR9_Yes.Visible = False
        '
        'btnD_AOOR7_Yes
        '
        Me.btnD_AOOR7_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR7_Yes.Enabled = False
        Me.btnD_AOOR7_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR7_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR7_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_AOOR7_Yes.Name = "btnD_AOOR7_Yes"
        Me.btnD_AOOR7_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR7_Yes.TabIndex = 231
        Me.btnD_AOOR7_Yes.Text = "Yes"
        Me.btnD_AOOR7_Yes.Visible = False
        '
        'btnD_AOOR5_Yes
        '
        Me.btnD_AOOR5_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR5_Yes.Enabled = False
        Me.btnD_AOOR5_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR5_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR5_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_AOOR5_Yes.Name = "btnD_AOOR5_Yes"
        Me.btnD_AOOR5_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR5_Yes.TabIndex = 230
        Me.btnD_AOOR5_Yes.Text = "Yes"
        Me.btnD_AOOR5_Yes.Visible = False
        '
        'btnD_AOOR3_Yes
        '
        Me.btnD_AOOR3_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR3_Yes.Enabled = False
        Me.btnD_AOOR3_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR3_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR3_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_AOOR3_Yes.Name = "btnD_AOOR3_Yes"
        Me.btnD_AOOR3_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR3_Yes.TabIndex = 229
        Me.btnD_AOOR3_Yes.Text = "Yes"
        Me.btnD_AOOR3_Yes.Visible = False
        '
        'btnD_AOOR1_Yes
        '
        Me.btnD_AOOR1_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR1_Yes.Enabled = False
        Me.btnD_AOOR1_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR1_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR1_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_AOOR1_Yes.Name = "btnD_AOOR1_Yes"
        Me.btnD_AOOR1_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR1_Yes.TabIndex = 228
        Me.btnD_AOOR1_Yes.Text = "Yes"
        Me.btnD_AOOR1_Yes.Visible = False
        '
        'btnD_AOOR0_Yes
        '
        Me.btnD_AOOR0_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_AOOR0_Yes.Enabled = False
        Me.btnD_AOOR0_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_AOOR0_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_AOOR0_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_AOOR0_Yes.Name = "btnD_AOOR0_Yes"
        Me.btnD_AOOR0_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_AOOR0_Yes.TabIndex = 227
        Me.btnD_AOOR0_Yes.Text = "Yes"
        Me.btnD_AOOR0_Yes.Visible = False
        '
        'btnD_HSOOR19_Yes
        '
        Me.btnD_HSOOR19_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR19_Yes.Enabled = False
        Me.btnD_HSOOR19_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR19_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR19_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR19_Yes.Name = "btnD_HSOOR19_Yes"
        Me.btnD_HSOOR19_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR19_Yes.TabIndex = 226
        Me.btnD_HSOOR19_Yes.Text = "Yes"
        Me.btnD_HSOOR19_Yes.Visible = False
        '
        'btnD_HSOOR17_Yes
        '
        Me.btnD_HSOOR17_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR17_Yes.Enabled = False
        Me.btnD_HSOOR17_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR17_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR17_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR17_Yes.Name = "btnD_HSOOR17_Yes"
        Me.btnD_HSOOR17_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR17_Yes.TabIndex = 225
        Me.btnD_HSOOR17_Yes.Text = "Yes"
        Me.btnD_HSOOR17_Yes.Visible = False
        '
        'btnD_HSOOR13_Yes
        '
        Me.btnD_HSOOR13_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR13_Yes.Enabled = False
        Me.btnD_HSOOR13_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR13_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR13_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR13_Yes.Name = "btnD_HSOOR13_Yes"
        Me.btnD_HSOOR13_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR13_Yes.TabIndex = 224
        Me.btnD_HSOOR13_Yes.Text = "Yes"
        Me.btnD_HSOOR13_Yes.Visible = False
        '
        'btnD_HSOOR12_Yes
        '
        Me.btnD_HSOOR12_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR12_Yes.Enabled = False
        Me.btnD_HSOOR12_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR12_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR12_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR12_Yes.Name = "btnD_HSOOR12_Yes"
        Me.btnD_HSOOR12_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR12_Yes.TabIndex = 223
        Me.btnD_HSOOR12_Yes.Text = "Yes"
        Me.btnD_HSOOR12_Yes.Visible = False
        '
        'btnD_HSOOR9_Yes
        '
        Me.btnD_HSOOR9_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR9_Yes.Enabled = False
        Me.btnD_HSOOR9_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR9_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR9_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR9_Yes.Name = "btnD_HSOOR9_Yes"
        Me.btnD_HSOOR9_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR9_Yes.TabIndex = 222
        Me.btnD_HSOOR9_Yes.Text = "Yes"
        Me.btnD_HSOOR9_Yes.Visible = False
        '
        'btnD_HSOOR8_Yes
        '
        Me.btnD_HSOOR8_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR8_Yes.Enabled = False
        Me.btnD_HSOOR8_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR8_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR8_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR8_Yes.Name = "btnD_HSOOR8_Yes"
        Me.btnD_HSOOR8_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR8_Yes.TabIndex = 221
        Me.btnD_HSOOR8_Yes.Text = "Yes"
        Me.btnD_HSOOR8_Yes.Visible = False
        '
        'btnD_HSOOR6_Yes
        '
        Me.btnD_HSOOR6_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR6_Yes.Enabled = False
        Me.btnD_HSOOR6_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR6_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR6_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR6_Yes.Name = "btnD_HSOOR6_Yes"
        Me.btnD_HSOOR6_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR6_Yes.TabIndex = 220
        Me.btnD_HSOOR6_Yes.Text = "Yes"
        Me.btnD_HSOOR6_Yes.Visible = False
        '
        'btnD_HSOOR5_Yes
        '
        Me.btnD_HSOOR5_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR5_Yes.Enabled = False
        Me.btnD_HSOOR5_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR5_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR5_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR5_Yes.Name = "btnD_HSOOR5_Yes"
        Me.btnD_HSOOR5_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR5_Yes.TabIndex = 219
        Me.btnD_HSOOR5_Yes.Text = "Yes"
        Me.btnD_HSOOR5_Yes.Visible = False
        '
        'btnD_HSOOR2_Yes
        '
        Me.btnD_HSOOR2_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR2_Yes.Enabled = False
        Me.btnD_HSOOR2_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR2_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR2_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR2_Yes.Name = "btnD_HSOOR2_Yes"
        Me.btnD_HSOOR2_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR2_Yes.TabIndex = 218
        Me.btnD_HSOOR2_Yes.Text = "Yes"
        Me.btnD_HSOOR2_Yes.Visible = False
        '
        'btnD_HSOOR0_Yes
        '
        Me.btnD_HSOOR0_Yes.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR0_Yes.Enabled = False
        Me.btnD_HSOOR0_Yes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR0_Yes.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR0_Yes.Location = New System.Drawing.Point(6, 453)
        Me.btnD_HSOOR0_Yes.Name = "btnD_HSOOR0_Yes"
        Me.btnD_HSOOR0_Yes.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR0_Yes.TabIndex = 217
        Me.btnD_HSOOR0_Yes.Text = "Yes"
        Me.btnD_HSOOR0_Yes.Visible = False
        '
        'btnD_HSOOR19_Next
        '
        Me.btnD_HSOOR19_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR19_Next.Enabled = False
        Me.btnD_HSOOR19_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR19_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR19_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR19_Next.Name = "btnD_HSOOR19_Next"
        Me.btnD_HSOOR19_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR19_Next.TabIndex = 216
        Me.btnD_HSOOR19_Next.Text = "Next"
        Me.btnD_HSOOR19_Next.Visible = False
        '
        'btnD_HSOOR16_Next
        '
        Me.btnD_HSOOR16_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR16_Next.Enabled = False
        Me.btnD_HSOOR16_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR16_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR16_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR16_Next.Name = "btnD_HSOOR16_Next"
        Me.btnD_HSOOR16_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR16_Next.TabIndex = 215
        Me.btnD_HSOOR16_Next.Text = "Next"
        Me.btnD_HSOOR16_Next.Visible = False
        '
        'btnD_HSOOR15_Next
        '
        Me.btnD_HSOOR15_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR15_Next.Enabled = False
        Me.btnD_HSOOR15_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR15_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR15_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR15_Next.Name = "btnD_HSOOR15_Next"
        Me.btnD_HSOOR15_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR15_Next.TabIndex = 214
        Me.btnD_HSOOR15_Next.Text = "Next"
        Me.btnD_HSOOR15_Next.Visible = False
        '
        'btnD_HSOOR14_Next
        '
        Me.btnD_HSOOR14_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR14_Next.Enabled = False
        Me.btnD_HSOOR14_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR14_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR14_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR14_Next.Name = "btnD_HSOOR14_Next"
        Me.btnD_HSOOR14_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR14_Next.TabIndex = 213
        Me.btnD_HSOOR14_Next.Text = "Next"
        Me.btnD_HSOOR14_Next.Visible = False
        '
        'btnD_HSOOR11_Next
        '
        Me.btnD_HSOOR11_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR11_Next.Enabled = False
        Me.btnD_HSOOR11_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR11_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR11_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR11_Next.Name = "btnD_HSOOR11_Next"
        Me.btnD_HSOOR11_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR11_Next.TabIndex = 212
        Me.btnD_HSOOR11_Next.Text = "Next"
        Me.btnD_HSOOR11_Next.Visible = False
        '
        'btnD_HSOOR10_Next
        '
        Me.btnD_HSOOR10_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR10_Next.Enabled = False
        Me.btnD_HSOOR10_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR10_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR10_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR10_Next.Name = "btnD_HSOOR10_Next"
        Me.btnD_HSOOR10_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR10_Next.TabIndex = 211
        Me.btnD_HSOOR10_Next.Text = "Next"
        Me.btnD_HSOOR10_Next.Visible = False
        '
        'btnD_HSOOR7_Next
        '
        Me.btnD_HSOOR7_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR7_Next.Enabled = False
        Me.btnD_HSOOR7_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR7_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR7_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR7_Next.Name = "btnD_HSOOR7_Next"
        Me.btnD_HSOOR7_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR7_Next.TabIndex = 210
        Me.btnD_HSOOR7_Next.Text = "Next"
        Me.btnD_HSOOR7_Next.Visible = False
        '
        'btnD_HSOOR4_Next
        '
        Me.btnD_HSOOR4_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR4_Next.Enabled = False
        Me.btnD_HSOOR4_Next.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD_HSOOR4_Next.Font = New System.Drawing.Font("Arial Narrow", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD_HSOOR4_Next.Location = New System.Drawing.Point(57, 453)
        Me.btnD_HSOOR4_Next.Name = "btnD_HSOOR4_Next"
        Me.btnD_HSOOR4_Next.Size = New System.Drawing.Size(85, 33)
        Me.btnD_HSOOR4_Next.TabIndex = 209
        Me.btnD_HSOOR4_Next.Text = "Next"
        Me.btnD_HSOOR4_Next.Visible = False
        '
        'btnD_HSOOR3_Next
        '
        Me.btnD_HSOOR3_Next.BackColor = System.Drawing.Color.White
        Me.btnD_HSOOR3_Next.Enabled = False
    End Sub

#End Region

End Class
