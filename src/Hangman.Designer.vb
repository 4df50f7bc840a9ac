<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hangman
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
        Me.UTLetter1 = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxQ = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxW = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxP = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxO = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxU = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxY = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxT = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxR = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxS = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxZ = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxX = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxV = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxN = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxM = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxL = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxK = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxJ = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxI = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxH = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxG = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxF = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxE = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxD = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxC = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxB = New System.Windows.Forms.PictureBox()
        Me.UTPictureBoxA = New System.Windows.Forms.PictureBox()
        Me.UTPictureboxStart = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox9 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox8 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox7 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox6 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox5 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox4 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox3 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox2 = New System.Windows.Forms.PictureBox()
        Me.UTpicturebox1 = New System.Windows.Forms.PictureBox()
        Me.titleimage1 = New System.Windows.Forms.PictureBox()
        Me.UTLetter2 = New System.Windows.Forms.PictureBox()
        Me.UTLetter3 = New System.Windows.Forms.PictureBox()
        Me.UTLetter4 = New System.Windows.Forms.PictureBox()
        Me.UTLetter5 = New System.Windows.Forms.PictureBox()
        Me.UTLetter6 = New System.Windows.Forms.PictureBox()
        Me.UTLetter12 = New System.Windows.Forms.PictureBox()
        Me.UTLetter11 = New System.Windows.Forms.PictureBox()
        Me.UTLetter10 = New System.Windows.Forms.PictureBox()
        Me.UTLetter9 = New System.Windows.Forms.PictureBox()
        Me.UTLetter8 = New System.Windows.Forms.PictureBox()
        Me.UTLetter7 = New System.Windows.Forms.PictureBox()
        Me.UTLetter24 = New System.Windows.Forms.PictureBox()
        Me.UTLetter23 = New System.Windows.Forms.PictureBox()
        Me.UTLetter22 = New System.Windows.Forms.PictureBox()
        Me.UTLetter21 = New System.Windows.Forms.PictureBox()
        Me.UTLetter20 = New System.Windows.Forms.PictureBox()
        Me.UTLetter19 = New System.Windows.Forms.PictureBox()
        Me.UTLetter18 = New System.Windows.Forms.PictureBox()
        Me.UTLetter17 = New System.Windows.Forms.PictureBox()
        Me.UTLetter16 = New System.Windows.Forms.PictureBox()
        Me.UTLetter15 = New System.Windows.Forms.PictureBox()
        Me.UTLetter14 = New System.Windows.Forms.PictureBox()
        Me.UTLetter13 = New System.Windows.Forms.PictureBox()
        Me.UTLetter26 = New System.Windows.Forms.PictureBox()
        Me.UTLetter25 = New System.Windows.Forms.PictureBox()
        Me.UTLetter30 = New System.Windows.Forms.PictureBox()
        Me.UTLetter29 = New System.Windows.Forms.PictureBox()
        Me.UTLetter28 = New System.Windows.Forms.PictureBox()
        Me.UTLetter27 = New System.Windows.Forms.PictureBox()
        CType(Me.UTLetter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxZ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxK, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxJ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureBoxA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTPictureboxStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTpicturebox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.titleimage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UTLetter27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UTLetter1
        '
        Me.UTLetter1.Image = My.Resources.Resources.__
        Me.UTLetter1.Location = New System.Drawing.Point(26, 285)
        Me.UTLetter1.Name = "UTLetter1"
        Me.UTLetter1.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter1.TabIndex = 190
        Me.UTLetter1.TabStop = False
        '
        'UTPictureBoxQ
        '
        Me.UTPictureBoxQ.Image = My.Resources.Resources.Q
        Me.UTPictureBoxQ.Location = New System.Drawing.Point(32, 137)
        Me.UTPictureBoxQ.Name = "UTPictureBoxQ"
        Me.UTPictureBoxQ.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxQ.TabIndex = 189
        Me.UTPictureBoxQ.TabStop = False
        '
        'UTPictureBoxW
        '
        Me.UTPictureBoxW.Image = My.Resources.Resources.W
        Me.UTPictureBoxW.Location = New System.Drawing.Point(68, 137)
        Me.UTPictureBoxW.Name = "UTPictureBoxW"
        Me.UTPictureBoxW.Size = New System.Drawing.Size(14, 30)
        Me.UTPictureBoxW.TabIndex = 188
        Me.UTPictureBoxW.TabStop = False
        '
        'UTPictureBoxP
        '
        Me.UTPictureBoxP.Image = My.Resources.Resources.P
        Me.UTPictureBoxP.Location = New System.Drawing.Point(358, 137)
        Me.UTPictureBoxP.Name = "UTPictureBoxP"
        Me.UTPictureBoxP.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxP.TabIndex = 187
        Me.UTPictureBoxP.TabStop = False
        '
        'UTPictureBoxO
        '
        Me.UTPictureBoxO.Image = My.Resources.Resources.O
        Me.UTPictureBoxO.Location = New System.Drawing.Point(322, 137)
        Me.UTPictureBoxO.Name = "UTPictureBoxO"
        Me.UTPictureBoxO.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxO.TabIndex = 186
        Me.UTPictureBoxO.TabStop = False
        '
        'UTPictureBoxU
        '
        Me.UTPictureBoxU.Image = My.Resources.Resources.U
        Me.UTPictureBoxU.Location = New System.Drawing.Point(248, 137)
        Me.UTPictureBoxU.Name = "UTPictureBoxU"
        Me.UTPictureBoxU.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxU.TabIndex = 185
        Me.UTPictureBoxU.TabStop = False
        '
        'UTPictureBoxY
        '
        Me.UTPictureBoxY.Image = My.Resources.Resources.Y
        Me.UTPictureBoxY.Location = New System.Drawing.Point(212, 137)
        Me.UTPictureBoxY.Name = "UTPictureBoxY"
        Me.UTPictureBoxY.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxY.TabIndex = 184
        Me.UTPictureBoxY.TabStop = False
        '
        'UTPictureBoxT
        '
        Me.UTPictureBoxT.Image = My.Resources.Resources.T
        Me.UTPictureBoxT.Location = New System.Drawing.Point(176, 137)
        Me.UTPictureBoxT.Name = "UTPictureBoxT"
        Me.UTPictureBoxT.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxT.TabIndex = 183
        Me.UTPictureBoxT.TabStop = False
        '
        'UTPictureBoxR
        '
        Me.UTPictureBoxR.Image = My.Resources.Resources.R
        Me.UTPictureBoxR.Location = New System.Drawing.Point(140, 137)
        Me.UTPictureBoxR.Name = "UTPictureBoxR"
        Me.UTPictureBoxR.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxR.TabIndex = 182
        Me.UTPictureBoxR.TabStop = False
        '
        'UTPictureBoxS
        '
        Me.UTPictureBoxS.Image = My.Resources.Resources.S
        Me.UTPictureBoxS.Location = New System.Drawing.Point(86, 166)
        Me.UTPictureBoxS.Name = "UTPictureBoxS"
        Me.UTPictureBoxS.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxS.TabIndex = 181
        Me.UTPictureBoxS.TabStop = False
        '
        'UTPictureBoxZ
        '
        Me.UTPictureBoxZ.Image = My.Resources.Resources.Z
        Me.UTPictureBoxZ.Location = New System.Drawing.Point(68, 196)
        Me.UTPictureBoxZ.Name = "UTPictureBoxZ"
        Me.UTPictureBoxZ.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxZ.TabIndex = 180
        Me.UTPictureBoxZ.TabStop = False
        '
        'UTPictureBoxX
        '
        Me.UTPictureBoxX.Image = My.Resources.Resources.X
        Me.UTPictureBoxX.Location = New System.Drawing.Point(104, 196)
        Me.UTPictureBoxX.Name = "UTPictureBoxX"
        Me.UTPictureBoxX.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxX.TabIndex = 179
        Me.UTPictureBoxX.TabStop = False
        '
        'UTPictureBoxV
        '
        Me.UTPictureBoxV.Image = My.Resources.Resources.V
        Me.UTPictureBoxV.Location = New System.Drawing.Point(176, 196)
        Me.UTPictureBoxV.Name = "UTPictureBoxV"
        Me.UTPictureBoxV.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxV.TabIndex = 178
        Me.UTPictureBoxV.TabStop = False
        '
        'UTPictureBoxN
        '
        Me.UTPictureBoxN.Image = My.Resources.Resources.N
        Me.UTPictureBoxN.Location = New System.Drawing.Point(248, 196)
        Me.UTPictureBoxN.Name = "UTPictureBoxN"
        Me.UTPictureBoxN.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxN.TabIndex = 177
        Me.UTPictureBoxN.TabStop = False
        '
        'UTPictureBoxM
        '
        Me.UTPictureBoxM.Image = My.Resources.Resources.M
        Me.UTPictureBoxM.Location = New System.Drawing.Point(284, 196)
        Me.UTPictureBoxM.Name = "UTPictureBoxM"
        Me.UTPictureBoxM.Size = New System.Drawing.Size(14, 30)
        Me.UTPictureBoxM.TabIndex = 176
        Me.UTPictureBoxM.TabStop = False
        '
        'UTPictureBoxL
        '
        Me.UTPictureBoxL.Image = My.Resources.Resources.L
        Me.UTPictureBoxL.Location = New System.Drawing.Point(340, 166)
        Me.UTPictureBoxL.Name = "UTPictureBoxL"
        Me.UTPictureBoxL.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxL.TabIndex = 175
        Me.UTPictureBoxL.TabStop = False
        '
        'UTPictureBoxK
        '
        Me.UTPictureBoxK.Image = My.Resources.Resources.K
        Me.UTPictureBoxK.Location = New System.Drawing.Point(304, 166)
        Me.UTPictureBoxK.Name = "UTPictureBoxK"
        Me.UTPictureBoxK.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxK.TabIndex = 174
        Me.UTPictureBoxK.TabStop = False
        '
        'UTPictureBoxJ
        '
        Me.UTPictureBoxJ.Image = My.Resources.Resources.J
        Me.UTPictureBoxJ.Location = New System.Drawing.Point(266, 166)
        Me.UTPictureBoxJ.Name = "UTPictureBoxJ"
        Me.UTPictureBoxJ.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxJ.TabIndex = 173
        Me.UTPictureBoxJ.TabStop = False
        '
        'UTPictureBoxI
        '
        Me.UTPictureBoxI.Image = My.Resources.Resources.I
        Me.UTPictureBoxI.Location = New System.Drawing.Point(284, 137)
        Me.UTPictureBoxI.Name = "UTPictureBoxI"
        Me.UTPictureBoxI.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxI.TabIndex = 172
        Me.UTPictureBoxI.TabStop = False
        '
        'UTPictureBoxH
        '
        Me.UTPictureBoxH.Image = My.Resources.Resources.H
        Me.UTPictureBoxH.Location = New System.Drawing.Point(230, 166)
        Me.UTPictureBoxH.Name = "UTPictureBoxH"
        Me.UTPictureBoxH.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxH.TabIndex = 171
        Me.UTPictureBoxH.TabStop = False
        '
        'UTPictureBoxG
        '
        Me.UTPictureBoxG.Image = My.Resources.Resources.G
        Me.UTPictureBoxG.Location = New System.Drawing.Point(194, 166)
        Me.UTPictureBoxG.Name = "UTPictureBoxG"
        Me.UTPictureBoxG.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxG.TabIndex = 170
        Me.UTPictureBoxG.TabStop = False
        '
        'UTPictureBoxF
        '
        Me.UTPictureBoxF.Image = My.Resources.Resources.F
        Me.UTPictureBoxF.Location = New System.Drawing.Point(158, 166)
        Me.UTPictureBoxF.Name = "UTPictureBoxF"
        Me.UTPictureBoxF.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxF.TabIndex = 169
        Me.UTPictureBoxF.TabStop = False
        '
        'UTPictureBoxE
        '
        Me.UTPictureBoxE.Image = My.Resources.Resources.E
        Me.UTPictureBoxE.Location = New System.Drawing.Point(105, 137)
        Me.UTPictureBoxE.Name = "UTPictureBoxE"
        Me.UTPictureBoxE.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxE.TabIndex = 168
        Me.UTPictureBoxE.TabStop = False
        '
        'UTPictureBoxD
        '
        Me.UTPictureBoxD.Image = My.Resources.Resources.D
        Me.UTPictureBoxD.Location = New System.Drawing.Point(122, 166)
        Me.UTPictureBoxD.Name = "UTPictureBoxD"
        Me.UTPictureBoxD.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxD.TabIndex = 167
        Me.UTPictureBoxD.TabStop = False
        '
        'UTPictureBoxC
        '
        Me.UTPictureBoxC.Image = My.Resources.Resources.C
        Me.UTPictureBoxC.Location = New System.Drawing.Point(140, 196)
        Me.UTPictureBoxC.Name = "UTPictureBoxC"
        Me.UTPictureBoxC.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxC.TabIndex = 166
        Me.UTPictureBoxC.TabStop = False
        '
        'UTPictureBoxB
        '
        Me.UTPictureBoxB.Image = My.Resources.Resources.B
        Me.UTPictureBoxB.Location = New System.Drawing.Point(212, 196)
        Me.UTPictureBoxB.Name = "UTPictureBoxB"
        Me.UTPictureBoxB.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxB.TabIndex = 165
        Me.UTPictureBoxB.TabStop = False
        '
        'UTPictureBoxA
        '
        Me.UTPictureBoxA.Image = My.Resources.Resources.A
        Me.UTPictureBoxA.Location = New System.Drawing.Point(50, 166)
        Me.UTPictureBoxA.Name = "UTPictureBoxA"
        Me.UTPictureBoxA.Size = New System.Drawing.Size(12, 30)
        Me.UTPictureBoxA.TabIndex = 164
        Me.UTPictureBoxA.TabStop = False
        '
        'UTPictureboxStart
        '
        Me.UTPictureboxStart.Image = My.Resources.Resources.Start
        Me.UTPictureboxStart.Location = New System.Drawing.Point(656, 285)
        Me.UTPictureboxStart.Name = "UTPictureboxStart"
        Me.UTPictureboxStart.Size = New System.Drawing.Size(98, 30)
        Me.UTPictureboxStart.TabIndex = 163
        Me.UTPictureboxStart.TabStop = False
        '
        'UTpicturebox9
        '
        Me.UTpicturebox9.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox9.Name = "UTpicturebox9"
        Me.UTpicturebox9.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox9.TabIndex = 162
        Me.UTpicturebox9.TabStop = False
        '
        'UTpicturebox8
        '
        Me.UTpicturebox8.Image = My.Resources.Resources.hangman7
        Me.UTpicturebox8.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox8.Name = "UTpicturebox8"
        Me.UTpicturebox8.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox8.TabIndex = 161
        Me.UTpicturebox8.TabStop = False
        '
        'UTpicturebox7
        '
        Me.UTpicturebox7.Image = My.Resources.Resources.hangman6
        Me.UTpicturebox7.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox7.Name = "UTpicturebox7"
        Me.UTpicturebox7.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox7.TabIndex = 160
        Me.UTpicturebox7.TabStop = False
        '
        'UTpicturebox6
        '
        Me.UTpicturebox6.Image = My.Resources.Resources.hangman5
        Me.UTpicturebox6.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox6.Name = "UTpicturebox6"
        Me.UTpicturebox6.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox6.TabIndex = 159
        Me.UTpicturebox6.TabStop = False
        '
        'UTpicturebox5
        '
        Me.UTpicturebox5.Image = My.Resources.Resources.hangman4
        Me.UTpicturebox5.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox5.Name = "UTpicturebox5"
        Me.UTpicturebox5.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox5.TabIndex = 158
        Me.UTpicturebox5.TabStop = False
        '
        'UTpicturebox4
        '
        Me.UTpicturebox4.Image = My.Resources.Resources.hangman3
        Me.UTpicturebox4.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox4.Name = "UTpicturebox4"
        Me.UTpicturebox4.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox4.TabIndex = 157
        Me.UTpicturebox4.TabStop = False
        '
        'UTpicturebox3
        '
        Me.UTpicturebox3.Image = My.Resources.Resources.hangman2
        Me.UTpicturebox3.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox3.Name = "UTpicturebox3"
        Me.UTpicturebox3.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox3.TabIndex = 156
        Me.UTpicturebox3.TabStop = False
        '
        'UTpicturebox2
        '
        Me.UTpicturebox2.Image = My.Resources.Resources.hangman1
        Me.UTpicturebox2.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox2.Name = "UTpicturebox2"
        Me.UTpicturebox2.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox2.TabIndex = 155
        Me.UTpicturebox2.TabStop = False
        '
        'UTpicturebox1
        '
        Me.UTpicturebox1.ErrorImage = Nothing
        Me.UTpicturebox1.Image = My.Resources.Resources.hangman0
        Me.UTpicturebox1.Location = New System.Drawing.Point(400, 25)
        Me.UTpicturebox1.Name = "UTpicturebox1"
        Me.UTpicturebox1.Size = New System.Drawing.Size(360, 234)
        Me.UTpicturebox1.TabIndex = 154
        Me.UTpicturebox1.TabStop = False
        '
        'titleimage1
        '
        Me.titleimage1.BackColor = System.Drawing.Color.White
        Me.titleimage1.Image = My.Resources.Resources.hangmantitle
        Me.titleimage1.Location = New System.Drawing.Point(12, 12)
        Me.titleimage1.Name = "titleimage1"
        Me.titleimage1.Size = New System.Drawing.Size(327, 58)
        Me.titleimage1.TabIndex = 153
        Me.titleimage1.TabStop = False
        '
        'UTLetter2
        '
        Me.UTLetter2.Image = My.Resources.Resources.__
        Me.UTLetter2.Location = New System.Drawing.Point(46, 285)
        Me.UTLetter2.Name = "UTLetter2"
        Me.UTLetter2.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter2.TabIndex = 191
        Me.UTLetter2.TabStop = False
        '
        'UTLetter3
        '
        Me.UTLetter3.Image = My.Resources.Resources.__
        Me.UTLetter3.Location = New System.Drawing.Point(66, 285)
        Me.UTLetter3.Name = "UTLetter3"
        Me.UTLetter3.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter3.TabIndex = 192
        Me.UTLetter3.TabStop = False
        '
        'UTLetter4
        '
        Me.UTLetter4.Image = My.Resources.Resources.__
        Me.UTLetter4.Location = New System.Drawing.Point(86, 285)
        Me.UTLetter4.Name = "UTLetter4"
        Me.UTLetter4.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter4.TabIndex = 193
        Me.UTLetter4.TabStop = False
        '
        'UTLetter5
        '
        Me.UTLetter5.Image = My.Resources.Resources.__
        Me.UTLetter5.Location = New System.Drawing.Point(106, 285)
        Me.UTLetter5.Name = "UTLetter5"
        Me.UTLetter5.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter5.TabIndex = 194
        Me.UTLetter5.TabStop = False
        '
        'UTLetter6
        '
        Me.UTLetter6.Image = My.Resources.Resources.__
        Me.UTLetter6.Location = New System.Drawing.Point(126, 285)
        Me.UTLetter6.Name = "UTLetter6"
        Me.UTLetter6.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter6.TabIndex = 195
        Me.UTLetter6.TabStop = False
        '
        'UTLetter12
        '
        Me.UTLetter12.Image = My.Resources.Resources.__
        Me.UTLetter12.Location = New System.Drawing.Point(246, 285)
        Me.UTLetter12.Name = "UTLetter12"
        Me.UTLetter12.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter12.TabIndex = 201
        Me.UTLetter12.TabStop = False
        '
        'UTLetter11
        '
        Me.UTLetter11.Image = My.Resources.Resources.__
        Me.UTLetter11.Location = New System.Drawing.Point(226, 285)
        Me.UTLetter11.Name = "UTLetter11"
        Me.UTLetter11.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter11.TabIndex = 200
        Me.UTLetter11.TabStop = False
        '
        'UTLetter10
        '
        Me.UTLetter10.Image = My.Resources.Resources.__
        Me.UTLetter10.Location = New System.Drawing.Point(206, 285)
        Me.UTLetter10.Name = "UTLetter10"
        Me.UTLetter10.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter10.TabIndex = 199
        Me.UTLetter10.TabStop = False
        '
        'UTLetter9
        '
        Me.UTLetter9.Image = My.Resources.Resources.__
        Me.UTLetter9.Location = New System.Drawing.Point(186, 285)
        Me.UTLetter9.Name = "UTLetter9"
        Me.UTLetter9.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter9.TabIndex = 198
        Me.UTLetter9.TabStop = False
        '
        'UTLetter8
        '
        Me.UTLetter8.Image = My.Resources.Resources.__
        Me.UTLetter8.Location = New System.Drawing.Point(166, 285)
        Me.UTLetter8.Name = "UTLetter8"
        Me.UTLetter8.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter8.TabIndex = 197
        Me.UTLetter8.TabStop = False
        '
        'UTLetter7
        '
        Me.UTLetter7.Image = My.Resources.Resources.__
        Me.UTLetter7.Location = New System.Drawing.Point(146, 285)
        Me.UTLetter7.Name = "UTLetter7"
        Me.UTLetter7.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter7.TabIndex = 196
        Me.UTLetter7.TabStop = False
        '
        'UTLetter24
        '
        Me.UTLetter24.Image = My.Resources.Resources.__
        Me.UTLetter24.Location = New System.Drawing.Point(487, 285)
        Me.UTLetter24.Name = "UTLetter24"
        Me.UTLetter24.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter24.TabIndex = 213
        Me.UTLetter24.TabStop = False
        '
        'UTLetter23
        '
        Me.UTLetter23.Image = My.Resources.Resources.__
        Me.UTLetter23.Location = New System.Drawing.Point(467, 285)
        Me.UTLetter23.Name = "UTLetter23"
        Me.UTLetter23.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter23.TabIndex = 212
        Me.UTLetter23.TabStop = False
        '
        'UTLetter22
        '
        Me.UTLetter22.Image = My.Resources.Resources.__
        Me.UTLetter22.Location = New System.Drawing.Point(447, 285)
        Me.UTLetter22.Name = "UTLetter22"
        Me.UTLetter22.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter22.TabIndex = 211
        Me.UTLetter22.TabStop = False
        '
        'UTLetter21
        '
        Me.UTLetter21.Image = My.Resources.Resources.__
        Me.UTLetter21.Location = New System.Drawing.Point(427, 285)
        Me.UTLetter21.Name = "UTLetter21"
        Me.UTLetter21.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter21.TabIndex = 210
        Me.UTLetter21.TabStop = False
        '
        'UTLetter20
        '
        Me.UTLetter20.Image = My.Resources.Resources.__
        Me.UTLetter20.Location = New System.Drawing.Point(407, 285)
        Me.UTLetter20.Name = "UTLetter20"
        Me.UTLetter20.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter20.TabIndex = 209
        Me.UTLetter20.TabStop = False
        '
        'UTLetter19
        '
        Me.UTLetter19.Image = My.Resources.Resources.__
        Me.UTLetter19.Location = New System.Drawing.Point(387, 285)
        Me.UTLetter19.Name = "UTLetter19"
        Me.UTLetter19.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter19.TabIndex = 208
        Me.UTLetter19.TabStop = False
        '
        'UTLetter18
        '
        Me.UTLetter18.Image = My.Resources.Resources.__
        Me.UTLetter18.Location = New System.Drawing.Point(367, 285)
        Me.UTLetter18.Name = "UTLetter18"
        Me.UTLetter18.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter18.TabIndex = 207
        Me.UTLetter18.TabStop = False
        '
        'UTLetter17
        '
        Me.UTLetter17.Image = My.Resources.Resources.__
        Me.UTLetter17.Location = New System.Drawing.Point(347, 285)
        Me.UTLetter17.Name = "UTLetter17"
        Me.UTLetter17.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter17.TabIndex = 206
        Me.UTLetter17.TabStop = False
        '
        'UTLetter16
        '
        Me.UTLetter16.Image = My.Resources.Resources.__
        Me.UTLetter16.Location = New System.Drawing.Point(327, 285)
        Me.UTLetter16.Name = "UTLetter16"
        Me.UTLetter16.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter16.TabIndex = 205
        Me.UTLetter16.TabStop = False
        '
        'UTLetter15
        '
        Me.UTLetter15.Image = My.Resources.Resources.__
        Me.UTLetter15.Location = New System.Drawing.Point(307, 285)
        Me.UTLetter15.Name = "UTLetter15"
        Me.UTLetter15.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter15.TabIndex = 204
        Me.UTLetter15.TabStop = False
        '
        'UTLetter14
        '
        Me.UTLetter14.Image = My.Resources.Resources.__
        Me.UTLetter14.Location = New System.Drawing.Point(287, 285)
        Me.UTLetter14.Name = "UTLetter14"
        Me.UTLetter14.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter14.TabIndex = 203
        Me.UTLetter14.TabStop = False
        '
        'UTLetter13
        '
        Me.UTLetter13.Image = My.Resources.Resources.__
        Me.UTLetter13.Location = New System.Drawing.Point(267, 285)
        Me.UTLetter13.Name = "UTLetter13"
        Me.UTLetter13.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter13.TabIndex = 202
        Me.UTLetter13.TabStop = False
        '
        'UTLetter26
        '
        Me.UTLetter26.Image = My.Resources.Resources.__
        Me.UTLetter26.Location = New System.Drawing.Point(527, 285)
        Me.UTLetter26.Name = "UTLetter26"
        Me.UTLetter26.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter26.TabIndex = 215
        Me.UTLetter26.TabStop = False
        '
        'UTLetter25
        '
        Me.UTLetter25.Image = My.Resources.Resources.__
        Me.UTLetter25.Location = New System.Drawing.Point(507, 285)
        Me.UTLetter25.Name = "UTLetter25"
        Me.UTLetter25.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter25.TabIndex = 214
        Me.UTLetter25.TabStop = False
        '
        'UTLetter30
        '
        Me.UTLetter30.Image = My.Resources.Resources.__
        Me.UTLetter30.Location = New System.Drawing.Point(608, 285)
        Me.UTLetter30.Name = "UTLetter30"
        Me.UTLetter30.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter30.TabIndex = 219
        Me.UTLetter30.TabStop = False
        '
        'UTLetter29
        '
        Me.UTLetter29.Image = My.Resources.Resources.__
        Me.UTLetter29.Location = New System.Drawing.Point(588, 285)
        Me.UTLetter29.Name = "UTLetter29"
        Me.UTLetter29.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter29.TabIndex = 218
        Me.UTLetter29.TabStop = False
        '
        'UTLetter28
        '
        Me.UTLetter28.Image = My.Resources.Resources.__
        Me.UTLetter28.Location = New System.Drawing.Point(568, 285)
        Me.UTLetter28.Name = "UTLetter28"
        Me.UTLetter28.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter28.TabIndex = 217
        Me.UTLetter28.TabStop = False
        '
        'UTLetter27
        '
        Me.UTLetter27.Image = My.Resources.Resources.__
        Me.UTLetter27.Location = New System.Drawing.Point(548, 285)
        Me.UTLetter27.Name = "UTLetter27"
        Me.UTLetter27.Size = New System.Drawing.Size(14, 30)
        Me.UTLetter27.TabIndex = 216
        Me.UTLetter27.TabStop = False
        '
        'Hangman
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(783, 338)
        Me.Controls.Add(Me.UTLetter30)
        Me.Controls.Add(Me.UTLetter29)
        Me.Controls.Add(Me.UTLetter28)
        Me.Controls.Add(Me.UTLetter27)
        Me.Controls.Add(Me.UTLetter26)
        Me.Controls.Add(Me.UTLetter25)
        Me.Controls.Add(Me.UTLetter24)
        Me.Controls.Add(Me.UTLetter23)
        Me.Controls.Add(Me.UTLetter22)
        Me.Controls.Add(Me.UTLetter21)
        Me.Controls.Add(Me.UTLetter20)
        Me.Controls.Add(Me.UTLetter19)
        Me.Controls.Add(Me.UTLetter18)
        Me.Controls.Add(Me.UTLetter17)
        Me.Controls.Add(Me.UTLetter16)
        Me.Controls.Add(Me.UTLetter15)
        Me.Controls.Add(Me.UTLetter14)
        Me.Controls.Add(Me.UTLetter13)
        Me.Controls.Add(Me.UTLetter12)
        Me.Controls.Add(Me.UTLetter11)
        Me.Controls.Add(Me.UTLetter10)
        Me.Controls.Add(Me.UTLetter9)
        Me.Controls.Add(Me.UTLetter8)
        Me.Controls.Add(Me.UTLetter7)
        Me.Controls.Add(Me.UTLetter6)
        Me.Controls.Add(Me.UTLetter5)
        Me.Controls.Add(Me.UTLetter4)
        Me.Controls.Add(Me.UTLetter3)
        Me.Controls.Add(Me.UTLetter2)
        Me.Controls.Add(Me.UTLetter1)
        Me.Controls.Add(Me.UTPictureBoxQ)
        Me.Controls.Add(Me.UTPictureBoxW)
        Me.Controls.Add(Me.UTPictureBoxP)
        Me.Controls.Add(Me.UTPictureBoxO)
        Me.Controls.Add(Me.UTPictureBoxU)
        Me.Controls.Add(Me.UTPictureBoxY)
        Me.Controls.Add(Me.UTPictureBoxT)
        Me.Controls.Add(Me.UTPictureBoxR)
        Me.Controls.Add(Me.UTPictureBoxS)
        Me.Controls.Add(Me.UTPictureBoxZ)
        Me.Controls.Add(Me.UTPictureBoxX)
        Me.Controls.Add(Me.UTPictureBoxV)
        Me.Controls.Add(Me.UTPictureBoxN)
        Me.Controls.Add(Me.UTPictureBoxM)
        Me.Controls.Add(Me.UTPictureBoxL)
        Me.Controls.Add(Me.UTPictureBoxK)
        Me.Controls.Add(Me.UTPictureBoxJ)
        Me.Controls.Add(Me.UTPictureBoxI)
        Me.Controls.Add(Me.UTPictureBoxH)
        Me.Controls.Add(Me.UTPictureBoxG)
        Me.Controls.Add(Me.UTPictureBoxF)
        Me.Controls.Add(Me.UTPictureBoxE)
        Me.Controls.Add(Me.UTPictureBoxD)
        Me.Controls.Add(Me.UTPictureBoxC)
        Me.Controls.Add(Me.UTPictureBoxB)
        Me.Controls.Add(Me.UTPictureBoxA)
        Me.Controls.Add(Me.UTPictureboxStart)
        Me.Controls.Add(Me.UTpicturebox9)
        Me.Controls.Add(Me.UTpicturebox8)
        Me.Controls.Add(Me.UTpicturebox7)
        Me.Controls.Add(Me.UTpicturebox6)
        Me.Controls.Add(Me.UTpicturebox5)
        Me.Controls.Add(Me.UTpicturebox4)
        Me.Controls.Add(Me.UTpicturebox3)
        Me.Controls.Add(Me.UTpicturebox2)
        Me.Controls.Add(Me.UTpicturebox1)
        Me.Controls.Add(Me.titleimage1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.UTLetter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxZ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxK, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxJ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureBoxA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTPictureboxStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTpicturebox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.titleimage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UTLetter27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents titleimage1 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox2 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox3 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox4 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox5 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox6 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox7 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox8 As System.Windows.Forms.PictureBox
    Friend WithEvents UTpicturebox9 As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureboxStart As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxA As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxB As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxC As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxD As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxE As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxF As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxG As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxH As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxI As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxJ As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxK As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxL As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxM As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxN As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxV As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxX As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxZ As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxS As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxR As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxT As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxY As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxU As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxO As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxP As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxW As System.Windows.Forms.PictureBox
    Friend WithEvents UTPictureBoxQ As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter1 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter2 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter3 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter4 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter5 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter6 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter12 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter11 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter10 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter9 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter8 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter7 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter24 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter23 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter22 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter21 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter20 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter19 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter18 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter17 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter16 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter15 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter14 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter13 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter26 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter25 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter30 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter29 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter28 As System.Windows.Forms.PictureBox
    Friend WithEvents UTLetter27 As System.Windows.Forms.PictureBox

End Class
