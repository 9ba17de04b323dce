Namespace Valrador
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.cmdActivate = New System.Windows.Forms.Button()
        Me.lblMsg = New System.Windows.Forms.TextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.ChkSavePassword = New System.Windows.Forms.CheckBox()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.lblYearCode = New System.Windows.Forms.Label()
        Me.lblSoftCode = New System.Windows.Forms.Label()
        Me.dtpToday = New System.Windows.Forms.DateTimePicker()
        Me.txtYearCode = New System.Windows.Forms.TextBox()
        Me.txtSoftCode = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.dtpVDate = New System.Windows.Forms.DateTimePicker()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.lblToday = New System.Windows.Forms.Label()
        Me.lblLoginWindows = New System.Windows.Forms.Label()
        Me.lblLockingDate = New System.Windows.Forms.Label()
        Me.lblCode = New System.Windows.Forms.Label()
        Me.cmdRegisteredNow = New System.Windows.Forms.Button()
        Me.cmdGenerateProductKey = New System.Windows.Forms.Button()
        Me.lblForgotPassword = New System.Windows.Forms.Label()
        Me.dtpOPDate = New System.Windows.Forms.DateTimePicker()
        Me.lblOpdate = New System.Windows.Forms.Label()
        Me.Picture25December = New System.Windows.Forms.PictureBox()
        Me.PictureChathPuja = New System.Windows.Forms.PictureBox()
        Me.PictureVijyaDasmi = New System.Windows.Forms.PictureBox()
        Me.PictureBakrid = New System.Windows.Forms.PictureBox()
        Me.PictureKrishnaJanmastmi = New System.Windows.Forms.PictureBox()
        Me.PictureGandhiJayanti = New System.Windows.Forms.PictureBox()
        Me.PictureNavratri = New System.Windows.Forms.PictureBox()
        Me.PictureVishkarmaPuja = New System.Windows.Forms.PictureBox()
        Me.PictureDiwali = New System.Windows.Forms.PictureBox()
        Me.Picture15August = New System.Windows.Forms.PictureBox()
        Me.cmdLogin = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        CType(Me.Picture25December, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureChathPuja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureVijyaDasmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBakrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureKrishnaJanmastmi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureGandhiJayanti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureNavratri, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureVishkarmaPuja, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureDiwali, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture15August, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.cmdActivate)
        Me.Panel1.Controls.Add(Me.lblMsg)
        Me.Panel1.Location = New System.Drawing.Point(-2, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(748, 358)
        Me.Panel1.TabIndex = 506
        Me.Panel1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(143, 316)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(492, 19)
        Me.TextBox2.TabIndex = 800
        Me.TextBox2.Text = "www.softwarehelp.example"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.SteelBlue
        Me.TextBox1.Location = New System.Drawing.Point(143, 266)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(492, 23)
        Me.TextBox1.TabIndex = 799
        Me.TextBox1.Text = "Any Help?  Call : 1800-000-000000 (9AM - 6PM)"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdActivate
        '
        Me.cmdActivate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdActivate.Location = New System.Drawing.Point(292, 175)
        Me.cmdActivate.Name = "cmdActivate"
        Me.cmdActivate.Size = New System.Drawing.Size(149, 69)
        Me.cmdActivate.TabIndex = 796
        Me.cmdActivate.Text = "Activate"
        Me.cmdActivate.UseVisualStyleBackColor = True
        Me.cmdActivate.Visible = False
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMsg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblMsg.Font = New System.Drawing.Font("Calisto MT", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.Red
        Me.lblMsg.Location = New System.Drawing.Point(129, 83)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.ReadOnly = True
        Me.lblMsg.Size = New System.Drawing.Size(492, 48)
        Me.lblMsg.TabIndex = 558
        Me.lblMsg.Text = "Software Expired!"
        Me.lblMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUserName.Location = New System.Drawing.Point(197, 270)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(88, 17)
        Me.lblUserName.TabIndex = 510
        Me.lblUserName.Text = "User Name"
        '
        'txtPassword
        '
        Me.txtPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPassword.Location = New System.Drawing.Point(285, 294)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(300, 23)
        Me.txtPassword.TabIndex = 501
        Me.txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'ChkSavePassword
        '
        Me.ChkSavePassword.AutoSize = True
        Me.ChkSavePassword.BackColor = System.Drawing.Color.Transparent
        Me.ChkSavePassword.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ChkSavePassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSavePassword.ForeColor = System.Drawing.Color.White
        Me.ChkSavePassword.Location = New System.Drawing.Point(285, 323)
        Me.ChkSavePassword.Name = "ChkSavePassword"
        Me.ChkSavePassword.Size = New System.Drawing.Size(110, 19)
        Me.ChkSavePassword.TabIndex = 505
        Me.ChkSavePassword.Text = "&Save Password"
        Me.ChkSavePassword.UseVisualStyleBackColor = False
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.ForeColor = System.Drawing.Color.White
        Me.lblPassword.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPassword.Location = New System.Drawing.Point(197, 295)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(77, 17)
        Me.lblPassword.TabIndex = 509
        Me.lblPassword.Text = "Password"
        '
        'lblYearCode
        '
        Me.lblYearCode.AutoSize = True
        Me.lblYearCode.BackColor = System.Drawing.Color.Transparent
        Me.lblYearCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYearCode.ForeColor = System.Drawing.Color.White
        Me.lblYearCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblYearCode.Location = New System.Drawing.Point(22, 295)
        Me.lblYearCode.Name = "lblYearCode"
        Me.lblYearCode.Size = New System.Drawing.Size(84, 17)
        Me.lblYearCode.TabIndex = 508
        Me.lblYearCode.Text = "Year Code"
        '
        'lblSoftCode
        '
        Me.lblSoftCode.AutoSize = True
        Me.lblSoftCode.BackColor = System.Drawing.Color.Transparent
        Me.lblSoftCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoftCode.ForeColor = System.Drawing.Color.White
        Me.lblSoftCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoftCode.Location = New System.Drawing.Point(22, 270)
        Me.lblSoftCode.Name = "lblSoftCode"
        Me.lblSoftCode.Size = New System.Drawing.Size(79, 17)
        Me.lblSoftCode.TabIndex = 507
        Me.lblSoftCode.Text = "Soft Code"
        '
        'dtpToday
        '
        Me.dtpToday.CustomFormat = "dd-MMM-yy"
        Me.dtpToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpToday.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpToday.Location = New System.Drawing.Point(163, 128)
        Me.dtpToday.Name = "dtpToday"
        Me.dtpToday.Size = New System.Drawing.Size(104, 23)
        Me.dtpToday.TabIndex = 498
        '
        'txtYearCode
        '
        Me.txtYearCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtYearCode.Location = New System.Drawing.Point(109, 294)
        Me.txtYearCode.MaxLength = 4
        Me.txtYearCode.Name = "txtYearCode"
        Me.txtYearCode.Size = New System.Drawing.Size(77, 23)
        Me.txtYearCode.TabIndex = 503
        Me.txtYearCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtYearCode.UseSystemPasswordChar = True
        '
        'txtSoftCode
        '
        Me.txtSoftCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSoftCode.Location = New System.Drawing.Point(108, 266)
        Me.txtSoftCode.MaxLength = 5
        Me.txtSoftCode.Name = "txtSoftCode"
        Me.txtSoftCode.Size = New System.Drawing.Size(77, 23)
        Me.txtSoftCode.TabIndex = 502
        Me.txtSoftCode.Text = "Soft"
        Me.txtSoftCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSoftCode.UseSystemPasswordChar = True
        '
        'dtpVDate
        '
        Me.dtpVDate.CustomFormat = "dd-MMM-yy"
        Me.dtpVDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpVDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpVDate.Location = New System.Drawing.Point(163, 104)
        Me.dtpVDate.Name = "dtpVDate"
        Me.dtpVDate.Size = New System.Drawing.Size(104, 23)
        Me.dtpVDate.TabIndex = 499
        '
        'txtUserName
        '
        Me.txtUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUserName.Location = New System.Drawing.Point(285, 266)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(300, 23)
        Me.txtUserName.TabIndex = 493
        '
        'lblToday
        '
        Me.lblToday.BackColor = System.Drawing.SystemColors.Control
        Me.lblToday.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblToday.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToday.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblToday.Location = New System.Drawing.Point(35, 128)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(128, 23)
        Me.lblToday.TabIndex = 497
        Me.lblToday.Text = "NowDate"
        Me.lblToday.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLoginWindows
        '
        Me.lblLoginWindows.AutoSize = True
        Me.lblLoginWindows.BackColor = System.Drawing.Color.Transparent
        Me.lblLoginWindows.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoginWindows.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLoginWindows.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoginWindows.Location = New System.Drawing.Point(64, 50)
        Me.lblLoginWindows.Name = "lblLoginWindows"
        Me.lblLoginWindows.Size = New System.Drawing.Size(178, 29)
        Me.lblLoginWindows.TabIndex = 500
        Me.lblLoginWindows.Text = "Login Window"
        '
        'lblLockingDate
        '
        Me.lblLockingDate.BackColor = System.Drawing.SystemColors.Control
        Me.lblLockingDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLockingDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLockingDate.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblLockingDate.Location = New System.Drawing.Point(35, 104)
        Me.lblLockingDate.Name = "lblLockingDate"
        Me.lblLockingDate.Size = New System.Drawing.Size(128, 23)
        Me.lblLockingDate.TabIndex = 496
        Me.lblLockingDate.Text = "Validity Date"
        Me.lblLockingDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.BackColor = System.Drawing.Color.Transparent
        Me.lblCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCode.ForeColor = System.Drawing.Color.DimGray
        Me.lblCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCode.Location = New System.Drawing.Point(3, 3)
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(79, 17)
        Me.lblCode.TabIndex = 511
        Me.lblCode.Text = "Soft Code"
        '
        'cmdRegisteredNow
        '
        Me.cmdRegisteredNow.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegisteredNow.Location = New System.Drawing.Point(574, 26)
        Me.cmdRegisteredNow.Name = "cmdRegisteredNow"
        Me.cmdRegisteredNow.Size = New System.Drawing.Size(128, 39)
        Me.cmdRegisteredNow.TabIndex = 796
        Me.cmdRegisteredNow.Text = "Register Now"
        Me.cmdRegisteredNow.UseVisualStyleBackColor = True
        '
        'cmdGenerateProductKey
        '
        Me.cmdGenerateProductKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGenerateProductKey.Location = New System.Drawing.Point(440, 26)
        Me.cmdGenerateProductKey.Name = "cmdGenerateProductKey"
        Me.cmdGenerateProductKey.Size = New System.Drawing.Size(128, 50)
        Me.cmdGenerateProductKey.TabIndex = 797
        Me.cmdGenerateProductKey.Text = "Generate Product Key"
        Me.cmdGenerateProductKey.UseVisualStyleBackColor = True
        Me.cmdGenerateProductKey.Visible = False
        '
        'lblForgotPassword
        '
        Me.lblForgotPassword.AutoSize = True
        Me.lblForgotPassword.BackColor = System.Drawing.Color.Transparent
        Me.lblForgotPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForgotPassword.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblForgotPassword.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForgotPassword.Location = New System.Drawing.Point(471, 322)
        Me.lblForgotPassword.Name = "lblForgotPassword"
        Me.lblForgotPassword.Size = New System.Drawing.Size(99, 15)
        Me.lblForgotPassword.TabIndex = 798
        Me.lblForgotPassword.Text = "Forgot Password"
        '
        'dtpOPDate
        '
        Me.dtpOPDate.CustomFormat = "dd-MMM-yy"
        Me.dtpOPDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpOPDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOPDate.Location = New System.Drawing.Point(163, 80)
        Me.dtpOPDate.Name = "dtpOPDate"
        Me.dtpOPDate.Size = New System.Drawing.Size(104, 23)
        Me.dtpOPDate.TabIndex = 800
        '
        'lblOpdate
        '
        Me.lblOpdate.BackColor = System.Drawing.SystemColors.Control
        Me.lblOpdate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpdate.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.lblOpdate.Location = New System.Drawing.Point(35, 80)
        Me.lblOpdate.Name = "lblOpdate"
        Me.lblOpdate.Size = New System.Drawing.Size(128, 23)
        Me.lblOpdate.TabIndex = 799
        Me.lblOpdate.Text = "Opening Date"
        Me.lblOpdate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Picture25December
        '
        Me.Picture25December.BackColor = System.Drawing.Color.Maroon
        Me.Picture25December.BackgroundImage = CType(resources.GetObject("Picture25December.BackgroundImage"), System.Drawing.Image)
        Me.Picture25December.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture25December.Location = New System.Drawing.Point(270, 1)
        Me.Picture25December.Name = "Picture25December"
        Me.Picture25December.Size = New System.Drawing.Size(30, 30)
        Me.Picture25December.TabIndex = 822
        Me.Picture25December.TabStop = False
        Me.Picture25December.Visible = False
        '
        'PictureChathPuja
        '
        Me.PictureChathPuja.BackColor = System.Drawing.Color.DarkGreen
        Me.PictureChathPuja.BackgroundImage = CType(resources.GetObject("PictureChathPuja.BackgroundImage"), System.Drawing.Image)
        Me.PictureChathPuja.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureChathPuja.Location = New System.Drawing.Point(240, 1)
        Me.PictureChathPuja.Name = "PictureChathPuja"
        Me.PictureChathPuja.Size = New System.Drawing.Size(30, 30)
        Me.PictureChathPuja.TabIndex = 821
        Me.PictureChathPuja.TabStop = False
        Me.PictureChathPuja.Visible = False
        '
        'PictureVijyaDasmi
        '
        Me.PictureVijyaDasmi.BackgroundImage = CType(resources.GetObject("PictureVijyaDasmi.BackgroundImage"), System.Drawing.Image)
        Me.PictureVijyaDasmi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureVijyaDasmi.Location = New System.Drawing.Point(210, 1)
        Me.PictureVijyaDasmi.Name = "PictureVijyaDasmi"
        Me.PictureVijyaDasmi.Size = New System.Drawing.Size(30, 30)
        Me.PictureVijyaDasmi.TabIndex = 820
        Me.PictureVijyaDasmi.TabStop = False
        Me.PictureVijyaDasmi.Visible = False
        '
        'PictureBakrid
        '
        Me.PictureBakrid.BackColor = System.Drawing.Color.Navy
        Me.PictureBakrid.BackgroundImage = CType(resources.GetObject("PictureBakrid.BackgroundImage"), System.Drawing.Image)
        Me.PictureBakrid.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBakrid.Location = New System.Drawing.Point(90, 1)
        Me.PictureBakrid.Name = "PictureBakrid"
        Me.PictureBakrid.Size = New System.Drawing.Size(30, 30)
        Me.PictureBakrid.TabIndex = 819
        Me.PictureBakrid.TabStop = False
        Me.PictureBakrid.Visible = False
        '
        'PictureKrishnaJanmastmi
        '
        Me.PictureKrishnaJanmastmi.BackColor = System.Drawing.Color.Goldenrod
        Me.PictureKrishnaJanmastmi.BackgroundImage = CType(resources.GetObject("PictureKrishnaJanmastmi.BackgroundImage"), System.Drawing.Image)
        Me.PictureKrishnaJanmastmi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureKrishnaJanmastmi.Location = New System.Drawing.Point(60, 1)
        Me.PictureKrishnaJanmastmi.Name = "PictureKrishnaJanmastmi"
        Me.PictureKrishnaJanmastmi.Size = New System.Drawing.Size(30, 30)
        Me.PictureKrishnaJanmastmi.TabIndex = 818
        Me.PictureKrishnaJanmastmi.TabStop = False
        Me.PictureKrishnaJanmastmi.Visible = False
        '
        'PictureGandhiJayanti
        '
        Me.PictureGandhiJayanti.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PictureGandhiJayanti.BackgroundImage = CType(resources.GetObject("PictureGandhiJayanti.BackgroundImage"), System.Drawing.Image)
        Me.PictureGandhiJayanti.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureGandhiJayanti.Location = New System.Drawing.Point(180, 1)
        Me.PictureGandhiJayanti.Name = "PictureGandhiJayanti"
        Me.PictureGandhiJayanti.Size = New System.Drawing.Size(30, 30)
        Me.PictureGandhiJayanti.TabIndex = 817
        Me.PictureGandhiJayanti.TabStop = False
        Me.PictureGandhiJayanti.Visible = False
        '
        'PictureNavratri
        '
        Me.PictureNavratri.BackgroundImage = CType(resources.GetObject("PictureNavratri.BackgroundImage"), System.Drawing.Image)
        Me.PictureNavratri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureNavratri.Location = New System.Drawing.Point(150, 1)
        Me.PictureNavratri.Name = "PictureNavratri"
        Me.PictureNavratri.Size = New System.Drawing.Size(30, 30)
        Me.PictureNavratri.TabIndex = 816
        Me.PictureNavratri.TabStop = False
        Me.PictureNavratri.Visible = False
        '
        'PictureVishkarmaPuja
        '
        Me.PictureVishkarmaPuja.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PictureVishkarmaPuja.BackgroundImage = CType(resources.GetObject("PictureVishkarmaPuja.BackgroundImage"), System.Drawing.Image)
        Me.PictureVishkarmaPuja.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureVishkarmaPuja.Location = New System.Drawing.Point(120, 1)
        Me.PictureVishkarmaPuja.Name = "PictureVishkarmaPuja"
        Me.PictureVishkarmaPuja.Size = New System.Drawing.Size(30, 30)
        Me.PictureVishkarmaPuja.TabIndex = 815
        Me.PictureVishkarmaPuja.TabStop = False
        Me.PictureVishkarmaPuja.Visible = False
        '
        'PictureDiwali
        '
        Me.PictureDiwali.BackgroundImage = CType(resources.GetObject("PictureDiwali.BackgroundImage"), System.Drawing.Image)
        Me.PictureDiwali.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureDiwali.Location = New System.Drawing.Point(30, 1)
        Me.PictureDiwali.Name = "PictureDiwali"
        Me.PictureDiwali.Size = New System.Drawing.Size(30, 30)
        Me.PictureDiwali.TabIndex = 814
        Me.PictureDiwali.TabStop = False
        Me.PictureDiwali.Visible = False
        '
        'Picture15August
        '
        Me.Picture15August.BackgroundImage = CType(resources.GetObject("Picture15August.BackgroundImage"), System.Drawing.Image)
        Me.Picture15August.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picture15August.Location = New System.Drawing.Point(0, 1)
        Me.Picture15August.Name = "Picture15August"
        Me.Picture15August.Size = New System.Drawing.Size(30, 30)
        Me.Picture15August.TabIndex = 813
        Me.Picture15August.TabStop = False
        Me.Picture15August.Visible = False
        '
        'cmdLogin
        '
        Me.cmdLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLogin.Location = New System.Drawing.Point(587, 292)
        Me.cmdLogin.Name = "cmdLogin"
        Me.cmdLogin.Size = New System.Drawing.Size(70, 27)
        Me.cmdLogin.TabIndex = 824
        Me.cmdLogin.Text = "&Login"
        Me.cmdLogin.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdLogin.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(665, 292)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(70, 27)
        Me.cmdExit.TabIndex = 823
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(743, 356)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.cmdLogin)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.lblForgotPassword)
        Me.Controls.Add(Me.cmdGenerateProductKey)
        Me.Controls.Add(Me.cmdRegisteredNow)
        Me.Controls.Add(Me.lblCode)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.ChkSavePassword)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.lblYearCode)
        Me.Controls.Add(Me.lblSoftCode)
        Me.Controls.Add(Me.dtpToday)
        Me.Controls.Add(Me.txtYearCode)
        Me.Controls.Add(Me.txtSoftCode)
        Me.Controls.Add(Me.dtpVDate)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblToday)
        Me.Controls.Add(Me.lblLoginWindows)
        Me.Controls.Add(Me.lblLockingDate)
        Me.Controls.Add(Me.dtpOPDate)
        Me.Controls.Add(Me.lblOpdate)
        Me.Controls.Add(Me.Picture25December)
        Me.Controls.Add(Me.PictureChathPuja)
        Me.Controls.Add(Me.PictureVijyaDasmi)
        Me.Controls.Add(Me.PictureBakrid)
        Me.Controls.Add(Me.PictureKrishnaJanmastmi)
        Me.Controls.Add(Me.PictureGandhiJayanti)
        Me.Controls.Add(Me.PictureNavratri)
        Me.Controls.Add(Me.PictureVishkarmaPuja)
        Me.Controls.Add(Me.PictureDiwali)
        Me.Controls.Add(Me.Picture15August)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmLogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmLogin2"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Picture25December, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureChathPuja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureVijyaDasmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBakrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureKrishnaJanmastmi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureGandhiJayanti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureNavratri, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureVishkarmaPuja, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureDiwali, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture15August, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblMsg As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents ChkSavePassword As System.Windows.Forms.CheckBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblYearCode As System.Windows.Forms.Label
    Friend WithEvents lblSoftCode As System.Windows.Forms.Label
    Friend WithEvents dtpToday As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtYearCode As System.Windows.Forms.TextBox
    Friend WithEvents txtSoftCode As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents dtpVDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblToday As System.Windows.Forms.Label
    Friend WithEvents lblLoginWindows As System.Windows.Forms.Label
    Friend WithEvents lblLockingDate As System.Windows.Forms.Label
    Friend WithEvents lblCode As System.Windows.Forms.Label
    Friend WithEvents cmdActivate As System.Windows.Forms.Button
    Friend WithEvents cmdRegisteredNow As System.Windows.Forms.Button
    Friend WithEvents cmdGenerateProductKey As System.Windows.Forms.Button
    Friend WithEvents lblForgotPassword As System.Windows.Forms.Label
    Friend WithEvents dtpOPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblOpdate As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Picture25December As System.Windows.Forms.PictureBox
    Friend WithEvents PictureChathPuja As System.Windows.Forms.PictureBox
    Friend WithEvents PictureVijyaDasmi As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBakrid As System.Windows.Forms.PictureBox
    Friend WithEvents PictureKrishnaJanmastmi As System.Windows.Forms.PictureBox
    Friend WithEvents PictureGandhiJayanti As System.Windows.Forms.PictureBox
    Friend WithEvents PictureNavratri As System.Windows.Forms.PictureBox
    Friend WithEvents PictureVishkarmaPuja As System.Windows.Forms.PictureBox
    Friend WithEvents PictureDiwali As System.Windows.Forms.PictureBox
    Friend WithEvents Picture15August As System.Windows.Forms.PictureBox
    Friend WithEvents cmdLogin As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
End Class
End Namespace
