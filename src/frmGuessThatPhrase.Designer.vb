<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGuessThatPhrase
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGuessThatPhrase))
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.txtH = New System.Windows.Forms.TextBox()
        Me.txtE = New System.Windows.Forms.TextBox()
        Me.txtL = New System.Windows.Forms.TextBox()
        Me.txtL1 = New System.Windows.Forms.TextBox()
        Me.txtO = New System.Windows.Forms.TextBox()
        Me.txtL2 = New System.Windows.Forms.TextBox()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.txtY = New System.Windows.Forms.TextBox()
        Me.txtE1 = New System.Windows.Forms.TextBox()
        Me.txtL3 = New System.Windows.Forms.TextBox()
        Me.txtV = New System.Windows.Forms.TextBox()
        Me.txtI = New System.Windows.Forms.TextBox()
        Me.txtS = New System.Windows.Forms.TextBox()
        Me.txtD1 = New System.Windows.Forms.TextBox()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.txtR = New System.Windows.Forms.TextBox()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.txtN1 = New System.Windows.Forms.TextBox()
        Me.txtT = New System.Windows.Forms.TextBox()
        Me.txtH1 = New System.Windows.Forms.TextBox()
        Me.txtE2 = New System.Windows.Forms.TextBox()
        Me.txtM = New System.Windows.Forms.TextBox()
        Me.txtO2 = New System.Windows.Forms.TextBox()
        Me.txtR1 = New System.Windows.Forms.TextBox()
        Me.txtN2 = New System.Windows.Forms.TextBox()
        Me.txtI2 = New System.Windows.Forms.TextBox()
        Me.txtN3 = New System.Windows.Forms.TextBox()
        Me.txtG = New System.Windows.Forms.TextBox()
        Me.txtLetter = New System.Windows.Forms.TextBox()
        Me.btnLetter = New System.Windows.Forms.Button()
        Me.btnPhrase = New System.Windows.Forms.Button()
        Me.txtPhrase = New System.Windows.Forms.TextBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.picHelloLady = New System.Windows.Forms.PictureBox()
        Me.txtD2 = New System.Windows.Forms.TextBox()
        Me.txtS1 = New System.Windows.Forms.TextBox()
        Me.txtH2 = New System.Windows.Forms.TextBox()
        Me.txtO3 = New System.Windows.Forms.TextBox()
        Me.txtW = New System.Windows.Forms.TextBox()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHelloLady, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(49, 9)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(184, 25)
        Me.lblCategory.TabIndex = 0
        Me.lblCategory.Text = "Category: Quote"
        '
        'txtH
        '
        Me.txtH.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtH.Location = New System.Drawing.Point(12, 52)
        Me.txtH.Name = "txtH"
        Me.txtH.ReadOnly = True
        Me.txtH.Size = New System.Drawing.Size(15, 20)
        Me.txtH.TabIndex = 1
        Me.txtH.TabStop = False
        '
        'txtE
        '
        Me.txtE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtE.Location = New System.Drawing.Point(33, 52)
        Me.txtE.Name = "txtE"
        Me.txtE.ReadOnly = True
        Me.txtE.Size = New System.Drawing.Size(15, 20)
        Me.txtE.TabIndex = 2
        Me.txtE.TabStop = False
        '
        'txtL
        '
        Me.txtL.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtL.Location = New System.Drawing.Point(54, 52)
        Me.txtL.Name = "txtL"
        Me.txtL.ReadOnly = True
        Me.txtL.Size = New System.Drawing.Size(15, 20)
        Me.txtL.TabIndex = 3
        Me.txtL.TabStop = False
        '
        'txtL1
        '
        Me.txtL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtL1.Location = New System.Drawing.Point(75, 52)
        Me.txtL1.Name = "txtL1"
        Me.txtL1.ReadOnly = True
        Me.txtL1.Size = New System.Drawing.Size(15, 20)
        Me.txtL1.TabIndex = 4
        Me.txtL1.TabStop = False
        '
        'txtO
        '
        Me.txtO.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtO.Location = New System.Drawing.Point(96, 52)
        Me.txtO.Name = "txtO"
        Me.txtO.ReadOnly = True
        Me.txtO.Size = New System.Drawing.Size(15, 20)
        Me.txtO.TabIndex = 5
        Me.txtO.TabStop = False
        '
        'txtL2
        '
        Me.txtL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtL2.Location = New System.Drawing.Point(130, 52)
        Me.txtL2.Name = "txtL2"
        Me.txtL2.ReadOnly = True
        Me.txtL2.Size = New System.Drawing.Size(15, 20)
        Me.txtL2.TabIndex = 6
        Me.txtL2.TabStop = False
        '
        'txtA
        '
        Me.txtA.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtA.Location = New System.Drawing.Point(151, 52)
        Me.txtA.Name = "txtA"
        Me.txtA.ReadOnly = True
        Me.txtA.Size = New System.Drawing.Size(15, 20)
        Me.txtA.TabIndex = 7
        Me.txtA.TabStop = False
        '
        'txtD
        '
        Me.txtD.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtD.Location = New System.Drawing.Point(172, 52)
        Me.txtD.Name = "txtD"
        Me.txtD.ReadOnly = True
        Me.txtD.Size = New System.Drawing.Size(15, 20)
        Me.txtD.TabIndex = 8
        Me.txtD.TabStop = False
        '
        'txtY
        '
        Me.txtY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtY.Location = New System.Drawing.Point(193, 52)
        Me.txtY.Name = "txtY"
        Me.txtY.ReadOnly = True
        Me.txtY.Size = New System.Drawing.Size(15, 20)
        Me.txtY.TabIndex = 9
        Me.txtY.TabStop = False
        '
        'txtE1
        '
        Me.txtE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtE1.Location = New System.Drawing.Point(12, 96)
        Me.txtE1.Name = "txtE1"
        Me.txtE1.ReadOnly = True
        Me.txtE1.Size = New System.Drawing.Size(15, 20)
        Me.txtE1.TabIndex = 10
        Me.txtE1.TabStop = False
        '
        'txtL3
        '
        Me.txtL3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtL3.Location = New System.Drawing.Point(33, 96)
        Me.txtL3.Name = "txtL3"
        Me.txtL3.ReadOnly = True
        Me.txtL3.Size = New System.Drawing.Size(15, 20)
        Me.txtL3.TabIndex = 11
        Me.txtL3.TabStop = False
        '
        'txtV
        '
        Me.txtV.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtV.Location = New System.Drawing.Point(54, 96)
        Me.txtV.Name = "txtV"
        Me.txtV.ReadOnly = True
        Me.txtV.Size = New System.Drawing.Size(15, 20)
        Me.txtV.TabIndex = 12
        Me.txtV.TabStop = False
        '
        'txtI
        '
        Me.txtI.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtI.Location = New System.Drawing.Point(74, 96)
        Me.txtI.Name = "txtI"
        Me.txtI.ReadOnly = True
        Me.txtI.Size = New System.Drawing.Size(15, 20)
        Me.txtI.TabIndex = 13
        Me.txtI.TabStop = False
        '
        'txtS
        '
        Me.txtS.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtS.Location = New System.Drawing.Point(96, 96)
        Me.txtS.Name = "txtS"
        Me.txtS.ReadOnly = True
        Me.txtS.Size = New System.Drawing.Size(15, 20)
        Me.txtS.TabIndex = 14
        Me.txtS.TabStop = False
        '
        'txtD1
        '
        Me.txtD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtD1.Location = New System.Drawing.Point(130, 96)
        Me.txtD1.Name = "txtD1"
        Me.txtD1.ReadOnly = True
        Me.txtD1.Size = New System.Drawing.Size(15, 20)
        Me.txtD1.TabIndex = 15
        Me.txtD1.TabStop = False
        '
        'txtU
        '
        Me.txtU.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtU.Location = New System.Drawing.Point(151, 96)
        Me.txtU.Name = "txtU"
        Me.txtU.ReadOnly = True
        Me.txtU.Size = New System.Drawing.Size(15, 20)
        Me.txtU.TabIndex = 16
        Me.txtU.TabStop = False
        '
        'txtR
        '
        Me.txtR.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtR.Location = New System.Drawing.Point(172, 96)
        Me.txtR.Name = "txtR"
        Me.txtR.ReadOnly = True
        Me.txtR.Size = New System.Drawing.Size(15, 20)
        Me.txtR.TabIndex = 17
        Me.txtR.TabStop = False
        '
        'txtA1
        '
        Me.txtA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtA1.Location = New System.Drawing.Point(193, 96)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.ReadOnly = True
        Me.txtA1.Size = New System.Drawing.Size(15, 20)
        Me.txtA1.TabIndex = 18
        Me.txtA1.TabStop = False
        '
        'txtN
        '
        Me.txtN.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtN.Location = New System.Drawing.Point(214, 96)
        Me.txtN.Name = "txtN"
        Me.txtN.ReadOnly = True
        Me.txtN.Size = New System.Drawing.Size(15, 20)
        Me.txtN.TabIndex = 19
        Me.txtN.TabStop = False
        '
        'txtA2
        '
        Me.txtA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtA2.Location = New System.Drawing.Point(12, 134)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.ReadOnly = True
        Me.txtA2.Size = New System.Drawing.Size(15, 20)
        Me.txtA2.TabIndex = 20
        Me.txtA2.TabStop = False
        '
        'txtN1
        '
        Me.txtN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtN1.Location = New System.Drawing.Point(33, 134)
        Me.txtN1.Name = "txtN1"
        Me.txtN1.ReadOnly = True
        Me.txtN1.Size = New System.Drawing.Size(15, 20)
        Me.txtN1.TabIndex = 21
        Me.txtN1.TabStop = False
        '
        'txtT
        '
        Me.txtT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtT.Location = New System.Drawing.Point(96, 134)
        Me.txtT.Name = "txtT"
        Me.txtT.ReadOnly = True
        Me.txtT.Size = New System.Drawing.Size(15, 20)
        Me.txtT.TabIndex = 24
        Me.txtT.TabStop = False
        '
        'txtH1
        '
        Me.txtH1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtH1.Location = New System.Drawing.Point(116, 134)
        Me.txtH1.Name = "txtH1"
        Me.txtH1.ReadOnly = True
        Me.txtH1.Size = New System.Drawing.Size(15, 20)
        Me.txtH1.TabIndex = 25
        Me.txtH1.TabStop = False
        '
        'txtE2
        '
        Me.txtE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtE2.Location = New System.Drawing.Point(137, 134)
        Me.txtE2.Name = "txtE2"
        Me.txtE2.ReadOnly = True
        Me.txtE2.Size = New System.Drawing.Size(15, 20)
        Me.txtE2.TabIndex = 26
        Me.txtE2.TabStop = False
        '
        'txtM
        '
        Me.txtM.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtM.Location = New System.Drawing.Point(12, 170)
        Me.txtM.Name = "txtM"
        Me.txtM.ReadOnly = True
        Me.txtM.Size = New System.Drawing.Size(15, 20)
        Me.txtM.TabIndex = 27
        Me.txtM.TabStop = False
        '
        'txtO2
        '
        Me.txtO2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtO2.Location = New System.Drawing.Point(33, 170)
        Me.txtO2.Name = "txtO2"
        Me.txtO2.ReadOnly = True
        Me.txtO2.Size = New System.Drawing.Size(15, 20)
        Me.txtO2.TabIndex = 28
        Me.txtO2.TabStop = False
        '
        'txtR1
        '
        Me.txtR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtR1.Location = New System.Drawing.Point(54, 170)
        Me.txtR1.Name = "txtR1"
        Me.txtR1.ReadOnly = True
        Me.txtR1.Size = New System.Drawing.Size(15, 20)
        Me.txtR1.TabIndex = 29
        Me.txtR1.TabStop = False
        '
        'txtN2
        '
        Me.txtN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtN2.Location = New System.Drawing.Point(74, 170)
        Me.txtN2.Name = "txtN2"
        Me.txtN2.ReadOnly = True
        Me.txtN2.Size = New System.Drawing.Size(15, 20)
        Me.txtN2.TabIndex = 30
        Me.txtN2.TabStop = False
        '
        'txtI2
        '
        Me.txtI2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtI2.Location = New System.Drawing.Point(95, 170)
        Me.txtI2.Name = "txtI2"
        Me.txtI2.ReadOnly = True
        Me.txtI2.Size = New System.Drawing.Size(15, 20)
        Me.txtI2.TabIndex = 31
        Me.txtI2.TabStop = False
        '
        'txtN3
        '
        Me.txtN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtN3.Location = New System.Drawing.Point(116, 170)
        Me.txtN3.Name = "txtN3"
        Me.txtN3.ReadOnly = True
        Me.txtN3.Size = New System.Drawing.Size(15, 20)
        Me.txtN3.TabIndex = 32
        Me.txtN3.TabStop = False
        '
        'txtG
        '
        Me.txtG.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtG.Location = New System.Drawing.Point(137, 170)
        Me.txtG.Name = "txtG"
        Me.txtG.ReadOnly = True
        Me.txtG.Size = New System.Drawing.Size(15, 20)
        Me.txtG.TabIndex = 33
        Me.txtG.TabStop = False
        '
        'txtLetter
        '
        Me.txtLetter.Location = New System.Drawing.Point(6, 291)
        Me.txtLetter.MaxLength = 1
        Me.txtLetter.Name = "txtLetter"
        Me.txtLetter.Size = New System.Drawing.Size(100, 20)
        Me.txtLetter.TabIndex = 34
        '
        'btnLetter
        '
        Me.btnLetter.BackColor = System.Drawing.Color.Red
        Me.btnLetter.Location = New System.Drawing.Point(117, 291)
        Me.btnLetter.Name = "btnLetter"
        Me.btnLetter.Size = New System.Drawing.Size(75, 23)
        Me.btnLetter.TabIndex = 35
        Me.btnLetter.Text = "&Letter"
        Me.btnLetter.UseVisualStyleBackColor = False
        '
        'btnPhrase
        '
        Me.btnPhrase.BackColor = System.Drawing.Color.Red
        Me.btnPhrase.Location = New System.Drawing.Point(117, 320)
        Me.btnPhrase.Name = "btnPhrase"
        Me.btnPhrase.Size = New System.Drawing.Size(75, 23)
        Me.btnPhrase.TabIndex = 38
        Me.btnPhrase.Text = "&Phrase"
        Me.btnPhrase.UseVisualStyleBackColor = False
        '
        'txtPhrase
        '
        Me.txtPhrase.Location = New System.Drawing.Point(6, 323)
        Me.txtPhrase.MaxLength = 50
        Me.txtPhrase.Name = "txtPhrase"
        Me.txtPhrase.Size = New System.Drawing.Size(100, 20)
        Me.txtPhrase.TabIndex = 37
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(225, 320)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(75, 23)
        Me.AxWindowsMediaPlayer1.TabIndex = 39
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'picHelloLady
        '
        Me.picHelloLady.Image = CType(resources.GetObject("picHelloLady.Image"), System.Drawing.Image)
        Me.picHelloLady.Location = New System.Drawing.Point(96, 215)
        Me.picHelloLady.Name = "picHelloLady"
        Me.picHelloLady.Size = New System.Drawing.Size(100, 50)
        Me.picHelloLady.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picHelloLady.TabIndex = 40
        Me.picHelloLady.TabStop = False
        Me.picHelloLady.Visible = False
        '
        'txtD2
        '
        Me.txtD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtD2.Location = New System.Drawing.Point(54, 134)
        Me.txtD2.Name = "txtD2"
        Me.txtD2.ReadOnly = True
        Me.txtD2.Size = New System.Drawing.Size(15, 20)
        Me.txtD2.TabIndex = 44
        Me.txtD2.TabStop = False
        '
        'txtS1
        '
        Me.txtS1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtS1.Location = New System.Drawing.Point(172, 170)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.ReadOnly = True
        Me.txtS1.Size = New System.Drawing.Size(15, 20)
        Me.txtS1.TabIndex = 45
        Me.txtS1.TabStop = False
        '
        'txtH2
        '
        Me.txtH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtH2.Location = New System.Drawing.Point(193, 170)
        Me.txtH2.Name = "txtH2"
        Me.txtH2.ReadOnly = True
        Me.txtH2.Size = New System.Drawing.Size(15, 20)
        Me.txtH2.TabIndex = 46
        Me.txtH2.TabStop = False
        '
        'txtO3
        '
        Me.txtO3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtO3.Location = New System.Drawing.Point(214, 170)
        Me.txtO3.Name = "txtO3"
        Me.txtO3.ReadOnly = True
        Me.txtO3.Size = New System.Drawing.Size(15, 20)
        Me.txtO3.TabIndex = 47
        Me.txtO3.TabStop = False
        '
        'txtW
        '
        Me.txtW.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtW.Location = New System.Drawing.Point(235, 170)
        Me.txtW.Name = "txtW"
        Me.txtW.ReadOnly = True
        Me.txtW.Size = New System.Drawing.Size(19, 20)
        Me.txtW.TabIndex = 48
        Me.txtW.TabStop = False
        '
        'frmGuessThatPhrase
        '
        Me.AcceptButton = Me.btnLetter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(312, 350)
        Me.Controls.Add(Me.txtW)
        Me.Controls.Add(Me.txtO3)
        Me.Controls.Add(Me.txtH2)
        Me.Controls.Add(Me.txtS1)
        Me.Controls.Add(Me.txtD2)
        Me.Controls.Add(Me.picHelloLady)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.txtPhrase)
        Me.Controls.Add(Me.btnPhrase)
        Me.Controls.Add(Me.btnLetter)
        Me.Controls.Add(Me.txtLetter)
        Me.Controls.Add(Me.txtG)
        Me.Controls.Add(Me.txtN3)
        Me.Controls.Add(Me.txtI2)
        Me.Controls.Add(Me.txtN2)
        Me.Controls.Add(Me.txtR1)
        Me.Controls.Add(Me.txtO2)
        Me.Controls.Add(Me.txtM)
        Me.Controls.Add(Me.txtE2)
        Me.Controls.Add(Me.txtH1)
        Me.Controls.Add(Me.txtT)
        Me.Controls.Add(Me.txtN1)
        Me.Controls.Add(Me.txtA2)
        Me.Controls.Add(Me.txtN)
        Me.Controls.Add(Me.txtA1)
        Me.Controls.Add(Me.txtR)
        Me.Controls.Add(Me.txtU)
        Me.Controls.Add(Me.txtD1)
        Me.Controls.Add(Me.txtS)
        Me.Controls.Add(Me.txtI)
        Me.Controls.Add(Me.txtV)
        Me.Controls.Add(Me.txtL3)
        Me.Controls.Add(Me.txtE1)
        Me.Controls.Add(Me.txtY)
        Me.Controls.Add(Me.txtD)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.txtL2)
        Me.Controls.Add(Me.txtO)
        Me.Controls.Add(Me.txtL1)
        Me.Controls.Add(Me.txtL)
        Me.Controls.Add(Me.txtE)
        Me.Controls.Add(Me.txtH)
        Me.Controls.Add(Me.lblCategory)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGuessThatPhrase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guess That Phrase!"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHelloLady, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents txtH As System.Windows.Forms.TextBox
    Friend WithEvents txtE As System.Windows.Forms.TextBox
    Friend WithEvents txtL As System.Windows.Forms.TextBox
    Friend WithEvents txtL1 As System.Windows.Forms.TextBox
    Friend WithEvents txtO As System.Windows.Forms.TextBox
    Friend WithEvents txtL2 As System.Windows.Forms.TextBox
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents txtD As System.Windows.Forms.TextBox
    Friend WithEvents txtY As System.Windows.Forms.TextBox
    Friend WithEvents txtE1 As System.Windows.Forms.TextBox
    Friend WithEvents txtL3 As System.Windows.Forms.TextBox
    Friend WithEvents txtV As System.Windows.Forms.TextBox
    Friend WithEvents txtI As System.Windows.Forms.TextBox
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents txtD1 As System.Windows.Forms.TextBox
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents txtR As System.Windows.Forms.TextBox
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents txtN1 As System.Windows.Forms.TextBox
    Friend WithEvents txtT As System.Windows.Forms.TextBox
    Friend WithEvents txtH1 As System.Windows.Forms.TextBox
    Friend WithEvents txtE2 As System.Windows.Forms.TextBox
    Friend WithEvents txtM As System.Windows.Forms.TextBox
    Friend WithEvents txtO2 As System.Windows.Forms.TextBox
    Friend WithEvents txtR1 As System.Windows.Forms.TextBox
    Friend WithEvents txtN2 As System.Windows.Forms.TextBox
    Friend WithEvents txtI2 As System.Windows.Forms.TextBox
    Friend WithEvents txtN3 As System.Windows.Forms.TextBox
    Friend WithEvents txtG As System.Windows.Forms.TextBox
    Friend WithEvents txtLetter As System.Windows.Forms.TextBox
    Friend WithEvents btnLetter As System.Windows.Forms.Button
    Friend WithEvents btnPhrase As System.Windows.Forms.Button
    Friend WithEvents txtPhrase As System.Windows.Forms.TextBox
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents picHelloLady As System.Windows.Forms.PictureBox
    Friend WithEvents txtD2 As System.Windows.Forms.TextBox
    Friend WithEvents txtS1 As System.Windows.Forms.TextBox
    Friend WithEvents txtH2 As System.Windows.Forms.TextBox
    Friend WithEvents txtO3 As System.Windows.Forms.TextBox
    Friend WithEvents txtW As System.Windows.Forms.TextBox

End Class
