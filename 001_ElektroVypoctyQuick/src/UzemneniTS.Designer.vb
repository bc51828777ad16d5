<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UzemneniTS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UzemneniTS))
        Me.TimStart = New System.Windows.Forms.Timer(Me.components)
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.TabKiosek = New System.Windows.Forms.TabPage()
        Me.PicSchr1 = New System.Windows.Forms.PictureBox()
        Me.cmbPocetPaprsku = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtDelka = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtPuda = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblVysledek1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtD = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtC = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabEP = New System.Windows.Forms.TabPage()
        Me.PicSchr2 = New System.Windows.Forms.PictureBox()
        Me.cmbPocetPaprsku2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDelka2 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPuda2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblVysledek2 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtC2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TimSchr1 = New System.Windows.Forms.Timer(Me.components)
        Me.TimSchr2 = New System.Windows.Forms.Timer(Me.components)
        Me.Tab.SuspendLayout()
        Me.TabKiosek.SuspendLayout()
        CType(Me.PicSchr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEP.SuspendLayout()
        CType(Me.PicSchr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimStart
        '
        Me.TimStart.Enabled = True
        Me.TimStart.Interval = 1000
        '
        'Tab
        '
        Me.Tab.Controls.Add(Me.TabKiosek)
        Me.Tab.Controls.Add(Me.TabEP)
        Me.Tab.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Tab.Location = New System.Drawing.Point(0, 0)
        Me.Tab.Multiline = True
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(611, 350)
        Me.Tab.TabIndex = 2
        '
        'TabKiosek
        '
        Me.TabKiosek.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabKiosek.Controls.Add(Me.PicSchr1)
        Me.TabKiosek.Controls.Add(Me.cmbPocetPaprsku)
        Me.TabKiosek.Controls.Add(Me.Label50)
        Me.TabKiosek.Controls.Add(Me.Label55)
        Me.TabKiosek.Controls.Add(Me.txtDelka)
        Me.TabKiosek.Controls.Add(Me.Label35)
        Me.TabKiosek.Controls.Add(Me.Label36)
        Me.TabKiosek.Controls.Add(Me.txtPuda)
        Me.TabKiosek.Controls.Add(Me.Label33)
        Me.TabKiosek.Controls.Add(Me.Label34)
        Me.TabKiosek.Controls.Add(Me.PictureBox1)
        Me.TabKiosek.Controls.Add(Me.lblVysledek1)
        Me.TabKiosek.Controls.Add(Me.Label12)
        Me.TabKiosek.Controls.Add(Me.Label18)
        Me.TabKiosek.Controls.Add(Me.txtD)
        Me.TabKiosek.Controls.Add(Me.Label9)
        Me.TabKiosek.Controls.Add(Me.Label10)
        Me.TabKiosek.Controls.Add(Me.txtC)
        Me.TabKiosek.Controls.Add(Me.Label5)
        Me.TabKiosek.Controls.Add(Me.Label8)
        Me.TabKiosek.Controls.Add(Me.txtB)
        Me.TabKiosek.Controls.Add(Me.Label3)
        Me.TabKiosek.Controls.Add(Me.Label4)
        Me.TabKiosek.Controls.Add(Me.txtA)
        Me.TabKiosek.Controls.Add(Me.Label1)
        Me.TabKiosek.Controls.Add(Me.Label2)
        Me.TabKiosek.Location = New System.Drawing.Point(4, 22)
        Me.TabKiosek.Name = "TabKiosek"
        Me.TabKiosek.Size = New System.Drawing.Size(603, 324)
        Me.TabKiosek.TabIndex = 8
        Me.TabKiosek.Text = "Kiosek"
        '
        'PicSchr1
        '
        Me.PicSchr1.BackColor = System.Drawing.Color.Transparent
        Me.PicSchr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSchr1.Image = CType(resources.GetObject("PicSchr1.Image"), System.Drawing.Image)
        Me.PicSchr1.Location = New System.Drawing.Point(287, 40)
        Me.PicSchr1.Name = "PicSchr1"
        Me.PicSchr1.Size = New System.Drawing.Size(38, 40)
        Me.PicSchr1.TabIndex = 171
        Me.PicSchr1.TabStop = False
        Me.PicSchr1.Visible = False
        '
        'cmbPocetPaprsku
        '
        Me.cmbPocetPaprsku.BackColor = System.Drawing.Color.White
        Me.cmbPocetPaprsku.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPocetPaprsku.FormattingEnabled = True
        Me.cmbPocetPaprsku.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.cmbPocetPaprsku.Location = New System.Drawing.Point(456, 168)
        Me.cmbPocetPaprsku.Name = "cmbPocetPaprsku"
        Me.cmbPocetPaprsku.Size = New System.Drawing.Size(78, 28)
        Me.cmbPocetPaprsku.TabIndex = 5
        Me.cmbPocetPaprsku.Text = "0"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(541, 169)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 25)
        Me.Label50.TabIndex = 170
        Me.Label50.Text = "ks"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label55.Location = New System.Drawing.Point(307, 169)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(144, 25)
        Me.Label55.TabIndex = 169
        Me.Label55.Text = "+ Počet paprsků"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDelka
        '
        Me.txtDelka.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDelka.Location = New System.Drawing.Point(454, 202)
        Me.txtDelka.Name = "txtDelka"
        Me.txtDelka.Size = New System.Drawing.Size(80, 26)
        Me.txtDelka.TabIndex = 6
        Me.txtDelka.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(541, 203)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 25)
        Me.Label35.TabIndex = 168
        Me.Label35.Text = "m"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label36.Location = New System.Drawing.Point(307, 203)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(144, 25)
        Me.Label36.TabIndex = 167
        Me.Label36.Text = "Délka jednoho"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPuda
        '
        Me.txtPuda.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPuda.Location = New System.Drawing.Point(454, 8)
        Me.txtPuda.Name = "txtPuda"
        Me.txtPuda.Size = New System.Drawing.Size(80, 26)
        Me.txtPuda.TabIndex = 0
        Me.txtPuda.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label33.Location = New System.Drawing.Point(541, 9)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(60, 25)
        Me.Label33.TabIndex = 156
        Me.Label33.Text = "Ωm"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(282, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(169, 25)
        Me.Label34.TabIndex = 155
        Me.Label34.Text = "Rezistivita půdy"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(2, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(260, 300)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 153
        Me.PictureBox1.TabStop = False
        '
        'lblVysledek1
        '
        Me.lblVysledek1.BackColor = System.Drawing.Color.Transparent
        Me.lblVysledek1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVysledek1.Location = New System.Drawing.Point(452, 283)
        Me.lblVysledek1.Name = "lblVysledek1"
        Me.lblVysledek1.Size = New System.Drawing.Size(84, 25)
        Me.lblVysledek1.TabIndex = 152
        Me.lblVysledek1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(542, 283)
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
        Me.Label18.Location = New System.Drawing.Point(283, 283)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(169, 25)
        Me.Label18.TabIndex = 150
        Me.Label18.Text = "Celkový odhad"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtD
        '
        Me.txtD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtD.Location = New System.Drawing.Point(454, 136)
        Me.txtD.Name = "txtD"
        Me.txtD.Size = New System.Drawing.Size(80, 26)
        Me.txtD.TabIndex = 4
        Me.txtD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(541, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 25)
        Me.Label9.TabIndex = 148
        Me.Label9.Text = "m"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(389, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 25)
        Me.Label10.TabIndex = 147
        Me.Label10.Text = "D"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC
        '
        Me.txtC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtC.Location = New System.Drawing.Point(454, 104)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(80, 26)
        Me.txtC.TabIndex = 3
        Me.txtC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(541, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 25)
        Me.Label5.TabIndex = 145
        Me.Label5.Text = "m"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(389, 105)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 25)
        Me.Label8.TabIndex = 144
        Me.Label8.Text = "C"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtB
        '
        Me.txtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB.Location = New System.Drawing.Point(454, 72)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(80, 26)
        Me.txtB.TabIndex = 2
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(541, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 25)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "m"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(389, 73)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 25)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "B"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA
        '
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtA.Location = New System.Drawing.Point(454, 40)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(80, 26)
        Me.txtA.TabIndex = 1
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(541, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 25)
        Me.Label1.TabIndex = 139
        Me.Label1.Text = "m"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(389, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 25)
        Me.Label2.TabIndex = 138
        Me.Label2.Text = "A"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabEP
        '
        Me.TabEP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabEP.Controls.Add(Me.PicSchr2)
        Me.TabEP.Controls.Add(Me.cmbPocetPaprsku2)
        Me.TabEP.Controls.Add(Me.Label6)
        Me.TabEP.Controls.Add(Me.Label7)
        Me.TabEP.Controls.Add(Me.txtDelka2)
        Me.TabEP.Controls.Add(Me.Label11)
        Me.TabEP.Controls.Add(Me.Label13)
        Me.TabEP.Controls.Add(Me.txtPuda2)
        Me.TabEP.Controls.Add(Me.Label14)
        Me.TabEP.Controls.Add(Me.Label15)
        Me.TabEP.Controls.Add(Me.PictureBox2)
        Me.TabEP.Controls.Add(Me.lblVysledek2)
        Me.TabEP.Controls.Add(Me.Label17)
        Me.TabEP.Controls.Add(Me.Label19)
        Me.TabEP.Controls.Add(Me.txtC2)
        Me.TabEP.Controls.Add(Me.Label22)
        Me.TabEP.Controls.Add(Me.Label23)
        Me.TabEP.Controls.Add(Me.txtB2)
        Me.TabEP.Controls.Add(Me.Label24)
        Me.TabEP.Controls.Add(Me.Label25)
        Me.TabEP.Controls.Add(Me.txtA2)
        Me.TabEP.Controls.Add(Me.Label26)
        Me.TabEP.Controls.Add(Me.Label27)
        Me.TabEP.Location = New System.Drawing.Point(4, 22)
        Me.TabEP.Name = "TabEP"
        Me.TabEP.Size = New System.Drawing.Size(603, 324)
        Me.TabEP.TabIndex = 9
        Me.TabEP.Text = "Sloupovka - EP kruhy"
        '
        'PicSchr2
        '
        Me.PicSchr2.BackColor = System.Drawing.Color.Transparent
        Me.PicSchr2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSchr2.Image = CType(resources.GetObject("PicSchr2.Image"), System.Drawing.Image)
        Me.PicSchr2.Location = New System.Drawing.Point(287, 40)
        Me.PicSchr2.Name = "PicSchr2"
        Me.PicSchr2.Size = New System.Drawing.Size(38, 40)
        Me.PicSchr2.TabIndex = 196
        Me.PicSchr2.TabStop = False
        Me.PicSchr2.Visible = False
        '
        'cmbPocetPaprsku2
        '
        Me.cmbPocetPaprsku2.BackColor = System.Drawing.Color.White
        Me.cmbPocetPaprsku2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbPocetPaprsku2.FormattingEnabled = True
        Me.cmbPocetPaprsku2.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.cmbPocetPaprsku2.Location = New System.Drawing.Point(456, 168)
        Me.cmbPocetPaprsku2.Name = "cmbPocetPaprsku2"
        Me.cmbPocetPaprsku2.Size = New System.Drawing.Size(78, 28)
        Me.cmbPocetPaprsku2.TabIndex = 176
        Me.cmbPocetPaprsku2.Text = "0"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(541, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 25)
        Me.Label6.TabIndex = 195
        Me.Label6.Text = "ks"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(307, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 25)
        Me.Label7.TabIndex = 194
        Me.Label7.Text = "+ Počet paprsků"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDelka2
        '
        Me.txtDelka2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDelka2.Location = New System.Drawing.Point(454, 202)
        Me.txtDelka2.Name = "txtDelka2"
        Me.txtDelka2.Size = New System.Drawing.Size(80, 26)
        Me.txtDelka2.TabIndex = 177
        Me.txtDelka2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(541, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 25)
        Me.Label11.TabIndex = 193
        Me.Label11.Text = "m"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(307, 203)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 25)
        Me.Label13.TabIndex = 192
        Me.Label13.Text = "Délka jednoho"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPuda2
        '
        Me.txtPuda2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPuda2.Location = New System.Drawing.Point(454, 8)
        Me.txtPuda2.Name = "txtPuda2"
        Me.txtPuda2.Size = New System.Drawing.Size(80, 26)
        Me.txtPuda2.TabIndex = 171
        Me.txtPuda2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(541, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 25)
        Me.Label14.TabIndex = 191
        Me.Label14.Text = "Ωm"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(282, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(169, 25)
        Me.Label15.TabIndex = 190
        Me.Label15.Text = "Rezistivita půdy"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(2, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(260, 300)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 189
        Me.PictureBox2.TabStop = False
        '
        'lblVysledek2
        '
        Me.lblVysledek2.BackColor = System.Drawing.Color.Transparent
        Me.lblVysledek2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblVysledek2.Location = New System.Drawing.Point(452, 283)
        Me.lblVysledek2.Name = "lblVysledek2"
        Me.lblVysledek2.Size = New System.Drawing.Size(84, 25)
        Me.lblVysledek2.TabIndex = 188
        Me.lblVysledek2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(542, 283)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(60, 25)
        Me.Label17.TabIndex = 187
        Me.Label17.Text = "Ω"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(283, 283)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(169, 25)
        Me.Label19.TabIndex = 186
        Me.Label19.Text = "Celkový odhad"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtC2
        '
        Me.txtC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtC2.Location = New System.Drawing.Point(454, 104)
        Me.txtC2.Name = "txtC2"
        Me.txtC2.Size = New System.Drawing.Size(80, 26)
        Me.txtC2.TabIndex = 174
        Me.txtC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(541, 105)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 25)
        Me.Label22.TabIndex = 183
        Me.Label22.Text = "m"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(371, 105)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(80, 25)
        Me.Label23.TabIndex = 182
        Me.Label23.Text = "příp. C"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtB2
        '
        Me.txtB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtB2.Location = New System.Drawing.Point(454, 72)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(80, 26)
        Me.txtB2.TabIndex = 173
        Me.txtB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(541, 73)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(60, 25)
        Me.Label24.TabIndex = 181
        Me.Label24.Text = "m"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(371, 73)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(80, 25)
        Me.Label25.TabIndex = 180
        Me.Label25.Text = "B"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtA2
        '
        Me.txtA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtA2.Location = New System.Drawing.Point(454, 40)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(80, 26)
        Me.txtA2.TabIndex = 172
        Me.txtA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(541, 41)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 25)
        Me.Label26.TabIndex = 179
        Me.Label26.Text = "m"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(371, 41)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(80, 25)
        Me.Label27.TabIndex = 178
        Me.Label27.Text = "A"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TimSchr1
        '
        Me.TimSchr1.Interval = 1500
        '
        'TimSchr2
        '
        Me.TimSchr2.Interval = 1500
        '
        'UzemneniTS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 345)
        Me.Controls.Add(Me.Tab)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "UzemneniTS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uzemnění trafostanic"
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
        Me.Tab.ResumeLayout(False)
        Me.TabKiosek.ResumeLayout(False)
        Me.TabKiosek.PerformLayout()
        CType(Me.PicSchr1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEP.ResumeLayout(False)
        Me.TabEP.PerformLayout()
        CType(Me.PicSchr2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TimStart As System.Windows.Forms.Timer
    Friend WithEvents Tab As System.Windows.Forms.TabControl
    Friend WithEvents TabKiosek As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVysledek1 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtD As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabEP As System.Windows.Forms.TabPage
    Friend WithEvents txtPuda As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmbPocetPaprsku As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtDelka As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cmbPocetPaprsku2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtDelka2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtPuda2 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblVysledek2 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtB2 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PicSchr1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicSchr2 As System.Windows.Forms.PictureBox
    Friend WithEvents TimSchr1 As System.Windows.Forms.Timer
    Friend WithEvents TimSchr2 As System.Windows.Forms.Timer
End Class
