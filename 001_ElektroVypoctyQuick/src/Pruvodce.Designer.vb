<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pruvodce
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pruvodce))
        Me.lblCas08 = New System.Windows.Forms.Label()
        Me.cmbCas = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblIr = New System.Windows.Forms.Label()
        Me.lblCas5 = New System.Windows.Forms.Label()
        Me.lblprvek2 = New System.Windows.Forms.Label()
        Me.lblProud5 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblzs4 = New System.Windows.Forms.Label()
        Me.imgHodnoty = New System.Windows.Forms.PictureBox()
        Me.picPozor6 = New System.Windows.Forms.PictureBox()
        Me.PanelOK = New System.Windows.Forms.Panel()
        Me.picHOTOVO = New System.Windows.Forms.PictureBox()
        Me.lblHotovo = New System.Windows.Forms.Label()
        Me.picVyber = New System.Windows.Forms.Button()
        Me.picKrok7 = New System.Windows.Forms.PictureBox()
        Me.lblzs2 = New System.Windows.Forms.Label()
        Me.lblZs1 = New System.Windows.Forms.Label()
        Me.lblPrvek = New System.Windows.Forms.Label()
        Me.lblzs3 = New System.Windows.Forms.Label()
        Me.lblCas04 = New System.Windows.Forms.Label()
        Me.lblProud08 = New System.Windows.Forms.Label()
        Me.lblProud04 = New System.Windows.Forms.Label()
        Me.lblCas02 = New System.Windows.Forms.Label()
        Me.lblProud02 = New System.Windows.Forms.Label()
        Me.picPozor3 = New System.Windows.Forms.PictureBox()
        Me.picPozor4 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.picKrok1 = New System.Windows.Forms.PictureBox()
        Me.picPozor5 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.txtZs0 = New System.Windows.Forms.TextBox()
        Me.lblohzs = New System.Windows.Forms.Label()
        Me.picKrok6 = New System.Windows.Forms.PictureBox()
        Me.lblzs0 = New System.Windows.Forms.Label()
        Me.lblcas = New System.Windows.Forms.Label()
        Me.picKrok5 = New System.Windows.Forms.PictureBox()
        Me.lblcass = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.imgSCHR = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picKrok2 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.picKrok3 = New System.Windows.Forms.PictureBox()
        Me.btnJK = New System.Windows.Forms.Button()
        Me.lblPrvekObec = New System.Windows.Forms.Label()
        Me.picPozor1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtCosFi = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtP = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblI = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.picKrok4 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblUbytek = New System.Windows.Forms.Label()
        Me.lblZs = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.picPozor2 = New System.Windows.Forms.PictureBox()
        Me.picKabel = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblKonk = New System.Windows.Forms.Label()
        Me.lblm = New System.Windows.Forms.Label()
        Me.lblDelka = New System.Windows.Forms.Label()
        Me.txtM = New System.Windows.Forms.TextBox()
        Me.cmbKabel = New System.Windows.Forms.ComboBox()
        Me.lblX = New System.Windows.Forms.Label()
        Me.cmbParal = New System.Windows.Forms.ComboBox()
        Me.lblKabel = New System.Windows.Forms.Label()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.TimSchr = New System.Windows.Forms.Timer(Me.components)
        Me.Panel5.SuspendLayout()
        CType(Me.imgHodnoty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPozor6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelOK.SuspendLayout()
        CType(Me.picHOTOVO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKrok7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPozor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPozor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKrok1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPozor5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.picKrok6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKrok5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.imgSCHR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKrok2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.picKrok3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPozor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.picKrok4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.picPozor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picKabel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCas08
        '
        Me.lblCas08.Location = New System.Drawing.Point(438, 93)
        Me.lblCas08.Name = "lblCas08"
        Me.lblCas08.Size = New System.Drawing.Size(53, 19)
        Me.lblCas08.TabIndex = 49
        Me.lblCas08.Visible = False
        '
        'cmbCas
        '
        Me.cmbCas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbCas.FormattingEnabled = True
        Me.cmbCas.Items.AddRange(New Object() {"0,2", "0,4", "0,8", "5"})
        Me.cmbCas.Location = New System.Drawing.Point(55, 34)
        Me.cmbCas.Name = "cmbCas"
        Me.cmbCas.Size = New System.Drawing.Size(61, 24)
        Me.cmbCas.TabIndex = 11
        Me.cmbCas.Text = "0,4"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(42, 35)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 16)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "Úbytek"
        '
        'lblIr
        '
        Me.lblIr.BackColor = System.Drawing.Color.Transparent
        Me.lblIr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblIr.ForeColor = System.Drawing.Color.Black
        Me.lblIr.Location = New System.Drawing.Point(96, 31)
        Me.lblIr.Name = "lblIr"
        Me.lblIr.Size = New System.Drawing.Size(133, 22)
        Me.lblIr.TabIndex = 54
        Me.lblIr.Text = "Ir ="
        Me.lblIr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIr.Visible = False
        '
        'lblCas5
        '
        Me.lblCas5.Location = New System.Drawing.Point(504, 77)
        Me.lblCas5.Name = "lblCas5"
        Me.lblCas5.Size = New System.Drawing.Size(53, 19)
        Me.lblCas5.TabIndex = 50
        Me.lblCas5.Visible = False
        '
        'lblprvek2
        '
        Me.lblprvek2.BackColor = System.Drawing.Color.Transparent
        Me.lblprvek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblprvek2.ForeColor = System.Drawing.Color.Black
        Me.lblprvek2.Location = New System.Drawing.Point(96, 9)
        Me.lblprvek2.Name = "lblprvek2"
        Me.lblprvek2.Size = New System.Drawing.Size(90, 22)
        Me.lblprvek2.TabIndex = 52
        Me.lblprvek2.Text = "Prvek:"
        Me.lblprvek2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblProud5
        '
        Me.lblProud5.Location = New System.Drawing.Point(486, 61)
        Me.lblProud5.Name = "lblProud5"
        Me.lblProud5.Size = New System.Drawing.Size(53, 19)
        Me.lblProud5.TabIndex = 47
        Me.lblProud5.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.Controls.Add(Me.lblzs4)
        Me.Panel5.Controls.Add(Me.imgHodnoty)
        Me.Panel5.Controls.Add(Me.picPozor6)
        Me.Panel5.Controls.Add(Me.lblCas08)
        Me.Panel5.Controls.Add(Me.PanelOK)
        Me.Panel5.Controls.Add(Me.picVyber)
        Me.Panel5.Controls.Add(Me.picKrok7)
        Me.Panel5.Controls.Add(Me.lblzs2)
        Me.Panel5.Controls.Add(Me.lblZs1)
        Me.Panel5.Controls.Add(Me.lblPrvek)
        Me.Panel5.Controls.Add(Me.lblzs3)
        Me.Panel5.Controls.Add(Me.lblIr)
        Me.Panel5.Controls.Add(Me.lblCas5)
        Me.Panel5.Controls.Add(Me.lblprvek2)
        Me.Panel5.Controls.Add(Me.lblProud5)
        Me.Panel5.Controls.Add(Me.lblCas04)
        Me.Panel5.Controls.Add(Me.lblProud08)
        Me.Panel5.Controls.Add(Me.lblProud04)
        Me.Panel5.Controls.Add(Me.lblCas02)
        Me.Panel5.Controls.Add(Me.lblProud02)
        Me.Panel5.Controls.Add(Me.picPozor3)
        Me.Panel5.Controls.Add(Me.picPozor4)
        Me.Panel5.Location = New System.Drawing.Point(10, 341)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(731, 121)
        Me.Panel5.TabIndex = 79
        '
        'lblzs4
        '
        Me.lblzs4.AutoSize = True
        Me.lblzs4.BackColor = System.Drawing.Color.Transparent
        Me.lblzs4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblzs4.Location = New System.Drawing.Point(384, 34)
        Me.lblzs4.Name = "lblzs4"
        Me.lblzs4.Size = New System.Drawing.Size(19, 16)
        Me.lblzs4.TabIndex = 64
        Me.lblzs4.Text = "Ω"
        Me.lblzs4.Visible = False
        '
        'imgHodnoty
        '
        Me.imgHodnoty.BackColor = System.Drawing.Color.Transparent
        Me.imgHodnoty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.imgHodnoty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgHodnoty.Image = CType(resources.GetObject("imgHodnoty.Image"), System.Drawing.Image)
        Me.imgHodnoty.Location = New System.Drawing.Point(49, 55)
        Me.imgHodnoty.Name = "imgHodnoty"
        Me.imgHodnoty.Size = New System.Drawing.Size(37, 38)
        Me.imgHodnoty.TabIndex = 13
        Me.imgHodnoty.TabStop = False
        '
        'picPozor6
        '
        Me.picPozor6.BackColor = System.Drawing.Color.Transparent
        Me.picPozor6.Image = CType(resources.GetObject("picPozor6.Image"), System.Drawing.Image)
        Me.picPozor6.Location = New System.Drawing.Point(154, 61)
        Me.picPozor6.Name = "picPozor6"
        Me.picPozor6.Size = New System.Drawing.Size(32, 32)
        Me.picPozor6.TabIndex = 69
        Me.picPozor6.TabStop = False
        Me.picPozor6.Visible = False
        '
        'PanelOK
        '
        Me.PanelOK.BackColor = System.Drawing.Color.Yellow
        Me.PanelOK.Controls.Add(Me.picHOTOVO)
        Me.PanelOK.Controls.Add(Me.lblHotovo)
        Me.PanelOK.Location = New System.Drawing.Point(518, 59)
        Me.PanelOK.Name = "PanelOK"
        Me.PanelOK.Size = New System.Drawing.Size(212, 70)
        Me.PanelOK.TabIndex = 68
        Me.PanelOK.Visible = False
        '
        'picHOTOVO
        '
        Me.picHOTOVO.BackColor = System.Drawing.Color.Transparent
        Me.picHOTOVO.Image = CType(resources.GetObject("picHOTOVO.Image"), System.Drawing.Image)
        Me.picHOTOVO.Location = New System.Drawing.Point(26, 16)
        Me.picHOTOVO.Name = "picHOTOVO"
        Me.picHOTOVO.Size = New System.Drawing.Size(37, 37)
        Me.picHOTOVO.TabIndex = 82
        Me.picHOTOVO.TabStop = False
        Me.picHOTOVO.Visible = False
        '
        'lblHotovo
        '
        Me.lblHotovo.AutoSize = True
        Me.lblHotovo.BackColor = System.Drawing.Color.Transparent
        Me.lblHotovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHotovo.Location = New System.Drawing.Point(79, 20)
        Me.lblHotovo.Name = "lblHotovo"
        Me.lblHotovo.Size = New System.Drawing.Size(100, 24)
        Me.lblHotovo.TabIndex = 66
        Me.lblHotovo.Text = "HOTOVO"
        Me.lblHotovo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHotovo.Visible = False
        '
        'picVyber
        '
        Me.picVyber.BackColor = System.Drawing.Color.Transparent
        Me.picVyber.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.picVyber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picVyber.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picVyber.Image = CType(resources.GetObject("picVyber.Image"), System.Drawing.Image)
        Me.picVyber.Location = New System.Drawing.Point(49, 9)
        Me.picVyber.Name = "picVyber"
        Me.picVyber.Size = New System.Drawing.Size(37, 39)
        Me.picVyber.TabIndex = 13
        Me.picVyber.UseVisualStyleBackColor = False
        Me.picVyber.Visible = False
        '
        'picKrok7
        '
        Me.picKrok7.BackColor = System.Drawing.Color.Transparent
        Me.picKrok7.Image = CType(resources.GetObject("picKrok7.Image"), System.Drawing.Image)
        Me.picKrok7.Location = New System.Drawing.Point(12, 9)
        Me.picKrok7.Name = "picKrok7"
        Me.picKrok7.Size = New System.Drawing.Size(32, 32)
        Me.picKrok7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picKrok7.TabIndex = 67
        Me.picKrok7.TabStop = False
        Me.picKrok7.Visible = False
        '
        'lblzs2
        '
        Me.lblzs2.BackColor = System.Drawing.Color.Transparent
        Me.lblzs2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblzs2.Location = New System.Drawing.Point(374, 34)
        Me.lblzs2.Name = "lblzs2"
        Me.lblzs2.Size = New System.Drawing.Size(19, 16)
        Me.lblzs2.TabIndex = 58
        Me.lblzs2.Visible = False
        '
        'lblZs1
        '
        Me.lblZs1.BackColor = System.Drawing.Color.Transparent
        Me.lblZs1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZs1.Location = New System.Drawing.Point(317, 34)
        Me.lblZs1.Name = "lblZs1"
        Me.lblZs1.Size = New System.Drawing.Size(61, 16)
        Me.lblZs1.TabIndex = 57
        Me.lblZs1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZs1.Visible = False
        '
        'lblPrvek
        '
        Me.lblPrvek.BackColor = System.Drawing.Color.Transparent
        Me.lblPrvek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrvek.ForeColor = System.Drawing.Color.Black
        Me.lblPrvek.Location = New System.Drawing.Point(171, 9)
        Me.lblPrvek.Name = "lblPrvek"
        Me.lblPrvek.Size = New System.Drawing.Size(527, 22)
        Me.lblPrvek.TabIndex = 51
        Me.lblPrvek.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrvek.Visible = False
        '
        'lblzs3
        '
        Me.lblzs3.BackColor = System.Drawing.Color.Transparent
        Me.lblzs3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblzs3.Location = New System.Drawing.Point(225, 31)
        Me.lblzs3.Name = "lblzs3"
        Me.lblzs3.Size = New System.Drawing.Size(87, 22)
        Me.lblzs3.TabIndex = 56
        Me.lblzs3.Text = "Zs max:"
        Me.lblzs3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblzs3.Visible = False
        '
        'lblCas04
        '
        Me.lblCas04.Location = New System.Drawing.Point(474, 74)
        Me.lblCas04.Name = "lblCas04"
        Me.lblCas04.Size = New System.Drawing.Size(53, 19)
        Me.lblCas04.TabIndex = 48
        Me.lblCas04.Visible = False
        '
        'lblProud08
        '
        Me.lblProud08.Location = New System.Drawing.Point(528, 58)
        Me.lblProud08.Name = "lblProud08"
        Me.lblProud08.Size = New System.Drawing.Size(53, 19)
        Me.lblProud08.TabIndex = 46
        Me.lblProud08.Visible = False
        '
        'lblProud04
        '
        Me.lblProud04.Location = New System.Drawing.Point(460, 58)
        Me.lblProud04.Name = "lblProud04"
        Me.lblProud04.Size = New System.Drawing.Size(53, 19)
        Me.lblProud04.TabIndex = 45
        Me.lblProud04.Visible = False
        '
        'lblCas02
        '
        Me.lblCas02.Location = New System.Drawing.Point(401, 74)
        Me.lblCas02.Name = "lblCas02"
        Me.lblCas02.Size = New System.Drawing.Size(53, 19)
        Me.lblCas02.TabIndex = 44
        Me.lblCas02.Visible = False
        '
        'lblProud02
        '
        Me.lblProud02.Location = New System.Drawing.Point(385, 61)
        Me.lblProud02.Name = "lblProud02"
        Me.lblProud02.Size = New System.Drawing.Size(53, 19)
        Me.lblProud02.TabIndex = 43
        Me.lblProud02.Visible = False
        '
        'picPozor3
        '
        Me.picPozor3.BackColor = System.Drawing.Color.Transparent
        Me.picPozor3.Location = New System.Drawing.Point(134, 61)
        Me.picPozor3.Name = "picPozor3"
        Me.picPozor3.Size = New System.Drawing.Size(32, 32)
        Me.picPozor3.TabIndex = 39
        Me.picPozor3.TabStop = False
        Me.picPozor3.Visible = False
        '
        'picPozor4
        '
        Me.picPozor4.BackColor = System.Drawing.Color.Transparent
        Me.picPozor4.Location = New System.Drawing.Point(134, 61)
        Me.picPozor4.Name = "picPozor4"
        Me.picPozor4.Size = New System.Drawing.Size(32, 32)
        Me.picPozor4.TabIndex = 38
        Me.picPozor4.TabStop = False
        Me.picPozor4.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(44, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 16)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Zs"
        '
        'picKrok1
        '
        Me.picKrok1.BackColor = System.Drawing.Color.Transparent
        Me.picKrok1.Image = CType(resources.GetObject("picKrok1.Image"), System.Drawing.Image)
        Me.picKrok1.Location = New System.Drawing.Point(7, 3)
        Me.picKrok1.Name = "picKrok1"
        Me.picKrok1.Size = New System.Drawing.Size(32, 32)
        Me.picKrok1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picKrok1.TabIndex = 59
        Me.picKrok1.TabStop = False
        '
        'picPozor5
        '
        Me.picPozor5.BackColor = System.Drawing.Color.Transparent
        Me.picPozor5.Image = CType(resources.GetObject("picPozor5.Image"), System.Drawing.Image)
        Me.picPozor5.Location = New System.Drawing.Point(7, 1)
        Me.picPozor5.Name = "picPozor5"
        Me.picPozor5.Size = New System.Drawing.Size(32, 32)
        Me.picPozor5.TabIndex = 36
        Me.picPozor5.TabStop = False
        Me.picPozor5.Visible = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel8.Controls.Add(Me.txtZs0)
        Me.Panel8.Controls.Add(Me.lblohzs)
        Me.Panel8.Controls.Add(Me.picKrok6)
        Me.Panel8.Controls.Add(Me.lblzs0)
        Me.Panel8.Controls.Add(Me.lblcas)
        Me.Panel8.Controls.Add(Me.picKrok5)
        Me.Panel8.Controls.Add(Me.lblcass)
        Me.Panel8.Controls.Add(Me.cmbCas)
        Me.Panel8.Location = New System.Drawing.Point(10, 249)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(228, 95)
        Me.Panel8.TabIndex = 78
        '
        'txtZs0
        '
        Me.txtZs0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZs0.Location = New System.Drawing.Point(55, 6)
        Me.txtZs0.Name = "txtZs0"
        Me.txtZs0.Size = New System.Drawing.Size(61, 22)
        Me.txtZs0.TabIndex = 10
        Me.txtZs0.Text = "0"
        Me.txtZs0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblohzs
        '
        Me.lblohzs.AutoSize = True
        Me.lblohzs.BackColor = System.Drawing.Color.Transparent
        Me.lblohzs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblohzs.Location = New System.Drawing.Point(129, 9)
        Me.lblohzs.Name = "lblohzs"
        Me.lblohzs.Size = New System.Drawing.Size(19, 16)
        Me.lblohzs.TabIndex = 18
        Me.lblohzs.Text = "Ω"
        '
        'picKrok6
        '
        Me.picKrok6.BackColor = System.Drawing.Color.Transparent
        Me.picKrok6.Image = CType(resources.GetObject("picKrok6.Image"), System.Drawing.Image)
        Me.picKrok6.Location = New System.Drawing.Point(157, 34)
        Me.picKrok6.Name = "picKrok6"
        Me.picKrok6.Size = New System.Drawing.Size(32, 32)
        Me.picKrok6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picKrok6.TabIndex = 63
        Me.picKrok6.TabStop = False
        Me.picKrok6.Visible = False
        '
        'lblzs0
        '
        Me.lblzs0.AutoSize = True
        Me.lblzs0.BackColor = System.Drawing.Color.Transparent
        Me.lblzs0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblzs0.Location = New System.Drawing.Point(9, 9)
        Me.lblzs0.Name = "lblzs0"
        Me.lblzs0.Size = New System.Drawing.Size(33, 16)
        Me.lblzs0.TabIndex = 16
        Me.lblzs0.Text = "Zs0"
        '
        'lblcas
        '
        Me.lblcas.AutoSize = True
        Me.lblcas.BackColor = System.Drawing.Color.Transparent
        Me.lblcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblcas.Location = New System.Drawing.Point(9, 37)
        Me.lblcas.Name = "lblcas"
        Me.lblcas.Size = New System.Drawing.Size(35, 16)
        Me.lblcas.TabIndex = 34
        Me.lblcas.Text = "Čas"
        '
        'picKrok5
        '
        Me.picKrok5.BackColor = System.Drawing.Color.Transparent
        Me.picKrok5.Image = CType(resources.GetObject("picKrok5.Image"), System.Drawing.Image)
        Me.picKrok5.Location = New System.Drawing.Point(157, 6)
        Me.picKrok5.Name = "picKrok5"
        Me.picKrok5.Size = New System.Drawing.Size(32, 32)
        Me.picKrok5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picKrok5.TabIndex = 62
        Me.picKrok5.TabStop = False
        Me.picKrok5.Visible = False
        '
        'lblcass
        '
        Me.lblcass.AutoSize = True
        Me.lblcass.BackColor = System.Drawing.Color.Transparent
        Me.lblcass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblcass.Location = New System.Drawing.Point(129, 37)
        Me.lblcass.Name = "lblcass"
        Me.lblcass.Size = New System.Drawing.Size(16, 16)
        Me.lblcass.TabIndex = 35
        Me.lblcass.Text = "s"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel7.Controls.Add(Me.imgSCHR)
        Me.Panel7.Controls.Add(Me.Panel3)
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.Location = New System.Drawing.Point(10, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(731, 178)
        Me.Panel7.TabIndex = 81
        '
        'imgSCHR
        '
        Me.imgSCHR.BackColor = System.Drawing.Color.Transparent
        Me.imgSCHR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.imgSCHR.Image = CType(resources.GetObject("imgSCHR.Image"), System.Drawing.Image)
        Me.imgSCHR.Location = New System.Drawing.Point(684, 132)
        Me.imgSCHR.Name = "imgSCHR"
        Me.imgSCHR.Size = New System.Drawing.Size(38, 40)
        Me.imgSCHR.TabIndex = 105
        Me.imgSCHR.TabStop = False
        Me.imgSCHR.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Location = New System.Drawing.Point(635, 37)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(87, 35)
        Me.Panel3.TabIndex = 70
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 11)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 16)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "3 x 400 V"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(23, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(612, 178)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'picKrok2
        '
        Me.picKrok2.BackColor = System.Drawing.Color.Transparent
        Me.picKrok2.Image = CType(resources.GetObject("picKrok2.Image"), System.Drawing.Image)
        Me.picKrok2.Location = New System.Drawing.Point(7, 35)
        Me.picKrok2.Name = "picKrok2"
        Me.picKrok2.Size = New System.Drawing.Size(32, 32)
        Me.picKrok2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picKrok2.TabIndex = 60
        Me.picKrok2.TabStop = False
        Me.picKrok2.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel6.Controls.Add(Me.picKrok3)
        Me.Panel6.Controls.Add(Me.btnJK)
        Me.Panel6.Controls.Add(Me.lblPrvekObec)
        Me.Panel6.Controls.Add(Me.picPozor1)
        Me.Panel6.Location = New System.Drawing.Point(10, 176)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(228, 79)
        Me.Panel6.TabIndex = 76
        '
        'picKrok3
        '
        Me.picKrok3.BackColor = System.Drawing.Color.Transparent
        Me.picKrok3.Image = CType(resources.GetObject("picKrok3.Image"), System.Drawing.Image)
        Me.picKrok3.Location = New System.Drawing.Point(157, 6)
        Me.picKrok3.Name = "picKrok3"
        Me.picKrok3.Size = New System.Drawing.Size(32, 32)
        Me.picKrok3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picKrok3.TabIndex = 64
        Me.picKrok3.TabStop = False
        Me.picKrok3.Visible = False
        '
        'btnJK
        '
        Me.btnJK.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnJK.Enabled = False
        Me.btnJK.Location = New System.Drawing.Point(12, 9)
        Me.btnJK.Name = "btnJK"
        Me.btnJK.Size = New System.Drawing.Size(139, 26)
        Me.btnJK.TabIndex = 4
        Me.btnJK.Text = "Jisticí prvek (obecně)"
        Me.btnJK.UseVisualStyleBackColor = False
        '
        'lblPrvekObec
        '
        Me.lblPrvekObec.BackColor = System.Drawing.Color.Transparent
        Me.lblPrvekObec.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPrvekObec.Location = New System.Drawing.Point(12, 45)
        Me.lblPrvekObec.Name = "lblPrvekObec"
        Me.lblPrvekObec.Size = New System.Drawing.Size(213, 25)
        Me.lblPrvekObec.TabIndex = 22
        Me.lblPrvekObec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picPozor1
        '
        Me.picPozor1.BackColor = System.Drawing.Color.Transparent
        Me.picPozor1.Image = CType(resources.GetObject("picPozor1.Image"), System.Drawing.Image)
        Me.picPozor1.Location = New System.Drawing.Point(191, 6)
        Me.picPozor1.Name = "picPozor1"
        Me.picPozor1.Size = New System.Drawing.Size(32, 32)
        Me.picPozor1.TabIndex = 23
        Me.picPozor1.TabStop = False
        Me.picPozor1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.txtCosFi)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtP)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.lblI)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.picKrok1)
        Me.Panel2.Controls.Add(Me.picKrok2)
        Me.Panel2.Location = New System.Drawing.Point(538, 178)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(203, 90)
        Me.Panel2.TabIndex = 75
        '
        'txtCosFi
        '
        Me.txtCosFi.Enabled = False
        Me.txtCosFi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCosFi.Location = New System.Drawing.Point(101, 35)
        Me.txtCosFi.Name = "txtCosFi"
        Me.txtCosFi.Size = New System.Drawing.Size(61, 22)
        Me.txtCosFi.TabIndex = 2
        Me.txtCosFi.Text = "0,85"
        Me.txtCosFi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(42, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "cosφ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(168, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "kW"
        '
        'txtP
        '
        Me.txtP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtP.Location = New System.Drawing.Point(101, 7)
        Me.txtP.Name = "txtP"
        Me.txtP.Size = New System.Drawing.Size(61, 22)
        Me.txtP.TabIndex = 1
        Me.txtP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(42, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Výkon"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(42, 66)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Proud"
        '
        'lblI
        '
        Me.lblI.BackColor = System.Drawing.Color.Yellow
        Me.lblI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblI.Location = New System.Drawing.Point(101, 66)
        Me.lblI.Name = "lblI"
        Me.lblI.Size = New System.Drawing.Size(61, 16)
        Me.lblI.TabIndex = 7
        Me.lblI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblI.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(168, 66)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "A"
        '
        'picKrok4
        '
        Me.picKrok4.BackColor = System.Drawing.Color.Transparent
        Me.picKrok4.Image = CType(resources.GetObject("picKrok4.Image"), System.Drawing.Image)
        Me.picKrok4.Location = New System.Drawing.Point(11, 64)
        Me.picKrok4.Name = "picKrok4"
        Me.picKrok4.Size = New System.Drawing.Size(32, 32)
        Me.picKrok4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picKrok4.TabIndex = 61
        Me.picKrok4.TabStop = False
        Me.picKrok4.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Yellow
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.lblUbytek)
        Me.Panel1.Controls.Add(Me.lblZs)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.picPozor5)
        Me.Panel1.Location = New System.Drawing.Point(538, 274)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(203, 61)
        Me.Panel1.TabIndex = 80
        '
        'lblUbytek
        '
        Me.lblUbytek.BackColor = System.Drawing.Color.Transparent
        Me.lblUbytek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUbytek.Location = New System.Drawing.Point(101, 35)
        Me.lblUbytek.Name = "lblUbytek"
        Me.lblUbytek.Size = New System.Drawing.Size(61, 16)
        Me.lblUbytek.TabIndex = 13
        Me.lblUbytek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblUbytek.Visible = False
        '
        'lblZs
        '
        Me.lblZs.BackColor = System.Drawing.Color.Transparent
        Me.lblZs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZs.Location = New System.Drawing.Point(101, 6)
        Me.lblZs.Name = "lblZs"
        Me.lblZs.Size = New System.Drawing.Size(61, 16)
        Me.lblZs.TabIndex = 10
        Me.lblZs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblZs.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(168, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Ω"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(168, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 16)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "%"
        '
        'picPozor2
        '
        Me.picPozor2.BackColor = System.Drawing.Color.Transparent
        Me.picPozor2.Image = CType(resources.GetObject("picPozor2.Image"), System.Drawing.Image)
        Me.picPozor2.Location = New System.Drawing.Point(240, 8)
        Me.picPozor2.Name = "picPozor2"
        Me.picPozor2.Size = New System.Drawing.Size(37, 37)
        Me.picPozor2.TabIndex = 31
        Me.picPozor2.TabStop = False
        Me.picPozor2.Visible = False
        '
        'picKabel
        '
        Me.picKabel.BackColor = System.Drawing.Color.Transparent
        Me.picKabel.Image = CType(resources.GetObject("picKabel.Image"), System.Drawing.Image)
        Me.picKabel.Location = New System.Drawing.Point(121, 1)
        Me.picKabel.Name = "picKabel"
        Me.picKabel.Size = New System.Drawing.Size(36, 37)
        Me.picKabel.TabIndex = 21
        Me.picKabel.TabStop = False
        Me.picKabel.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel4.Controls.Add(Me.picKrok4)
        Me.Panel4.Controls.Add(Me.lblKonk)
        Me.Panel4.Controls.Add(Me.picPozor2)
        Me.Panel4.Controls.Add(Me.lblm)
        Me.Panel4.Controls.Add(Me.lblDelka)
        Me.Panel4.Controls.Add(Me.txtM)
        Me.Panel4.Controls.Add(Me.cmbKabel)
        Me.Panel4.Controls.Add(Me.lblX)
        Me.Panel4.Controls.Add(Me.cmbParal)
        Me.Panel4.Controls.Add(Me.lblKabel)
        Me.Panel4.Controls.Add(Me.picKabel)
        Me.Panel4.Location = New System.Drawing.Point(244, 178)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(288, 157)
        Me.Panel4.TabIndex = 77
        '
        'lblKonk
        '
        Me.lblKonk.BackColor = System.Drawing.Color.Transparent
        Me.lblKonk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKonk.Location = New System.Drawing.Point(3, 38)
        Me.lblKonk.Name = "lblKonk"
        Me.lblKonk.Size = New System.Drawing.Size(112, 23)
        Me.lblKonk.TabIndex = 32
        Me.lblKonk.Text = "Konkrétně:"
        Me.lblKonk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblKonk.Visible = False
        '
        'lblm
        '
        Me.lblm.BackColor = System.Drawing.Color.Transparent
        Me.lblm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblm.Location = New System.Drawing.Point(184, 94)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(49, 23)
        Me.lblm.TabIndex = 30
        Me.lblm.Text = "m"
        Me.lblm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblm.Visible = False
        '
        'lblDelka
        '
        Me.lblDelka.BackColor = System.Drawing.Color.Transparent
        Me.lblDelka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDelka.Location = New System.Drawing.Point(11, 94)
        Me.lblDelka.Name = "lblDelka"
        Me.lblDelka.Size = New System.Drawing.Size(103, 23)
        Me.lblDelka.TabIndex = 29
        Me.lblDelka.Text = "Délka vedení"
        Me.lblDelka.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDelka.Visible = False
        '
        'txtM
        '
        Me.txtM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtM.Location = New System.Drawing.Point(120, 94)
        Me.txtM.Name = "txtM"
        Me.txtM.Size = New System.Drawing.Size(61, 22)
        Me.txtM.TabIndex = 8
        Me.txtM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtM.Visible = False
        '
        'cmbKabel
        '
        Me.cmbKabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbKabel.FormattingEnabled = True
        Me.cmbKabel.Items.AddRange(New Object() {"CYKY 4 x 1,5", "CYKY 4 x 2,5", "CYKY 4 x 4", "CYKY 4 x 6", "CYKY 4 x 10", "CYKY 4 x 16", "CYKY 4 x 25", "CYKY 4 x 35", "CYKY 3 x 35 + 16", "CYKY 3 x 35 + 25", "CYKY 4 x 50", "CYKY 3 x 50 + 25", "CYKY 3 x 50 + 35", "CYKY 4 x 70", "CYKY 3 x 70 + 35", "CYKY 3 x 70 + 50", "CYKY 3 x 95 + 50", "CYKY 3 x 120 + 50", "CYKY 3 x 120 + 70", "CYKY 3 x 150 + 70", "CYKY 3 x 185 + 95", "CYKY 3 x 240 + 120", "AYKY 4 x 2,5", "AYKY 4 x 4", "AYKY 4 x 6", "AYKY 4 x 10", "AYKY 4 x 16", "AYKY 4 x 25", "AYKY 4 x 35", "AYKY 3 x 35 + 16", "AYKY 3 x 35 + 25", "AYKY 4 x 50", "AYKY 3 x 50 + 25", "AYKY 3 x 50 + 35", "AYKY 4 x 70", "AYKY 3 x 70 + 35", "AYKY 3 x 70 + 50", "AYKY 4 x 95", "AYKY 3 x 95 + 50", "AYKY 3 x 95 + 70", "AYKY 3 x 120 + 50", "AYKY 3 x 120 + 70", "AYKY 3 x 150 + 70", "AYKY 3 x 185 + 95", "AYKY 3 x 240 + 120"})
        Me.cmbKabel.Location = New System.Drawing.Point(120, 66)
        Me.cmbKabel.Name = "cmbKabel"
        Me.cmbKabel.Size = New System.Drawing.Size(157, 24)
        Me.cmbKabel.TabIndex = 7
        Me.cmbKabel.Text = "CYKY 4 x 1,5"
        Me.cmbKabel.Visible = False
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.BackColor = System.Drawing.Color.Transparent
        Me.lblX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblX.Location = New System.Drawing.Point(99, 69)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(15, 16)
        Me.lblX.TabIndex = 27
        Me.lblX.Text = "x"
        Me.lblX.Visible = False
        '
        'cmbParal
        '
        Me.cmbParal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbParal.FormattingEnabled = True
        Me.cmbParal.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cmbParal.Location = New System.Drawing.Point(56, 66)
        Me.cmbParal.Name = "cmbParal"
        Me.cmbParal.Size = New System.Drawing.Size(37, 24)
        Me.cmbParal.TabIndex = 6
        Me.cmbParal.Text = "1"
        Me.cmbParal.Visible = False
        '
        'lblKabel
        '
        Me.lblKabel.BackColor = System.Drawing.Color.Yellow
        Me.lblKabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKabel.Location = New System.Drawing.Point(54, 8)
        Me.lblKabel.Name = "lblKabel"
        Me.lblKabel.Size = New System.Drawing.Size(61, 16)
        Me.lblKabel.TabIndex = 24
        Me.lblKabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog1"
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'TimSchr
        '
        Me.TimSchr.Interval = 1500
        '
        'Pruvodce
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(750, 470)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Pruvodce"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Průvodce dimenzováním kabelu"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.imgHodnoty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPozor6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelOK.ResumeLayout(False)
        Me.PanelOK.PerformLayout()
        CType(Me.picHOTOVO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKrok7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPozor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPozor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKrok1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPozor5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.picKrok6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKrok5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        CType(Me.imgSCHR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKrok2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.picKrok3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPozor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.picKrok4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picPozor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picKabel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCas08 As System.Windows.Forms.Label
    Friend WithEvents cmbCas As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblIr As System.Windows.Forms.Label
    Friend WithEvents lblCas5 As System.Windows.Forms.Label
    Friend WithEvents lblprvek2 As System.Windows.Forms.Label
    Friend WithEvents lblProud5 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblzs4 As System.Windows.Forms.Label
    Friend WithEvents imgHodnoty As System.Windows.Forms.PictureBox
    Friend WithEvents picPozor6 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOK As System.Windows.Forms.Panel
    Friend WithEvents lblHotovo As System.Windows.Forms.Label
    Friend WithEvents picVyber As System.Windows.Forms.Button
    Friend WithEvents picKrok7 As System.Windows.Forms.PictureBox
    Friend WithEvents lblzs2 As System.Windows.Forms.Label
    Friend WithEvents lblZs1 As System.Windows.Forms.Label
    Friend WithEvents lblPrvek As System.Windows.Forms.Label
    Friend WithEvents lblzs3 As System.Windows.Forms.Label
    Friend WithEvents lblCas04 As System.Windows.Forms.Label
    Friend WithEvents lblProud08 As System.Windows.Forms.Label
    Friend WithEvents lblProud04 As System.Windows.Forms.Label
    Friend WithEvents lblCas02 As System.Windows.Forms.Label
    Friend WithEvents lblProud02 As System.Windows.Forms.Label
    Friend WithEvents picPozor3 As System.Windows.Forms.PictureBox
    Friend WithEvents picPozor4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents picKrok1 As System.Windows.Forms.PictureBox
    Protected Friend WithEvents picPozor5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents txtZs0 As System.Windows.Forms.TextBox
    Friend WithEvents lblohzs As System.Windows.Forms.Label
    Friend WithEvents picKrok6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblzs0 As System.Windows.Forms.Label
    Friend WithEvents lblcas As System.Windows.Forms.Label
    Friend WithEvents picKrok5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblcass As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents picKrok2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents picKrok3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnJK As System.Windows.Forms.Button
    Friend WithEvents lblPrvekObec As System.Windows.Forms.Label
    Friend WithEvents picPozor1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtCosFi As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtP As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblI As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents picKrok4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblUbytek As System.Windows.Forms.Label
    Friend WithEvents lblZs As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents picPozor2 As System.Windows.Forms.PictureBox
    Friend WithEvents picKabel As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblKonk As System.Windows.Forms.Label
    Friend WithEvents lblm As System.Windows.Forms.Label
    Friend WithEvents lblDelka As System.Windows.Forms.Label
    Friend WithEvents txtM As System.Windows.Forms.TextBox
    Friend WithEvents cmbKabel As System.Windows.Forms.ComboBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents cmbParal As System.Windows.Forms.ComboBox
    Friend WithEvents lblKabel As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents TimSchr As System.Windows.Forms.Timer
    Friend WithEvents picHOTOVO As System.Windows.Forms.PictureBox
    Friend WithEvents imgSCHR As System.Windows.Forms.PictureBox
End Class
