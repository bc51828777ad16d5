<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uzemneni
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uzemneni))
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.cmbPocetPaprsku = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Tab3 = New System.Windows.Forms.TabPage()
        Me.txtPuda2 = New System.Windows.Forms.TextBox()
        Me.txtDelka = New System.Windows.Forms.TextBox()
        Me.lblVysledek3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMrizA = New System.Windows.Forms.Label()
        Me.Tab1 = New System.Windows.Forms.TabPage()
        Me.txtPuda = New System.Windows.Forms.TextBox()
        Me.RBplocha = New System.Windows.Forms.RadioButton()
        Me.RBobvod = New System.Windows.Forms.RadioButton()
        Me.txtPlocha2 = New System.Windows.Forms.TextBox()
        Me.lblPlocha22 = New System.Windows.Forms.Label()
        Me.lblPlocha2 = New System.Windows.Forms.Label()
        Me.txtMrizB = New System.Windows.Forms.TextBox()
        Me.txtMrizA = New System.Windows.Forms.TextBox()
        Me.lblVysledek2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblMrizB2 = New System.Windows.Forms.Label()
        Me.lblMrizA2 = New System.Windows.Forms.Label()
        Me.lblMrizB = New System.Windows.Forms.Label()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.Tab2 = New System.Windows.Forms.TabPage()
        Me.txtPuda4 = New System.Windows.Forms.TextBox()
        Me.RBplocha4 = New System.Windows.Forms.RadioButton()
        Me.RBobvod4 = New System.Windows.Forms.RadioButton()
        Me.txtPlocha4 = New System.Windows.Forms.TextBox()
        Me.lblPP = New System.Windows.Forms.Label()
        Me.lblP = New System.Windows.Forms.Label()
        Me.txtB4 = New System.Windows.Forms.TextBox()
        Me.txtA4 = New System.Windows.Forms.TextBox()
        Me.lblVysledek4 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblBB = New System.Windows.Forms.Label()
        Me.lblAA = New System.Windows.Forms.Label()
        Me.lblB = New System.Windows.Forms.Label()
        Me.lblA = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Tab4 = New System.Windows.Forms.TabPage()
        Me.txtPocet3 = New System.Windows.Forms.TextBox()
        Me.txtPuda3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtDelka3 = New System.Windows.Forms.TextBox()
        Me.lblVysledekTyce = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Tab5 = New System.Windows.Forms.TabPage()
        Me.lblVysledekSpolecny = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtCtvrtyZemnic = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtTretiZemnic = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDruhyZemnic = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtPrvniZemnic = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RBkruh = New System.Windows.Forms.RadioButton()
        Me.txtPrumer = New System.Windows.Forms.TextBox()
        Me.lblPRPR = New System.Windows.Forms.Label()
        Me.lblPR = New System.Windows.Forms.Label()
        Me.Tab3.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.Tab.SuspendLayout()
        Me.Tab2.SuspendLayout()
        Me.Tab4.SuspendLayout()
        Me.Tab5.SuspendLayout()
        Me.SuspendLayout()
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'cmbPocetPaprsku
        '
        Me.cmbPocetPaprsku.BackColor = System.Drawing.Color.White
        Me.cmbPocetPaprsku.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPocetPaprsku.FormattingEnabled = True
        Me.cmbPocetPaprsku.Items.AddRange(New Object() {"1", "2", "3", "4"})
        Me.cmbPocetPaprsku.Location = New System.Drawing.Point(196, 71)
        Me.cmbPocetPaprsku.Name = "cmbPocetPaprsku"
        Me.cmbPocetPaprsku.Size = New System.Drawing.Size(78, 28)
        Me.cmbPocetPaprsku.TabIndex = 7
        Me.cmbPocetPaprsku.Text = "1"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(281, 72)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 25)
        Me.Label50.TabIndex = 164
        Me.Label50.Text = "ks"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(47, 72)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(144, 25)
        Me.Label55.TabIndex = 163
        Me.Label55.Text = "Počet paprsků"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tab3
        '
        Me.Tab3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tab3.Controls.Add(Me.txtPuda2)
        Me.Tab3.Controls.Add(Me.cmbPocetPaprsku)
        Me.Tab3.Controls.Add(Me.Label50)
        Me.Tab3.Controls.Add(Me.Label55)
        Me.Tab3.Controls.Add(Me.txtDelka)
        Me.Tab3.Controls.Add(Me.lblVysledek3)
        Me.Tab3.Controls.Add(Me.Label15)
        Me.Tab3.Controls.Add(Me.Label16)
        Me.Tab3.Controls.Add(Me.Label17)
        Me.Tab3.Controls.Add(Me.Label19)
        Me.Tab3.Controls.Add(Me.Label21)
        Me.Tab3.Controls.Add(Me.Label22)
        Me.Tab3.Location = New System.Drawing.Point(4, 22)
        Me.Tab3.Name = "Tab3"
        Me.Tab3.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab3.Size = New System.Drawing.Size(654, 276)
        Me.Tab3.TabIndex = 2
        Me.Tab3.Text = "PAPRSKY"
        '
        'txtPuda2
        '
        Me.txtPuda2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPuda2.Location = New System.Drawing.Point(194, 28)
        Me.txtPuda2.Name = "txtPuda2"
        Me.txtPuda2.Size = New System.Drawing.Size(80, 26)
        Me.txtPuda2.TabIndex = 6
        Me.txtPuda2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDelka
        '
        Me.txtDelka.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDelka.Location = New System.Drawing.Point(195, 113)
        Me.txtDelka.Name = "txtDelka"
        Me.txtDelka.Size = New System.Drawing.Size(80, 26)
        Me.txtDelka.TabIndex = 8
        Me.txtDelka.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVysledek3
        '
        Me.lblVysledek3.BackColor = System.Drawing.Color.Transparent
        Me.lblVysledek3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVysledek3.Location = New System.Drawing.Point(191, 155)
        Me.lblVysledek3.Name = "lblVysledek3"
        Me.lblVysledek3.Size = New System.Drawing.Size(84, 25)
        Me.lblVysledek3.TabIndex = 155
        Me.lblVysledek3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(281, 155)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 25)
        Me.Label15.TabIndex = 154
        Me.Label15.Text = "Ω"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(47, 155)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 25)
        Me.Label16.TabIndex = 153
        Me.Label16.Text = "Zemní odpor"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(281, 114)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 25)
        Me.Label17.TabIndex = 152
        Me.Label17.Text = "m"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(47, 114)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 25)
        Me.Label19.TabIndex = 150
        Me.Label19.Text = "Délka jednoho"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(282, 29)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(60, 25)
        Me.Label21.TabIndex = 148
        Me.Label21.Text = "Ωm"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(48, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(144, 25)
        Me.Label22.TabIndex = 147
        Me.Label22.Text = "Rezistivita půdy"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 29)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(169, 25)
        Me.Label7.TabIndex = 135
        Me.Label7.Text = "Rezistivita půdy"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(282, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 25)
        Me.Label6.TabIndex = 136
        Me.Label6.Text = "Ωm"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMrizA
        '
        Me.lblMrizA.BackColor = System.Drawing.Color.Transparent
        Me.lblMrizA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMrizA.Location = New System.Drawing.Point(23, 72)
        Me.lblMrizA.Name = "lblMrizA"
        Me.lblMrizA.Size = New System.Drawing.Size(169, 25)
        Me.lblMrizA.TabIndex = 137
        Me.lblMrizA.Text = "Rozměr a"
        Me.lblMrizA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tab1
        '
        Me.Tab1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tab1.Controls.Add(Me.txtPuda)
        Me.Tab1.Controls.Add(Me.RBplocha)
        Me.Tab1.Controls.Add(Me.RBobvod)
        Me.Tab1.Controls.Add(Me.txtPlocha2)
        Me.Tab1.Controls.Add(Me.lblPlocha22)
        Me.Tab1.Controls.Add(Me.lblPlocha2)
        Me.Tab1.Controls.Add(Me.txtMrizB)
        Me.Tab1.Controls.Add(Me.txtMrizA)
        Me.Tab1.Controls.Add(Me.lblVysledek2)
        Me.Tab1.Controls.Add(Me.Label13)
        Me.Tab1.Controls.Add(Me.Label14)
        Me.Tab1.Controls.Add(Me.lblMrizB2)
        Me.Tab1.Controls.Add(Me.lblMrizA2)
        Me.Tab1.Controls.Add(Me.lblMrizB)
        Me.Tab1.Controls.Add(Me.lblMrizA)
        Me.Tab1.Controls.Add(Me.Label6)
        Me.Tab1.Controls.Add(Me.Label7)
        Me.Tab1.Location = New System.Drawing.Point(4, 22)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab1.Size = New System.Drawing.Size(654, 286)
        Me.Tab1.TabIndex = 1
        Me.Tab1.Text = "ZÁKLADOVÝ (obvod nebo mříž)"
        '
        'txtPuda
        '
        Me.txtPuda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPuda.Location = New System.Drawing.Point(196, 28)
        Me.txtPuda.Name = "txtPuda"
        Me.txtPuda.Size = New System.Drawing.Size(80, 26)
        Me.txtPuda.TabIndex = 0
        Me.txtPuda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RBplocha
        '
        Me.RBplocha.BackColor = System.Drawing.Color.Transparent
        Me.RBplocha.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RBplocha.Location = New System.Drawing.Point(359, 154)
        Me.RBplocha.Name = "RBplocha"
        Me.RBplocha.Size = New System.Drawing.Size(118, 27)
        Me.RBplocha.TabIndex = 5
        Me.RBplocha.Text = "plocha"
        Me.RBplocha.UseVisualStyleBackColor = False
        '
        'RBobvod
        '
        Me.RBobvod.BackColor = System.Drawing.Color.Transparent
        Me.RBobvod.Checked = True
        Me.RBobvod.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RBobvod.Location = New System.Drawing.Point(359, 91)
        Me.RBobvod.Name = "RBobvod"
        Me.RBobvod.Size = New System.Drawing.Size(118, 25)
        Me.RBobvod.TabIndex = 4
        Me.RBobvod.TabStop = True
        Me.RBobvod.Text = "obvod"
        Me.RBobvod.UseVisualStyleBackColor = False
        '
        'txtPlocha2
        '
        Me.txtPlocha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPlocha2.Location = New System.Drawing.Point(196, 154)
        Me.txtPlocha2.Name = "txtPlocha2"
        Me.txtPlocha2.Size = New System.Drawing.Size(80, 26)
        Me.txtPlocha2.TabIndex = 3
        Me.txtPlocha2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPlocha2.Visible = False
        '
        'lblPlocha22
        '
        Me.lblPlocha22.BackColor = System.Drawing.Color.Transparent
        Me.lblPlocha22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPlocha22.Location = New System.Drawing.Point(282, 155)
        Me.lblPlocha22.Name = "lblPlocha22"
        Me.lblPlocha22.Size = New System.Drawing.Size(60, 25)
        Me.lblPlocha22.TabIndex = 146
        Me.lblPlocha22.Text = "m2"
        Me.lblPlocha22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPlocha22.Visible = False
        '
        'lblPlocha2
        '
        Me.lblPlocha2.BackColor = System.Drawing.Color.Transparent
        Me.lblPlocha2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPlocha2.Location = New System.Drawing.Point(23, 155)
        Me.lblPlocha2.Name = "lblPlocha2"
        Me.lblPlocha2.Size = New System.Drawing.Size(169, 25)
        Me.lblPlocha2.TabIndex = 145
        Me.lblPlocha2.Text = "Plocha"
        Me.lblPlocha2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPlocha2.Visible = False
        '
        'txtMrizB
        '
        Me.txtMrizB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMrizB.Location = New System.Drawing.Point(196, 112)
        Me.txtMrizB.Name = "txtMrizB"
        Me.txtMrizB.Size = New System.Drawing.Size(80, 26)
        Me.txtMrizB.TabIndex = 2
        Me.txtMrizB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMrizA
        '
        Me.txtMrizA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMrizA.Location = New System.Drawing.Point(196, 70)
        Me.txtMrizA.Name = "txtMrizA"
        Me.txtMrizA.Size = New System.Drawing.Size(80, 26)
        Me.txtMrizA.TabIndex = 1
        Me.txtMrizA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVysledek2
        '
        Me.lblVysledek2.BackColor = System.Drawing.Color.Transparent
        Me.lblVysledek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVysledek2.Location = New System.Drawing.Point(192, 196)
        Me.lblVysledek2.Name = "lblVysledek2"
        Me.lblVysledek2.Size = New System.Drawing.Size(84, 25)
        Me.lblVysledek2.TabIndex = 143
        Me.lblVysledek2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(282, 196)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 25)
        Me.Label13.TabIndex = 142
        Me.Label13.Text = "Ω"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(23, 196)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(169, 25)
        Me.Label14.TabIndex = 141
        Me.Label14.Text = "Zemní odpor"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblMrizB2
        '
        Me.lblMrizB2.BackColor = System.Drawing.Color.Transparent
        Me.lblMrizB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMrizB2.Location = New System.Drawing.Point(282, 113)
        Me.lblMrizB2.Name = "lblMrizB2"
        Me.lblMrizB2.Size = New System.Drawing.Size(60, 25)
        Me.lblMrizB2.TabIndex = 140
        Me.lblMrizB2.Text = "m"
        Me.lblMrizB2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMrizA2
        '
        Me.lblMrizA2.BackColor = System.Drawing.Color.Transparent
        Me.lblMrizA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMrizA2.Location = New System.Drawing.Point(282, 71)
        Me.lblMrizA2.Name = "lblMrizA2"
        Me.lblMrizA2.Size = New System.Drawing.Size(60, 25)
        Me.lblMrizA2.TabIndex = 139
        Me.lblMrizA2.Text = "m"
        Me.lblMrizA2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMrizB
        '
        Me.lblMrizB.BackColor = System.Drawing.Color.Transparent
        Me.lblMrizB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMrizB.Location = New System.Drawing.Point(23, 113)
        Me.lblMrizB.Name = "lblMrizB"
        Me.lblMrizB.Size = New System.Drawing.Size(169, 25)
        Me.lblMrizB.TabIndex = 138
        Me.lblMrizB.Text = "Rozměr b"
        Me.lblMrizB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.Tab1)
        Me.Tab.Controls.Add(Me.Tab2)
        Me.Tab.Controls.Add(Me.Tab3)
        Me.Tab.Controls.Add(Me.Tab4)
        Me.Tab.Controls.Add(Me.Tab5)
        Me.Tab.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Tab.Location = New System.Drawing.Point(-4, 3)
        Me.Tab.Multiline = True
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(662, 312)
        Me.Tab.TabIndex = 1
        '
        'Tab2
        '
        Me.Tab2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Tab2.Controls.Add(Me.txtPrumer)
        Me.Tab2.Controls.Add(Me.lblPRPR)
        Me.Tab2.Controls.Add(Me.lblPR)
        Me.Tab2.Controls.Add(Me.RBkruh)
        Me.Tab2.Controls.Add(Me.txtPuda4)
        Me.Tab2.Controls.Add(Me.RBplocha4)
        Me.Tab2.Controls.Add(Me.RBobvod4)
        Me.Tab2.Controls.Add(Me.txtPlocha4)
        Me.Tab2.Controls.Add(Me.lblPP)
        Me.Tab2.Controls.Add(Me.lblP)
        Me.Tab2.Controls.Add(Me.txtB4)
        Me.Tab2.Controls.Add(Me.txtA4)
        Me.Tab2.Controls.Add(Me.lblVysledek4)
        Me.Tab2.Controls.Add(Me.Label32)
        Me.Tab2.Controls.Add(Me.Label33)
        Me.Tab2.Controls.Add(Me.lblBB)
        Me.Tab2.Controls.Add(Me.lblAA)
        Me.Tab2.Controls.Add(Me.lblB)
        Me.Tab2.Controls.Add(Me.lblA)
        Me.Tab2.Controls.Add(Me.Label38)
        Me.Tab2.Controls.Add(Me.Label39)
        Me.Tab2.Location = New System.Drawing.Point(4, 22)
        Me.Tab2.Name = "Tab2"
        Me.Tab2.Size = New System.Drawing.Size(654, 286)
        Me.Tab2.TabIndex = 9
        Me.Tab2.Text = "OBVODOVÝ (v zemi)"
        '
        'txtPuda4
        '
        Me.txtPuda4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPuda4.Location = New System.Drawing.Point(196, 28)
        Me.txtPuda4.Name = "txtPuda4"
        Me.txtPuda4.Size = New System.Drawing.Size(80, 26)
        Me.txtPuda4.TabIndex = 14
        Me.txtPuda4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RBplocha4
        '
        Me.RBplocha4.BackColor = System.Drawing.Color.Transparent
        Me.RBplocha4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RBplocha4.Location = New System.Drawing.Point(359, 154)
        Me.RBplocha4.Name = "RBplocha4"
        Me.RBplocha4.Size = New System.Drawing.Size(118, 27)
        Me.RBplocha4.TabIndex = 19
        Me.RBplocha4.Text = "plocha"
        Me.RBplocha4.UseVisualStyleBackColor = False
        '
        'RBobvod4
        '
        Me.RBobvod4.BackColor = System.Drawing.Color.Transparent
        Me.RBobvod4.Checked = True
        Me.RBobvod4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RBobvod4.Location = New System.Drawing.Point(359, 91)
        Me.RBobvod4.Name = "RBobvod4"
        Me.RBobvod4.Size = New System.Drawing.Size(118, 25)
        Me.RBobvod4.TabIndex = 18
        Me.RBobvod4.TabStop = True
        Me.RBobvod4.Text = "obvod"
        Me.RBobvod4.UseVisualStyleBackColor = False
        '
        'txtPlocha4
        '
        Me.txtPlocha4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPlocha4.Location = New System.Drawing.Point(196, 195)
        Me.txtPlocha4.Name = "txtPlocha4"
        Me.txtPlocha4.Size = New System.Drawing.Size(80, 26)
        Me.txtPlocha4.TabIndex = 17
        Me.txtPlocha4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPlocha4.Visible = False
        '
        'lblPP
        '
        Me.lblPP.BackColor = System.Drawing.Color.Transparent
        Me.lblPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPP.Location = New System.Drawing.Point(282, 196)
        Me.lblPP.Name = "lblPP"
        Me.lblPP.Size = New System.Drawing.Size(60, 25)
        Me.lblPP.TabIndex = 163
        Me.lblPP.Text = "m2"
        Me.lblPP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPP.Visible = False
        '
        'lblP
        '
        Me.lblP.BackColor = System.Drawing.Color.Transparent
        Me.lblP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblP.Location = New System.Drawing.Point(23, 196)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(169, 25)
        Me.lblP.TabIndex = 162
        Me.lblP.Text = "Plocha"
        Me.lblP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblP.Visible = False
        '
        'txtB4
        '
        Me.txtB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB4.Location = New System.Drawing.Point(196, 112)
        Me.txtB4.Name = "txtB4"
        Me.txtB4.Size = New System.Drawing.Size(80, 26)
        Me.txtB4.TabIndex = 16
        Me.txtB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtA4
        '
        Me.txtA4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtA4.Location = New System.Drawing.Point(196, 70)
        Me.txtA4.Name = "txtA4"
        Me.txtA4.Size = New System.Drawing.Size(80, 26)
        Me.txtA4.TabIndex = 15
        Me.txtA4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVysledek4
        '
        Me.lblVysledek4.BackColor = System.Drawing.Color.Transparent
        Me.lblVysledek4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVysledek4.Location = New System.Drawing.Point(192, 237)
        Me.lblVysledek4.Name = "lblVysledek4"
        Me.lblVysledek4.Size = New System.Drawing.Size(84, 25)
        Me.lblVysledek4.TabIndex = 161
        Me.lblVysledek4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(282, 237)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(60, 25)
        Me.Label32.TabIndex = 160
        Me.Label32.Text = "Ω"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(23, 237)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(169, 25)
        Me.Label33.TabIndex = 159
        Me.Label33.Text = "Zemní odpor"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBB
        '
        Me.lblBB.BackColor = System.Drawing.Color.Transparent
        Me.lblBB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBB.Location = New System.Drawing.Point(282, 113)
        Me.lblBB.Name = "lblBB"
        Me.lblBB.Size = New System.Drawing.Size(60, 25)
        Me.lblBB.TabIndex = 158
        Me.lblBB.Text = "m"
        Me.lblBB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAA
        '
        Me.lblAA.BackColor = System.Drawing.Color.Transparent
        Me.lblAA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblAA.Location = New System.Drawing.Point(282, 71)
        Me.lblAA.Name = "lblAA"
        Me.lblAA.Size = New System.Drawing.Size(60, 25)
        Me.lblAA.TabIndex = 157
        Me.lblAA.Text = "m"
        Me.lblAA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblB
        '
        Me.lblB.BackColor = System.Drawing.Color.Transparent
        Me.lblB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblB.Location = New System.Drawing.Point(23, 113)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(169, 25)
        Me.lblB.TabIndex = 156
        Me.lblB.Text = "Rozměr b"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblA
        '
        Me.lblA.BackColor = System.Drawing.Color.Transparent
        Me.lblA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblA.Location = New System.Drawing.Point(23, 72)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(169, 25)
        Me.lblA.TabIndex = 155
        Me.lblA.Text = "Rozměr a"
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(282, 29)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(60, 25)
        Me.Label38.TabIndex = 154
        Me.Label38.Text = "Ωm"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(23, 29)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(169, 25)
        Me.Label39.TabIndex = 153
        Me.Label39.Text = "Rezistivita půdy"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tab4
        '
        Me.Tab4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Tab4.Controls.Add(Me.txtPocet3)
        Me.Tab4.Controls.Add(Me.txtPuda3)
        Me.Tab4.Controls.Add(Me.Label11)
        Me.Tab4.Controls.Add(Me.Label20)
        Me.Tab4.Controls.Add(Me.txtDelka3)
        Me.Tab4.Controls.Add(Me.lblVysledekTyce)
        Me.Tab4.Controls.Add(Me.Label24)
        Me.Tab4.Controls.Add(Me.Label25)
        Me.Tab4.Controls.Add(Me.Label26)
        Me.Tab4.Controls.Add(Me.Label27)
        Me.Tab4.Controls.Add(Me.Label28)
        Me.Tab4.Controls.Add(Me.Label29)
        Me.Tab4.Location = New System.Drawing.Point(4, 22)
        Me.Tab4.Name = "Tab4"
        Me.Tab4.Size = New System.Drawing.Size(654, 276)
        Me.Tab4.TabIndex = 10
        Me.Tab4.Text = "TYČE"
        '
        'txtPocet3
        '
        Me.txtPocet3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPocet3.Location = New System.Drawing.Point(194, 71)
        Me.txtPocet3.Name = "txtPocet3"
        Me.txtPocet3.Size = New System.Drawing.Size(80, 26)
        Me.txtPocet3.TabIndex = 10
        Me.txtPocet3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPuda3
        '
        Me.txtPuda3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPuda3.Location = New System.Drawing.Point(194, 28)
        Me.txtPuda3.Name = "txtPuda3"
        Me.txtPuda3.Size = New System.Drawing.Size(80, 26)
        Me.txtPuda3.TabIndex = 9
        Me.txtPuda3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(281, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 25)
        Me.Label11.TabIndex = 176
        Me.Label11.Text = "ks"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(47, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(144, 25)
        Me.Label20.TabIndex = 175
        Me.Label20.Text = "Počet tyčí"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDelka3
        '
        Me.txtDelka3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDelka3.Location = New System.Drawing.Point(195, 113)
        Me.txtDelka3.Name = "txtDelka3"
        Me.txtDelka3.Size = New System.Drawing.Size(80, 26)
        Me.txtDelka3.TabIndex = 11
        Me.txtDelka3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblVysledekTyce
        '
        Me.lblVysledekTyce.BackColor = System.Drawing.Color.Transparent
        Me.lblVysledekTyce.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVysledekTyce.Location = New System.Drawing.Point(191, 155)
        Me.lblVysledekTyce.Name = "lblVysledekTyce"
        Me.lblVysledekTyce.Size = New System.Drawing.Size(84, 25)
        Me.lblVysledekTyce.TabIndex = 174
        Me.lblVysledekTyce.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(281, 155)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 25)
        Me.Label24.TabIndex = 173
        Me.Label24.Text = "Ω"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(47, 155)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(144, 25)
        Me.Label25.TabIndex = 172
        Me.Label25.Text = "Zemní odpor"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(281, 114)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 25)
        Me.Label26.TabIndex = 171
        Me.Label26.Text = "m"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 114)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(179, 25)
        Me.Label27.TabIndex = 170
        Me.Label27.Text = "Délka jedné tyče"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(282, 29)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 25)
        Me.Label28.TabIndex = 169
        Me.Label28.Text = "Ωm"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(48, 29)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(144, 25)
        Me.Label29.TabIndex = 168
        Me.Label29.Text = "Rezistivita půdy"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Tab5
        '
        Me.Tab5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Tab5.Controls.Add(Me.lblVysledekSpolecny)
        Me.Tab5.Controls.Add(Me.Label12)
        Me.Tab5.Controls.Add(Me.Label18)
        Me.Tab5.Controls.Add(Me.txtCtvrtyZemnic)
        Me.Tab5.Controls.Add(Me.Label9)
        Me.Tab5.Controls.Add(Me.Label10)
        Me.Tab5.Controls.Add(Me.txtTretiZemnic)
        Me.Tab5.Controls.Add(Me.Label5)
        Me.Tab5.Controls.Add(Me.Label8)
        Me.Tab5.Controls.Add(Me.txtDruhyZemnic)
        Me.Tab5.Controls.Add(Me.Label3)
        Me.Tab5.Controls.Add(Me.Label4)
        Me.Tab5.Controls.Add(Me.txtPrvniZemnic)
        Me.Tab5.Controls.Add(Me.Label1)
        Me.Tab5.Controls.Add(Me.Label2)
        Me.Tab5.Location = New System.Drawing.Point(4, 22)
        Me.Tab5.Name = "Tab5"
        Me.Tab5.Size = New System.Drawing.Size(654, 276)
        Me.Tab5.TabIndex = 8
        Me.Tab5.Text = "Více propojených zemničů"
        '
        'lblVysledekSpolecny
        '
        Me.lblVysledekSpolecny.BackColor = System.Drawing.Color.Transparent
        Me.lblVysledekSpolecny.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVysledekSpolecny.Location = New System.Drawing.Point(192, 189)
        Me.lblVysledekSpolecny.Name = "lblVysledekSpolecny"
        Me.lblVysledekSpolecny.Size = New System.Drawing.Size(84, 25)
        Me.lblVysledekSpolecny.TabIndex = 152
        Me.lblVysledekSpolecny.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(282, 189)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 25)
        Me.Label12.TabIndex = 151
        Me.Label12.Text = "Ω"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(23, 189)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(169, 25)
        Me.Label18.TabIndex = 150
        Me.Label18.Text = "Celkový odhad"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCtvrtyZemnic
        '
        Me.txtCtvrtyZemnic.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCtvrtyZemnic.Location = New System.Drawing.Point(196, 149)
        Me.txtCtvrtyZemnic.Name = "txtCtvrtyZemnic"
        Me.txtCtvrtyZemnic.Size = New System.Drawing.Size(80, 26)
        Me.txtCtvrtyZemnic.TabIndex = 13
        Me.txtCtvrtyZemnic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(282, 150)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 25)
        Me.Label9.TabIndex = 148
        Me.Label9.Text = "Ω"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(23, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(169, 25)
        Me.Label10.TabIndex = 147
        Me.Label10.Text = "4/ Zemnič"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTretiZemnic
        '
        Me.txtTretiZemnic.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtTretiZemnic.Location = New System.Drawing.Point(196, 109)
        Me.txtTretiZemnic.Name = "txtTretiZemnic"
        Me.txtTretiZemnic.Size = New System.Drawing.Size(80, 26)
        Me.txtTretiZemnic.TabIndex = 12
        Me.txtTretiZemnic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(282, 110)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 25)
        Me.Label5.TabIndex = 145
        Me.Label5.Text = "Ω"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(23, 110)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(169, 25)
        Me.Label8.TabIndex = 144
        Me.Label8.Text = "3/ Zemnič"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDruhyZemnic
        '
        Me.txtDruhyZemnic.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDruhyZemnic.Location = New System.Drawing.Point(196, 69)
        Me.txtDruhyZemnic.Name = "txtDruhyZemnic"
        Me.txtDruhyZemnic.Size = New System.Drawing.Size(80, 26)
        Me.txtDruhyZemnic.TabIndex = 11
        Me.txtDruhyZemnic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(282, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 25)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "Ω"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(169, 25)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "2/ Zemnič"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrvniZemnic
        '
        Me.txtPrvniZemnic.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrvniZemnic.Location = New System.Drawing.Point(196, 28)
        Me.txtPrvniZemnic.Name = "txtPrvniZemnic"
        Me.txtPrvniZemnic.Size = New System.Drawing.Size(80, 26)
        Me.txtPrvniZemnic.TabIndex = 10
        Me.txtPrvniZemnic.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(282, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 25)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "Ω"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 25)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "1/ Zemnič"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RBkruh
        '
        Me.RBkruh.BackColor = System.Drawing.Color.Transparent
        Me.RBkruh.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.RBkruh.Location = New System.Drawing.Point(359, 122)
        Me.RBkruh.Name = "RBkruh"
        Me.RBkruh.Size = New System.Drawing.Size(118, 27)
        Me.RBkruh.TabIndex = 164
        Me.RBkruh.Text = "kruh"
        Me.RBkruh.UseVisualStyleBackColor = False
        '
        'txtPrumer
        '
        Me.txtPrumer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPrumer.Location = New System.Drawing.Point(196, 154)
        Me.txtPrumer.Name = "txtPrumer"
        Me.txtPrumer.Size = New System.Drawing.Size(80, 26)
        Me.txtPrumer.TabIndex = 165
        Me.txtPrumer.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblPRPR
        '
        Me.lblPRPR.BackColor = System.Drawing.Color.Transparent
        Me.lblPRPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPRPR.Location = New System.Drawing.Point(282, 155)
        Me.lblPRPR.Name = "lblPRPR"
        Me.lblPRPR.Size = New System.Drawing.Size(60, 25)
        Me.lblPRPR.TabIndex = 167
        Me.lblPRPR.Text = "m"
        Me.lblPRPR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPR
        '
        Me.lblPR.BackColor = System.Drawing.Color.Transparent
        Me.lblPR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPR.Location = New System.Drawing.Point(23, 155)
        Me.lblPR.Name = "lblPR"
        Me.lblPR.Size = New System.Drawing.Size(169, 25)
        Me.lblPR.TabIndex = 166
        Me.lblPR.Text = "Průměr"
        Me.lblPR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Uzemneni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(650, 309)
        Me.Controls.Add(Me.Tab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Uzemneni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Výpočet uzemnění"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Tab3.ResumeLayout(False)
        Me.Tab3.PerformLayout()
        Me.Tab1.ResumeLayout(False)
        Me.Tab1.PerformLayout()
        Me.Tab.ResumeLayout(False)
        Me.Tab2.ResumeLayout(False)
        Me.Tab2.PerformLayout()
        Me.Tab4.ResumeLayout(False)
        Me.Tab4.PerformLayout()
        Me.Tab5.ResumeLayout(False)
        Me.Tab5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents cmbPocetPaprsku As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Tab3 As System.Windows.Forms.TabPage
    Friend WithEvents txtDelka As System.Windows.Forms.TextBox
    Friend WithEvents lblVysledek3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblMrizA As System.Windows.Forms.Label
    Friend WithEvents Tab1 As System.Windows.Forms.TabPage
    Friend WithEvents RBplocha As System.Windows.Forms.RadioButton
    Friend WithEvents RBobvod As System.Windows.Forms.RadioButton
    Friend WithEvents txtPlocha2 As System.Windows.Forms.TextBox
    Friend WithEvents lblPlocha22 As System.Windows.Forms.Label
    Friend WithEvents lblPlocha2 As System.Windows.Forms.Label
    Friend WithEvents txtMrizB As System.Windows.Forms.TextBox
    Friend WithEvents txtMrizA As System.Windows.Forms.TextBox
    Friend WithEvents lblVysledek2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblMrizB2 As System.Windows.Forms.Label
    Friend WithEvents lblMrizA2 As System.Windows.Forms.Label
    Friend WithEvents lblMrizB As System.Windows.Forms.Label
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents Tab5 As System.Windows.Forms.TabPage
    Friend WithEvents lblVysledekSpolecny As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtCtvrtyZemnic As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtTretiZemnic As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtDruhyZemnic As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPrvniZemnic As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPuda As System.Windows.Forms.TextBox
    Friend WithEvents txtPuda2 As System.Windows.Forms.TextBox
    Friend WithEvents Tab2 As System.Windows.Forms.TabPage
    Friend WithEvents Tab4 As System.Windows.Forms.TabPage
    Friend WithEvents txtPocet3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPuda3 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtDelka3 As System.Windows.Forms.TextBox
    Friend WithEvents lblVysledekTyce As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtPuda4 As System.Windows.Forms.TextBox
    Friend WithEvents RBplocha4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBobvod4 As System.Windows.Forms.RadioButton
    Friend WithEvents txtPlocha4 As System.Windows.Forms.TextBox
    Friend WithEvents lblPP As System.Windows.Forms.Label
    Friend WithEvents lblP As System.Windows.Forms.Label
    Friend WithEvents txtB4 As System.Windows.Forms.TextBox
    Friend WithEvents txtA4 As System.Windows.Forms.TextBox
    Friend WithEvents lblVysledek4 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblBB As System.Windows.Forms.Label
    Friend WithEvents lblAA As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txtPrumer As System.Windows.Forms.TextBox
    Friend WithEvents lblPRPR As System.Windows.Forms.Label
    Friend WithEvents lblPR As System.Windows.Forms.Label
    Friend WithEvents RBkruh As System.Windows.Forms.RadioButton
End Class
