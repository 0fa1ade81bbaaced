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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnNew = New System.Windows.Forms.PictureBox()
        Me.btnSave = New System.Windows.Forms.PictureBox()
        Me.btnOpen = New System.Windows.Forms.PictureBox()
        Me.btnPrint = New System.Windows.Forms.PictureBox()
        Me.btnShare = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.btnColour = New System.Windows.Forms.Button()
        Me.txtColour = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtNotes3 = New System.Windows.Forms.TextBox()
        Me.btnBrowse3 = New System.Windows.Forms.Button()
        Me.txtPicture3 = New System.Windows.Forms.TextBox()
        Me.txtItem3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtNotes5 = New System.Windows.Forms.TextBox()
        Me.btnBrowse5 = New System.Windows.Forms.Button()
        Me.txtPicture5 = New System.Windows.Forms.TextBox()
        Me.txtItem5 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtNotes7 = New System.Windows.Forms.TextBox()
        Me.btnBrowse7 = New System.Windows.Forms.Button()
        Me.txtPicture7 = New System.Windows.Forms.TextBox()
        Me.txtItem7 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtNotes9 = New System.Windows.Forms.TextBox()
        Me.btnBrowse9 = New System.Windows.Forms.Button()
        Me.txtPicture9 = New System.Windows.Forms.TextBox()
        Me.txtItem9 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtNotes1 = New System.Windows.Forms.TextBox()
        Me.btnBrowse1 = New System.Windows.Forms.Button()
        Me.txtPicture1 = New System.Windows.Forms.TextBox()
        Me.txtItem1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtNotes2 = New System.Windows.Forms.TextBox()
        Me.btnBrowse2 = New System.Windows.Forms.Button()
        Me.txtPicture2 = New System.Windows.Forms.TextBox()
        Me.txtItem2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtNotes10 = New System.Windows.Forms.TextBox()
        Me.btnBrowse10 = New System.Windows.Forms.Button()
        Me.txtPicture10 = New System.Windows.Forms.TextBox()
        Me.txtItem10 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txtNotes8 = New System.Windows.Forms.TextBox()
        Me.btnBrowse8 = New System.Windows.Forms.Button()
        Me.txtPicture8 = New System.Windows.Forms.TextBox()
        Me.txtItem8 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtNotes6 = New System.Windows.Forms.TextBox()
        Me.btnBrowse6 = New System.Windows.Forms.Button()
        Me.txtPicture6 = New System.Windows.Forms.TextBox()
        Me.txtItem6 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.txtNotes4 = New System.Windows.Forms.TextBox()
        Me.btnBrowse4 = New System.Windows.Forms.Button()
        Me.txtPicture4 = New System.Windows.Forms.TextBox()
        Me.txtItem4 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.btnNew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnShare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Red
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNew)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSave)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnOpen)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnPrint)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnShare)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(2, 39)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(661, 60)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'btnNew
        '
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.Location = New System.Drawing.Point(3, 3)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(116, 54)
        Me.btnNew.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnNew.TabIndex = 3
        Me.btnNew.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(125, 3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(116, 54)
        Me.btnSave.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnSave.TabIndex = 6
        Me.btnSave.TabStop = False
        '
        'btnOpen
        '
        Me.btnOpen.Image = CType(resources.GetObject("btnOpen.Image"), System.Drawing.Image)
        Me.btnOpen.Location = New System.Drawing.Point(247, 3)
        Me.btnOpen.Name = "btnOpen"
        Me.btnOpen.Size = New System.Drawing.Size(116, 54)
        Me.btnOpen.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnOpen.TabIndex = 5
        Me.btnOpen.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.Image = CType(resources.GetObject("btnPrint.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(369, 3)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(116, 54)
        Me.btnPrint.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.TabStop = False
        '
        'btnShare
        '
        Me.btnShare.Image = CType(resources.GetObject("btnShare.Image"), System.Drawing.Image)
        Me.btnShare.Location = New System.Drawing.Point(491, 3)
        Me.btnShare.Name = "btnShare"
        Me.btnShare.Size = New System.Drawing.Size(116, 54)
        Me.btnShare.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.btnShare.TabIndex = 3
        Me.btnShare.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(249, 102)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(174, 112)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 3
        Me.PictureBox6.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = resources.GetString("OpenFileDialog1.Filter")
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "*.clst"
        Me.SaveFileDialog1.Filter = "Christmas List|*.clst"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.Color = System.Drawing.Color.Lime
        Me.ColorDialog1.SolidColorOnly = True
        '
        'btnColour
        '
        Me.btnColour.BackgroundImage = CType(resources.GetObject("btnColour.BackgroundImage"), System.Drawing.Image)
        Me.btnColour.Font = New System.Drawing.Font("Wide Latin", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnColour.Location = New System.Drawing.Point(493, 382)
        Me.btnColour.Name = "btnColour"
        Me.btnColour.Size = New System.Drawing.Size(112, 54)
        Me.btnColour.TabIndex = 4
        Me.btnColour.Text = "Color"
        Me.btnColour.UseVisualStyleBackColor = True
        '
        'txtColour
        '
        Me.txtColour.BackColor = System.Drawing.Color.Lime
        Me.txtColour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtColour.Font = New System.Drawing.Font("Mistral", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColour.ForeColor = System.Drawing.Color.Red
        Me.txtColour.Location = New System.Drawing.Point(417, 517)
        Me.txtColour.Multiline = True
        Me.txtColour.Name = "txtColour"
        Me.txtColour.ReadOnly = True
        Me.txtColour.Size = New System.Drawing.Size(239, 61)
        Me.txtColour.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.BackgroundImage = CType(resources.GetObject("Button1.BackgroundImage"), System.Drawing.Image)
        Me.Button1.Font = New System.Drawing.Font("Wide Latin", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(493, 442)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 54)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Font"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FontDialog1
        '
        Me.FontDialog1.AllowVerticalFonts = False
        Me.FontDialog1.ShowColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(536, 501)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Preview"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(429, 345)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Your name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(493, 342)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(163, 20)
        Me.txtName.TabIndex = 9
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtNotes3)
        Me.GroupBox2.Controls.Add(Me.btnBrowse3)
        Me.GroupBox2.Controls.Add(Me.txtPicture3)
        Me.GroupBox2.Controls.Add(Me.txtItem3)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 322)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Item3"
        '
        'txtNotes3
        '
        Me.txtNotes3.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes3.MaxLength = 45
        Me.txtNotes3.Name = "txtNotes3"
        Me.txtNotes3.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes3.TabIndex = 11
        '
        'btnBrowse3
        '
        Me.btnBrowse3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse3.Image = CType(resources.GetObject("btnBrowse3.Image"), System.Drawing.Image)
        Me.btnBrowse3.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse3.Name = "btnBrowse3"
        Me.btnBrowse3.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse3.TabIndex = 11
        Me.btnBrowse3.Text = "Browse"
        Me.btnBrowse3.UseVisualStyleBackColor = True
        '
        'txtPicture3
        '
        Me.txtPicture3.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture3.Name = "txtPicture3"
        Me.txtPicture3.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture3.TabIndex = 11
        '
        'txtItem3
        '
        Me.txtItem3.Location = New System.Drawing.Point(43, 17)
        Me.txtItem3.MaxLength = 30
        Me.txtItem3.Name = "txtItem3"
        Me.txtItem3.Size = New System.Drawing.Size(154, 20)
        Me.txtItem3.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(0, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Notes"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(0, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Picture"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(0, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Item"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtNotes5)
        Me.GroupBox3.Controls.Add(Me.btnBrowse5)
        Me.GroupBox3.Controls.Add(Me.txtPicture5)
        Me.GroupBox3.Controls.Add(Me.txtItem5)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 428)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Item5"
        '
        'txtNotes5
        '
        Me.txtNotes5.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes5.MaxLength = 45
        Me.txtNotes5.Name = "txtNotes5"
        Me.txtNotes5.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes5.TabIndex = 11
        '
        'btnBrowse5
        '
        Me.btnBrowse5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse5.Image = CType(resources.GetObject("btnBrowse5.Image"), System.Drawing.Image)
        Me.btnBrowse5.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse5.Name = "btnBrowse5"
        Me.btnBrowse5.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse5.TabIndex = 11
        Me.btnBrowse5.Text = "Browse"
        Me.btnBrowse5.UseVisualStyleBackColor = True
        '
        'txtPicture5
        '
        Me.txtPicture5.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture5.Name = "txtPicture5"
        Me.txtPicture5.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture5.TabIndex = 11
        '
        'txtItem5
        '
        Me.txtItem5.Location = New System.Drawing.Point(43, 17)
        Me.txtItem5.MaxLength = 30
        Me.txtItem5.Name = "txtItem5"
        Me.txtItem5.Size = New System.Drawing.Size(154, 20)
        Me.txtItem5.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(0, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Notes"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(0, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Picture"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(0, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Item"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtNotes7)
        Me.GroupBox4.Controls.Add(Me.btnBrowse7)
        Me.GroupBox4.Controls.Add(Me.txtPicture7)
        Me.GroupBox4.Controls.Add(Me.txtItem7)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 534)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Item7"
        '
        'txtNotes7
        '
        Me.txtNotes7.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes7.MaxLength = 45
        Me.txtNotes7.Name = "txtNotes7"
        Me.txtNotes7.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes7.TabIndex = 11
        '
        'btnBrowse7
        '
        Me.btnBrowse7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse7.Image = CType(resources.GetObject("btnBrowse7.Image"), System.Drawing.Image)
        Me.btnBrowse7.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse7.Name = "btnBrowse7"
        Me.btnBrowse7.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse7.TabIndex = 11
        Me.btnBrowse7.Text = "Browse"
        Me.btnBrowse7.UseVisualStyleBackColor = True
        '
        'txtPicture7
        '
        Me.txtPicture7.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture7.Name = "txtPicture7"
        Me.txtPicture7.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture7.TabIndex = 11
        '
        'txtItem7
        '
        Me.txtItem7.Location = New System.Drawing.Point(43, 17)
        Me.txtItem7.MaxLength = 30
        Me.txtItem7.Name = "txtItem7"
        Me.txtItem7.Size = New System.Drawing.Size(154, 20)
        Me.txtItem7.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(0, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Notes"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(0, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Picture"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(0, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(27, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Item"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtNotes9)
        Me.GroupBox5.Controls.Add(Me.btnBrowse9)
        Me.GroupBox5.Controls.Add(Me.txtPicture9)
        Me.GroupBox5.Controls.Add(Me.txtItem9)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Location = New System.Drawing.Point(5, 640)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Item9"
        '
        'txtNotes9
        '
        Me.txtNotes9.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes9.MaxLength = 45
        Me.txtNotes9.Name = "txtNotes9"
        Me.txtNotes9.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes9.TabIndex = 11
        '
        'btnBrowse9
        '
        Me.btnBrowse9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse9.Image = CType(resources.GetObject("btnBrowse9.Image"), System.Drawing.Image)
        Me.btnBrowse9.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse9.Name = "btnBrowse9"
        Me.btnBrowse9.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse9.TabIndex = 11
        Me.btnBrowse9.Text = "Browse"
        Me.btnBrowse9.UseVisualStyleBackColor = True
        '
        'txtPicture9
        '
        Me.txtPicture9.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture9.Name = "txtPicture9"
        Me.txtPicture9.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture9.TabIndex = 11
        '
        'txtItem9
        '
        Me.txtItem9.Location = New System.Drawing.Point(43, 17)
        Me.txtItem9.MaxLength = 30
        Me.txtItem9.Name = "txtItem9"
        Me.txtItem9.Size = New System.Drawing.Size(154, 20)
        Me.txtItem9.TabIndex = 11
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(0, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(35, 13)
        Me.Label15.TabIndex = 11
        Me.Label15.Text = "Notes"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(0, 46)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Picture"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(0, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(27, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Item"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtNotes1)
        Me.GroupBox1.Controls.Add(Me.btnBrowse1)
        Me.GroupBox1.Controls.Add(Me.txtPicture1)
        Me.GroupBox1.Controls.Add(Me.txtItem1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 216)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Item1"
        '
        'txtNotes1
        '
        Me.txtNotes1.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes1.MaxLength = 45
        Me.txtNotes1.Name = "txtNotes1"
        Me.txtNotes1.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes1.TabIndex = 11
        '
        'btnBrowse1
        '
        Me.btnBrowse1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse1.Image = CType(resources.GetObject("btnBrowse1.Image"), System.Drawing.Image)
        Me.btnBrowse1.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse1.Name = "btnBrowse1"
        Me.btnBrowse1.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse1.TabIndex = 11
        Me.btnBrowse1.Text = "Browse"
        Me.btnBrowse1.UseVisualStyleBackColor = True
        '
        'txtPicture1
        '
        Me.txtPicture1.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture1.Name = "txtPicture1"
        Me.txtPicture1.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture1.TabIndex = 11
        '
        'txtItem1
        '
        Me.txtItem1.Location = New System.Drawing.Point(43, 17)
        Me.txtItem1.MaxLength = 30
        Me.txtItem1.Name = "txtItem1"
        Me.txtItem1.Size = New System.Drawing.Size(154, 20)
        Me.txtItem1.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(0, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Notes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(0, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Picture"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(0, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Item"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtNotes2)
        Me.GroupBox6.Controls.Add(Me.btnBrowse2)
        Me.GroupBox6.Controls.Add(Me.txtPicture2)
        Me.GroupBox6.Controls.Add(Me.txtItem2)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Location = New System.Drawing.Point(214, 216)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox6.TabIndex = 20
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Item2"
        '
        'txtNotes2
        '
        Me.txtNotes2.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes2.MaxLength = 45
        Me.txtNotes2.Name = "txtNotes2"
        Me.txtNotes2.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes2.TabIndex = 11
        '
        'btnBrowse2
        '
        Me.btnBrowse2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse2.Image = CType(resources.GetObject("btnBrowse2.Image"), System.Drawing.Image)
        Me.btnBrowse2.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse2.Name = "btnBrowse2"
        Me.btnBrowse2.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse2.TabIndex = 11
        Me.btnBrowse2.Text = "Browse"
        Me.btnBrowse2.UseVisualStyleBackColor = True
        '
        'txtPicture2
        '
        Me.txtPicture2.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture2.Name = "txtPicture2"
        Me.txtPicture2.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture2.TabIndex = 11
        '
        'txtItem2
        '
        Me.txtItem2.Location = New System.Drawing.Point(43, 17)
        Me.txtItem2.MaxLength = 30
        Me.txtItem2.Name = "txtItem2"
        Me.txtItem2.Size = New System.Drawing.Size(154, 20)
        Me.txtItem2.TabIndex = 11
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(0, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(35, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Notes"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(0, 46)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Picture"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(0, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(27, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Item"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtNotes10)
        Me.GroupBox7.Controls.Add(Me.btnBrowse10)
        Me.GroupBox7.Controls.Add(Me.txtPicture10)
        Me.GroupBox7.Controls.Add(Me.txtItem10)
        Me.GroupBox7.Controls.Add(Me.Label21)
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Location = New System.Drawing.Point(214, 640)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Item10"
        '
        'txtNotes10
        '
        Me.txtNotes10.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes10.MaxLength = 45
        Me.txtNotes10.Name = "txtNotes10"
        Me.txtNotes10.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes10.TabIndex = 11
        '
        'btnBrowse10
        '
        Me.btnBrowse10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse10.Image = CType(resources.GetObject("btnBrowse10.Image"), System.Drawing.Image)
        Me.btnBrowse10.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse10.Name = "btnBrowse10"
        Me.btnBrowse10.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse10.TabIndex = 11
        Me.btnBrowse10.Text = "Browse"
        Me.btnBrowse10.UseVisualStyleBackColor = True
        '
        'txtPicture10
        '
        Me.txtPicture10.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture10.Name = "txtPicture10"
        Me.txtPicture10.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture10.TabIndex = 11
        '
        'txtItem10
        '
        Me.txtItem10.Location = New System.Drawing.Point(43, 17)
        Me.txtItem10.MaxLength = 30
        Me.txtItem10.Name = "txtItem10"
        Me.txtItem10.Size = New System.Drawing.Size(154, 20)
        Me.txtItem10.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(0, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Notes"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(0, 46)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Picture"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(0, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(27, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Item"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtNotes8)
        Me.GroupBox8.Controls.Add(Me.btnBrowse8)
        Me.GroupBox8.Controls.Add(Me.txtPicture8)
        Me.GroupBox8.Controls.Add(Me.txtItem8)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Location = New System.Drawing.Point(214, 534)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox8.TabIndex = 18
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Item8"
        '
        'txtNotes8
        '
        Me.txtNotes8.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes8.MaxLength = 45
        Me.txtNotes8.Name = "txtNotes8"
        Me.txtNotes8.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes8.TabIndex = 11
        '
        'btnBrowse8
        '
        Me.btnBrowse8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse8.Image = CType(resources.GetObject("btnBrowse8.Image"), System.Drawing.Image)
        Me.btnBrowse8.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse8.Name = "btnBrowse8"
        Me.btnBrowse8.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse8.TabIndex = 11
        Me.btnBrowse8.Text = "Browse"
        Me.btnBrowse8.UseVisualStyleBackColor = True
        '
        'txtPicture8
        '
        Me.txtPicture8.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture8.Name = "txtPicture8"
        Me.txtPicture8.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture8.TabIndex = 11
        '
        'txtItem8
        '
        Me.txtItem8.Location = New System.Drawing.Point(43, 17)
        Me.txtItem8.MaxLength = 30
        Me.txtItem8.Name = "txtItem8"
        Me.txtItem8.Size = New System.Drawing.Size(154, 20)
        Me.txtItem8.TabIndex = 11
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(0, 69)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(35, 13)
        Me.Label24.TabIndex = 11
        Me.Label24.Text = "Notes"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(0, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Picture"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(0, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 13)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Item"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtNotes6)
        Me.GroupBox9.Controls.Add(Me.btnBrowse6)
        Me.GroupBox9.Controls.Add(Me.txtPicture6)
        Me.GroupBox9.Controls.Add(Me.txtItem6)
        Me.GroupBox9.Controls.Add(Me.Label27)
        Me.GroupBox9.Controls.Add(Me.Label28)
        Me.GroupBox9.Controls.Add(Me.Label29)
        Me.GroupBox9.Location = New System.Drawing.Point(214, 428)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox9.TabIndex = 17
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Item6"
        '
        'txtNotes6
        '
        Me.txtNotes6.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes6.MaxLength = 45
        Me.txtNotes6.Name = "txtNotes6"
        Me.txtNotes6.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes6.TabIndex = 11
        '
        'btnBrowse6
        '
        Me.btnBrowse6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse6.Image = CType(resources.GetObject("btnBrowse6.Image"), System.Drawing.Image)
        Me.btnBrowse6.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse6.Name = "btnBrowse6"
        Me.btnBrowse6.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse6.TabIndex = 11
        Me.btnBrowse6.Text = "Browse"
        Me.btnBrowse6.UseVisualStyleBackColor = True
        '
        'txtPicture6
        '
        Me.txtPicture6.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture6.Name = "txtPicture6"
        Me.txtPicture6.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture6.TabIndex = 11
        '
        'txtItem6
        '
        Me.txtItem6.Location = New System.Drawing.Point(43, 17)
        Me.txtItem6.MaxLength = 30
        Me.txtItem6.Name = "txtItem6"
        Me.txtItem6.Size = New System.Drawing.Size(154, 20)
        Me.txtItem6.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(0, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 13)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "Notes"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(0, 46)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "Picture"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(0, 20)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(27, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Item"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtNotes4)
        Me.GroupBox10.Controls.Add(Me.btnBrowse4)
        Me.GroupBox10.Controls.Add(Me.txtPicture4)
        Me.GroupBox10.Controls.Add(Me.txtItem4)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.Label32)
        Me.GroupBox10.Location = New System.Drawing.Point(214, 322)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(203, 100)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Item4"
        '
        'txtNotes4
        '
        Me.txtNotes4.Location = New System.Drawing.Point(43, 69)
        Me.txtNotes4.MaxLength = 45
        Me.txtNotes4.Name = "txtNotes4"
        Me.txtNotes4.Size = New System.Drawing.Size(154, 20)
        Me.txtNotes4.TabIndex = 11
        '
        'btnBrowse4
        '
        Me.btnBrowse4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnBrowse4.Image = CType(resources.GetObject("btnBrowse4.Image"), System.Drawing.Image)
        Me.btnBrowse4.Location = New System.Drawing.Point(149, 37)
        Me.btnBrowse4.Name = "btnBrowse4"
        Me.btnBrowse4.Size = New System.Drawing.Size(51, 31)
        Me.btnBrowse4.TabIndex = 11
        Me.btnBrowse4.Text = "Browse"
        Me.btnBrowse4.UseVisualStyleBackColor = True
        '
        'txtPicture4
        '
        Me.txtPicture4.Location = New System.Drawing.Point(43, 43)
        Me.txtPicture4.Name = "txtPicture4"
        Me.txtPicture4.Size = New System.Drawing.Size(100, 20)
        Me.txtPicture4.TabIndex = 11
        '
        'txtItem4
        '
        Me.txtItem4.Location = New System.Drawing.Point(43, 17)
        Me.txtItem4.MaxLength = 30
        Me.txtItem4.Name = "txtItem4"
        Me.txtItem4.Size = New System.Drawing.Size(154, 20)
        Me.txtItem4.TabIndex = 11
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(0, 69)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(35, 13)
        Me.Label30.TabIndex = 11
        Me.Label30.Text = "Notes"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(0, 46)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Picture"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(0, 20)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(27, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Item"
        '
        'btnAbout
        '
        Me.btnAbout.BackgroundImage = CType(resources.GetObject("btnAbout.BackgroundImage"), System.Drawing.Image)
        Me.btnAbout.Font = New System.Drawing.Font("Wide Latin", 12.0!)
        Me.btnAbout.Location = New System.Drawing.Point(506, 611)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(99, 49)
        Me.btnAbout.TabIndex = 21
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Location = New System.Drawing.Point(2, -1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(657, 44)
        Me.Panel1.TabIndex = 22
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(41, 8)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(229, 18)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "123 Easy Christmas List Creator 2.0"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 25
        Me.PictureBox4.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(604, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(44, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(577, -2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(27, 18)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(550, -2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(27, 18)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 24
        Me.PictureBox3.TabStop = False
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "Christmas list|*.clst;*.CLST"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LimeGreen
        Me.ClientSize = New System.Drawing.Size(659, 742)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtColour)
        Me.Controls.Add(Me.btnColour)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "123 Easy Christmas List Creator 2.0"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.btnNew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSave, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOpen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnPrint, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnShare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnNew As System.Windows.Forms.PictureBox
    Friend WithEvents btnSave As System.Windows.Forms.PictureBox
    Friend WithEvents btnOpen As System.Windows.Forms.PictureBox
    Friend WithEvents btnPrint As System.Windows.Forms.PictureBox
    Friend WithEvents btnShare As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents btnColour As System.Windows.Forms.Button
    Friend WithEvents txtColour As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes3 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse3 As System.Windows.Forms.Button
    Friend WithEvents txtPicture3 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes5 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse5 As System.Windows.Forms.Button
    Friend WithEvents txtPicture5 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes7 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse7 As System.Windows.Forms.Button
    Friend WithEvents txtPicture7 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem7 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes9 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse9 As System.Windows.Forms.Button
    Friend WithEvents txtPicture9 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem9 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse1 As System.Windows.Forms.Button
    Friend WithEvents txtPicture1 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes2 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse2 As System.Windows.Forms.Button
    Friend WithEvents txtPicture2 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem2 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes10 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse10 As System.Windows.Forms.Button
    Friend WithEvents txtPicture10 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem10 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes8 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse8 As System.Windows.Forms.Button
    Friend WithEvents txtPicture8 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem8 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes6 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse6 As System.Windows.Forms.Button
    Friend WithEvents txtPicture6 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem6 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes4 As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse4 As System.Windows.Forms.Button
    Friend WithEvents txtPicture4 As System.Windows.Forms.TextBox
    Friend WithEvents txtItem4 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog


End Class
