<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BDisconnect = New System.Windows.Forms.Button()
        Me.BConnect = New System.Windows.Forms.Button()
        Me.BMess = New System.Windows.Forms.Button()
        Me.GBMess = New System.Windows.Forms.GroupBox()
        Me.LEZ = New System.Windows.Forms.Label()
        Me.LEY = New System.Windows.Forms.Label()
        Me.LEX = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lz = New System.Windows.Forms.Label()
        Me.Ly = New System.Windows.Forms.Label()
        Me.Lx = New System.Windows.Forms.Label()
        Me.TBA = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GBSpur = New System.Windows.Forms.GroupBox()
        Me.RBF = New System.Windows.Forms.RadioButton()
        Me.RBG = New System.Windows.Forms.RadioButton()
        Me.RBIIm = New System.Windows.Forms.RadioButton()
        Me.RB1 = New System.Windows.Forms.RadioButton()
        Me.RB0 = New System.Windows.Forms.RadioButton()
        Me.RBTT = New System.Windows.Forms.RadioButton()
        Me.RBN = New System.Windows.Forms.RadioButton()
        Me.RBZ = New System.Windows.Forms.RadioButton()
        Me.RBH0 = New System.Windows.Forms.RadioButton()
        Me.GBEinheit = New System.Windows.Forms.GroupBox()
        Me.RBZO = New System.Windows.Forms.RadioButton()
        Me.RBMM = New System.Windows.Forms.RadioButton()
        Me.RBZM = New System.Windows.Forms.RadioButton()
        Me.RBDM = New System.Windows.Forms.RadioButton()
        Me.RBM = New System.Windows.Forms.RadioButton()
        Me.BV = New System.Windows.Forms.Button()
        Me.LEdz = New System.Windows.Forms.Label()
        Me.LEdy = New System.Windows.Forms.Label()
        Me.LEdx = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Ldz = New System.Windows.Forms.Label()
        Me.Ldy = New System.Windows.Forms.Label()
        Me.Ldx = New System.Windows.Forms.Label()
        Me.GBVermess = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BZ12 = New System.Windows.Forms.Button()
        Me.BY12 = New System.Windows.Forms.Button()
        Me.BX12 = New System.Windows.Forms.Button()
        Me.BFOK = New System.Windows.Forms.Button()
        Me.NUDF = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LGX = New System.Windows.Forms.Label()
        Me.LGY = New System.Windows.Forms.Label()
        Me.LGZ = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LGdz = New System.Windows.Forms.Label()
        Me.LGdy = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LGdx = New System.Windows.Forms.Label()
        Me.Real = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GBMess.SuspendLayout()
        Me.GBSpur.SuspendLayout()
        Me.GBEinheit.SuspendLayout()
        Me.GBVermess.SuspendLayout()
        CType(Me.NUDF, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BDisconnect
        '
        Me.BDisconnect.Location = New System.Drawing.Point(96, 3)
        Me.BDisconnect.Name = "BDisconnect"
        Me.BDisconnect.Size = New System.Drawing.Size(75, 23)
        Me.BDisconnect.TabIndex = 10
        Me.BDisconnect.Text = "Disconnect"
        Me.BDisconnect.UseVisualStyleBackColor = True
        '
        'BConnect
        '
        Me.BConnect.Location = New System.Drawing.Point(3, 3)
        Me.BConnect.Name = "BConnect"
        Me.BConnect.Size = New System.Drawing.Size(75, 23)
        Me.BConnect.TabIndex = 9
        Me.BConnect.Text = "Connect"
        Me.BConnect.UseVisualStyleBackColor = True
        '
        'BMess
        '
        Me.BMess.Location = New System.Drawing.Point(6, 19)
        Me.BMess.Name = "BMess"
        Me.BMess.Size = New System.Drawing.Size(75, 23)
        Me.BMess.TabIndex = 11
        Me.BMess.Text = "Messen"
        Me.BMess.UseVisualStyleBackColor = True
        '
        'GBMess
        '
        Me.GBMess.Controls.Add(Me.Label16)
        Me.GBMess.Controls.Add(Me.Real)
        Me.GBMess.Controls.Add(Me.Label15)
        Me.GBMess.Controls.Add(Me.Label14)
        Me.GBMess.Controls.Add(Me.LGZ)
        Me.GBMess.Controls.Add(Me.LGY)
        Me.GBMess.Controls.Add(Me.Label8)
        Me.GBMess.Controls.Add(Me.LGX)
        Me.GBMess.Controls.Add(Me.LEZ)
        Me.GBMess.Controls.Add(Me.LEY)
        Me.GBMess.Controls.Add(Me.LEX)
        Me.GBMess.Controls.Add(Me.Label7)
        Me.GBMess.Controls.Add(Me.Label6)
        Me.GBMess.Controls.Add(Me.Label5)
        Me.GBMess.Controls.Add(Me.Label4)
        Me.GBMess.Controls.Add(Me.Lz)
        Me.GBMess.Controls.Add(Me.Ly)
        Me.GBMess.Controls.Add(Me.Lx)
        Me.GBMess.Controls.Add(Me.TBA)
        Me.GBMess.Controls.Add(Me.Label1)
        Me.GBMess.Controls.Add(Me.BMess)
        Me.GBMess.Location = New System.Drawing.Point(3, 33)
        Me.GBMess.Name = "GBMess"
        Me.GBMess.Size = New System.Drawing.Size(217, 224)
        Me.GBMess.TabIndex = 12
        Me.GBMess.TabStop = False
        Me.GBMess.Text = "Messobjekt (reale Maße)"
        '
        'LEZ
        '
        Me.LEZ.AutoSize = True
        Me.LEZ.Location = New System.Drawing.Point(88, 155)
        Me.LEZ.Name = "LEZ"
        Me.LEZ.Size = New System.Drawing.Size(15, 13)
        Me.LEZ.TabIndex = 23
        Me.LEZ.Text = "m"
        '
        'LEY
        '
        Me.LEY.AutoSize = True
        Me.LEY.Location = New System.Drawing.Point(88, 133)
        Me.LEY.Name = "LEY"
        Me.LEY.Size = New System.Drawing.Size(15, 13)
        Me.LEY.TabIndex = 22
        Me.LEY.Text = "m"
        '
        'LEX
        '
        Me.LEX.AutoSize = True
        Me.LEX.Location = New System.Drawing.Point(88, 110)
        Me.LEX.Name = "LEX"
        Me.LEX.Size = New System.Drawing.Size(15, 13)
        Me.LEX.TabIndex = 21
        Me.LEX.Text = "m"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.DarkSalmon
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(10, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(183, 41)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Achtung! Die Maßangaben beziehen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sich auf das" &
            " Objekt ohne Drehung!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alle Drehwinkel = 0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 156)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Z ="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 13)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Y ="
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "X ="
        '
        'Lz
        '
        Me.Lz.AutoSize = True
        Me.Lz.Location = New System.Drawing.Point(35, 156)
        Me.Lz.Name = "Lz"
        Me.Lz.Size = New System.Drawing.Size(46, 13)
        Me.Lz.TabIndex = 16
        Me.Lz.Text = "1000,00"
        '
        'Ly
        '
        Me.Ly.AutoSize = True
        Me.Ly.Location = New System.Drawing.Point(35, 133)
        Me.Ly.Name = "Ly"
        Me.Ly.Size = New System.Drawing.Size(46, 13)
        Me.Ly.TabIndex = 15
        Me.Ly.Text = "1000,00"
        '
        'Lx
        '
        Me.Lx.AutoSize = True
        Me.Lx.Location = New System.Drawing.Point(35, 110)
        Me.Lx.Name = "Lx"
        Me.Lx.Size = New System.Drawing.Size(52, 13)
        Me.Lx.TabIndex = 14
        Me.Lx.Text = "10000,00"
        '
        'TBA
        '
        Me.TBA.BackColor = System.Drawing.Color.White
        Me.TBA.Location = New System.Drawing.Point(6, 66)
        Me.TBA.Name = "TBA"
        Me.TBA.ReadOnly = True
        Me.TBA.Size = New System.Drawing.Size(201, 20)
        Me.TBA.TabIndex = 13
        Me.TBA.Text = "Messobjekt"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Ausgewählt:"
        '
        'GBSpur
        '
        Me.GBSpur.Controls.Add(Me.RBF)
        Me.GBSpur.Controls.Add(Me.RBG)
        Me.GBSpur.Controls.Add(Me.RBIIm)
        Me.GBSpur.Controls.Add(Me.RB1)
        Me.GBSpur.Controls.Add(Me.RB0)
        Me.GBSpur.Controls.Add(Me.RBTT)
        Me.GBSpur.Controls.Add(Me.RBN)
        Me.GBSpur.Controls.Add(Me.RBZ)
        Me.GBSpur.Controls.Add(Me.RBH0)
        Me.GBSpur.Location = New System.Drawing.Point(3, 441)
        Me.GBSpur.Name = "GBSpur"
        Me.GBSpur.Size = New System.Drawing.Size(220, 132)
        Me.GBSpur.TabIndex = 13
        Me.GBSpur.TabStop = False
        Me.GBSpur.Text = "Spur im MBS"
        '
        'RBF
        '
        Me.RBF.AutoSize = True
        Me.RBF.Location = New System.Drawing.Point(3, 111)
        Me.RBF.Name = "RBF"
        Me.RBF.Size = New System.Drawing.Size(95, 17)
        Me.RBF.TabIndex = 8
        Me.RBF.TabStop = True
        Me.RBF.Text = "Freier Maßstab"
        Me.RBF.UseVisualStyleBackColor = True
        '
        'RBG
        '
        Me.RBG.AutoSize = True
        Me.RBG.Location = New System.Drawing.Point(129, 88)
        Me.RBG.Name = "RBG"
        Me.RBG.Size = New System.Drawing.Size(72, 17)
        Me.RBG.TabIndex = 7
        Me.RBG.Text = "G (1:22.5)"
        Me.RBG.UseVisualStyleBackColor = True
        '
        'RBIIm
        '
        Me.RBIIm.AutoSize = True
        Me.RBIIm.Location = New System.Drawing.Point(3, 88)
        Me.RBIIm.Name = "RBIIm"
        Me.RBIIm.Size = New System.Drawing.Size(78, 17)
        Me.RBIIm.TabIndex = 6
        Me.RBIIm.Text = "IIm (1:22.5)"
        Me.RBIIm.UseVisualStyleBackColor = True
        '
        'RB1
        '
        Me.RB1.AutoSize = True
        Me.RB1.Location = New System.Drawing.Point(129, 65)
        Me.RB1.Name = "RB1"
        Me.RB1.Size = New System.Drawing.Size(61, 17)
        Me.RB1.TabIndex = 5
        Me.RB1.Text = "1 (1:32)"
        Me.RB1.UseVisualStyleBackColor = True
        '
        'RB0
        '
        Me.RB0.AutoSize = True
        Me.RB0.Location = New System.Drawing.Point(3, 65)
        Me.RB0.Name = "RB0"
        Me.RB0.Size = New System.Drawing.Size(61, 17)
        Me.RB0.TabIndex = 4
        Me.RB0.Text = "0 (1:45)"
        Me.RB0.UseVisualStyleBackColor = True
        '
        'RBTT
        '
        Me.RBTT.AutoSize = True
        Me.RBTT.Location = New System.Drawing.Point(3, 42)
        Me.RBTT.Name = "RBTT"
        Me.RBTT.Size = New System.Drawing.Size(75, 17)
        Me.RBTT.TabIndex = 3
        Me.RBTT.Text = "TT (1:120)"
        Me.RBTT.UseVisualStyleBackColor = True
        '
        'RBN
        '
        Me.RBN.AutoSize = True
        Me.RBN.Location = New System.Drawing.Point(129, 19)
        Me.RBN.Name = "RBN"
        Me.RBN.Size = New System.Drawing.Size(69, 17)
        Me.RBN.TabIndex = 2
        Me.RBN.Text = "N (1:160)"
        Me.RBN.UseVisualStyleBackColor = True
        '
        'RBZ
        '
        Me.RBZ.AutoSize = True
        Me.RBZ.Location = New System.Drawing.Point(3, 19)
        Me.RBZ.Name = "RBZ"
        Me.RBZ.Size = New System.Drawing.Size(68, 17)
        Me.RBZ.TabIndex = 1
        Me.RBZ.Text = "Z (1:220)"
        Me.RBZ.UseVisualStyleBackColor = True
        '
        'RBH0
        '
        Me.RBH0.AutoSize = True
        Me.RBH0.Checked = True
        Me.RBH0.Location = New System.Drawing.Point(129, 42)
        Me.RBH0.Name = "RBH0"
        Me.RBH0.Size = New System.Drawing.Size(69, 17)
        Me.RBH0.TabIndex = 0
        Me.RBH0.TabStop = True
        Me.RBH0.Text = "H0 (1:87)"
        Me.RBH0.UseVisualStyleBackColor = True
        '
        'GBEinheit
        '
        Me.GBEinheit.Controls.Add(Me.RBZO)
        Me.GBEinheit.Controls.Add(Me.RBMM)
        Me.GBEinheit.Controls.Add(Me.RBZM)
        Me.GBEinheit.Controls.Add(Me.RBDM)
        Me.GBEinheit.Controls.Add(Me.RBM)
        Me.GBEinheit.Location = New System.Drawing.Point(3, 608)
        Me.GBEinheit.Name = "GBEinheit"
        Me.GBEinheit.Size = New System.Drawing.Size(220, 94)
        Me.GBEinheit.TabIndex = 14
        Me.GBEinheit.TabStop = False
        Me.GBEinheit.Text = "Einheit"
        '
        'RBZO
        '
        Me.RBZO.AutoSize = True
        Me.RBZO.Location = New System.Drawing.Point(129, 43)
        Me.RBZO.Name = "RBZO"
        Me.RBZO.Size = New System.Drawing.Size(88, 17)
        Me.RBZO.TabIndex = 4
        Me.RBZO.Text = "Zoll (25.4mm)"
        Me.RBZO.UseVisualStyleBackColor = True
        '
        'RBMM
        '
        Me.RBMM.AutoSize = True
        Me.RBMM.Location = New System.Drawing.Point(129, 19)
        Me.RBMM.Name = "RBMM"
        Me.RBMM.Size = New System.Drawing.Size(68, 17)
        Me.RBMM.TabIndex = 3
        Me.RBMM.Text = "Millimeter"
        Me.RBMM.UseVisualStyleBackColor = True
        '
        'RBZM
        '
        Me.RBZM.AutoSize = True
        Me.RBZM.Location = New System.Drawing.Point(9, 66)
        Me.RBZM.Name = "RBZM"
        Me.RBZM.Size = New System.Drawing.Size(75, 17)
        Me.RBZM.TabIndex = 2
        Me.RBZM.Text = "Zentimeter"
        Me.RBZM.UseVisualStyleBackColor = True
        '
        'RBDM
        '
        Me.RBDM.AutoSize = True
        Me.RBDM.Location = New System.Drawing.Point(9, 43)
        Me.RBDM.Name = "RBDM"
        Me.RBDM.Size = New System.Drawing.Size(72, 17)
        Me.RBDM.TabIndex = 1
        Me.RBDM.Text = "Dezimeter"
        Me.RBDM.UseVisualStyleBackColor = True
        '
        'RBM
        '
        Me.RBM.AutoSize = True
        Me.RBM.Checked = True
        Me.RBM.Location = New System.Drawing.Point(10, 20)
        Me.RBM.Name = "RBM"
        Me.RBM.Size = New System.Drawing.Size(52, 17)
        Me.RBM.TabIndex = 0
        Me.RBM.TabStop = True
        Me.RBM.Text = "Meter"
        Me.RBM.UseVisualStyleBackColor = True
        '
        'BV
        '
        Me.BV.Location = New System.Drawing.Point(6, 16)
        Me.BV.Name = "BV"
        Me.BV.Size = New System.Drawing.Size(75, 23)
        Me.BV.TabIndex = 24
        Me.BV.Text = "Vermessen"
        Me.BV.UseVisualStyleBackColor = True
        '
        'LEdz
        '
        Me.LEdz.AutoSize = True
        Me.LEdz.Location = New System.Drawing.Point(88, 107)
        Me.LEdz.Name = "LEdz"
        Me.LEdz.Size = New System.Drawing.Size(15, 13)
        Me.LEdz.TabIndex = 33
        Me.LEdz.Text = "m"
        '
        'LEdy
        '
        Me.LEdy.AutoSize = True
        Me.LEdy.Location = New System.Drawing.Point(88, 85)
        Me.LEdy.Name = "LEdy"
        Me.LEdy.Size = New System.Drawing.Size(15, 13)
        Me.LEdy.TabIndex = 32
        Me.LEdy.Text = "m"
        '
        'LEdx
        '
        Me.LEdx.AutoSize = True
        Me.LEdx.Location = New System.Drawing.Point(88, 62)
        Me.LEdx.Name = "LEdx"
        Me.LEdx.Size = New System.Drawing.Size(15, 13)
        Me.LEdx.TabIndex = 31
        Me.LEdx.Text = "m"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 108)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "dZ ="
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "dY ="
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "dX ="
        '
        'Ldz
        '
        Me.Ldz.AutoSize = True
        Me.Ldz.Location = New System.Drawing.Point(33, 108)
        Me.Ldz.Name = "Ldz"
        Me.Ldz.Size = New System.Drawing.Size(46, 13)
        Me.Ldz.TabIndex = 27
        Me.Ldz.Text = "1000,00"
        '
        'Ldy
        '
        Me.Ldy.AutoSize = True
        Me.Ldy.Location = New System.Drawing.Point(33, 85)
        Me.Ldy.Name = "Ldy"
        Me.Ldy.Size = New System.Drawing.Size(46, 13)
        Me.Ldy.TabIndex = 26
        Me.Ldy.Text = "1000,00"
        '
        'Ldx
        '
        Me.Ldx.AutoSize = True
        Me.Ldx.Location = New System.Drawing.Point(33, 62)
        Me.Ldx.Name = "Ldx"
        Me.Ldx.Size = New System.Drawing.Size(46, 13)
        Me.Ldx.TabIndex = 25
        Me.Ldx.Text = "1000,00"
        '
        'GBVermess
        '
        Me.GBVermess.Controls.Add(Me.Label17)
        Me.GBVermess.Controls.Add(Me.Label19)
        Me.GBVermess.Controls.Add(Me.Label12)
        Me.GBVermess.Controls.Add(Me.Label13)
        Me.GBVermess.Controls.Add(Me.LGdz)
        Me.GBVermess.Controls.Add(Me.LGdy)
        Me.GBVermess.Controls.Add(Me.Label18)
        Me.GBVermess.Controls.Add(Me.LGdx)
        Me.GBVermess.Controls.Add(Me.Label2)
        Me.GBVermess.Controls.Add(Me.BZ12)
        Me.GBVermess.Controls.Add(Me.BY12)
        Me.GBVermess.Controls.Add(Me.BX12)
        Me.GBVermess.Controls.Add(Me.BV)
        Me.GBVermess.Controls.Add(Me.LEdz)
        Me.GBVermess.Controls.Add(Me.Ldy)
        Me.GBVermess.Controls.Add(Me.Ldx)
        Me.GBVermess.Controls.Add(Me.LEdy)
        Me.GBVermess.Controls.Add(Me.Ldz)
        Me.GBVermess.Controls.Add(Me.Label11)
        Me.GBVermess.Controls.Add(Me.LEdx)
        Me.GBVermess.Controls.Add(Me.Label10)
        Me.GBVermess.Controls.Add(Me.Label9)
        Me.GBVermess.Location = New System.Drawing.Point(3, 263)
        Me.GBVermess.Name = "GBVermess"
        Me.GBVermess.Size = New System.Drawing.Size(220, 178)
        Me.GBVermess.TabIndex = 34
        Me.GBVermess.TabStop = False
        Me.GBVermess.Text = "Vermessen (reale Maße)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(195, 13)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "Messwürfel2 an Messwürfel1 ausrichten"
        '
        'BZ12
        '
        Me.BZ12.Location = New System.Drawing.Point(146, 146)
        Me.BZ12.Name = "BZ12"
        Me.BZ12.Size = New System.Drawing.Size(55, 23)
        Me.BZ12.TabIndex = 36
        Me.BZ12.Text = "z2 = z1"
        Me.BZ12.UseVisualStyleBackColor = True
        '
        'BY12
        '
        Me.BY12.Location = New System.Drawing.Point(76, 146)
        Me.BY12.Name = "BY12"
        Me.BY12.Size = New System.Drawing.Size(55, 23)
        Me.BY12.TabIndex = 35
        Me.BY12.Text = "y2 = y1"
        Me.BY12.UseVisualStyleBackColor = True
        '
        'BX12
        '
        Me.BX12.Location = New System.Drawing.Point(6, 146)
        Me.BX12.Name = "BX12"
        Me.BX12.Size = New System.Drawing.Size(55, 23)
        Me.BX12.TabIndex = 34
        Me.BX12.Text = "x2 = x1"
        Me.BX12.UseVisualStyleBackColor = True
        '
        'BFOK
        '
        Me.BFOK.Location = New System.Drawing.Point(124, 576)
        Me.BFOK.Name = "BFOK"
        Me.BFOK.Size = New System.Drawing.Size(75, 23)
        Me.BFOK.TabIndex = 10
        Me.BFOK.Text = "OK"
        Me.BFOK.UseVisualStyleBackColor = True
        '
        'NUDF
        '
        Me.NUDF.BackColor = System.Drawing.Color.White
        Me.NUDF.DecimalPlaces = 1
        Me.NUDF.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NUDF.Location = New System.Drawing.Point(52, 576)
        Me.NUDF.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDF.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDF.Name = "NUDF"
        Me.NUDF.ReadOnly = True
        Me.NUDF.Size = New System.Drawing.Size(58, 20)
        Me.NUDF.TabIndex = 11
        Me.NUDF.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 579)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Frei = 1 :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(192, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "mm"
        '
        'LGX
        '
        Me.LGX.AutoSize = True
        Me.LGX.Location = New System.Drawing.Point(128, 110)
        Me.LGX.Name = "LGX"
        Me.LGX.Size = New System.Drawing.Size(58, 13)
        Me.LGX.TabIndex = 24
        Me.LGX.Text = "(10000,00)"
        '
        'LGY
        '
        Me.LGY.AutoSize = True
        Me.LGY.Location = New System.Drawing.Point(128, 133)
        Me.LGY.Name = "LGY"
        Me.LGY.Size = New System.Drawing.Size(58, 13)
        Me.LGY.TabIndex = 26
        Me.LGY.Text = "(10000,00)"
        '
        'LGZ
        '
        Me.LGZ.AutoSize = True
        Me.LGZ.Location = New System.Drawing.Point(128, 156)
        Me.LGZ.Name = "LGZ"
        Me.LGZ.Size = New System.Drawing.Size(58, 13)
        Me.LGZ.TabIndex = 27
        Me.LGZ.Text = "(10000,00)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(192, 133)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(23, 13)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(192, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 13)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "mm"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(192, 108)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 13)
        Me.Label12.TabIndex = 43
        Me.Label12.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(192, 85)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "mm"
        '
        'LGdz
        '
        Me.LGdz.AutoSize = True
        Me.LGdz.Location = New System.Drawing.Point(128, 108)
        Me.LGdz.Name = "LGdz"
        Me.LGdz.Size = New System.Drawing.Size(58, 13)
        Me.LGdz.TabIndex = 41
        Me.LGdz.Text = "(10000,00)"
        '
        'LGdy
        '
        Me.LGdy.AutoSize = True
        Me.LGdy.Location = New System.Drawing.Point(128, 85)
        Me.LGdy.Name = "LGdy"
        Me.LGdy.Size = New System.Drawing.Size(58, 13)
        Me.LGdy.TabIndex = 40
        Me.LGdy.Text = "(10000,00)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(192, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(23, 13)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "mm"
        '
        'LGdx
        '
        Me.LGdx.AutoSize = True
        Me.LGdx.Location = New System.Drawing.Point(128, 62)
        Me.LGdx.Name = "LGdx"
        Me.LGdx.Size = New System.Drawing.Size(58, 13)
        Me.LGdx.TabIndex = 38
        Me.LGdx.Text = "(10000,00)"
        '
        'Real
        '
        Me.Real.AutoSize = True
        Me.Real.Location = New System.Drawing.Point(35, 91)
        Me.Real.Name = "Real"
        Me.Real.Size = New System.Drawing.Size(29, 13)
        Me.Real.TabIndex = 30
        Me.Real.Text = "Real"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(128, 90)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(61, 13)
        Me.Label16.TabIndex = 31
        Me.Label16.Text = "(gemessen)"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(128, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 45
        Me.Label17.Text = "(gemessen)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(33, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 13)
        Me.Label19.TabIndex = 44
        Me.Label19.Text = "Real"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(229, 709)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NUDF)
        Me.Controls.Add(Me.BFOK)
        Me.Controls.Add(Me.GBVermess)
        Me.Controls.Add(Me.GBEinheit)
        Me.Controls.Add(Me.GBSpur)
        Me.Controls.Add(Me.GBMess)
        Me.Controls.Add(Me.BDisconnect)
        Me.Controls.Add(Me.BConnect)
        Me.Name = "Form1"
        Me.Text = "Objekt Messen"
        Me.TopMost = True
        Me.GBMess.ResumeLayout(False)
        Me.GBMess.PerformLayout()
        Me.GBSpur.ResumeLayout(False)
        Me.GBSpur.PerformLayout()
        Me.GBEinheit.ResumeLayout(False)
        Me.GBEinheit.PerformLayout()
        Me.GBVermess.ResumeLayout(False)
        Me.GBVermess.PerformLayout()
        CType(Me.NUDF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BDisconnect As Button
    Friend WithEvents BConnect As Button
    Friend WithEvents BMess As Button
    Friend WithEvents GBMess As GroupBox
    Friend WithEvents TBA As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GBSpur As GroupBox
    Friend WithEvents RBZ As RadioButton
    Friend WithEvents RBH0 As RadioButton
    Friend WithEvents RBG As RadioButton
    Friend WithEvents RBIIm As RadioButton
    Friend WithEvents RB1 As RadioButton
    Friend WithEvents RB0 As RadioButton
    Friend WithEvents RBTT As RadioButton
    Friend WithEvents RBN As RadioButton
    Friend WithEvents Lz As Label
    Friend WithEvents Ly As Label
    Friend WithEvents Lx As Label
    Friend WithEvents GBEinheit As GroupBox
    Friend WithEvents RBZO As RadioButton
    Friend WithEvents RBMM As RadioButton
    Friend WithEvents RBZM As RadioButton
    Friend WithEvents RBDM As RadioButton
    Friend WithEvents RBM As RadioButton
    Friend WithEvents LEZ As Label
    Friend WithEvents LEY As Label
    Friend WithEvents LEX As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents BV As Button
    Friend WithEvents LEdz As Label
    Friend WithEvents LEdy As Label
    Friend WithEvents LEdx As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Ldz As Label
    Friend WithEvents Ldy As Label
    Friend WithEvents Ldx As Label
    Friend WithEvents GBVermess As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BZ12 As Button
    Friend WithEvents BY12 As Button
    Friend WithEvents BX12 As Button
    Friend WithEvents BFOK As Button
    Friend WithEvents NUDF As NumericUpDown
    Friend WithEvents RBF As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Real As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents LGZ As Label
    Friend WithEvents LGY As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LGX As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents LGdz As Label
    Friend WithEvents LGdy As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents LGdx As Label

End Class
