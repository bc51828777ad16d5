<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NavrhJimace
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NavrhJimace))
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtVzdalenostTyci = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblL = New System.Windows.Forms.Label()
        Me.txtSklon = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cmdVypoctiTecnu = New System.Windows.Forms.Button()
        Me.cmdVypoctiSklon = New System.Windows.Forms.Button()
        Me.lblSklon = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtH = New System.Windows.Forms.TextBox()
        Me.cmbTrida3 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblX23 = New System.Windows.Forms.Label()
        Me.lblX22 = New System.Windows.Forms.Label()
        Me.lblW23 = New System.Windows.Forms.Label()
        Me.lblY23 = New System.Windows.Forms.Label()
        Me.lblZ22 = New System.Windows.Forms.Label()
        Me.lblW22 = New System.Windows.Forms.Label()
        Me.lblZ21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblR2 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblAlfa2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtZ23 = New System.Windows.Forms.TextBox()
        Me.txtY22 = New System.Windows.Forms.TextBox()
        Me.txtX21 = New System.Windows.Forms.TextBox()
        Me.lblW21 = New System.Windows.Forms.Label()
        Me.lblY21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtH12 = New System.Windows.Forms.TextBox()
        Me.cmbTrida2 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TimVyp = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(360, 485)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(317, 13)
        Me.Label43.TabIndex = 99
        Me.Label43.Text = "*...v případě, ža je na hřebeni několik tyčí vedle sebe"
        '
        'txtVzdalenostTyci
        '
        Me.txtVzdalenostTyci.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtVzdalenostTyci.Location = New System.Drawing.Point(435, 387)
        Me.txtVzdalenostTyci.Name = "txtVzdalenostTyci"
        Me.txtVzdalenostTyci.Size = New System.Drawing.Size(80, 26)
        Me.txtVzdalenostTyci.TabIndex = 96
        Me.txtVzdalenostTyci.Text = "0"
        Me.txtVzdalenostTyci.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage2.Controls.Add(Me.Label43)
        Me.TabPage2.Controls.Add(Me.txtVzdalenostTyci)
        Me.TabPage2.Controls.Add(Me.Label41)
        Me.TabPage2.Controls.Add(Me.Label42)
        Me.TabPage2.Controls.Add(Me.Label39)
        Me.TabPage2.Controls.Add(Me.Label40)
        Me.TabPage2.Controls.Add(Me.lblL)
        Me.TabPage2.Controls.Add(Me.txtSklon)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.cmdVypoctiTecnu)
        Me.TabPage2.Controls.Add(Me.cmdVypoctiSklon)
        Me.TabPage2.Controls.Add(Me.lblSklon)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.txtB)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.txtA)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.txtH)
        Me.TabPage2.Controls.Add(Me.cmbTrida3)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(688, 508)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "OP tyče na sedlové střeše"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(210, 390)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(207, 20)
        Me.Label41.TabIndex = 97
        Me.Label41.Text = "Vzdálenost tyčí od sebe*"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(521, 390)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(23, 20)
        Me.Label42.TabIndex = 98
        Me.Label42.Text = "m"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(29, 456)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(28, 20)
        Me.Label39.TabIndex = 95
        Me.Label39.Text = "l ="
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label40.Location = New System.Drawing.Point(163, 456)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 20)
        Me.Label40.TabIndex = 94
        Me.Label40.Text = "m"
        '
        'lblL
        '
        Me.lblL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblL.Location = New System.Drawing.Point(77, 457)
        Me.lblL.Name = "lblL"
        Me.lblL.Size = New System.Drawing.Size(80, 25)
        Me.lblL.TabIndex = 93
        Me.lblL.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtSklon
        '
        Me.txtSklon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSklon.Location = New System.Drawing.Point(100, 419)
        Me.txtSklon.Name = "txtSklon"
        Me.txtSklon.Size = New System.Drawing.Size(57, 26)
        Me.txtSklon.TabIndex = 23
        Me.txtSklon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(28, 422)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 20)
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "sklon ="
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(163, 422)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(15, 20)
        Me.Label38.TabIndex = 92
        Me.Label38.Text = "°"
        '
        'cmdVypoctiTecnu
        '
        Me.cmdVypoctiTecnu.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdVypoctiTecnu.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdVypoctiTecnu.Location = New System.Drawing.Point(214, 450)
        Me.cmdVypoctiTecnu.Name = "cmdVypoctiTecnu"
        Me.cmdVypoctiTecnu.Size = New System.Drawing.Size(138, 32)
        Me.cmdVypoctiTecnu.TabIndex = 24
        Me.cmdVypoctiTecnu.Text = "Vypočti"
        Me.cmdVypoctiTecnu.UseVisualStyleBackColor = False
        '
        'cmdVypoctiSklon
        '
        Me.cmdVypoctiSklon.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmdVypoctiSklon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdVypoctiSklon.Location = New System.Drawing.Point(493, 170)
        Me.cmdVypoctiSklon.Name = "cmdVypoctiSklon"
        Me.cmdVypoctiSklon.Size = New System.Drawing.Size(138, 32)
        Me.cmdVypoctiSklon.TabIndex = 27
        Me.cmdVypoctiSklon.Text = "Vypočti"
        Me.cmdVypoctiSklon.UseVisualStyleBackColor = False
        '
        'lblSklon
        '
        Me.lblSklon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSklon.Location = New System.Drawing.Point(553, 128)
        Me.lblSklon.Name = "lblSklon"
        Me.lblSklon.Size = New System.Drawing.Size(57, 25)
        Me.lblSklon.TabIndex = 87
        Me.lblSklon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(481, 128)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(66, 20)
        Me.Label35.TabIndex = 32
        Me.Label35.Text = "sklon ="
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(616, 128)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(15, 20)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "°"
        '
        'txtB
        '
        Me.txtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB.Location = New System.Drawing.Point(530, 93)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(80, 26)
        Me.txtB.TabIndex = 26
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(481, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 20)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "b ="
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(616, 96)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 20)
        Me.Label34.TabIndex = 30
        Me.Label34.Text = "m"
        '
        'txtA
        '
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtA.Location = New System.Drawing.Point(530, 61)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(80, 26)
        Me.txtA.TabIndex = 25
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(481, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(34, 20)
        Me.Label22.TabIndex = 26
        Me.Label22.Text = "a ="
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(616, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 20)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "m"
        '
        'txtH
        '
        Me.txtH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtH.Location = New System.Drawing.Point(77, 387)
        Me.txtH.Name = "txtH"
        Me.txtH.Size = New System.Drawing.Size(80, 26)
        Me.txtH.TabIndex = 22
        Me.txtH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbTrida3
        '
        Me.cmbTrida3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrida3.FormattingEnabled = True
        Me.cmbTrida3.Items.AddRange(New Object() {"Třída LPS I", "Třída LPS II", "Třída LPS III", "Třída LPS IV"})
        Me.cmbTrida3.Location = New System.Drawing.Point(33, 353)
        Me.cmbTrida3.Name = "cmbTrida3"
        Me.cmbTrida3.Size = New System.Drawing.Size(124, 28)
        Me.cmbTrida3.TabIndex = 21
        Me.cmbTrida3.Text = "Třída LPS I"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 390)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 20)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "h ="
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(163, 390)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 20)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "m"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(443, 333)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'lblX23
        '
        Me.lblX23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblX23.Location = New System.Drawing.Point(367, 449)
        Me.lblX23.Name = "lblX23"
        Me.lblX23.Size = New System.Drawing.Size(65, 26)
        Me.lblX23.TabIndex = 100
        Me.lblX23.Text = "-"
        Me.lblX23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblX22
        '
        Me.lblX22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblX22.Location = New System.Drawing.Point(367, 416)
        Me.lblX22.Name = "lblX22"
        Me.lblX22.Size = New System.Drawing.Size(65, 26)
        Me.lblX22.TabIndex = 99
        Me.lblX22.Text = "-"
        Me.lblX22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW23
        '
        Me.lblW23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblW23.Location = New System.Drawing.Point(590, 449)
        Me.lblW23.Name = "lblW23"
        Me.lblW23.Size = New System.Drawing.Size(65, 26)
        Me.lblW23.TabIndex = 98
        Me.lblW23.Text = "-"
        Me.lblW23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY23
        '
        Me.lblY23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblY23.Location = New System.Drawing.Point(441, 449)
        Me.lblY23.Name = "lblY23"
        Me.lblY23.Size = New System.Drawing.Size(65, 26)
        Me.lblY23.TabIndex = 97
        Me.lblY23.Text = "-"
        Me.lblY23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ22
        '
        Me.lblZ22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZ22.Location = New System.Drawing.Point(514, 416)
        Me.lblZ22.Name = "lblZ22"
        Me.lblZ22.Size = New System.Drawing.Size(65, 26)
        Me.lblZ22.TabIndex = 96
        Me.lblZ22.Text = "-"
        Me.lblZ22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblW22
        '
        Me.lblW22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblW22.Location = New System.Drawing.Point(590, 416)
        Me.lblW22.Name = "lblW22"
        Me.lblW22.Size = New System.Drawing.Size(65, 26)
        Me.lblW22.TabIndex = 95
        Me.lblW22.Text = "-"
        Me.lblW22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZ21
        '
        Me.lblZ21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblZ21.Location = New System.Drawing.Point(514, 383)
        Me.lblZ21.Name = "lblZ21"
        Me.lblZ21.Size = New System.Drawing.Size(65, 26)
        Me.lblZ21.TabIndex = 93
        Me.lblZ21.Text = "-"
        Me.lblZ21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(163, 453)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(23, 20)
        Me.Label24.TabIndex = 90
        Me.Label24.Text = "m"
        '
        'lblR2
        '
        Me.lblR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblR2.Location = New System.Drawing.Point(77, 454)
        Me.lblR2.Name = "lblR2"
        Me.lblR2.Size = New System.Drawing.Size(80, 25)
        Me.lblR2.TabIndex = 89
        Me.lblR2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(42, 452)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(30, 20)
        Me.Label23.TabIndex = 91
        Me.Label23.Text = "r ="
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(18, 420)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 20)
        Me.Label16.TabIndex = 88
        Me.Label16.Text = "alfa ="
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblAlfa2
        '
        Me.lblAlfa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAlfa2.Location = New System.Drawing.Point(77, 419)
        Me.lblAlfa2.Name = "lblAlfa2"
        Me.lblAlfa2.Size = New System.Drawing.Size(80, 25)
        Me.lblAlfa2.TabIndex = 86
        Me.lblAlfa2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(163, 419)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 20)
        Me.Label21.TabIndex = 87
        Me.Label21.Text = "°"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPage3.Controls.Add(Me.lblX23)
        Me.TabPage3.Controls.Add(Me.lblX22)
        Me.TabPage3.Controls.Add(Me.lblW23)
        Me.TabPage3.Controls.Add(Me.lblY23)
        Me.TabPage3.Controls.Add(Me.lblZ22)
        Me.TabPage3.Controls.Add(Me.lblW22)
        Me.TabPage3.Controls.Add(Me.lblZ21)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.lblR2)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.lblAlfa2)
        Me.TabPage3.Controls.Add(Me.txtZ23)
        Me.TabPage3.Controls.Add(Me.txtY22)
        Me.TabPage3.Controls.Add(Me.txtX21)
        Me.TabPage3.Controls.Add(Me.lblW21)
        Me.TabPage3.Controls.Add(Me.lblY21)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.Label19)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.txtH12)
        Me.TabPage3.Controls.Add(Me.cmbTrida2)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.PictureBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(688, 508)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Návrh"
        '
        'txtZ23
        '
        Me.txtZ23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtZ23.Location = New System.Drawing.Point(515, 449)
        Me.txtZ23.Name = "txtZ23"
        Me.txtZ23.Size = New System.Drawing.Size(65, 26)
        Me.txtZ23.TabIndex = 85
        Me.txtZ23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtY22
        '
        Me.txtY22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtY22.Location = New System.Drawing.Point(440, 416)
        Me.txtY22.Name = "txtY22"
        Me.txtY22.Size = New System.Drawing.Size(65, 26)
        Me.txtY22.TabIndex = 79
        Me.txtY22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtX21
        '
        Me.txtX21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtX21.Location = New System.Drawing.Point(366, 382)
        Me.txtX21.Name = "txtX21"
        Me.txtX21.Size = New System.Drawing.Size(65, 26)
        Me.txtX21.TabIndex = 78
        Me.txtX21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblW21
        '
        Me.lblW21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblW21.Location = New System.Drawing.Point(590, 383)
        Me.lblW21.Name = "lblW21"
        Me.lblW21.Size = New System.Drawing.Size(65, 26)
        Me.lblW21.TabIndex = 71
        Me.lblW21.Text = "-"
        Me.lblW21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblY21
        '
        Me.lblY21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblY21.Location = New System.Drawing.Point(441, 383)
        Me.lblY21.Name = "lblY21"
        Me.lblY21.Size = New System.Drawing.Size(65, 26)
        Me.lblY21.TabIndex = 70
        Me.lblY21.Text = "-"
        Me.lblY21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(466, 351)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(17, 20)
        Me.Label17.TabIndex = 68
        Me.Label17.Text = "y"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(538, 351)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 20)
        Me.Label18.TabIndex = 67
        Me.Label18.Text = "z"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(611, 351)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 20)
        Me.Label19.TabIndex = 66
        Me.Label19.Text = "w"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(392, 351)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(17, 20)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "x"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtH12
        '
        Me.txtH12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtH12.Location = New System.Drawing.Point(77, 387)
        Me.txtH12.Name = "txtH12"
        Me.txtH12.Size = New System.Drawing.Size(80, 26)
        Me.txtH12.TabIndex = 18
        Me.txtH12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmbTrida2
        '
        Me.cmbTrida2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTrida2.FormattingEnabled = True
        Me.cmbTrida2.Items.AddRange(New Object() {"Třída LPS I", "Třída LPS II", "Třída LPS III", "Třída LPS IV"})
        Me.cmbTrida2.Location = New System.Drawing.Point(33, 353)
        Me.cmbTrida2.Name = "cmbTrida2"
        Me.cmbTrida2.Size = New System.Drawing.Size(124, 28)
        Me.cmbTrida2.TabIndex = 17
        Me.cmbTrida2.Text = "Třída LPS I"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(28, 390)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(34, 20)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "h ="
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(163, 390)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 20)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "m"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(443, 333)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 16
        Me.PictureBox3.TabStop = False
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(-5, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(696, 534)
        Me.TabControl1.TabIndex = 16
        '
        'TimVyp
        '
        Me.TimVyp.Enabled = True
        Me.TimVyp.Interval = 500
        '
        'NavrhJimace
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(687, 526)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "NavrhJimace"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Návrh jímače"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtVzdalenostTyci As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents lblL As System.Windows.Forms.Label
    Friend WithEvents txtSklon As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cmdVypoctiTecnu As System.Windows.Forms.Button
    Friend WithEvents cmdVypoctiSklon As System.Windows.Forms.Button
    Friend WithEvents lblSklon As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtH As System.Windows.Forms.TextBox
    Friend WithEvents cmbTrida3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblX23 As System.Windows.Forms.Label
    Friend WithEvents lblX22 As System.Windows.Forms.Label
    Friend WithEvents lblW23 As System.Windows.Forms.Label
    Friend WithEvents lblY23 As System.Windows.Forms.Label
    Friend WithEvents lblZ22 As System.Windows.Forms.Label
    Friend WithEvents lblW22 As System.Windows.Forms.Label
    Friend WithEvents lblZ21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblR2 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblAlfa2 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtZ23 As System.Windows.Forms.TextBox
    Friend WithEvents txtY22 As System.Windows.Forms.TextBox
    Friend WithEvents txtX21 As System.Windows.Forms.TextBox
    Friend WithEvents lblW21 As System.Windows.Forms.Label
    Friend WithEvents lblY21 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtH12 As System.Windows.Forms.TextBox
    Friend WithEvents cmbTrida2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TimVyp As System.Windows.Forms.Timer
End Class
