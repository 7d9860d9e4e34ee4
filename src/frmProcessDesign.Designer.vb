<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessDesign
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPEL = New System.Windows.Forms.TextBox()
        Me.txtDWFL = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPWWFL = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtBODL = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCODL = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSSL = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTKNL = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtTPL = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtMLSS = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtDSVI = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtCT = New System.Windows.Forms.TextBox()
        Me.txtLDMax = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtAlphaF = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCellVol = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtTotVol = New System.Windows.Forms.TextBox()
        Me.txtCellNum = New System.Windows.Forms.TextBox()
        Me.txtCellPlanA = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtTotPlanA = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtLDMin = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPeakCO2 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtDifS = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtBlowCap = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtSYield = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtSprod = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtMaxSV = New System.Windows.Forms.TextBox()
        Me.txtPerSV = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Design PE (10^3)"
        '
        'txtPEL
        '
        Me.txtPEL.Location = New System.Drawing.Point(120, 26)
        Me.txtPEL.Name = "txtPEL"
        Me.txtPEL.Size = New System.Drawing.Size(50, 20)
        Me.txtPEL.TabIndex = 1
        '
        'txtDWFL
        '
        Me.txtDWFL.Location = New System.Drawing.Point(120, 46)
        Me.txtDWFL.Name = "txtDWFL"
        Me.txtDWFL.Size = New System.Drawing.Size(50, 20)
        Me.txtDWFL.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Design DWF (m^3/d)"
        '
        'txtPWWFL
        '
        Me.txtPWWFL.Location = New System.Drawing.Point(120, 66)
        Me.txtPWWFL.Name = "txtPWWFL"
        Me.txtPWWFL.Size = New System.Drawing.Size(50, 20)
        Me.txtPWWFL.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(118, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Design PWWF (m^3/d)"
        '
        'txtBODL
        '
        Me.txtBODL.Location = New System.Drawing.Point(120, 86)
        Me.txtBODL.Name = "txtBODL"
        Me.txtBODL.Size = New System.Drawing.Size(50, 20)
        Me.txtBODL.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 89)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Input BOD load (kg/d)"
        '
        'txtCODL
        '
        Me.txtCODL.Location = New System.Drawing.Point(120, 106)
        Me.txtCODL.Name = "txtCODL"
        Me.txtCODL.Size = New System.Drawing.Size(50, 20)
        Me.txtCODL.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Input COD load (kg/d)"
        '
        'txtSSL
        '
        Me.txtSSL.Location = New System.Drawing.Point(120, 126)
        Me.txtSSL.Name = "txtSSL"
        Me.txtSSL.Size = New System.Drawing.Size(50, 20)
        Me.txtSSL.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 126)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Input SS load (kg/d)"
        '
        'txtTKNL
        '
        Me.txtTKNL.Location = New System.Drawing.Point(120, 146)
        Me.txtTKNL.Name = "txtTKNL"
        Me.txtTKNL.Size = New System.Drawing.Size(50, 20)
        Me.txtTKNL.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 149)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Input TKN load (kg/d)"
        '
        'txtTPL
        '
        Me.txtTPL.Location = New System.Drawing.Point(120, 166)
        Me.txtTPL.Name = "txtTPL"
        Me.txtTPL.Size = New System.Drawing.Size(50, 20)
        Me.txtTPL.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 169)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Input TP load (kg/d)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label9.Location = New System.Drawing.Point(36, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 15)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "INPUT LOADING"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label10.Location = New System.Drawing.Point(40, 198)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 15)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = " PROCESS DATA"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(37, 223)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "MLSS (kg/m^3)"
        '
        'txtMLSS
        '
        Me.txtMLSS.Location = New System.Drawing.Point(120, 220)
        Me.txtMLSS.Name = "txtMLSS"
        Me.txtMLSS.Size = New System.Drawing.Size(50, 20)
        Me.txtMLSS.TabIndex = 19
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(64, 243)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "SVI (ml/g)"
        '
        'txtDSVI
        '
        Me.txtDSVI.Location = New System.Drawing.Point(120, 240)
        Me.txtDSVI.Name = "txtDSVI"
        Me.txtDSVI.Size = New System.Drawing.Size(50, 20)
        Me.txtDSVI.TabIndex = 21
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(29, 283)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 13)
        Me.Label13.TabIndex = 22
        Me.Label13.Text = "Cell cycle time (h)"
        '
        'txtCT
        '
        Me.txtCT.Location = New System.Drawing.Point(120, 280)
        Me.txtCT.Name = "txtCT"
        Me.txtCT.Size = New System.Drawing.Size(50, 20)
        Me.txtCT.TabIndex = 23
        '
        'txtLDMax
        '
        Me.txtLDMax.Location = New System.Drawing.Point(120, 300)
        Me.txtLDMax.Name = "txtLDMax"
        Me.txtLDMax.Size = New System.Drawing.Size(50, 20)
        Me.txtLDMax.TabIndex = 24
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 303)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Max. liquid depth (m)"
        '
        'txtAlphaF
        '
        Me.txtAlphaF.Location = New System.Drawing.Point(120, 320)
        Me.txtAlphaF.Name = "txtAlphaF"
        Me.txtAlphaF.Size = New System.Drawing.Size(50, 20)
        Me.txtAlphaF.TabIndex = 26
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(32, 323)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Aer. sys. a-factor"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label16.Location = New System.Drawing.Point(195, 5)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 15)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "SBR REACTOR DETAILS"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(33, 263)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 13)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "No. of SBR cells"
        '
        'txtCellVol
        '
        Me.txtCellVol.Location = New System.Drawing.Point(310, 25)
        Me.txtCellVol.Name = "txtCellVol"
        Me.txtCellVol.Size = New System.Drawing.Size(50, 20)
        Me.txtCellVol.TabIndex = 31
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(197, 29)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(113, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "Cell process vol. (m^3)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(192, 48)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(118, 13)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "Tot.  process vol. (m^3)"
        '
        'txtTotVol
        '
        Me.txtTotVol.Location = New System.Drawing.Point(310, 45)
        Me.txtTotVol.Name = "txtTotVol"
        Me.txtTotVol.Size = New System.Drawing.Size(50, 20)
        Me.txtTotVol.TabIndex = 34
        '
        'txtCellNum
        '
        Me.txtCellNum.Location = New System.Drawing.Point(120, 260)
        Me.txtCellNum.Name = "txtCellNum"
        Me.txtCellNum.Size = New System.Drawing.Size(50, 20)
        Me.txtCellNum.TabIndex = 35
        '
        'txtCellPlanA
        '
        Me.txtCellPlanA.Location = New System.Drawing.Point(310, 65)
        Me.txtCellPlanA.Name = "txtCellPlanA"
        Me.txtCellPlanA.Size = New System.Drawing.Size(50, 20)
        Me.txtCellPlanA.TabIndex = 36
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(210, 68)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 13)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Cell plan area (m^2)"
        '
        'txtTotPlanA
        '
        Me.txtTotPlanA.Location = New System.Drawing.Point(310, 85)
        Me.txtTotPlanA.Name = "txtTotPlanA"
        Me.txtTotPlanA.Size = New System.Drawing.Size(50, 20)
        Me.txtTotPlanA.TabIndex = 38
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(205, 88)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(105, 13)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Tot.  plan area (m^2)"
        '
        'txtLDMin
        '
        Me.txtLDMin.Location = New System.Drawing.Point(310, 105)
        Me.txtLDMin.Name = "txtLDMin"
        Me.txtLDMin.Size = New System.Drawing.Size(50, 20)
        Me.txtLDMin.TabIndex = 40
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(209, 108)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 13)
        Me.Label22.TabIndex = 41
        Me.Label22.Text = "Min. liquid depth (m)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label23.Location = New System.Drawing.Point(212, 175)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(126, 15)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "AERATION SYSTEM"
        '
        'txtPeakCO2
        '
        Me.txtPeakCO2.Location = New System.Drawing.Point(310, 197)
        Me.txtPeakCO2.Name = "txtPeakCO2"
        Me.txtPeakCO2.Size = New System.Drawing.Size(50, 20)
        Me.txtPeakCO2.TabIndex = 43
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(184, 198)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(126, 13)
        Me.Label24.TabIndex = 44
        Me.Label24.Text = "Peak cell O2 dem. (kg/h)"
        '
        'txtDifS
        '
        Me.txtDifS.Location = New System.Drawing.Point(310, 217)
        Me.txtDifS.Name = "txtDifS"
        Me.txtDifS.Size = New System.Drawing.Size(50, 20)
        Me.txtDifS.TabIndex = 45
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(219, 220)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 13)
        Me.Label25.TabIndex = 46
        Me.Label25.Text = "Diffuser subm. (m)"
        '
        'txtBlowCap
        '
        Me.txtBlowCap.Location = New System.Drawing.Point(310, 237)
        Me.txtBlowCap.Name = "txtBlowCap"
        Me.txtBlowCap.Size = New System.Drawing.Size(50, 20)
        Me.txtBlowCap.TabIndex = 47
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(180, 240)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(130, 13)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "Cell blower cap. (Nm^3/h)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label27.Location = New System.Drawing.Point(203, 265)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(145, 15)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "SLUDGE PRODUCTION"
        '
        'txtSYield
        '
        Me.txtSYield.Location = New System.Drawing.Point(313, 285)
        Me.txtSYield.Name = "txtSYield"
        Me.txtSYield.Size = New System.Drawing.Size(50, 20)
        Me.txtSYield.TabIndex = 50
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(204, 288)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(109, 13)
        Me.Label28.TabIndex = 51
        Me.Label28.Text = "AS yield (kg/kg.BOD)"
        '
        'txtSprod
        '
        Me.txtSprod.Location = New System.Drawing.Point(313, 305)
        Me.txtSprod.Name = "txtSprod"
        Me.txtSprod.Size = New System.Drawing.Size(50, 20)
        Me.txtSprod.TabIndex = 52
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(208, 308)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(105, 13)
        Me.Label29.TabIndex = 53
        Me.Label29.Text = "Sludge prodn. (kg/d)"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnOK.Location = New System.Drawing.Point(187, 330)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 54
        Me.btnOK.Text = "Calculate"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtMaxSV
        '
        Me.txtMaxSV.Location = New System.Drawing.Point(310, 125)
        Me.txtMaxSV.Name = "txtMaxSV"
        Me.txtMaxSV.Size = New System.Drawing.Size(50, 20)
        Me.txtMaxSV.TabIndex = 55
        '
        'txtPerSV
        '
        Me.txtPerSV.Location = New System.Drawing.Point(310, 145)
        Me.txtPerSV.Name = "txtPerSV"
        Me.txtPerSV.Size = New System.Drawing.Size(50, 20)
        Me.txtPerSV.TabIndex = 56
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(234, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 13)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "Max. SV (m/h)"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(230, 148)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(79, 13)
        Me.Label31.TabIndex = 58
        Me.Label31.Text = "Perm. SV (m/h)"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnClose.Location = New System.Drawing.Point(285, 330)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 59
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmProcessDesign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(372, 362)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.txtPerSV)
        Me.Controls.Add(Me.txtMaxSV)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.txtSprod)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.txtSYield)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtBlowCap)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtDifS)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtPeakCO2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtLDMin)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.txtTotPlanA)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txtCellPlanA)
        Me.Controls.Add(Me.txtCellNum)
        Me.Controls.Add(Me.txtTotVol)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtCellVol)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtAlphaF)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtLDMax)
        Me.Controls.Add(Me.txtCT)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtDSVI)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtMLSS)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtTPL)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtTKNL)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtSSL)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtCODL)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtBODL)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtPWWFL)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDWFL)
        Me.Controls.Add(Me.txtPEL)
        Me.Controls.Add(Me.Label1)
        Me.Location = New System.Drawing.Point(200, 0)
        Me.Name = "frmProcessDesign"
        Me.Text = "Process design output"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPEL As System.Windows.Forms.TextBox
    Friend WithEvents txtDWFL As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPWWFL As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBODL As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtCODL As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSSL As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTKNL As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTPL As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtMLSS As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtDSVI As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtCT As System.Windows.Forms.TextBox
    Friend WithEvents txtLDMax As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtAlphaF As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtCellVol As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtTotVol As System.Windows.Forms.TextBox
    Friend WithEvents txtCellNum As System.Windows.Forms.TextBox
    Friend WithEvents txtCellPlanA As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtTotPlanA As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtLDMin As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtPeakCO2 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtDifS As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtBlowCap As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtSYield As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtSprod As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtMaxSV As System.Windows.Forms.TextBox
    Friend WithEvents txtPerSV As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
