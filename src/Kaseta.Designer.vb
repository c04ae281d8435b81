<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kaseta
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kaseta))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.rbt4 = New System.Windows.Forms.RadioButton()
        Me.rbt3 = New System.Windows.Forms.RadioButton()
        Me.rbt2 = New System.Windows.Forms.RadioButton()
        Me.rbt1 = New System.Windows.Forms.RadioButton()
        Me.lblbu = New System.Windows.Forms.Label()
        Me.txbbu = New System.Windows.Forms.TextBox()
        Me.txbt = New System.Windows.Forms.TextBox()
        Me.lblt = New System.Windows.Forms.Label()
        Me.btnDalej = New System.Windows.Forms.Button()
        Me.btnWroc = New System.Windows.Forms.Button()
        Me.cmbStal = New System.Windows.Forms.ComboBox()
        Me.txbNazkas = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txbL2 = New System.Windows.Forms.TextBox()
        Me.lblL2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txbL1 = New System.Windows.Forms.TextBox()
        Me.lblL1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txbha = New System.Windows.Forms.TextBox()
        Me.lblhha = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txbnf = New System.Windows.Forms.TextBox()
        Me.lblnf = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txbe2u = New System.Windows.Forms.TextBox()
        Me.lble2u = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txbe1s = New System.Windows.Forms.TextBox()
        Me.lble1s = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.imlZebra = New System.Windows.Forms.ImageList(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txbh = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblStal = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox3)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Controls.Add(Me.rbt4)
        Me.GroupBox1.Controls.Add(Me.rbt3)
        Me.GroupBox1.Controls.Add(Me.rbt2)
        Me.GroupBox1.Controls.Add(Me.rbt1)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 119)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(779, 141)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Typ szerokiego pasa"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(598, 26)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(160, 65)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(410, 26)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(160, 65)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(222, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(33, 26)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(160, 65)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'rbt4
        '
        Me.rbt4.AutoSize = True
        Me.rbt4.Location = New System.Drawing.Point(608, 99)
        Me.rbt4.Name = "rbt4"
        Me.rbt4.Size = New System.Drawing.Size(118, 23)
        Me.rbt4.TabIndex = 3
        Me.rbt4.TabStop = True
        Me.rbt4.Text = "3 trapezowe"
        Me.rbt4.UseVisualStyleBackColor = True
        '
        'rbt3
        '
        Me.rbt3.AutoSize = True
        Me.rbt3.Location = New System.Drawing.Point(413, 99)
        Me.rbt3.Name = "rbt3"
        Me.rbt3.Size = New System.Drawing.Size(118, 23)
        Me.rbt3.TabIndex = 2
        Me.rbt3.TabStop = True
        Me.rbt3.Text = "2 trapezowe"
        Me.rbt3.UseVisualStyleBackColor = True
        '
        'rbt2
        '
        Me.rbt2.AutoSize = True
        Me.rbt2.Location = New System.Drawing.Point(231, 99)
        Me.rbt2.Name = "rbt2"
        Me.rbt2.Size = New System.Drawing.Size(105, 23)
        Me.rbt2.TabIndex = 1
        Me.rbt2.TabStop = True
        Me.rbt2.Text = "3 trójkątne"
        Me.rbt2.UseVisualStyleBackColor = True
        '
        'rbt1
        '
        Me.rbt1.AutoSize = True
        Me.rbt1.Location = New System.Drawing.Point(49, 99)
        Me.rbt1.Name = "rbt1"
        Me.rbt1.Size = New System.Drawing.Size(105, 23)
        Me.rbt1.TabIndex = 0
        Me.rbt1.TabStop = True
        Me.rbt1.Text = "2 trójkątne"
        Me.rbt1.UseVisualStyleBackColor = True
        '
        'lblbu
        '
        Me.lblbu.AutoSize = True
        Me.lblbu.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblbu.Location = New System.Drawing.Point(12, 74)
        Me.lblbu.Name = "lblbu"
        Me.lblbu.Size = New System.Drawing.Size(141, 20)
        Me.lblbu.TabIndex = 1
        Me.lblbu.Text = "Szerokość kasety"
        '
        'txbbu
        '
        Me.txbbu.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbbu.Location = New System.Drawing.Point(153, 72)
        Me.txbbu.Name = "txbbu"
        Me.txbbu.Size = New System.Drawing.Size(56, 27)
        Me.txbbu.TabIndex = 2
        Me.txbbu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txbt
        '
        Me.txbt.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbt.Location = New System.Drawing.Point(711, 77)
        Me.txbt.Name = "txbt"
        Me.txbt.Size = New System.Drawing.Size(42, 27)
        Me.txbt.TabIndex = 4
        Me.txbt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblt
        '
        Me.lblt.AutoSize = True
        Me.lblt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblt.Location = New System.Drawing.Point(579, 79)
        Me.lblt.Name = "lblt"
        Me.lblt.Size = New System.Drawing.Size(126, 20)
        Me.lblt.TabIndex = 3
        Me.lblt.Text = "Grubość blachy"
        '
        'btnDalej
        '
        Me.btnDalej.BackColor = System.Drawing.Color.Silver
        Me.btnDalej.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnDalej.Image = CType(resources.GetObject("btnDalej.Image"), System.Drawing.Image)
        Me.btnDalej.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDalej.Location = New System.Drawing.Point(678, 481)
        Me.btnDalej.Name = "btnDalej"
        Me.btnDalej.Size = New System.Drawing.Size(117, 33)
        Me.btnDalej.TabIndex = 7
        Me.btnDalej.Text = "Dalej..."
        Me.btnDalej.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDalej.UseVisualStyleBackColor = False
        '
        'btnWroc
        '
        Me.btnWroc.BackColor = System.Drawing.Color.Silver
        Me.btnWroc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnWroc.Image = CType(resources.GetObject("btnWroc.Image"), System.Drawing.Image)
        Me.btnWroc.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnWroc.Location = New System.Drawing.Point(437, 481)
        Me.btnWroc.Name = "btnWroc"
        Me.btnWroc.Size = New System.Drawing.Size(117, 33)
        Me.btnWroc.TabIndex = 6
        Me.btnWroc.Text = "Wróć"
        Me.btnWroc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWroc.UseVisualStyleBackColor = False
        '
        'cmbStal
        '
        Me.cmbStal.BackColor = System.Drawing.Color.White
        Me.cmbStal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStal.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbStal.ForeColor = System.Drawing.Color.Black
        Me.cmbStal.FormattingEnabled = True
        Me.cmbStal.Items.AddRange(New Object() {"250", "280", "320", "350"})
        Me.cmbStal.Location = New System.Drawing.Point(674, 30)
        Me.cmbStal.Name = "cmbStal"
        Me.cmbStal.Size = New System.Drawing.Size(79, 27)
        Me.cmbStal.TabIndex = 9
        '
        'txbNazkas
        '
        Me.txbNazkas.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbNazkas.Location = New System.Drawing.Point(273, 25)
        Me.txbNazkas.Name = "txbNazkas"
        Me.txbNazkas.Size = New System.Drawing.Size(161, 27)
        Me.txbNazkas.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(30, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 20)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Nazwa katalogowa kasety"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(223, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 20)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(756, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "mm"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txbL2)
        Me.GroupBox2.Controls.Add(Me.lblL2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txbL1)
        Me.GroupBox2.Controls.Add(Me.lblL1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txbha)
        Me.GroupBox2.Controls.Add(Me.lblhha)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(426, 277)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(369, 143)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Usztywnienie szerokiego pasa"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(19, 37)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(104, 80)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 23
        Me.PictureBox5.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(317, 109)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 20)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "mm"
        '
        'txbL2
        '
        Me.txbL2.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbL2.Location = New System.Drawing.Point(265, 102)
        Me.txbL2.Name = "txbL2"
        Me.txbL2.Size = New System.Drawing.Size(42, 27)
        Me.txbL2.TabIndex = 21
        Me.txbL2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblL2
        '
        Me.lblL2.AutoSize = True
        Me.lblL2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblL2.Location = New System.Drawing.Point(157, 109)
        Me.lblL2.Name = "lblL2"
        Me.lblL2.Size = New System.Drawing.Size(90, 20)
        Me.lblL2.TabIndex = 20
        Me.lblL2.Text = "Wymiar L2"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(317, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 20)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "mm"
        '
        'txbL1
        '
        Me.txbL1.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbL1.Location = New System.Drawing.Point(265, 68)
        Me.txbL1.Name = "txbL1"
        Me.txbL1.Size = New System.Drawing.Size(42, 27)
        Me.txbL1.TabIndex = 18
        Me.txbL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblL1
        '
        Me.lblL1.AutoSize = True
        Me.lblL1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblL1.Location = New System.Drawing.Point(157, 75)
        Me.lblL1.Name = "lblL1"
        Me.lblL1.Size = New System.Drawing.Size(90, 20)
        Me.lblL1.TabIndex = 17
        Me.lblL1.Text = "Wymiar L1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(317, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "mm"
        '
        'txbha
        '
        Me.txbha.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbha.Location = New System.Drawing.Point(265, 30)
        Me.txbha.Name = "txbha"
        Me.txbha.Size = New System.Drawing.Size(42, 27)
        Me.txbha.TabIndex = 15
        Me.txbha.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblhha
        '
        Me.lblhha.AutoSize = True
        Me.lblhha.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblhha.Location = New System.Drawing.Point(157, 37)
        Me.lblhha.Name = "lblhha"
        Me.lblhha.Size = New System.Drawing.Size(104, 20)
        Me.lblhha.TabIndex = 14
        Me.lblhha.Text = "Wysokość h'"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.txbnf)
        Me.GroupBox3.Controls.Add(Me.lblnf)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txbe2u)
        Me.GroupBox3.Controls.Add(Me.lble2u)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txbe1s)
        Me.GroupBox3.Controls.Add(Me.lble1s)
        Me.GroupBox3.Controls.Add(Me.PictureBox6)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 277)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(382, 269)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Rozmieszczenie łączników"
        '
        'txbnf
        '
        Me.txbnf.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbnf.ForeColor = System.Drawing.Color.Blue
        Me.txbnf.Location = New System.Drawing.Point(310, 231)
        Me.txbnf.Name = "txbnf"
        Me.txbnf.Size = New System.Drawing.Size(42, 27)
        Me.txbnf.TabIndex = 24
        Me.txbnf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblnf
        '
        Me.lblnf.AutoSize = True
        Me.lblnf.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblnf.Location = New System.Drawing.Point(14, 234)
        Me.lblnf.Name = "lblnf"
        Me.lblnf.Size = New System.Drawing.Size(269, 19)
        Me.lblnf.TabIndex = 23
        Me.lblnf.Text = "Liczba łączników na szerokim pasie"
        Me.lblnf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(329, 200)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 20)
        Me.Label9.TabIndex = 22
        Me.Label9.Text = "mm"
        '
        'txbe2u
        '
        Me.txbe2u.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbe2u.ForeColor = System.Drawing.Color.Red
        Me.txbe2u.Location = New System.Drawing.Point(281, 193)
        Me.txbe2u.Name = "txbe2u"
        Me.txbe2u.Size = New System.Drawing.Size(42, 27)
        Me.txbe2u.TabIndex = 21
        Me.txbe2u.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lble2u
        '
        Me.lble2u.AutoSize = True
        Me.lble2u.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lble2u.Location = New System.Drawing.Point(14, 201)
        Me.lble2u.Name = "lble2u"
        Me.lble2u.Size = New System.Drawing.Size(247, 19)
        Me.lble2u.TabIndex = 20
        Me.lble2u.Text = "Odległość od szerokiego pasa e''"
        Me.lble2u.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(329, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 20)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "mm"
        '
        'txbe1s
        '
        Me.txbe1s.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbe1s.ForeColor = System.Drawing.Color.Red
        Me.txbe1s.Location = New System.Drawing.Point(281, 160)
        Me.txbe1s.Name = "txbe1s"
        Me.txbe1s.Size = New System.Drawing.Size(42, 27)
        Me.txbe1s.TabIndex = 18
        Me.txbe1s.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lble1s
        '
        Me.lble1s.AutoSize = True
        Me.lble1s.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lble1s.Location = New System.Drawing.Point(175, 168)
        Me.lble1s.Name = "lble1s"
        Me.lble1s.Size = New System.Drawing.Size(86, 19)
        Me.lble1s.TabIndex = 17
        Me.lble1s.Text = "Rozstaw e'"
        Me.lble1s.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(18, 26)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(226, 129)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'imlZebra
        '
        Me.imlZebra.ImageStream = CType(resources.GetObject("imlZebra.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlZebra.TransparentColor = System.Drawing.Color.Transparent
        Me.imlZebra.Images.SetKeyName(0, "kasetyaa.png")
        Me.imlZebra.Images.SetKeyName(1, "kasetybb.png")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(499, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 20)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "mm"
        '
        'txbh
        '
        Me.txbh.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txbh.Location = New System.Drawing.Point(437, 75)
        Me.txbh.Name = "txbh"
        Me.txbh.Size = New System.Drawing.Size(56, 27)
        Me.txbh.TabIndex = 17
        Me.txbh.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(293, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(141, 20)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Głębokość kasety"
        '
        'lblStal
        '
        Me.lblStal.AutoSize = True
        Me.lblStal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblStal.Location = New System.Drawing.Point(527, 32)
        Me.lblStal.Name = "lblStal"
        Me.lblStal.Size = New System.Drawing.Size(137, 20)
        Me.lblStal.TabIndex = 19
        Me.lblStal.Text = "Gatunek stali (fy)"
        '
        'Kaseta
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(805, 563)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblStal)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txbh)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txbNazkas)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmbStal)
        Me.Controls.Add(Me.btnDalej)
        Me.Controls.Add(Me.btnWroc)
        Me.Controls.Add(Me.txbt)
        Me.Controls.Add(Me.lblt)
        Me.Controls.Add(Me.txbbu)
        Me.Controls.Add(Me.lblbu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Kaseta"
        Me.Text = "Grubość blachy"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents rbt4 As RadioButton
    Friend WithEvents rbt3 As RadioButton
    Friend WithEvents rbt2 As RadioButton
    Friend WithEvents rbt1 As RadioButton
    Friend WithEvents lblbu As Label
    Friend WithEvents txbbu As TextBox
    Friend WithEvents txbt As TextBox
    Friend WithEvents lblt As Label
    Friend WithEvents btnDalej As Button
    Friend WithEvents btnWroc As Button
    Friend WithEvents cmbStal As ComboBox
    Friend WithEvents txbNazkas As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label8 As Label
    Friend WithEvents txbL2 As TextBox
    Friend WithEvents lblL2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txbL1 As TextBox
    Friend WithEvents lblL1 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txbha As TextBox
    Friend WithEvents lblhha As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txbe2u As TextBox
    Friend WithEvents lble2u As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txbe1s As TextBox
    Friend WithEvents lble1s As Label
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents imlZebra As ImageList
    Friend WithEvents txbnf As TextBox
    Friend WithEvents lblnf As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents txbh As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents lblStal As Label
End Class
