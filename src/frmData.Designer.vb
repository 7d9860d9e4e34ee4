<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmData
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPE = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtDWF = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtPWWF = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtBOD = New System.Windows.Forms.TextBox()
        Me.txtBODR = New System.Windows.Forms.TextBox()
        Me.txtCOD = New System.Windows.Forms.TextBox()
        Me.txtCODR = New System.Windows.Forms.TextBox()
        Me.txtSS = New System.Windows.Forms.TextBox()
        Me.txtSSR = New System.Windows.Forms.TextBox()
        Me.txtTKN = New System.Windows.Forms.TextBox()
        Me.txtTKNR = New System.Windows.Forms.TextBox()
        Me.txtTP = New System.Windows.Forms.TextBox()
        Me.txtTPR = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label1.Location = New System.Drawing.Point(42, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "CAPACITY"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(180, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "SPECIFIC LOADING"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(-1, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Design PE(10^3)"
        '
        'txtPE
        '
        Me.txtPE.Location = New System.Drawing.Point(92, 47)
        Me.txtPE.Name = "txtPE"
        Me.txtPE.Size = New System.Drawing.Size(52, 20)
        Me.txtPE.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "DWF (l/PE.d)"
        '
        'txtDWF
        '
        Me.txtDWF.Location = New System.Drawing.Point(92, 76)
        Me.txtDWF.Name = "txtDWF"
        Me.txtDWF.Size = New System.Drawing.Size(52, 20)
        Me.txtDWF.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "PWWF (DWF)"
        '
        'txtPWWF
        '
        Me.txtPWWF.Location = New System.Drawing.Point(92, 105)
        Me.txtPWWF.Name = "txtPWWF"
        Me.txtPWWF.Size = New System.Drawing.Size(52, 20)
        Me.txtPWWF.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(163, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "BOD(g/PE.d)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(163, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "COD(g/PE.d)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(172, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "SS(g/PE.d)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(161, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "TKN (g/PE.d)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(172, 153)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "TP(g/PE.d)"
        '
        'txtBOD
        '
        Me.txtBOD.Location = New System.Drawing.Point(239, 50)
        Me.txtBOD.Name = "txtBOD"
        Me.txtBOD.Size = New System.Drawing.Size(52, 20)
        Me.txtBOD.TabIndex = 13
        Me.txtBOD.Text = "60"
        '
        'txtBODR
        '
        Me.txtBODR.Location = New System.Drawing.Point(297, 50)
        Me.txtBODR.Name = "txtBODR"
        Me.txtBODR.Size = New System.Drawing.Size(52, 20)
        Me.txtBODR.TabIndex = 14
        Me.txtBODR.Text = "5"
        '
        'txtCOD
        '
        Me.txtCOD.Location = New System.Drawing.Point(239, 75)
        Me.txtCOD.Name = "txtCOD"
        Me.txtCOD.Size = New System.Drawing.Size(52, 20)
        Me.txtCOD.TabIndex = 15
        Me.txtCOD.Text = "120"
        '
        'txtCODR
        '
        Me.txtCODR.Location = New System.Drawing.Point(297, 75)
        Me.txtCODR.Name = "txtCODR"
        Me.txtCODR.Size = New System.Drawing.Size(52, 20)
        Me.txtCODR.TabIndex = 16
        Me.txtCODR.Text = "5"
        '
        'txtSS
        '
        Me.txtSS.Location = New System.Drawing.Point(239, 100)
        Me.txtSS.Name = "txtSS"
        Me.txtSS.Size = New System.Drawing.Size(52, 20)
        Me.txtSS.TabIndex = 17
        Me.txtSS.Text = "70"
        '
        'txtSSR
        '
        Me.txtSSR.Location = New System.Drawing.Point(297, 100)
        Me.txtSSR.Name = "txtSSR"
        Me.txtSSR.Size = New System.Drawing.Size(52, 20)
        Me.txtSSR.TabIndex = 18
        Me.txtSSR.Text = "5"
        '
        'txtTKN
        '
        Me.txtTKN.Location = New System.Drawing.Point(239, 125)
        Me.txtTKN.Name = "txtTKN"
        Me.txtTKN.Size = New System.Drawing.Size(52, 20)
        Me.txtTKN.TabIndex = 19
        Me.txtTKN.Text = "11"
        '
        'txtTKNR
        '
        Me.txtTKNR.Location = New System.Drawing.Point(297, 125)
        Me.txtTKNR.Name = "txtTKNR"
        Me.txtTKNR.Size = New System.Drawing.Size(52, 20)
        Me.txtTKNR.TabIndex = 20
        Me.txtTKNR.Text = "5"
        '
        'txtTP
        '
        Me.txtTP.Location = New System.Drawing.Point(239, 150)
        Me.txtTP.Name = "txtTP"
        Me.txtTP.Size = New System.Drawing.Size(52, 20)
        Me.txtTP.TabIndex = 21
        Me.txtTP.Text = "1.8"
        '
        'txtTPR
        '
        Me.txtTPR.Location = New System.Drawing.Point(297, 150)
        Me.txtTPR.Name = "txtTPR"
        Me.txtTPR.Size = New System.Drawing.Size(52, 20)
        Me.txtTPR.TabIndex = 22
        Me.txtTPR.Text = "5"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnOK.Location = New System.Drawing.Point(62, 146)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 23
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(303, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 18)
        Me.Label11.TabIndex = 24
        Me.Label11.Text = " Recycle" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(% Raw)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(249, 35)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 9)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "Raw"
        '
        'frmData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(368, 198)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtTPR)
        Me.Controls.Add(Me.txtTP)
        Me.Controls.Add(Me.txtTKNR)
        Me.Controls.Add(Me.txtTKN)
        Me.Controls.Add(Me.txtSSR)
        Me.Controls.Add(Me.txtSS)
        Me.Controls.Add(Me.txtCODR)
        Me.Controls.Add(Me.txtCOD)
        Me.Controls.Add(Me.txtBODR)
        Me.Controls.Add(Me.txtBOD)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPWWF)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDWF)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPE)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmData"
        Me.Text = "Loading data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPE As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtDWF As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPWWF As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtBOD As System.Windows.Forms.TextBox
    Friend WithEvents txtBODR As System.Windows.Forms.TextBox
    Friend WithEvents txtCOD As System.Windows.Forms.TextBox
    Friend WithEvents txtCODR As System.Windows.Forms.TextBox
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents txtSSR As System.Windows.Forms.TextBox
    Friend WithEvents txtTKN As System.Windows.Forms.TextBox
    Friend WithEvents txtTKNR As System.Windows.Forms.TextBox
    Friend WithEvents txtTP As System.Windows.Forms.TextBox
    Friend WithEvents txtTPR As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
