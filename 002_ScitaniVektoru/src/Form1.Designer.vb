<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Uhel1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.kN1 = New System.Windows.Forms.TextBox()
        Me.kN2 = New System.Windows.Forms.TextBox()
        Me.Uhel2 = New System.Windows.Forms.TextBox()
        Me.kN3 = New System.Windows.Forms.TextBox()
        Me.Uhel3 = New System.Windows.Forms.TextBox()
        Me.kN4 = New System.Windows.Forms.TextBox()
        Me.Uhel4 = New System.Windows.Forms.TextBox()
        Me.kN5 = New System.Windows.Forms.TextBox()
        Me.Uhel5 = New System.Windows.Forms.TextBox()
        Me.kN10 = New System.Windows.Forms.TextBox()
        Me.Uhel10 = New System.Windows.Forms.TextBox()
        Me.kN9 = New System.Windows.Forms.TextBox()
        Me.Uhel9 = New System.Windows.Forms.TextBox()
        Me.kN8 = New System.Windows.Forms.TextBox()
        Me.Uhel8 = New System.Windows.Forms.TextBox()
        Me.kN7 = New System.Windows.Forms.TextBox()
        Me.Uhel7 = New System.Windows.Forms.TextBox()
        Me.kN6 = New System.Windows.Forms.TextBox()
        Me.Uhel6 = New System.Windows.Forms.TextBox()
        Me.lblKN = New System.Windows.Forms.Label()
        Me.lblUhel = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Text5 = New System.Windows.Forms.TextBox()
        Me.Text6 = New System.Windows.Forms.TextBox()
        Me.Text7 = New System.Windows.Forms.TextBox()
        Me.Text8 = New System.Windows.Forms.TextBox()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Text10 = New System.Windows.Forms.TextBox()
        Me.lblCOPY = New System.Windows.Forms.Label()
        Me.Tim = New System.Windows.Forms.Timer(Me.components)
        Me.Tim2 = New System.Windows.Forms.Timer(Me.components)
        Me.PicBox2 = New System.Windows.Forms.PictureBox()
        Me.PicBox = New System.Windows.Forms.PictureBox()
        Me.cmdMinim = New System.Windows.Forms.Button()
        Me.cmdVyp = New System.Windows.Forms.Button()
        CType(Me.PicBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(219, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Úhel (°)"
        'Uhel1
        Me.Uhel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel1.Location = New System.Drawing.Point(222, 36)
        Me.Uhel1.Name = "Uhel1"
        Me.Uhel1.Size = New System.Drawing.Size(39, 22)
        Me.Uhel1.TabIndex = 1
        Me.Uhel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(276, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Velikost (kN)"
        'kN1
        Me.kN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN1.Location = New System.Drawing.Point(280, 36)
        Me.kN1.Name = "kN1"
        Me.kN1.Size = New System.Drawing.Size(64, 22)
        Me.kN1.TabIndex = 2
        Me.kN1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN2
        Me.kN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN2.Location = New System.Drawing.Point(280, 64)
        Me.kN2.Name = "kN2"
        Me.kN2.Size = New System.Drawing.Size(64, 22)
        Me.kN2.TabIndex = 5
        Me.kN2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel2
        Me.Uhel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel2.Location = New System.Drawing.Point(222, 64)
        Me.Uhel2.Name = "Uhel2"
        Me.Uhel2.Size = New System.Drawing.Size(39, 22)
        Me.Uhel2.TabIndex = 4
        Me.Uhel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN3
        Me.kN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN3.Location = New System.Drawing.Point(280, 92)
        Me.kN3.Name = "kN3"
        Me.kN3.Size = New System.Drawing.Size(64, 22)
        Me.kN3.TabIndex = 7
        Me.kN3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel3
        Me.Uhel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel3.Location = New System.Drawing.Point(222, 92)
        Me.Uhel3.Name = "Uhel3"
        Me.Uhel3.Size = New System.Drawing.Size(39, 22)
        Me.Uhel3.TabIndex = 6
        Me.Uhel3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN4
        Me.kN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN4.Location = New System.Drawing.Point(279, 120)
        Me.kN4.Name = "kN4"
        Me.kN4.Size = New System.Drawing.Size(64, 22)
        Me.kN4.TabIndex = 10
        Me.kN4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel4
        Me.Uhel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel4.Location = New System.Drawing.Point(221, 120)
        Me.Uhel4.Name = "Uhel4"
        Me.Uhel4.Size = New System.Drawing.Size(39, 22)
        Me.Uhel4.TabIndex = 9
        Me.Uhel4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN5
        Me.kN5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN5.Location = New System.Drawing.Point(279, 148)
        Me.kN5.Name = "kN5"
        Me.kN5.Size = New System.Drawing.Size(64, 22)
        Me.kN5.TabIndex = 13
        Me.kN5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel5
        Me.Uhel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel5.Location = New System.Drawing.Point(221, 148)
        Me.Uhel5.Name = "Uhel5"
        Me.Uhel5.Size = New System.Drawing.Size(39, 22)
        Me.Uhel5.TabIndex = 12
        Me.Uhel5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN10
        Me.kN10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN10.Location = New System.Drawing.Point(279, 288)
        Me.kN10.Name = "kN10"
        Me.kN10.Size = New System.Drawing.Size(64, 22)
        Me.kN10.TabIndex = 29
        Me.kN10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel10
        Me.Uhel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel10.Location = New System.Drawing.Point(221, 288)
        Me.Uhel10.Name = "Uhel10"
        Me.Uhel10.Size = New System.Drawing.Size(39, 22)
        Me.Uhel10.TabIndex = 28
        Me.Uhel10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN9
        Me.kN9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN9.Location = New System.Drawing.Point(279, 260)
        Me.kN9.Name = "kN9"
        Me.kN9.Size = New System.Drawing.Size(64, 22)
        Me.kN9.TabIndex = 26
        Me.kN9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel9
        Me.Uhel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel9.Location = New System.Drawing.Point(221, 260)
        Me.Uhel9.Name = "Uhel9"
        Me.Uhel9.Size = New System.Drawing.Size(39, 22)
        Me.Uhel9.TabIndex = 25
        Me.Uhel9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN8
        Me.kN8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN8.Location = New System.Drawing.Point(279, 232)
        Me.kN8.Name = "kN8"
        Me.kN8.Size = New System.Drawing.Size(64, 22)
        Me.kN8.TabIndex = 22
        Me.kN8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel8
        Me.Uhel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel8.Location = New System.Drawing.Point(221, 232)
        Me.Uhel8.Name = "Uhel8"
        Me.Uhel8.Size = New System.Drawing.Size(39, 22)
        Me.Uhel8.TabIndex = 21
        Me.Uhel8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN7
        Me.kN7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN7.Location = New System.Drawing.Point(279, 204)
        Me.kN7.Name = "kN7"
        Me.kN7.Size = New System.Drawing.Size(64, 22)
        Me.kN7.TabIndex = 19
        Me.kN7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel7
        Me.Uhel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel7.Location = New System.Drawing.Point(221, 204)
        Me.Uhel7.Name = "Uhel7"
        Me.Uhel7.Size = New System.Drawing.Size(39, 22)
        Me.Uhel7.TabIndex = 18
        Me.Uhel7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'kN6
        Me.kN6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.kN6.Location = New System.Drawing.Point(279, 176)
        Me.kN6.Name = "kN6"
        Me.kN6.Size = New System.Drawing.Size(64, 22)
        Me.kN6.TabIndex = 16
        Me.kN6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'Uhel6
        Me.Uhel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Uhel6.Location = New System.Drawing.Point(221, 176)
        Me.Uhel6.Name = "Uhel6"
        Me.Uhel6.Size = New System.Drawing.Size(39, 22)
        Me.Uhel6.TabIndex = 15
        Me.Uhel6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblKN
        Me.lblKN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKN.ForeColor = System.Drawing.Color.Navy
        Me.lblKN.Location = New System.Drawing.Point(354, 120)
        Me.lblKN.Name = "lblKN"
        Me.lblKN.Size = New System.Drawing.Size(145, 20)
        Me.lblKN.TabIndex = 24
        Me.lblKN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'lblUhel
        Me.lblUhel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUhel.ForeColor = System.Drawing.Color.Navy
        Me.lblUhel.Location = New System.Drawing.Point(354, 92)
        Me.lblUhel.Name = "lblUhel"
        Me.lblUhel.Size = New System.Drawing.Size(145, 20)
        Me.lblUhel.TabIndex = 23
        Me.lblUhel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(9, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Vektor"
        'Text1
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text1.Location = New System.Drawing.Point(12, 36)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(192, 22)
        Me.Text1.TabIndex = 0
        'Text2
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text2.Location = New System.Drawing.Point(12, 64)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(192, 22)
        Me.Text2.TabIndex = 3
        'Text3
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3.Location = New System.Drawing.Point(12, 92)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(192, 22)
        Me.Text3.TabIndex = 6
        'Text4
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4.Location = New System.Drawing.Point(12, 120)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(192, 22)
        Me.Text4.TabIndex = 8
        'Text5
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text5.Location = New System.Drawing.Point(12, 148)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(192, 22)
        Me.Text5.TabIndex = 11
        'Text6
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text6.Location = New System.Drawing.Point(12, 176)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(192, 22)
        Me.Text6.TabIndex = 14
        'Text7
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text7.Location = New System.Drawing.Point(12, 204)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(192, 22)
        Me.Text7.TabIndex = 17
        'Text8
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text8.Location = New System.Drawing.Point(12, 232)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(192, 22)
        Me.Text8.TabIndex = 20
        'Text9
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text9.Location = New System.Drawing.Point(12, 260)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(192, 22)
        Me.Text9.TabIndex = 24
        'Text10
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text10.Location = New System.Drawing.Point(12, 288)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(192, 22)
        Me.Text10.TabIndex = 27
        'lblCOPY
        Me.lblCOPY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCOPY.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblCOPY.Location = New System.Drawing.Point(351, 176)
        Me.lblCOPY.Name = "lblCOPY"
        Me.lblCOPY.Size = New System.Drawing.Size(145, 78)
        Me.lblCOPY.TabIndex = 31
        Me.lblCOPY.Text = "Kopíruji do schránky Windows"
        Me.lblCOPY.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblCOPY.Visible = False
        'Tim
        Me.Tim.Interval = 2000
        'Tim2
        Me.Tim2.Interval = 1000
        'PicBox2
        Me.PicBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBox2.Image = CType(resources.GetObject("PicBox2.Image"), System.Drawing.Image)
        Me.PicBox2.Location = New System.Drawing.Point(2, 95)
        Me.PicBox2.Name = "PicBox2"
        Me.PicBox2.Size = New System.Drawing.Size(75, 75)
        Me.PicBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBox2.TabIndex = 34
        Me.PicBox2.TabStop = False
        Me.PicBox2.Visible = False
        'PicBox
        Me.PicBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBox.Image = CType(resources.GetObject("PicBox.Image"), System.Drawing.Image)
        Me.PicBox.Location = New System.Drawing.Point(386, 166)
        Me.PicBox.Name = "PicBox"
        Me.PicBox.Size = New System.Drawing.Size(75, 75)
        Me.PicBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBox.TabIndex = 33
        Me.PicBox.TabStop = False
        'cmdMinim
        Me.cmdMinim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdMinim.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdMinim.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdMinim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdMinim.ForeColor = System.Drawing.Color.Navy
        Me.cmdMinim.Image = CType(resources.GetObject("cmdMinim.Image"), System.Drawing.Image)
        Me.cmdMinim.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cmdMinim.Location = New System.Drawing.Point(358, 268)
        Me.cmdMinim.Name = "cmdMinim"
        Me.cmdMinim.Size = New System.Drawing.Size(130, 42)
        Me.cmdMinim.TabIndex = 32
        Me.cmdMinim.Text = "Minimalize"
        Me.cmdMinim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdMinim.UseVisualStyleBackColor = True
        'cmdVyp
        Me.cmdVyp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.cmdVyp.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVyp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdVyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdVyp.ForeColor = System.Drawing.Color.Navy
        Me.cmdVyp.Image = CType(resources.GetObject("cmdVyp.Image"), System.Drawing.Image)
        Me.cmdVyp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdVyp.Location = New System.Drawing.Point(358, 36)
        Me.cmdVyp.Name = "cmdVyp"
        Me.cmdVyp.Size = New System.Drawing.Size(130, 42)
        Me.cmdVyp.TabIndex = 30
        Me.cmdVyp.Text = "         Výpočet"
        Me.cmdVyp.UseVisualStyleBackColor = True
        'Form1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(501, 321)
        Me.Controls.Add(Me.PicBox2)
        Me.Controls.Add(Me.PicBox)
        Me.Controls.Add(Me.cmdMinim)
        Me.Controls.Add(Me.lblCOPY)
        Me.Controls.Add(Me.Text10)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblKN)
        Me.Controls.Add(Me.lblUhel)
        Me.Controls.Add(Me.cmdVyp)
        Me.Controls.Add(Me.kN10)
        Me.Controls.Add(Me.Uhel10)
        Me.Controls.Add(Me.kN9)
        Me.Controls.Add(Me.Uhel9)
        Me.Controls.Add(Me.kN8)
        Me.Controls.Add(Me.Uhel8)
        Me.Controls.Add(Me.kN7)
        Me.Controls.Add(Me.Uhel7)
        Me.Controls.Add(Me.kN6)
        Me.Controls.Add(Me.Uhel6)
        Me.Controls.Add(Me.kN5)
        Me.Controls.Add(Me.Uhel5)
        Me.Controls.Add(Me.kN4)
        Me.Controls.Add(Me.Uhel4)
        Me.Controls.Add(Me.kN3)
        Me.Controls.Add(Me.Uhel3)
        Me.Controls.Add(Me.kN2)
        Me.Controls.Add(Me.Uhel2)
        Me.Controls.Add(Me.kN1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Uhel1)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0.95R
        Me.Text = "Sčítání vektorů - Vzorová firma s.r.o., Jan Novák, 555 123 456"
        Me.TopMost = True
        CType(Me.PicBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Uhel1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents kN1 As System.Windows.Forms.TextBox
    Friend WithEvents kN2 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel2 As System.Windows.Forms.TextBox
    Friend WithEvents kN3 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel3 As System.Windows.Forms.TextBox
    Friend WithEvents kN4 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel4 As System.Windows.Forms.TextBox
    Friend WithEvents kN5 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel5 As System.Windows.Forms.TextBox
    Friend WithEvents kN10 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel10 As System.Windows.Forms.TextBox
    Friend WithEvents kN9 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel9 As System.Windows.Forms.TextBox
    Friend WithEvents kN8 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel8 As System.Windows.Forms.TextBox
    Friend WithEvents kN7 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel7 As System.Windows.Forms.TextBox
    Friend WithEvents kN6 As System.Windows.Forms.TextBox
    Friend WithEvents Uhel6 As System.Windows.Forms.TextBox
    Friend WithEvents cmdVyp As System.Windows.Forms.Button
    Friend WithEvents lblKN As System.Windows.Forms.Label
    Friend WithEvents lblUhel As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Text9 As System.Windows.Forms.TextBox
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents lblCOPY As System.Windows.Forms.Label
    Friend WithEvents Tim As System.Windows.Forms.Timer
    Friend WithEvents cmdMinim As System.Windows.Forms.Button
    Friend WithEvents PicBox As System.Windows.Forms.PictureBox
    Friend WithEvents PicBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Tim2 As System.Windows.Forms.Timer

End Class
