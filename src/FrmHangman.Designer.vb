<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHangman
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbLetters = New System.Windows.Forms.GroupBox
        Me.radZ = New System.Windows.Forms.RadioButton
        Me.radY = New System.Windows.Forms.RadioButton
        Me.radX = New System.Windows.Forms.RadioButton
        Me.radW = New System.Windows.Forms.RadioButton
        Me.radV = New System.Windows.Forms.RadioButton
        Me.radU = New System.Windows.Forms.RadioButton
        Me.radT = New System.Windows.Forms.RadioButton
        Me.radS = New System.Windows.Forms.RadioButton
        Me.radR = New System.Windows.Forms.RadioButton
        Me.radQ = New System.Windows.Forms.RadioButton
        Me.radP = New System.Windows.Forms.RadioButton
        Me.radO = New System.Windows.Forms.RadioButton
        Me.radN = New System.Windows.Forms.RadioButton
        Me.radM = New System.Windows.Forms.RadioButton
        Me.radL = New System.Windows.Forms.RadioButton
        Me.radK = New System.Windows.Forms.RadioButton
        Me.radJ = New System.Windows.Forms.RadioButton
        Me.radI = New System.Windows.Forms.RadioButton
        Me.radH = New System.Windows.Forms.RadioButton
        Me.radG = New System.Windows.Forms.RadioButton
        Me.radF = New System.Windows.Forms.RadioButton
        Me.radE = New System.Windows.Forms.RadioButton
        Me.radD = New System.Windows.Forms.RadioButton
        Me.radC = New System.Windows.Forms.RadioButton
        Me.radB = New System.Windows.Forms.RadioButton
        Me.radA = New System.Windows.Forms.RadioButton
        Me.picHangman = New System.Windows.Forms.PictureBox
        Me.lblDisplayWord = New System.Windows.Forms.Label
        Me.btnCheck = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.grbLetters.SuspendLayout()
        CType(Me.picHangman, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grbLetters
        '
        Me.grbLetters.Controls.Add(Me.radZ)
        Me.grbLetters.Controls.Add(Me.radY)
        Me.grbLetters.Controls.Add(Me.radX)
        Me.grbLetters.Controls.Add(Me.radW)
        Me.grbLetters.Controls.Add(Me.radV)
        Me.grbLetters.Controls.Add(Me.radU)
        Me.grbLetters.Controls.Add(Me.radT)
        Me.grbLetters.Controls.Add(Me.radS)
        Me.grbLetters.Controls.Add(Me.radR)
        Me.grbLetters.Controls.Add(Me.radQ)
        Me.grbLetters.Controls.Add(Me.radP)
        Me.grbLetters.Controls.Add(Me.radO)
        Me.grbLetters.Controls.Add(Me.radN)
        Me.grbLetters.Controls.Add(Me.radM)
        Me.grbLetters.Controls.Add(Me.radL)
        Me.grbLetters.Controls.Add(Me.radK)
        Me.grbLetters.Controls.Add(Me.radJ)
        Me.grbLetters.Controls.Add(Me.radI)
        Me.grbLetters.Controls.Add(Me.radH)
        Me.grbLetters.Controls.Add(Me.radG)
        Me.grbLetters.Controls.Add(Me.radF)
        Me.grbLetters.Controls.Add(Me.radE)
        Me.grbLetters.Controls.Add(Me.radD)
        Me.grbLetters.Controls.Add(Me.radC)
        Me.grbLetters.Controls.Add(Me.radB)
        Me.grbLetters.Controls.Add(Me.radA)
        Me.grbLetters.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.grbLetters.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.grbLetters.Location = New System.Drawing.Point(15, 14)
        Me.grbLetters.Margin = New System.Windows.Forms.Padding(0)
        Me.grbLetters.Name = "grbLetters"
        Me.grbLetters.Padding = New System.Windows.Forms.Padding(0)
        Me.grbLetters.Size = New System.Drawing.Size(184, 350)
        Me.grbLetters.TabIndex = 0
        Me.grbLetters.TabStop = False
        Me.grbLetters.Text = "Letters"
        '
        'radZ
        '
        Me.radZ.AutoSize = True
        Me.radZ.Location = New System.Drawing.Point(124, 273)
        Me.radZ.Margin = New System.Windows.Forms.Padding(0)
        Me.radZ.Name = "radZ"
        Me.radZ.Size = New System.Drawing.Size(37, 29)
        Me.radZ.TabIndex = 25
        Me.radZ.Text = "Z"
        '
        'radY
        '
        Me.radY.AutoSize = True
        Me.radY.Location = New System.Drawing.Point(124, 238)
        Me.radY.Margin = New System.Windows.Forms.Padding(0)
        Me.radY.Name = "radY"
        Me.radY.Size = New System.Drawing.Size(39, 29)
        Me.radY.TabIndex = 24
        Me.radY.Text = "Y"
        '
        'radX
        '
        Me.radX.AutoSize = True
        Me.radX.Location = New System.Drawing.Point(124, 203)
        Me.radX.Margin = New System.Windows.Forms.Padding(0)
        Me.radX.Name = "radX"
        Me.radX.Size = New System.Drawing.Size(38, 29)
        Me.radX.TabIndex = 23
        Me.radX.Text = "X"
        '
        'radW
        '
        Me.radW.AutoSize = True
        Me.radW.Location = New System.Drawing.Point(124, 168)
        Me.radW.Margin = New System.Windows.Forms.Padding(0)
        Me.radW.Name = "radW"
        Me.radW.Size = New System.Drawing.Size(44, 29)
        Me.radW.TabIndex = 22
        Me.radW.Text = "W"
        '
        'radV
        '
        Me.radV.AutoSize = True
        Me.radV.Location = New System.Drawing.Point(124, 133)
        Me.radV.Margin = New System.Windows.Forms.Padding(0)
        Me.radV.Name = "radV"
        Me.radV.Size = New System.Drawing.Size(38, 29)
        Me.radV.TabIndex = 21
        Me.radV.Text = "V"
        '
        'radU
        '
        Me.radU.AutoSize = True
        Me.radU.Location = New System.Drawing.Point(124, 98)
        Me.radU.Margin = New System.Windows.Forms.Padding(0)
        Me.radU.Name = "radU"
        Me.radU.Size = New System.Drawing.Size(39, 29)
        Me.radU.TabIndex = 20
        Me.radU.Text = "U"
        '
        'radT
        '
        Me.radT.AutoSize = True
        Me.radT.Location = New System.Drawing.Point(124, 63)
        Me.radT.Margin = New System.Windows.Forms.Padding(0)
        Me.radT.Name = "radT"
        Me.radT.Size = New System.Drawing.Size(37, 29)
        Me.radT.TabIndex = 19
        Me.radT.Text = "T"
        '
        'radS
        '
        Me.radS.AutoSize = True
        Me.radS.Location = New System.Drawing.Point(124, 28)
        Me.radS.Margin = New System.Windows.Forms.Padding(0)
        Me.radS.Name = "radS"
        Me.radS.Size = New System.Drawing.Size(38, 29)
        Me.radS.TabIndex = 18
        Me.radS.Text = "S"
        '
        'radR
        '
        Me.radR.AutoSize = True
        Me.radR.Location = New System.Drawing.Point(67, 308)
        Me.radR.Margin = New System.Windows.Forms.Padding(0)
        Me.radR.Name = "radR"
        Me.radR.Size = New System.Drawing.Size(39, 29)
        Me.radR.TabIndex = 17
        Me.radR.Text = "R"
        '
        'radQ
        '
        Me.radQ.AutoSize = True
        Me.radQ.Location = New System.Drawing.Point(68, 273)
        Me.radQ.Margin = New System.Windows.Forms.Padding(0)
        Me.radQ.Name = "radQ"
        Me.radQ.Size = New System.Drawing.Size(40, 29)
        Me.radQ.TabIndex = 16
        Me.radQ.Text = "Q"
        '
        'radP
        '
        Me.radP.AutoSize = True
        Me.radP.Location = New System.Drawing.Point(68, 238)
        Me.radP.Margin = New System.Windows.Forms.Padding(0)
        Me.radP.Name = "radP"
        Me.radP.Size = New System.Drawing.Size(38, 29)
        Me.radP.TabIndex = 15
        Me.radP.Text = "P"
        '
        'radO
        '
        Me.radO.AutoSize = True
        Me.radO.Location = New System.Drawing.Point(68, 203)
        Me.radO.Margin = New System.Windows.Forms.Padding(0)
        Me.radO.Name = "radO"
        Me.radO.Size = New System.Drawing.Size(40, 29)
        Me.radO.TabIndex = 14
        Me.radO.Text = "O"
        '
        'radN
        '
        Me.radN.AutoSize = True
        Me.radN.Location = New System.Drawing.Point(68, 168)
        Me.radN.Margin = New System.Windows.Forms.Padding(0)
        Me.radN.Name = "radN"
        Me.radN.Size = New System.Drawing.Size(39, 29)
        Me.radN.TabIndex = 13
        Me.radN.Text = "N"
        '
        'radM
        '
        Me.radM.AutoSize = True
        Me.radM.Location = New System.Drawing.Point(68, 133)
        Me.radM.Margin = New System.Windows.Forms.Padding(0)
        Me.radM.Name = "radM"
        Me.radM.Size = New System.Drawing.Size(42, 29)
        Me.radM.TabIndex = 12
        Me.radM.Text = "M"
        '
        'radL
        '
        Me.radL.AutoSize = True
        Me.radL.Location = New System.Drawing.Point(68, 98)
        Me.radL.Margin = New System.Windows.Forms.Padding(0)
        Me.radL.Name = "radL"
        Me.radL.Size = New System.Drawing.Size(36, 29)
        Me.radL.TabIndex = 11
        Me.radL.Text = "L"
        '
        'radK
        '
        Me.radK.AutoSize = True
        Me.radK.Location = New System.Drawing.Point(68, 63)
        Me.radK.Margin = New System.Windows.Forms.Padding(0)
        Me.radK.Name = "radK"
        Me.radK.Size = New System.Drawing.Size(38, 29)
        Me.radK.TabIndex = 10
        Me.radK.Text = "K"
        '
        'radJ
        '
        Me.radJ.AutoSize = True
        Me.radJ.Location = New System.Drawing.Point(68, 28)
        Me.radJ.Margin = New System.Windows.Forms.Padding(0)
        Me.radJ.Name = "radJ"
        Me.radJ.Size = New System.Drawing.Size(35, 29)
        Me.radJ.TabIndex = 9
        Me.radJ.Text = "J"
        '
        'radI
        '
        Me.radI.AutoSize = True
        Me.radI.Location = New System.Drawing.Point(15, 308)
        Me.radI.Margin = New System.Windows.Forms.Padding(0)
        Me.radI.Name = "radI"
        Me.radI.Size = New System.Drawing.Size(29, 29)
        Me.radI.TabIndex = 8
        Me.radI.Text = "I"
        '
        'radH
        '
        Me.radH.AutoSize = True
        Me.radH.Location = New System.Drawing.Point(8, 273)
        Me.radH.Margin = New System.Windows.Forms.Padding(0)
        Me.radH.Name = "radH"
        Me.radH.Size = New System.Drawing.Size(39, 29)
        Me.radH.TabIndex = 7
        Me.radH.Text = "H"
        '
        'radG
        '
        Me.radG.AutoSize = True
        Me.radG.Location = New System.Drawing.Point(8, 238)
        Me.radG.Margin = New System.Windows.Forms.Padding(0)
        Me.radG.Name = "radG"
        Me.radG.Size = New System.Drawing.Size(40, 29)
        Me.radG.TabIndex = 6
        Me.radG.Text = "G"
        '
        'radF
        '
        Me.radF.AutoSize = True
        Me.radF.Location = New System.Drawing.Point(8, 203)
        Me.radF.Margin = New System.Windows.Forms.Padding(0)
        Me.radF.Name = "radF"
        Me.radF.Size = New System.Drawing.Size(37, 29)
        Me.radF.TabIndex = 5
        Me.radF.Text = "F"
        '
        'radE
        '
        Me.radE.AutoSize = True
        Me.radE.Location = New System.Drawing.Point(8, 168)
        Me.radE.Margin = New System.Windows.Forms.Padding(0)
        Me.radE.Name = "radE"
        Me.radE.Size = New System.Drawing.Size(38, 29)
        Me.radE.TabIndex = 4
        Me.radE.Text = "E"
        '
        'radD
        '
        Me.radD.AutoSize = True
        Me.radD.Location = New System.Drawing.Point(8, 133)
        Me.radD.Margin = New System.Windows.Forms.Padding(0)
        Me.radD.Name = "radD"
        Me.radD.Size = New System.Drawing.Size(39, 29)
        Me.radD.TabIndex = 3
        Me.radD.Text = "D"
        '
        'radC
        '
        Me.radC.AutoSize = True
        Me.radC.Location = New System.Drawing.Point(8, 98)
        Me.radC.Margin = New System.Windows.Forms.Padding(0)
        Me.radC.Name = "radC"
        Me.radC.Size = New System.Drawing.Size(39, 29)
        Me.radC.TabIndex = 2
        Me.radC.Text = "C"
        '
        'radB
        '
        Me.radB.AutoSize = True
        Me.radB.Location = New System.Drawing.Point(8, 63)
        Me.radB.Margin = New System.Windows.Forms.Padding(0)
        Me.radB.Name = "radB"
        Me.radB.Size = New System.Drawing.Size(38, 29)
        Me.radB.TabIndex = 1
        Me.radB.Text = "B"
        '
        'radA
        '
        Me.radA.AutoSize = True
        Me.radA.Location = New System.Drawing.Point(8, 28)
        Me.radA.Margin = New System.Windows.Forms.Padding(0)
        Me.radA.Name = "radA"
        Me.radA.Size = New System.Drawing.Size(38, 29)
        Me.radA.TabIndex = 0
        Me.radA.Text = "A"
        '
        'picHangman
        '
        Me.picHangman.Location = New System.Drawing.Point(238, 29)
        Me.picHangman.Margin = New System.Windows.Forms.Padding(0)
        Me.picHangman.Name = "picHangman"
        Me.picHangman.Size = New System.Drawing.Size(195, 252)
        Me.picHangman.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHangman.TabIndex = 1
        Me.picHangman.TabStop = False
        '
        'lblDisplayWord
        '
        Me.lblDisplayWord.BackColor = System.Drawing.Color.Silver
        Me.lblDisplayWord.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDisplayWord.Font = New System.Drawing.Font("Courier New", 20.0!)
        Me.lblDisplayWord.Location = New System.Drawing.Point(15, 393)
        Me.lblDisplayWord.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDisplayWord.Name = "lblDisplayWord"
        Me.lblDisplayWord.Size = New System.Drawing.Size(418, 49)
        Me.lblDisplayWord.TabIndex = 2
        Me.lblDisplayWord.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCheck
        '
        Me.btnCheck.BackColor = System.Drawing.Color.Silver
        Me.btnCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.btnCheck.Location = New System.Drawing.Point(238, 308)
        Me.btnCheck.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(195, 56)
        Me.btnCheck.TabIndex = 3
        Me.btnCheck.Text = "Guess Letter"
        Me.btnCheck.UseVisualStyleBackColor = False
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.Silver
        Me.btnNext.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!)
        Me.btnNext.Location = New System.Drawing.Point(238, 461)
        Me.btnNext.Margin = New System.Windows.Forms.Padding(0)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(195, 56)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = "Next Word"
        Me.btnNext.UseVisualStyleBackColor = False
        '
        'FrmHangman
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(90.0!, 175.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MediumSlateBlue
        Me.ClientSize = New System.Drawing.Size(457, 545)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCheck)
        Me.Controls.Add(Me.lblDisplayWord)
        Me.Controls.Add(Me.picHangman)
        Me.Controls.Add(Me.grbLetters)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 116.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(45, 42, 45, 42)
        Me.Name = "FrmHangman"
        Me.Text = "Hangman"
        Me.grbLetters.ResumeLayout(False)
        Me.grbLetters.PerformLayout()
        CType(Me.picHangman, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grbLetters As System.Windows.Forms.GroupBox
    Friend WithEvents radA As System.Windows.Forms.RadioButton
    Friend WithEvents radB As System.Windows.Forms.RadioButton
    Friend WithEvents radC As System.Windows.Forms.RadioButton
    Friend WithEvents radD As System.Windows.Forms.RadioButton
    Friend WithEvents radE As System.Windows.Forms.RadioButton
    Friend WithEvents radF As System.Windows.Forms.RadioButton
    Friend WithEvents radG As System.Windows.Forms.RadioButton
    Friend WithEvents radH As System.Windows.Forms.RadioButton
    Friend WithEvents radI As System.Windows.Forms.RadioButton
    Friend WithEvents radR As System.Windows.Forms.RadioButton
    Friend WithEvents radQ As System.Windows.Forms.RadioButton
    Friend WithEvents radP As System.Windows.Forms.RadioButton
    Friend WithEvents radO As System.Windows.Forms.RadioButton
    Friend WithEvents radN As System.Windows.Forms.RadioButton
    Friend WithEvents radM As System.Windows.Forms.RadioButton
    Friend WithEvents radL As System.Windows.Forms.RadioButton
    Friend WithEvents radK As System.Windows.Forms.RadioButton
    Friend WithEvents radJ As System.Windows.Forms.RadioButton
    Friend WithEvents radZ As System.Windows.Forms.RadioButton
    Friend WithEvents radY As System.Windows.Forms.RadioButton
    Friend WithEvents radX As System.Windows.Forms.RadioButton
    Friend WithEvents radW As System.Windows.Forms.RadioButton
    Friend WithEvents radV As System.Windows.Forms.RadioButton
    Friend WithEvents radU As System.Windows.Forms.RadioButton
    Friend WithEvents radT As System.Windows.Forms.RadioButton
    Friend WithEvents radS As System.Windows.Forms.RadioButton
    Friend WithEvents picHangman As System.Windows.Forms.PictureBox
    Friend WithEvents lblDisplayWord As System.Windows.Forms.Label
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button

End Class
