<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class print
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(print))
        Me.PrintForm = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblNotes1 = New System.Windows.Forms.Label()
        Me.img1 = New System.Windows.Forms.PictureBox()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblNotes3 = New System.Windows.Forms.Label()
        Me.img3 = New System.Windows.Forms.PictureBox()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblNotes5 = New System.Windows.Forms.Label()
        Me.img5 = New System.Windows.Forms.PictureBox()
        Me.lbl5 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblNotes7 = New System.Windows.Forms.Label()
        Me.img7 = New System.Windows.Forms.PictureBox()
        Me.lbl7 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblNotes9 = New System.Windows.Forms.Label()
        Me.img9 = New System.Windows.Forms.PictureBox()
        Me.lbl9 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblNotes10 = New System.Windows.Forms.Label()
        Me.img10 = New System.Windows.Forms.PictureBox()
        Me.lbl10 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblNotes8 = New System.Windows.Forms.Label()
        Me.img8 = New System.Windows.Forms.PictureBox()
        Me.lbl8 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblNotes6 = New System.Windows.Forms.Label()
        Me.img6 = New System.Windows.Forms.PictureBox()
        Me.lbl6 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblNotes4 = New System.Windows.Forms.Label()
        Me.img4 = New System.Windows.Forms.PictureBox()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lblNotes2 = New System.Windows.Forms.Label()
        Me.img2 = New System.Windows.Forms.PictureBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.img1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.img3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.img5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.img7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.img9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.img10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.img8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.img6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.img4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.img2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintForm
        '
        Me.PrintForm.DocumentName = "Christmas List"
        Me.PrintForm.Form = Me
        Me.PrintForm.PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview
        Me.PrintForm.PrinterSettings = CType(resources.GetObject("PrintForm.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm.PrintFileName = "c:\testprint"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'PrintDialog1
        '
        Me.PrintDialog1.AllowCurrentPage = True
        Me.PrintDialog1.AllowPrintToFile = False
        Me.PrintDialog1.AllowSomePages = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'txtName
        '
        Me.txtName.BackColor = System.Drawing.Color.Green
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Location = New System.Drawing.Point(355, 1)
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(100, 20)
        Me.txtName.TabIndex = 999999
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 65)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1000010
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblNotes1)
        Me.GroupBox1.Controls.Add(Me.img1)
        Me.GroupBox1.Controls.Add(Me.lbl1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 67)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox1.TabIndex = 1000022
        Me.GroupBox1.TabStop = False
        '
        'lblNotes1
        '
        Me.lblNotes1.AutoSize = True
        Me.lblNotes1.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes1.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes1.Name = "lblNotes1"
        Me.lblNotes1.Size = New System.Drawing.Size(47, 18)
        Me.lblNotes1.TabIndex = 2
        Me.lblNotes1.Text = "Label1"
        '
        'img1
        '
        Me.img1.Location = New System.Drawing.Point(151, 10)
        Me.img1.Name = "img1"
        Me.img1.Size = New System.Drawing.Size(92, 78)
        Me.img1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img1.TabIndex = 1
        Me.img1.TabStop = False
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(6, 91)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(270, 26)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "Playstation 3 Extreme Edition"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(114, 1)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(151, 13)
        Me.Label20.TabIndex = 1000032
        Me.Label20.Text = "This Christmas list created with"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(114, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(155, 13)
        Me.Label21.TabIndex = 1000033
        Me.Label21.Text = "123 Easy Christmas List Creator"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(114, 27)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(241, 13)
        Me.Label22.TabIndex = 1000034
        Me.Label22.Text = "You can make a Christmas list like this by going to"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(114, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(165, 13)
        Me.Label23.TabIndex = 1000035
        Me.Label23.Text = "www.christmaslist.example"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblNotes3)
        Me.GroupBox2.Controls.Add(Me.img3)
        Me.GroupBox2.Controls.Add(Me.lbl3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 209)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox2.TabIndex = 1000036
        Me.GroupBox2.TabStop = False
        '
        'lblNotes3
        '
        Me.lblNotes3.AutoSize = True
        Me.lblNotes3.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes3.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes3.Name = "lblNotes3"
        Me.lblNotes3.Size = New System.Drawing.Size(67, 18)
        Me.lblNotes3.TabIndex = 2
        Me.lblNotes3.Text = "lblNotes3"
        '
        'img3
        '
        Me.img3.Location = New System.Drawing.Point(151, 10)
        Me.img3.Name = "img3"
        Me.img3.Size = New System.Drawing.Size(92, 78)
        Me.img3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img3.TabIndex = 1
        Me.img3.TabStop = False
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Location = New System.Drawing.Point(6, 91)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(270, 26)
        Me.lbl3.TabIndex = 0
        Me.lbl3.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblNotes5)
        Me.GroupBox3.Controls.Add(Me.img5)
        Me.GroupBox3.Controls.Add(Me.lbl5)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 351)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox3.TabIndex = 1000037
        Me.GroupBox3.TabStop = False
        '
        'lblNotes5
        '
        Me.lblNotes5.AutoSize = True
        Me.lblNotes5.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes5.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes5.Name = "lblNotes5"
        Me.lblNotes5.Size = New System.Drawing.Size(47, 18)
        Me.lblNotes5.TabIndex = 2
        Me.lblNotes5.Text = "Label1"
        '
        'img5
        '
        Me.img5.Location = New System.Drawing.Point(151, 10)
        Me.img5.Name = "img5"
        Me.img5.Size = New System.Drawing.Size(92, 78)
        Me.img5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img5.TabIndex = 1
        Me.img5.TabStop = False
        '
        'lbl5
        '
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.Location = New System.Drawing.Point(6, 91)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(270, 26)
        Me.lbl5.TabIndex = 0
        Me.lbl5.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblNotes7)
        Me.GroupBox4.Controls.Add(Me.img7)
        Me.GroupBox4.Controls.Add(Me.lbl7)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 493)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox4.TabIndex = 1000038
        Me.GroupBox4.TabStop = False
        '
        'lblNotes7
        '
        Me.lblNotes7.AutoSize = True
        Me.lblNotes7.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes7.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes7.Name = "lblNotes7"
        Me.lblNotes7.Size = New System.Drawing.Size(47, 18)
        Me.lblNotes7.TabIndex = 2
        Me.lblNotes7.Text = "Label1"
        '
        'img7
        '
        Me.img7.Location = New System.Drawing.Point(151, 10)
        Me.img7.Name = "img7"
        Me.img7.Size = New System.Drawing.Size(92, 78)
        Me.img7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img7.TabIndex = 1
        Me.img7.TabStop = False
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl7.Location = New System.Drawing.Point(6, 91)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(270, 26)
        Me.lbl7.TabIndex = 0
        Me.lbl7.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblNotes9)
        Me.GroupBox5.Controls.Add(Me.img9)
        Me.GroupBox5.Controls.Add(Me.lbl9)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 637)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox5.TabIndex = 1000039
        Me.GroupBox5.TabStop = False
        '
        'lblNotes9
        '
        Me.lblNotes9.AutoSize = True
        Me.lblNotes9.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes9.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes9.Name = "lblNotes9"
        Me.lblNotes9.Size = New System.Drawing.Size(47, 18)
        Me.lblNotes9.TabIndex = 2
        Me.lblNotes9.Text = "Label1"
        '
        'img9
        '
        Me.img9.Location = New System.Drawing.Point(151, 10)
        Me.img9.Name = "img9"
        Me.img9.Size = New System.Drawing.Size(92, 78)
        Me.img9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img9.TabIndex = 1
        Me.img9.TabStop = False
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl9.Location = New System.Drawing.Point(6, 91)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(270, 26)
        Me.lbl9.TabIndex = 0
        Me.lbl9.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblNotes10)
        Me.GroupBox6.Controls.Add(Me.img10)
        Me.GroupBox6.Controls.Add(Me.lbl10)
        Me.GroupBox6.Location = New System.Drawing.Point(430, 638)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox6.TabIndex = 1000044
        Me.GroupBox6.TabStop = False
        '
        'lblNotes10
        '
        Me.lblNotes10.AutoSize = True
        Me.lblNotes10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes10.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes10.Name = "lblNotes10"
        Me.lblNotes10.Size = New System.Drawing.Size(47, 18)
        Me.lblNotes10.TabIndex = 2
        Me.lblNotes10.Text = "Label1"
        '
        'img10
        '
        Me.img10.Location = New System.Drawing.Point(151, 10)
        Me.img10.Name = "img10"
        Me.img10.Size = New System.Drawing.Size(92, 78)
        Me.img10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img10.TabIndex = 1
        Me.img10.TabStop = False
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl10.Location = New System.Drawing.Point(6, 91)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(270, 26)
        Me.lbl10.TabIndex = 0
        Me.lbl10.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblNotes8)
        Me.GroupBox7.Controls.Add(Me.img8)
        Me.GroupBox7.Controls.Add(Me.lbl8)
        Me.GroupBox7.Location = New System.Drawing.Point(430, 494)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox7.TabIndex = 1000043
        Me.GroupBox7.TabStop = False
        '
        'lblNotes8
        '
        Me.lblNotes8.AutoSize = True
        Me.lblNotes8.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes8.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes8.Name = "lblNotes8"
        Me.lblNotes8.Size = New System.Drawing.Size(47, 18)
        Me.lblNotes8.TabIndex = 2
        Me.lblNotes8.Text = "Label1"
        '
        'img8
        '
        Me.img8.Location = New System.Drawing.Point(151, 10)
        Me.img8.Name = "img8"
        Me.img8.Size = New System.Drawing.Size(92, 78)
        Me.img8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img8.TabIndex = 1
        Me.img8.TabStop = False
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl8.Location = New System.Drawing.Point(6, 91)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(270, 26)
        Me.lbl8.TabIndex = 0
        Me.lbl8.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lblNotes6)
        Me.GroupBox8.Controls.Add(Me.img6)
        Me.GroupBox8.Controls.Add(Me.lbl6)
        Me.GroupBox8.Location = New System.Drawing.Point(430, 352)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox8.TabIndex = 1000042
        Me.GroupBox8.TabStop = False
        '
        'lblNotes6
        '
        Me.lblNotes6.AutoSize = True
        Me.lblNotes6.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes6.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes6.Name = "lblNotes6"
        Me.lblNotes6.Size = New System.Drawing.Size(47, 18)
        Me.lblNotes6.TabIndex = 2
        Me.lblNotes6.Text = "Label1"
        '
        'img6
        '
        Me.img6.Location = New System.Drawing.Point(151, 10)
        Me.img6.Name = "img6"
        Me.img6.Size = New System.Drawing.Size(92, 78)
        Me.img6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img6.TabIndex = 1
        Me.img6.TabStop = False
        '
        'lbl6
        '
        Me.lbl6.AutoSize = True
        Me.lbl6.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl6.Location = New System.Drawing.Point(6, 91)
        Me.lbl6.Name = "lbl6"
        Me.lbl6.Size = New System.Drawing.Size(270, 26)
        Me.lbl6.TabIndex = 0
        Me.lbl6.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lblNotes4)
        Me.GroupBox9.Controls.Add(Me.img4)
        Me.GroupBox9.Controls.Add(Me.lbl4)
        Me.GroupBox9.Location = New System.Drawing.Point(430, 210)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox9.TabIndex = 1000041
        Me.GroupBox9.TabStop = False
        '
        'lblNotes4
        '
        Me.lblNotes4.AutoSize = True
        Me.lblNotes4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes4.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes4.Name = "lblNotes4"
        Me.lblNotes4.Size = New System.Drawing.Size(67, 18)
        Me.lblNotes4.TabIndex = 2
        Me.lblNotes4.Text = "lblNotes4"
        '
        'img4
        '
        Me.img4.Location = New System.Drawing.Point(151, 10)
        Me.img4.Name = "img4"
        Me.img4.Size = New System.Drawing.Size(92, 78)
        Me.img4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img4.TabIndex = 1
        Me.img4.TabStop = False
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Location = New System.Drawing.Point(6, 91)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(270, 26)
        Me.lbl4.TabIndex = 0
        Me.lbl4.Text = "Playstation 3 Extreme Edition"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.lblNotes2)
        Me.GroupBox10.Controls.Add(Me.img2)
        Me.GroupBox10.Controls.Add(Me.lbl2)
        Me.GroupBox10.Location = New System.Drawing.Point(430, 67)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(381, 136)
        Me.GroupBox10.TabIndex = 1000040
        Me.GroupBox10.TabStop = False
        '
        'lblNotes2
        '
        Me.lblNotes2.AutoSize = True
        Me.lblNotes2.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotes2.Location = New System.Drawing.Point(8, 117)
        Me.lblNotes2.Name = "lblNotes2"
        Me.lblNotes2.Size = New System.Drawing.Size(67, 18)
        Me.lblNotes2.TabIndex = 2
        Me.lblNotes2.Text = "lblNotes2"
        '
        'img2
        '
        Me.img2.Location = New System.Drawing.Point(151, 10)
        Me.img2.Name = "img2"
        Me.img2.Size = New System.Drawing.Size(92, 78)
        Me.img2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.img2.TabIndex = 1
        Me.img2.TabStop = False
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Location = New System.Drawing.Point(6, 91)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(270, 26)
        Me.lbl2.TabIndex = 0
        Me.lbl2.Text = "Playstation 3 Extreme Edition"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(485, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1000045
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(823, 780)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "print"
        Me.Text = "print"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.img1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.img3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.img5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.img7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.img9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.img10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.img8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.img6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.img4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.img2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintForm As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes1 As System.Windows.Forms.Label
    Friend WithEvents img1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes10 As System.Windows.Forms.Label
    Friend WithEvents img10 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes8 As System.Windows.Forms.Label
    Friend WithEvents img8 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes6 As System.Windows.Forms.Label
    Friend WithEvents img6 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes4 As System.Windows.Forms.Label
    Friend WithEvents img4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes2 As System.Windows.Forms.Label
    Friend WithEvents img2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes9 As System.Windows.Forms.Label
    Friend WithEvents img9 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes7 As System.Windows.Forms.Label
    Friend WithEvents img7 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes5 As System.Windows.Forms.Label
    Friend WithEvents img5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotes3 As System.Windows.Forms.Label
    Friend WithEvents img3 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
