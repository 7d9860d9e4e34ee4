<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessSel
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rdbNR = New System.Windows.Forms.RadioButton()
        Me.rdbN = New System.Windows.Forms.RadioButton()
        Me.rdbC = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CBoxPSed = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPSTRT = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtCellNum = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDepth = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtalfaF = New System.Windows.Forms.TextBox()
        Me.txtDSVI = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtCT = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtKFactor = New System.Windows.Forms.TextBox()
        Me.txtNPST = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtDO = New System.Windows.Forms.TextBox()
        Me.TxtMaxMLSS = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtSIS = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CBoxFe = New System.Windows.Forms.CheckBox()
        Me.CBoxAl = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtEP = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.rdbNR)
        Me.GroupBox1.Controls.Add(Me.rdbN)
        Me.GroupBox1.Controls.Add(Me.rdbC)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(170, 93)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select SBR process category:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Note: Design temp. 10 degC"
        '
        'rdbNR
        '
        Me.rdbNR.AutoSize = True
        Me.rdbNR.Location = New System.Drawing.Point(12, 58)
        Me.rdbNR.Name = "rdbNR"
        Me.rdbNR.Size = New System.Drawing.Size(113, 17)
        Me.rdbNR.TabIndex = 2
        Me.rdbNR.Text = "N-removal process"
        Me.rdbNR.UseVisualStyleBackColor = True
        '
        'rdbN
        '
        Me.rdbN.AutoSize = True
        Me.rdbN.Location = New System.Drawing.Point(12, 38)
        Me.rdbN.Name = "rdbN"
        Me.rdbN.Size = New System.Drawing.Size(105, 17)
        Me.rdbN.TabIndex = 1
        Me.rdbN.Text = "Nitrifying process"
        Me.rdbN.UseVisualStyleBackColor = True
        '
        'rdbC
        '
        Me.rdbC.AutoSize = True
        Me.rdbC.Checked = True
        Me.rdbC.Location = New System.Drawing.Point(12, 18)
        Me.rdbC.Name = "rdbC"
        Me.rdbC.Size = New System.Drawing.Size(126, 17)
        Me.rdbC.TabIndex = 0
        Me.rdbC.TabStop = True
        Me.rdbC.Text = "Non-nitrifying process"
        Me.rdbC.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 157)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "SVI (ml/g)"
        '
        'CBoxPSed
        '
        Me.CBoxPSed.AutoSize = True
        Me.CBoxPSed.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.CBoxPSed.Location = New System.Drawing.Point(194, 10)
        Me.CBoxPSed.Name = "CBoxPSed"
        Me.CBoxPSed.Size = New System.Drawing.Size(83, 17)
        Me.CBoxPSed.TabIndex = 5
        Me.CBoxPSed.Text = "Primary sed."
        Me.CBoxPSed.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(180, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = " RT at DWF (h)"
        '
        'txtPSTRT
        '
        Me.txtPSTRT.Location = New System.Drawing.Point(265, 45)
        Me.txtPSTRT.Name = "txtPSTRT"
        Me.txtPSTRT.Size = New System.Drawing.Size(40, 20)
        Me.txtPSTRT.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label5.Location = New System.Drawing.Point(216, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Aeration system"
        '
        'txtCellNum
        '
        Me.txtCellNum.Location = New System.Drawing.Point(115, 114)
        Me.txtCellNum.Name = "txtCellNum"
        Me.txtCellNum.Size = New System.Drawing.Size(45, 20)
        Me.txtCellNum.TabIndex = 11
        Me.txtCellNum.Text = "2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Max. liquid depth (m)"
        '
        'txtDepth
        '
        Me.txtDepth.Location = New System.Drawing.Point(115, 174)
        Me.txtDepth.Name = "txtDepth"
        Me.txtDepth.Size = New System.Drawing.Size(45, 20)
        Me.txtDepth.TabIndex = 13
        Me.txtDepth.Text = "5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(214, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 12)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Design temp. 20 degC"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(231, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 12)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "(fbda assumed)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(216, 217)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "a-factor"
        '
        'txtalfaF
        '
        Me.txtalfaF.Location = New System.Drawing.Point(260, 214)
        Me.txtalfaF.Name = "txtalfaF"
        Me.txtalfaF.Size = New System.Drawing.Size(40, 20)
        Me.txtalfaF.TabIndex = 17
        Me.txtalfaF.Text = "0.6"
        '
        'txtDSVI
        '
        Me.txtDSVI.Location = New System.Drawing.Point(115, 154)
        Me.txtDSVI.Name = "txtDSVI"
        Me.txtDSVI.Size = New System.Drawing.Size(45, 20)
        Me.txtDSVI.TabIndex = 19
        Me.txtDSVI.Text = "120"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(54, 117)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "No. of cells"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnOK.Location = New System.Drawing.Point(124, 280)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 21
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtCT
        '
        Me.txtCT.Location = New System.Drawing.Point(115, 214)
        Me.txtCT.Name = "txtCT"
        Me.txtCT.Size = New System.Drawing.Size(45, 20)
        Me.txtCT.TabIndex = 22
        Me.txtCT.Text = "4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(9, 191)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 13)
        Me.Label12.TabIndex = 23
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(27, 217)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(87, 13)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Cycle time CT (h)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 235)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 13)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Active CT fraction"
        '
        'txtKFactor
        '
        Me.txtKFactor.Location = New System.Drawing.Point(115, 234)
        Me.txtKFactor.Name = "txtKFactor"
        Me.txtKFactor.Size = New System.Drawing.Size(45, 20)
        Me.txtKFactor.TabIndex = 26
        Me.txtKFactor.Text = "0.5"
        '
        'txtNPST
        '
        Me.txtNPST.Location = New System.Drawing.Point(265, 25)
        Me.txtNPST.Name = "txtNPST"
        Me.txtNPST.Size = New System.Drawing.Size(40, 20)
        Me.txtNPST.TabIndex = 27
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(189, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 28
        Me.Label1.Text = " No. of PSTs "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(209, 237)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "DO(mg/l)"
        '
        'TxtDO
        '
        Me.TxtDO.Location = New System.Drawing.Point(260, 234)
        Me.TxtDO.Name = "TxtDO"
        Me.TxtDO.Size = New System.Drawing.Size(40, 20)
        Me.TxtDO.TabIndex = 30
        Me.TxtDO.Text = "0.5"
        '
        'TxtMaxMLSS
        '
        Me.TxtMaxMLSS.Location = New System.Drawing.Point(115, 134)
        Me.TxtMaxMLSS.Name = "TxtMaxMLSS"
        Me.TxtMaxMLSS.Size = New System.Drawing.Size(45, 20)
        Me.TxtMaxMLSS.TabIndex = 31
        Me.TxtMaxMLSS.Text = "4.5"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 137)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 13)
        Me.Label16.TabIndex = 32
        Me.Label16.Text = "Max. MLSS (kg/m^3)"
        '
        'TxtSIS
        '
        Me.TxtSIS.Location = New System.Drawing.Point(115, 194)
        Me.TxtSIS.Name = "TxtSIS"
        Me.TxtSIS.Size = New System.Drawing.Size(45, 20)
        Me.TxtSIS.TabIndex = 33
        Me.TxtSIS.Text = "600"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(23, 197)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(91, 13)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "SIS* at LWL (mm)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(22, 257)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 13)
        Me.Label18.TabIndex = 35
        Me.Label18.Text = "*sludge interface submergence"
        '
        'CBoxFe
        '
        Me.CBoxFe.AutoSize = True
        Me.CBoxFe.Location = New System.Drawing.Point(6, 19)
        Me.CBoxFe.Name = "CBoxFe"
        Me.CBoxFe.Size = New System.Drawing.Size(98, 17)
        Me.CBoxFe.TabIndex = 0
        Me.CBoxFe.Text = "Fe-precipitation"
        Me.CBoxFe.UseVisualStyleBackColor = True
        '
        'CBoxAl
        '
        Me.CBoxAl.AutoSize = True
        Me.CBoxAl.Location = New System.Drawing.Point(6, 37)
        Me.CBoxAl.Name = "CBoxAl"
        Me.CBoxAl.Size = New System.Drawing.Size(95, 17)
        Me.CBoxAl.TabIndex = 1
        Me.CBoxAl.Text = "Al-precipitation"
        Me.CBoxAl.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(15, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Effl. P (mg/l)"
        '
        'txtEP
        '
        Me.txtEP.Location = New System.Drawing.Point(80, 56)
        Me.txtEP.Name = "txtEP"
        Me.txtEP.Size = New System.Drawing.Size(40, 20)
        Me.txtEP.TabIndex = 22
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtEP)
        Me.GroupBox2.Controls.Add(Me.CBoxAl)
        Me.GroupBox2.Controls.Add(Me.CBoxFe)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Location = New System.Drawing.Point(180, 71)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(125, 79)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Chemical P-removal"
        '
        'frmProcessSel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 313)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TxtSIS)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TxtMaxMLSS)
        Me.Controls.Add(Me.TxtDO)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtNPST)
        Me.Controls.Add(Me.txtKFactor)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtCT)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtDSVI)
        Me.Controls.Add(Me.txtalfaF)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtDepth)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtCellNum)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtPSTRT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CBoxPSed)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "frmProcessSel"
        Me.Text = "Process selection"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdbNR As System.Windows.Forms.RadioButton
    Friend WithEvents rdbN As System.Windows.Forms.RadioButton
    Friend WithEvents rdbC As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CBoxPSed As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPSTRT As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtCellNum As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtDepth As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtalfaF As System.Windows.Forms.TextBox
    Friend WithEvents txtDSVI As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtCT As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtKFactor As System.Windows.Forms.TextBox
    Friend WithEvents txtNPST As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtDO As System.Windows.Forms.TextBox
    Friend WithEvents TxtMaxMLSS As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtSIS As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CBoxFe As System.Windows.Forms.CheckBox
    Friend WithEvents CBoxAl As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtEP As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
