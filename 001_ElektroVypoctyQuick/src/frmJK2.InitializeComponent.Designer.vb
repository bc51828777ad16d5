Partial Class frmJK2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJK2))
        Me.cmbPZV = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.TimVyp = New System.Windows.Forms.Timer(Me.components)
        Me.TimBar = New System.Windows.Forms.Timer(Me.components)
        Me.lblPIn = New System.Windows.Forms.Label()
        Me.cmbModpor = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtUloz = New System.Windows.Forms.TextBox()
        Me.cmbUloz = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblPPoj = New System.Windows.Forms.Label()
        Me.lblIn = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblIz = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTO = New System.Windows.Forms.TextBox()
        Me.txtPR = New System.Windows.Forms.TextBox()
        Me.txtPZV = New System.Windows.Forms.TextBox()
        Me.txtIz = New System.Windows.Forms.TextBox()
        Me.txtMat = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbPoč = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbUSP = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbTO = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbPR = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbIz = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbMat = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdJ21U = New System.Windows.Forms.Button()
        Me.cmdIJITM = New System.Windows.Forms.Button()
        Me.cmdE2733 = New System.Windows.Forms.Button()
        Me.cmdgF = New System.Windows.Forms.Button()
        Me.cmdgF1 = New System.Windows.Forms.Button()
        Me.cmdIJIT = New System.Windows.Forms.Button()
        Me.cmdgG = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Bar = New System.Windows.Forms.ProgressBar()
        Me.imgZem = New System.Windows.Forms.PictureBox()
        Me.imgNamitka = New System.Windows.Forms.PictureBox()
        Me.imgUloz = New System.Windows.Forms.PictureBox()
        Me.imgUSP = New System.Windows.Forms.PictureBox()
        Me.imgIz = New System.Windows.Forms.PictureBox()
        CType(Me.imgZem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgNamitka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgUloz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgUSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgIz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbPZV
        '
        Me.cmbPZV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPZV.FormattingEnabled = True
        Me.cmbPZV.Items.AddRange(New Object() {"3"})
        Me.cmbPZV.Location = New System.Drawing.Point(186, 135)
        Me.cmbPZV.Name = "cmbPZV"
        Me.cmbPZV.Size = New System.Drawing.Size(96, 28)
        Me.cmbPZV.TabIndex = 107
        Me.cmbPZV.Text = "3"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Cyan
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(518, 214)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(153, 60)
        Me.Button1.TabIndex = 103
        Me.Button1.Tag = "vvv"
        Me.Button1.Text = "Návrat do Průvodce.."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'TimVyp
        '
        Me.TimVyp.Interval = 200
        '
        'TimBar
        '
        Me.TimBar.Interval = 5
        '
        'lblPIn
        '
        Me.lblPIn.BackColor = System.Drawing.Color.Transparent
        Me.lblPIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPIn.Location = New System.Drawing.Point(572, 354)
        Me.lblPIn.Name = "lblPIn"
        Me.lblPIn.Size = New System.Drawing.Size(77, 23)
        Me.lblPIn.TabIndex = 150
        '
        'cmbModpor
        '
        Me.cmbModpor.Enabled = False
        Me.cmbModpor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbModpor.FormattingEnabled = True
        Me.cmbModpor.Items.AddRange(New Object() {"0,7", "1", "1,5", "2", "2,5", "3"})
        Me.cmbModpor.Location = New System.Drawing.Point(186, 217)
        Me.cmbModpor.Name = "cmbModpor"
        Me.cmbModpor.Size = New System.Drawing.Size(96, 28)
        Me.cmbModpor.TabIndex = 109
        Me.cmbModpor.Text = "0,7"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(28, 220)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 20)
        Me.Label15.TabIndex = 148
        Me.Label15.Text = "Měrný odpor země:"
        '
        'txtUloz
        '
        Me.txtUloz.Location = New System.Drawing.Point(134, 25)
        Me.txtUloz.Name = "txtUloz"
        Me.txtUloz.Size = New System.Drawing.Size(46, 20)
        Me.txtUloz.TabIndex = 145
        Me.txtUloz.Text = "2"
        Me.txtUloz.Visible = False
        '
        'cmbUloz
        '
        Me.cmbUloz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbUloz.FormattingEnabled = True
        Me.cmbUloz.Items.AddRange(New Object() {"A1", "A2", "B1", "B2", "C", "D", "E"})
        Me.cmbUloz.Location = New System.Drawing.Point(186, 20)
        Me.cmbUloz.Name = "cmbUloz"
        Me.cmbUloz.Size = New System.Drawing.Size(96, 28)
        Me.cmbUloz.TabIndex = 102
        Me.cmbUloz.Text = "A2"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(28, 23)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 20)
        Me.Label14.TabIndex = 144
        Me.Label14.Text = "Uložení:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(288, 180)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 20)
        Me.Label13.TabIndex = 143
        Me.Label13.Text = "mm2"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(288, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 20)
        Me.Label11.TabIndex = 142
        Me.Label11.Text = "°C"
        '
        'lblPPoj
        '
        Me.lblPPoj.BackColor = System.Drawing.Color.Transparent
        Me.lblPPoj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPPoj.Location = New System.Drawing.Point(562, 260)
        Me.lblPPoj.Name = "lblPPoj"
        Me.lblPPoj.Size = New System.Drawing.Size(42, 25)
        Me.lblPPoj.TabIndex = 141
        Me.lblPPoj.Visible = False
        '
        'lblIn
        '
        Me.lblIn.BackColor = System.Drawing.Color.Transparent
        Me.lblIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblIn.Location = New System.Drawing.Point(389, 341)
        Me.lblIn.Name = "lblIn"
        Me.lblIn.Size = New System.Drawing.Size(215, 68)
        Me.lblIn.TabIndex = 138
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Yellow
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(571, 24)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(38, 26)
        Me.Label12.TabIndex = 137
        Me.Label12.Text = "A"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIz
        '
        Me.lblIz.BackColor = System.Drawing.Color.Yellow
        Me.lblIz.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIz.Location = New System.Drawing.Point(512, 24)
        Me.lblIz.Name = "lblIz"
        Me.lblIz.Size = New System.Drawing.Size(62, 26)
        Me.lblIz.TabIndex = 136
        Me.lblIz.Text = "13"
        Me.lblIz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(512, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(0, 20)
        Me.Label10.TabIndex = 135
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(383, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(123, 20)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "Dovolený proud:"
        '
        'txtTO
        '
        Me.txtTO.Location = New System.Drawing.Point(134, 262)
        Me.txtTO.Name = "txtTO"
        Me.txtTO.Size = New System.Drawing.Size(46, 20)
        Me.txtTO.TabIndex = 133
        Me.txtTO.Text = "5"
        Me.txtTO.Visible = False
        '
        'txtPR
        '
        Me.txtPR.Location = New System.Drawing.Point(134, 180)
        Me.txtPR.Name = "txtPR"
        Me.txtPR.Size = New System.Drawing.Size(46, 20)
        Me.txtPR.TabIndex = 132
        Me.txtPR.Text = "1"
        Me.txtPR.Visible = False
        '
        'txtPZV
        '
        Me.txtPZV.Location = New System.Drawing.Point(134, 140)
        Me.txtPZV.Name = "txtPZV"
        Me.txtPZV.Size = New System.Drawing.Size(46, 20)
        Me.txtPZV.TabIndex = 131
        Me.txtPZV.Text = "2"
        Me.txtPZV.Visible = False
        '
        'txtIz
        '
        Me.txtIz.Location = New System.Drawing.Point(134, 102)
        Me.txtIz.Name = "txtIz"
        Me.txtIz.Size = New System.Drawing.Size(46, 20)
        Me.txtIz.TabIndex = 130
        Me.txtIz.Text = "1"
        Me.txtIz.Visible = False
        '
        'txtMat
        '
        Me.txtMat.Location = New System.Drawing.Point(134, 62)
        Me.txtMat.Name = "txtMat"
        Me.txtMat.Size = New System.Drawing.Size(46, 20)
        Me.txtMat.TabIndex = 129
        Me.txtMat.Text = "1"
        Me.txtMat.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 372)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(207, 20)
        Me.Label8.TabIndex = 128
        Me.Label8.Text = "(počet seskupených kabelů)"
        '
        'cmbPoč
        '
        Me.cmbPoč.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPoč.FormattingEnabled = True
        Me.cmbPoč.Items.AddRange(New Object() {"1", "2", "3", "4", "6", "9", "12", "16", "20"})
        Me.cmbPoč.Location = New System.Drawing.Point(186, 341)
        Me.cmbPoč.Name = "cmbPoč"
        Me.cmbPoč.Size = New System.Drawing.Size(96, 28)
        Me.cmbPoč.TabIndex = 112
        Me.cmbPoč.Text = "1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Počet obvodů:"
        '
        'cmbUSP
        '
        Me.cmbUSP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbUSP.FormattingEnabled = True
        Me.cmbUSP.Items.AddRange(New Object() {"1", "2", "2 - V", "3", "3 - V", "4", "4 - V", "5", "5 - V"})
        Me.cmbUSP.Location = New System.Drawing.Point(186, 297)
        Me.cmbUSP.Name = "cmbUSP"
        Me.cmbUSP.Size = New System.Drawing.Size(96, 28)
        Me.cmbUSP.TabIndex = 111
        Me.cmbUSP.Text = "1"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 300)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 20)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Uspořádání:"
        '
        'cmbTO
        '
        Me.cmbTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTO.FormattingEnabled = True
        Me.cmbTO.Items.AddRange(New Object() {"10", "15", "20", "25", "30", "35", "40", "45", "50", "55"})
        Me.cmbTO.Location = New System.Drawing.Point(186, 257)
        Me.cmbTO.Name = "cmbTO"
        Me.cmbTO.Size = New System.Drawing.Size(96, 28)
        Me.cmbTO.TabIndex = 110
        Me.cmbTO.Text = "30"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 260)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 20)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "Teplota okolí:"
        '
        'cmbPR
        '
        Me.cmbPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPR.FormattingEnabled = True
        Me.cmbPR.Items.AddRange(New Object() {"1,5", "2,5", "4", "6", "10", "16", "25", "35", "50", "70", "95", "120", "150", "185", "240", "300"})
        Me.cmbPR.Location = New System.Drawing.Point(186, 177)
        Me.cmbPR.Name = "cmbPR"
        Me.cmbPR.Size = New System.Drawing.Size(96, 28)
        Me.cmbPR.TabIndex = 108
        Me.cmbPR.Text = "1,5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 20)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "Průřez vodičů:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 140)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 20)
        Me.Label3.TabIndex = 123
        Me.Label3.Text = "Počet zatíž. vodičů:"
        '
        'cmbIz
        '
        Me.cmbIz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbIz.FormattingEnabled = True
        Me.cmbIz.Items.AddRange(New Object() {"PVC", "G"})
        Me.cmbIz.Location = New System.Drawing.Point(186, 97)
        Me.cmbIz.Name = "cmbIz"
        Me.cmbIz.Size = New System.Drawing.Size(96, 28)
        Me.cmbIz.TabIndex = 106
        Me.cmbIz.Text = "PVC"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 20)
        Me.Label2.TabIndex = 122
        Me.Label2.Text = "Izolace pláště:"
        '
        'cmbMat
        '
        Me.cmbMat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbMat.FormattingEnabled = True
        Me.cmbMat.Items.AddRange(New Object() {"měď", "hliník"})
        Me.cmbMat.Location = New System.Drawing.Point(186, 57)
        Me.cmbMat.Name = "cmbMat"
        Me.cmbMat.Size = New System.Drawing.Size(96, 28)
        Me.cmbMat.TabIndex = 104
        Me.cmbMat.Text = "měď"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 20)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Materiál jader:"
        '
        'cmdJ21U
        '
        Me.cmdJ21U.BackColor = System.Drawing.Color.LightGreen
        Me.cmdJ21U.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdJ21U.ForeColor = System.Drawing.Color.Black
        Me.cmdJ21U.Location = New System.Drawing.Point(362, 137)
        Me.cmdJ21U.Name = "cmdJ21U"
        Me.cmdJ21U.Size = New System.Drawing.Size(153, 34)
        Me.cmdJ21U.TabIndex = 115
        Me.cmdJ21U.Tag = "vvv"
        Me.cmdJ21U.Text = "Výkonové jističe"
        Me.cmdJ21U.UseVisualStyleBackColor = False
        '
        'cmdIJITM
        '
        Me.cmdIJITM.BackColor = System.Drawing.Color.LightGreen
        Me.cmdIJITM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdIJITM.ForeColor = System.Drawing.Color.Black
        Me.cmdIJITM.Location = New System.Drawing.Point(362, 97)
        Me.cmdIJITM.Name = "cmdIJITM"
        Me.cmdIJITM.Size = New System.Drawing.Size(153, 34)
        Me.cmdIJITM.TabIndex = 114
        Me.cmdIJITM.Tag = "vvv"
        Me.cmdIJITM.Text = "Motorové spouštěče"
        Me.cmdIJITM.UseVisualStyleBackColor = False
        '
        'cmdE2733
        '
        Me.cmdE2733.BackColor = System.Drawing.Color.LightGreen
        Me.cmdE2733.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdE2733.ForeColor = System.Drawing.Color.Black
        Me.cmdE2733.Location = New System.Drawing.Point(518, 177)
        Me.cmdE2733.Name = "cmdE2733"
        Me.cmdE2733.Size = New System.Drawing.Size(153, 34)
        Me.cmdE2733.TabIndex = 119
        Me.cmdE2733.Tag = "vvv"
        Me.cmdE2733.Text = "Pojistka E27, E33"
        Me.cmdE2733.UseVisualStyleBackColor = False
        '
        'cmdgF
        '
        Me.cmdgF.BackColor = System.Drawing.Color.LightGreen
        Me.cmdgF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdgF.ForeColor = System.Drawing.Color.Black
        Me.cmdgF.Location = New System.Drawing.Point(518, 137)
        Me.cmdgF.Name = "cmdgF"
        Me.cmdgF.Size = New System.Drawing.Size(153, 34)
        Me.cmdgF.TabIndex = 118
        Me.cmdgF.Tag = "vvv"
        Me.cmdgF.Text = "Pojistka gF"
        Me.cmdgF.UseVisualStyleBackColor = False
        '
        'cmdgF1
        '
        Me.cmdgF1.BackColor = System.Drawing.Color.LightGreen
        Me.cmdgF1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdgF1.ForeColor = System.Drawing.Color.Black
        Me.cmdgF1.Location = New System.Drawing.Point(518, 97)
        Me.cmdgF1.Name = "cmdgF1"
        Me.cmdgF1.Size = New System.Drawing.Size(153, 34)
        Me.cmdgF1.TabIndex = 117
        Me.cmdgF1.Tag = "vvv"
        Me.cmdgF1.Text = "Pojistka gF1"
        Me.cmdgF1.UseVisualStyleBackColor = False
        '
        'cmdIJIT
        '
        Me.cmdIJIT.BackColor = System.Drawing.Color.LightGreen
        Me.cmdIJIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdIJIT.ForeColor = System.Drawing.Color.Black
        Me.cmdIJIT.Location = New System.Drawing.Point(362, 57)
        Me.cmdIJIT.Name = "cmdIJIT"
        Me.cmdIJIT.Size = New System.Drawing.Size(153, 34)
        Me.cmdIJIT.TabIndex = 113
        Me.cmdIJIT.Tag = "vvv"
        Me.cmdIJIT.Text = "Instalační jističe"
        Me.cmdIJIT.UseVisualStyleBackColor = False
        '
        'cmdgG
        '
        Me.cmdgG.BackColor = System.Drawing.Color.LightGreen
        Me.cmdgG.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdgG.ForeColor = System.Drawing.Color.Black
        Me.cmdgG.Location = New System.Drawing.Point(518, 57)
        Me.cmdgG.Name = "cmdgG"
        Me.cmdgG.Size = New System.Drawing.Size(153, 34)
        Me.cmdgG.TabIndex = 116
        Me.cmdgG.Tag = "vvv"
        Me.cmdgG.Text = "Pojistka gG"
        Me.cmdgG.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(332, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 429)
        Me.Panel1.TabIndex = 120
        '
        'Bar
        '
        Me.Bar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar.Location = New System.Drawing.Point(0, 428)
        Me.Bar.Maximum = 101
        Me.Bar.Name = "Bar"
        Me.Bar.Size = New System.Drawing.Size(700, 18)
        Me.Bar.TabIndex = 101
        '
        'imgZem
        '
        Me.imgZem.BackColor = System.Drawing.Color.Transparent
        Me.imgZem.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgZem.Image = CType(resources.GetObject("imgZem.Image"), System.Drawing.Image)
        Me.imgZem.Location = New System.Drawing.Point(288, 211)
        Me.imgZem.Name = "imgZem"
        Me.imgZem.Size = New System.Drawing.Size(38, 40)
        Me.imgZem.TabIndex = 149
        Me.imgZem.TabStop = False
        '
        'imgNamitka
        '
        Me.imgNamitka.BackColor = System.Drawing.Color.Transparent
        Me.imgNamitka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgNamitka.Image = CType(resources.GetObject("imgNamitka.Image"), System.Drawing.Image)
        Me.imgNamitka.Location = New System.Drawing.Point(616, 20)
        Me.imgNamitka.Name = "imgNamitka"
        Me.imgNamitka.Size = New System.Drawing.Size(42, 35)
        Me.imgNamitka.TabIndex = 147
        Me.imgNamitka.TabStop = False
        '
        'imgUloz
        '
        Me.imgUloz.BackColor = System.Drawing.Color.Transparent
        Me.imgUloz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgUloz.Image = CType(resources.GetObject("imgUloz.Image"), System.Drawing.Image)
        Me.imgUloz.Location = New System.Drawing.Point(288, 16)
        Me.imgUloz.Name = "imgUloz"
        Me.imgUloz.Size = New System.Drawing.Size(38, 40)
        Me.imgUloz.TabIndex = 146
        Me.imgUloz.TabStop = False
        '
        'imgUSP
        '
        Me.imgUSP.BackColor = System.Drawing.Color.Transparent
        Me.imgUSP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgUSP.Image = CType(resources.GetObject("imgUSP.Image"), System.Drawing.Image)
        Me.imgUSP.Location = New System.Drawing.Point(288, 291)
        Me.imgUSP.Name = "imgUSP"
        Me.imgUSP.Size = New System.Drawing.Size(38, 40)
        Me.imgUSP.TabIndex = 140
        Me.imgUSP.TabStop = False
        '
        'imgIz
        '
        Me.imgIz.BackColor = System.Drawing.Color.Transparent
        Me.imgIz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgIz.Image = CType(resources.GetObject("imgIz.Image"), System.Drawing.Image)
        Me.imgIz.Location = New System.Drawing.Point(288, 91)
        Me.imgIz.Name = "imgIz"
        Me.imgIz.Size = New System.Drawing.Size(38, 40)
        Me.imgIz.TabIndex = 139
        Me.imgIz.TabStop = False
        '
        'frmJK2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(700, 446)
        Me.Controls.Add(Me.cmbPZV)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblPIn)
        Me.Controls.Add(Me.imgZem)
        Me.Controls.Add(Me.cmbModpor)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.imgNamitka)
        Me.Controls.Add(Me.imgUloz)
        Me.Controls.Add(Me.txtUloz)
        Me.Controls.Add(Me.cmbUloz)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblPPoj)
        Me.Controls.Add(Me.imgUSP)
        Me.Controls.Add(Me.imgIz)
        Me.Controls.Add(Me.lblIn)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblIz)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtTO)
        Me.Controls.Add(Me.txtPR)
        Me.Controls.Add(Me.txtPZV)
        Me.Controls.Add(Me.txtIz)
        Me.Controls.Add(Me.txtMat)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cmbPoč)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.cmbUSP)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmbTO)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbPR)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbIz)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbMat)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdJ21U)
        Me.Controls.Add(Me.cmdIJITM)
        Me.Controls.Add(Me.cmdE2733)
        Me.Controls.Add(Me.cmdgF)
        Me.Controls.Add(Me.cmdgF1)
        Me.Controls.Add(Me.cmdIJIT)
        Me.Controls.Add(Me.cmdgG)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Bar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmJK2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jištění vedení proti přetížení"
        CType(Me.imgZem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgNamitka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgUloz, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgUSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgIz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
