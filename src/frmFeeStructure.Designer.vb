Namespace Valrador
Partial Public Class frmFeeStructure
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

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFeeStructure))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cboSession1 = New System.Windows.Forms.ComboBox
        Me.lblPM30 = New System.Windows.Forms.Label
        Me.lblPM28 = New System.Windows.Forms.Label
        Me.lblPM26 = New System.Windows.Forms.Label
        Me.lblPM24 = New System.Windows.Forms.Label
        Me.lblPM22 = New System.Windows.Forms.Label
        Me.lblPM20 = New System.Windows.Forms.Label
        Me.lblPM18 = New System.Windows.Forms.Label
        Me.lblPM06 = New System.Windows.Forms.Label
        Me.lblPM04 = New System.Windows.Forms.Label
        Me.lblPM16 = New System.Windows.Forms.Label
        Me.lblPM14 = New System.Windows.Forms.Label
        Me.lblPM12 = New System.Windows.Forms.Label
        Me.lblPM10 = New System.Windows.Forms.Label
        Me.lblPM02 = New System.Windows.Forms.Label
        Me.lblPM08 = New System.Windows.Forms.Label
        Me.lblPM03 = New System.Windows.Forms.Label
        Me.lblPM01 = New System.Windows.Forms.Label
        Me.lblPM29 = New System.Windows.Forms.Label
        Me.lblPM27 = New System.Windows.Forms.Label
        Me.lblPM25 = New System.Windows.Forms.Label
        Me.lblPM23 = New System.Windows.Forms.Label
        Me.lblPM21 = New System.Windows.Forms.Label
        Me.lblPM19 = New System.Windows.Forms.Label
        Me.lblPM17 = New System.Windows.Forms.Label
        Me.lblPM15 = New System.Windows.Forms.Label
        Me.lblPM13 = New System.Windows.Forms.Label
        Me.lblPM11 = New System.Windows.Forms.Label
        Me.lblPM09 = New System.Windows.Forms.Label
        Me.lblPM07 = New System.Windows.Forms.Label
        Me.lblPM05 = New System.Windows.Forms.Label
        Me.txtHead30 = New System.Windows.Forms.TextBox
        Me.lblHead30 = New System.Windows.Forms.Label
        Me.txtHead28 = New System.Windows.Forms.TextBox
        Me.lblHead28 = New System.Windows.Forms.Label
        Me.txtHead26 = New System.Windows.Forms.TextBox
        Me.lblHead26 = New System.Windows.Forms.Label
        Me.txtHead24 = New System.Windows.Forms.TextBox
        Me.lblHead24 = New System.Windows.Forms.Label
        Me.txtHead22 = New System.Windows.Forms.TextBox
        Me.lblHead22 = New System.Windows.Forms.Label
        Me.txtHead29 = New System.Windows.Forms.TextBox
        Me.lblHead29 = New System.Windows.Forms.Label
        Me.txtHead20 = New System.Windows.Forms.TextBox
        Me.lblHead20 = New System.Windows.Forms.Label
        Me.txtHead27 = New System.Windows.Forms.TextBox
        Me.lblHead27 = New System.Windows.Forms.Label
        Me.txtHead25 = New System.Windows.Forms.TextBox
        Me.lblHead25 = New System.Windows.Forms.Label
        Me.txtHead23 = New System.Windows.Forms.TextBox
        Me.lblHead23 = New System.Windows.Forms.Label
        Me.txtHead21 = New System.Windows.Forms.TextBox
        Me.lblHead21 = New System.Windows.Forms.Label
        Me.txtHead19 = New System.Windows.Forms.TextBox
        Me.lblHead19 = New System.Windows.Forms.Label
        Me.txtHead18 = New System.Windows.Forms.TextBox
        Me.lblHead18 = New System.Windows.Forms.Label
        Me.lblHead06 = New System.Windows.Forms.Label
        Me.txtHead06 = New System.Windows.Forms.TextBox
        Me.txtHead04 = New System.Windows.Forms.TextBox
        Me.lblHead04 = New System.Windows.Forms.Label
        Me.txtHead16 = New System.Windows.Forms.TextBox
        Me.lblHead16 = New System.Windows.Forms.Label
        Me.txtHead14 = New System.Windows.Forms.TextBox
        Me.lblHead14 = New System.Windows.Forms.Label
        Me.txtHead12 = New System.Windows.Forms.TextBox
        Me.lblHead12 = New System.Windows.Forms.Label
        Me.txtHead10 = New System.Windows.Forms.TextBox
        Me.lblHead10 = New System.Windows.Forms.Label
        Me.txtHead02 = New System.Windows.Forms.TextBox
        Me.lblHead02 = New System.Windows.Forms.Label
        Me.txtHead17 = New System.Windows.Forms.TextBox
        Me.lblHead17 = New System.Windows.Forms.Label
        Me.txtHead08 = New System.Windows.Forms.TextBox
        Me.lblHead08 = New System.Windows.Forms.Label
        Me.txtHead15 = New System.Windows.Forms.TextBox
        Me.lblHead15 = New System.Windows.Forms.Label
        Me.txtHead13 = New System.Windows.Forms.TextBox
        Me.lblHead13 = New System.Windows.Forms.Label
        Me.txtHead11 = New System.Windows.Forms.TextBox
        Me.lblHead11 = New System.Windows.Forms.Label
        Me.txtHead09 = New System.Windows.Forms.TextBox
        Me.lblHead09 = New System.Windows.Forms.Label
        Me.txtHead03 = New System.Windows.Forms.TextBox
        Me.lblHead03 = New System.Windows.Forms.Label
        Me.txtHead01 = New System.Windows.Forms.TextBox
        Me.lblHead01 = New System.Windows.Forms.Label
        Me.txtHead07 = New System.Windows.Forms.TextBox
        Me.lblHead07 = New System.Windows.Forms.Label
        Me.txtHead05 = New System.Windows.Forms.TextBox
        Me.lblHead05 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboClass = New System.Windows.Forms.ComboBox
        Me.txtEntryNo = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDonation = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdGrid = New System.Windows.Forms.Button
        Me.cmdDelete = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdUpdate = New System.Windows.Forms.Button
        Me.cmdNew = New System.Windows.Forms.Button
        Me.cmdOut2 = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.gridView = New System.Windows.Forms.DataGrid
        Me.cmdClose = New System.Windows.Forms.Button
        Me.cboUpdate = New System.Windows.Forms.ComboBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtLibraryNew = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSports = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtMedical = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.txtElectric = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmdUpdate2 = New System.Windows.Forms.Button
        Me.lblMsg = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cboSession1)
        Me.Panel1.Controls.Add(Me.lblPM30)
        Me.Panel1.Controls.Add(Me.lblPM28)
        Me.Panel1.Controls.Add(Me.lblPM26)
        Me.Panel1.Controls.Add(Me.lblPM24)
        Me.Panel1.Controls.Add(Me.lblPM22)
        Me.Panel1.Controls.Add(Me.lblPM20)
        Me.Panel1.Controls.Add(Me.lblPM18)
        Me.Panel1.Controls.Add(Me.lblPM06)
        Me.Panel1.Controls.Add(Me.lblPM04)
        Me.Panel1.Controls.Add(Me.lblPM16)
        Me.Panel1.Controls.Add(Me.lblPM14)
        Me.Panel1.Controls.Add(Me.lblPM12)
        Me.Panel1.Controls.Add(Me.lblPM10)
        Me.Panel1.Controls.Add(Me.lblPM02)
        Me.Panel1.Controls.Add(Me.lblPM08)
        Me.Panel1.Controls.Add(Me.lblPM03)
        Me.Panel1.Controls.Add(Me.lblPM01)
        Me.Panel1.Controls.Add(Me.lblPM29)
        Me.Panel1.Controls.Add(Me.lblPM27)
        Me.Panel1.Controls.Add(Me.lblPM25)
        Me.Panel1.Controls.Add(Me.lblPM23)
        Me.Panel1.Controls.Add(Me.lblPM21)
        Me.Panel1.Controls.Add(Me.lblPM19)
        Me.Panel1.Controls.Add(Me.lblPM17)
        Me.Panel1.Controls.Add(Me.lblPM15)
        Me.Panel1.Controls.Add(Me.lblPM13)
        Me.Panel1.Controls.Add(Me.lblPM11)
        Me.Panel1.Controls.Add(Me.lblPM09)
        Me.Panel1.Controls.Add(Me.lblPM07)
        Me.Panel1.Controls.Add(Me.lblPM05)
        Me.Panel1.Controls.Add(Me.txtHead30)
        Me.Panel1.Controls.Add(Me.lblHead30)
        Me.Panel1.Controls.Add(Me.txtHead28)
        Me.Panel1.Controls.Add(Me.lblHead28)
        Me.Panel1.Controls.Add(Me.txtHead26)
        Me.Panel1.Controls.Add(Me.lblHead26)
        Me.Panel1.Controls.Add(Me.txtHead24)
        Me.Panel1.Controls.Add(Me.lblHead24)
        Me.Panel1.Controls.Add(Me.txtHead22)
        Me.Panel1.Controls.Add(Me.lblHead22)
        Me.Panel1.Controls.Add(Me.txtHead29)
        Me.Panel1.Controls.Add(Me.lblHead29)
        Me.Panel1.Controls.Add(Me.txtHead20)
        Me.Panel1.Controls.Add(Me.lblHead20)
        Me.Panel1.Controls.Add(Me.txtHead27)
        Me.Panel1.Controls.Add(Me.lblHead27)
        Me.Panel1.Controls.Add(Me.txtHead25)
        Me.Panel1.Controls.Add(Me.lblHead25)
        Me.Panel1.Controls.Add(Me.txtHead23)
        Me.Panel1.Controls.Add(Me.lblHead23)
        Me.Panel1.Controls.Add(Me.txtHead21)
        Me.Panel1.Controls.Add(Me.lblHead21)
        Me.Panel1.Controls.Add(Me.txtHead19)
        Me.Panel1.Controls.Add(Me.lblHead19)
        Me.Panel1.Controls.Add(Me.txtHead18)
        Me.Panel1.Controls.Add(Me.lblHead18)
        Me.Panel1.Controls.Add(Me.lblHead06)
        Me.Panel1.Controls.Add(Me.txtHead06)
        Me.Panel1.Controls.Add(Me.txtHead04)
        Me.Panel1.Controls.Add(Me.lblHead04)
        Me.Panel1.Controls.Add(Me.txtHead16)
        Me.Panel1.Controls.Add(Me.lblHead16)
        Me.Panel1.Controls.Add(Me.txtHead14)
        Me.Panel1.Controls.Add(Me.lblHead14)
        Me.Panel1.Controls.Add(Me.txtHead12)
        Me.Panel1.Controls.Add(Me.lblHead12)
        Me.Panel1.Controls.Add(Me.txtHead10)
        Me.Panel1.Controls.Add(Me.lblHead10)
        Me.Panel1.Controls.Add(Me.txtHead02)
        Me.Panel1.Controls.Add(Me.lblHead02)
        Me.Panel1.Controls.Add(Me.txtHead17)
        Me.Panel1.Controls.Add(Me.lblHead17)
        Me.Panel1.Controls.Add(Me.txtHead08)
        Me.Panel1.Controls.Add(Me.lblHead08)
        Me.Panel1.Controls.Add(Me.txtHead15)
        Me.Panel1.Controls.Add(Me.lblHead15)
        Me.Panel1.Controls.Add(Me.txtHead13)
        Me.Panel1.Controls.Add(Me.lblHead13)
        Me.Panel1.Controls.Add(Me.txtHead11)
        Me.Panel1.Controls.Add(Me.lblHead11)
        Me.Panel1.Controls.Add(Me.txtHead09)
        Me.Panel1.Controls.Add(Me.lblHead09)
        Me.Panel1.Controls.Add(Me.txtHead03)
        Me.Panel1.Controls.Add(Me.lblHead03)
        Me.Panel1.Controls.Add(Me.txtHead01)
        Me.Panel1.Controls.Add(Me.lblHead01)
        Me.Panel1.Controls.Add(Me.txtHead07)
        Me.Panel1.Controls.Add(Me.lblHead07)
        Me.Panel1.Controls.Add(Me.txtHead05)
        Me.Panel1.Controls.Add(Me.lblHead05)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.cboClass)
        Me.Panel1.Controls.Add(Me.txtEntryNo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(198, 54)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(762, 505)
        Me.Panel1.TabIndex = 47
        '
        'cboSession1
        '
        Me.cboSession1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSession1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboSession1.FormattingEnabled = True
        Me.cboSession1.Items.AddRange(New Object() {"Current Session", "New Session"})
        Me.cboSession1.Location = New System.Drawing.Point(239, 7)
        Me.cboSession1.Name = "cboSession1"
        Me.cboSession1.Size = New System.Drawing.Size(139, 24)
        Me.cboSession1.TabIndex = 700
        '
        'lblPM30
        '
        Me.lblPM30.AutoSize = True
        Me.lblPM30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM30.ForeColor = System.Drawing.Color.Red
        Me.lblPM30.Location = New System.Drawing.Point(570, 460)
        Me.lblPM30.Name = "lblPM30"
        Me.lblPM30.Size = New System.Drawing.Size(46, 16)
        Me.lblPM30.TabIndex = 711
        Me.lblPM30.Text = "PM30"
        Me.lblPM30.Visible = False
        '
        'lblPM28
        '
        Me.lblPM28.AutoSize = True
        Me.lblPM28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM28.ForeColor = System.Drawing.Color.Red
        Me.lblPM28.Location = New System.Drawing.Point(570, 430)
        Me.lblPM28.Name = "lblPM28"
        Me.lblPM28.Size = New System.Drawing.Size(46, 16)
        Me.lblPM28.TabIndex = 710
        Me.lblPM28.Text = "PM28"
        Me.lblPM28.Visible = False
        '
        'lblPM26
        '
        Me.lblPM26.AutoSize = True
        Me.lblPM26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM26.ForeColor = System.Drawing.Color.Red
        Me.lblPM26.Location = New System.Drawing.Point(570, 400)
        Me.lblPM26.Name = "lblPM26"
        Me.lblPM26.Size = New System.Drawing.Size(46, 16)
        Me.lblPM26.TabIndex = 709
        Me.lblPM26.Text = "PM26"
        Me.lblPM26.Visible = False
        '
        'lblPM24
        '
        Me.lblPM24.AutoSize = True
        Me.lblPM24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM24.ForeColor = System.Drawing.Color.Red
        Me.lblPM24.Location = New System.Drawing.Point(570, 370)
        Me.lblPM24.Name = "lblPM24"
        Me.lblPM24.Size = New System.Drawing.Size(46, 16)
        Me.lblPM24.TabIndex = 708
        Me.lblPM24.Text = "PM24"
        Me.lblPM24.Visible = False
        '
        'lblPM22
        '
        Me.lblPM22.AutoSize = True
        Me.lblPM22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM22.ForeColor = System.Drawing.Color.Red
        Me.lblPM22.Location = New System.Drawing.Point(570, 340)
        Me.lblPM22.Name = "lblPM22"
        Me.lblPM22.Size = New System.Drawing.Size(46, 16)
        Me.lblPM22.TabIndex = 707
        Me.lblPM22.Text = "PM22"
        Me.lblPM22.Visible = False
        '
        'lblPM20
        '
        Me.lblPM20.AutoSize = True
        Me.lblPM20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM20.ForeColor = System.Drawing.Color.Red
        Me.lblPM20.Location = New System.Drawing.Point(570, 310)
        Me.lblPM20.Name = "lblPM20"
        Me.lblPM20.Size = New System.Drawing.Size(46, 16)
        Me.lblPM20.TabIndex = 706
        Me.lblPM20.Text = "PM20"
        Me.lblPM20.Visible = False
        '
        'lblPM18
        '
        Me.lblPM18.AutoSize = True
        Me.lblPM18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM18.ForeColor = System.Drawing.Color.Red
        Me.lblPM18.Location = New System.Drawing.Point(570, 280)
        Me.lblPM18.Name = "lblPM18"
        Me.lblPM18.Size = New System.Drawing.Size(46, 16)
        Me.lblPM18.TabIndex = 705
        Me.lblPM18.Text = "PM18"
        Me.lblPM18.Visible = False
        '
        'lblPM06
        '
        Me.lblPM06.AutoSize = True
        Me.lblPM06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM06.ForeColor = System.Drawing.Color.Red
        Me.lblPM06.Location = New System.Drawing.Point(570, 100)
        Me.lblPM06.Name = "lblPM06"
        Me.lblPM06.Size = New System.Drawing.Size(46, 16)
        Me.lblPM06.TabIndex = 704
        Me.lblPM06.Text = "PM06"
        Me.lblPM06.Visible = False
        '
        'lblPM04
        '
        Me.lblPM04.AutoSize = True
        Me.lblPM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM04.ForeColor = System.Drawing.Color.Red
        Me.lblPM04.Location = New System.Drawing.Point(570, 70)
        Me.lblPM04.Name = "lblPM04"
        Me.lblPM04.Size = New System.Drawing.Size(46, 16)
        Me.lblPM04.TabIndex = 703
        Me.lblPM04.Text = "PM04"
        Me.lblPM04.Visible = False
        '
        'lblPM16
        '
        Me.lblPM16.AutoSize = True
        Me.lblPM16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM16.ForeColor = System.Drawing.Color.Red
        Me.lblPM16.Location = New System.Drawing.Point(570, 250)
        Me.lblPM16.Name = "lblPM16"
        Me.lblPM16.Size = New System.Drawing.Size(46, 16)
        Me.lblPM16.TabIndex = 702
        Me.lblPM16.Text = "PM16"
        Me.lblPM16.Visible = False
        '
        'lblPM14
        '
        Me.lblPM14.AutoSize = True
        Me.lblPM14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM14.ForeColor = System.Drawing.Color.Red
        Me.lblPM14.Location = New System.Drawing.Point(570, 220)
        Me.lblPM14.Name = "lblPM14"
        Me.lblPM14.Size = New System.Drawing.Size(46, 16)
        Me.lblPM14.TabIndex = 701
        Me.lblPM14.Text = "PM14"
        Me.lblPM14.Visible = False
        '
        'lblPM12
        '
        Me.lblPM12.AutoSize = True
        Me.lblPM12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM12.ForeColor = System.Drawing.Color.Red
        Me.lblPM12.Location = New System.Drawing.Point(570, 190)
        Me.lblPM12.Name = "lblPM12"
        Me.lblPM12.Size = New System.Drawing.Size(46, 16)
        Me.lblPM12.TabIndex = 700
        Me.lblPM12.Text = "PM12"
        Me.lblPM12.Visible = False
        '
        'lblPM10
        '
        Me.lblPM10.AutoSize = True
        Me.lblPM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM10.ForeColor = System.Drawing.Color.Red
        Me.lblPM10.Location = New System.Drawing.Point(570, 160)
        Me.lblPM10.Name = "lblPM10"
        Me.lblPM10.Size = New System.Drawing.Size(46, 16)
        Me.lblPM10.TabIndex = 699
        Me.lblPM10.Text = "PM10"
        Me.lblPM10.Visible = False
        '
        'lblPM02
        '
        Me.lblPM02.AutoSize = True
        Me.lblPM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM02.ForeColor = System.Drawing.Color.Red
        Me.lblPM02.Location = New System.Drawing.Point(570, 40)
        Me.lblPM02.Name = "lblPM02"
        Me.lblPM02.Size = New System.Drawing.Size(46, 16)
        Me.lblPM02.TabIndex = 698
        Me.lblPM02.Text = "PM02"
        Me.lblPM02.Visible = False
        '
        'lblPM08
        '
        Me.lblPM08.AutoSize = True
        Me.lblPM08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM08.ForeColor = System.Drawing.Color.Red
        Me.lblPM08.Location = New System.Drawing.Point(570, 130)
        Me.lblPM08.Name = "lblPM08"
        Me.lblPM08.Size = New System.Drawing.Size(46, 16)
        Me.lblPM08.TabIndex = 697
        Me.lblPM08.Text = "PM08"
        Me.lblPM08.Visible = False
        '
        'lblPM03
        '
        Me.lblPM03.AutoSize = True
        Me.lblPM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM03.ForeColor = System.Drawing.Color.Red
        Me.lblPM03.Location = New System.Drawing.Point(190, 70)
        Me.lblPM03.Name = "lblPM03"
        Me.lblPM03.Size = New System.Drawing.Size(46, 16)
        Me.lblPM03.TabIndex = 696
        Me.lblPM03.Text = "PM03"
        Me.lblPM03.Visible = False
        '
        'lblPM01
        '
        Me.lblPM01.AutoSize = True
        Me.lblPM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM01.ForeColor = System.Drawing.Color.Red
        Me.lblPM01.Location = New System.Drawing.Point(190, 40)
        Me.lblPM01.Name = "lblPM01"
        Me.lblPM01.Size = New System.Drawing.Size(46, 16)
        Me.lblPM01.TabIndex = 695
        Me.lblPM01.Text = "PM01"
        Me.lblPM01.Visible = False
        '
        'lblPM29
        '
        Me.lblPM29.AutoSize = True
        Me.lblPM29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM29.ForeColor = System.Drawing.Color.Red
        Me.lblPM29.Location = New System.Drawing.Point(190, 460)
        Me.lblPM29.Name = "lblPM29"
        Me.lblPM29.Size = New System.Drawing.Size(46, 16)
        Me.lblPM29.TabIndex = 694
        Me.lblPM29.Text = "PM29"
        Me.lblPM29.Visible = False
        '
        'lblPM27
        '
        Me.lblPM27.AutoSize = True
        Me.lblPM27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM27.ForeColor = System.Drawing.Color.Red
        Me.lblPM27.Location = New System.Drawing.Point(190, 430)
        Me.lblPM27.Name = "lblPM27"
        Me.lblPM27.Size = New System.Drawing.Size(46, 16)
        Me.lblPM27.TabIndex = 693
        Me.lblPM27.Text = "PM27"
        Me.lblPM27.Visible = False
        '
        'lblPM25
        '
        Me.lblPM25.AutoSize = True
        Me.lblPM25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM25.ForeColor = System.Drawing.Color.Red
        Me.lblPM25.Location = New System.Drawing.Point(190, 400)
        Me.lblPM25.Name = "lblPM25"
        Me.lblPM25.Size = New System.Drawing.Size(46, 16)
        Me.lblPM25.TabIndex = 692
        Me.lblPM25.Text = "PM25"
        Me.lblPM25.Visible = False
        '
        'lblPM23
        '
        Me.lblPM23.AutoSize = True
        Me.lblPM23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM23.ForeColor = System.Drawing.Color.Red
        Me.lblPM23.Location = New System.Drawing.Point(190, 370)
        Me.lblPM23.Name = "lblPM23"
        Me.lblPM23.Size = New System.Drawing.Size(46, 16)
        Me.lblPM23.TabIndex = 691
        Me.lblPM23.Text = "PM23"
        Me.lblPM23.Visible = False
        '
        'lblPM21
        '
        Me.lblPM21.AutoSize = True
        Me.lblPM21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM21.ForeColor = System.Drawing.Color.Red
        Me.lblPM21.Location = New System.Drawing.Point(190, 340)
        Me.lblPM21.Name = "lblPM21"
        Me.lblPM21.Size = New System.Drawing.Size(46, 16)
        Me.lblPM21.TabIndex = 690
        Me.lblPM21.Text = "PM21"
        Me.lblPM21.Visible = False
        '
        'lblPM19
        '
        Me.lblPM19.AutoSize = True
        Me.lblPM19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM19.ForeColor = System.Drawing.Color.Red
        Me.lblPM19.Location = New System.Drawing.Point(190, 310)
        Me.lblPM19.Name = "lblPM19"
        Me.lblPM19.Size = New System.Drawing.Size(46, 16)
        Me.lblPM19.TabIndex = 689
        Me.lblPM19.Text = "PM19"
        Me.lblPM19.Visible = False
        '
        'lblPM17
        '
        Me.lblPM17.AutoSize = True
        Me.lblPM17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM17.ForeColor = System.Drawing.Color.Red
        Me.lblPM17.Location = New System.Drawing.Point(190, 280)
        Me.lblPM17.Name = "lblPM17"
        Me.lblPM17.Size = New System.Drawing.Size(46, 16)
        Me.lblPM17.TabIndex = 688
        Me.lblPM17.Text = "PM17"
        Me.lblPM17.Visible = False
        '
        'lblPM15
        '
        Me.lblPM15.AutoSize = True
        Me.lblPM15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM15.ForeColor = System.Drawing.Color.Red
        Me.lblPM15.Location = New System.Drawing.Point(190, 250)
        Me.lblPM15.Name = "lblPM15"
        Me.lblPM15.Size = New System.Drawing.Size(46, 16)
        Me.lblPM15.TabIndex = 687
        Me.lblPM15.Text = "PM15"
        Me.lblPM15.Visible = False
        '
        'lblPM13
        '
        Me.lblPM13.AutoSize = True
        Me.lblPM13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM13.ForeColor = System.Drawing.Color.Red
        Me.lblPM13.Location = New System.Drawing.Point(190, 220)
        Me.lblPM13.Name = "lblPM13"
        Me.lblPM13.Size = New System.Drawing.Size(46, 16)
        Me.lblPM13.TabIndex = 686
        Me.lblPM13.Text = "PM13"
        Me.lblPM13.Visible = False
        '
        'lblPM11
        '
        Me.lblPM11.AutoSize = True
        Me.lblPM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM11.ForeColor = System.Drawing.Color.Red
        Me.lblPM11.Location = New System.Drawing.Point(190, 190)
        Me.lblPM11.Name = "lblPM11"
        Me.lblPM11.Size = New System.Drawing.Size(46, 16)
        Me.lblPM11.TabIndex = 685
        Me.lblPM11.Text = "PM11"
        Me.lblPM11.Visible = False
        '
        'lblPM09
        '
        Me.lblPM09.AutoSize = True
        Me.lblPM09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM09.ForeColor = System.Drawing.Color.Red
        Me.lblPM09.Location = New System.Drawing.Point(190, 160)
        Me.lblPM09.Name = "lblPM09"
        Me.lblPM09.Size = New System.Drawing.Size(46, 16)
        Me.lblPM09.TabIndex = 684
        Me.lblPM09.Text = "PM09"
        Me.lblPM09.Visible = False
        '
        'lblPM07
        '
        Me.lblPM07.AutoSize = True
        Me.lblPM07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM07.ForeColor = System.Drawing.Color.Red
        Me.lblPM07.Location = New System.Drawing.Point(190, 130)
        Me.lblPM07.Name = "lblPM07"
        Me.lblPM07.Size = New System.Drawing.Size(46, 16)
        Me.lblPM07.TabIndex = 683
        Me.lblPM07.Text = "PM07"
        Me.lblPM07.Visible = False
        '
        'lblPM05
        '
        Me.lblPM05.AutoSize = True
        Me.lblPM05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPM05.ForeColor = System.Drawing.Color.Red
        Me.lblPM05.Location = New System.Drawing.Point(190, 100)
        Me.lblPM05.Name = "lblPM05"
        Me.lblPM05.Size = New System.Drawing.Size(46, 16)
        Me.lblPM05.TabIndex = 682
        Me.lblPM05.Text = "PM05"
        Me.lblPM05.Visible = False
        '
        'txtHead30
        '
        Me.txtHead30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead30.Location = New System.Drawing.Point(700, 460)
        Me.txtHead30.Name = "txtHead30"
        Me.txtHead30.Size = New System.Drawing.Size(60, 23)
        Me.txtHead30.TabIndex = 680
        Me.txtHead30.Visible = False
        '
        'lblHead30
        '
        Me.lblHead30.AutoSize = True
        Me.lblHead30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead30.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead30.Location = New System.Drawing.Point(390, 460)
        Me.lblHead30.Name = "lblHead30"
        Me.lblHead30.Size = New System.Drawing.Size(35, 16)
        Me.lblHead30.TabIndex = 681
        Me.lblHead30.Text = "H30"
        Me.lblHead30.Visible = False
        '
        'txtHead28
        '
        Me.txtHead28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead28.Location = New System.Drawing.Point(700, 430)
        Me.txtHead28.Name = "txtHead28"
        Me.txtHead28.Size = New System.Drawing.Size(60, 23)
        Me.txtHead28.TabIndex = 678
        Me.txtHead28.Visible = False
        '
        'lblHead28
        '
        Me.lblHead28.AutoSize = True
        Me.lblHead28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead28.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead28.Location = New System.Drawing.Point(390, 430)
        Me.lblHead28.Name = "lblHead28"
        Me.lblHead28.Size = New System.Drawing.Size(35, 16)
        Me.lblHead28.TabIndex = 679
        Me.lblHead28.Text = "H28"
        Me.lblHead28.Visible = False
        '
        'txtHead26
        '
        Me.txtHead26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead26.Location = New System.Drawing.Point(700, 400)
        Me.txtHead26.Name = "txtHead26"
        Me.txtHead26.Size = New System.Drawing.Size(60, 23)
        Me.txtHead26.TabIndex = 676
        Me.txtHead26.Visible = False
        '
        'lblHead26
        '
        Me.lblHead26.AutoSize = True
        Me.lblHead26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead26.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead26.Location = New System.Drawing.Point(390, 400)
        Me.lblHead26.Name = "lblHead26"
        Me.lblHead26.Size = New System.Drawing.Size(35, 16)
        Me.lblHead26.TabIndex = 677
        Me.lblHead26.Text = "H26"
        Me.lblHead26.Visible = False
        '
        'txtHead24
        '
        Me.txtHead24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead24.Location = New System.Drawing.Point(700, 370)
        Me.txtHead24.Name = "txtHead24"
        Me.txtHead24.Size = New System.Drawing.Size(60, 23)
        Me.txtHead24.TabIndex = 674
        Me.txtHead24.Visible = False
        '
        'lblHead24
        '
        Me.lblHead24.AutoSize = True
        Me.lblHead24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead24.Location = New System.Drawing.Point(390, 370)
        Me.lblHead24.Name = "lblHead24"
        Me.lblHead24.Size = New System.Drawing.Size(35, 16)
        Me.lblHead24.TabIndex = 675
        Me.lblHead24.Text = "H24"
        Me.lblHead24.Visible = False
        '
        'txtHead22
        '
        Me.txtHead22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead22.Location = New System.Drawing.Point(700, 340)
        Me.txtHead22.Name = "txtHead22"
        Me.txtHead22.Size = New System.Drawing.Size(60, 23)
        Me.txtHead22.TabIndex = 672
        Me.txtHead22.Visible = False
        '
        'lblHead22
        '
        Me.lblHead22.AutoSize = True
        Me.lblHead22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead22.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead22.Location = New System.Drawing.Point(390, 340)
        Me.lblHead22.Name = "lblHead22"
        Me.lblHead22.Size = New System.Drawing.Size(35, 16)
        Me.lblHead22.TabIndex = 673
        Me.lblHead22.Text = "H22"
        Me.lblHead22.Visible = False
        '
        'txtHead29
        '
        Me.txtHead29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead29.Location = New System.Drawing.Point(310, 460)
        Me.txtHead29.Name = "txtHead29"
        Me.txtHead29.Size = New System.Drawing.Size(68, 23)
        Me.txtHead29.TabIndex = 670
        Me.txtHead29.Visible = False
        '
        'lblHead29
        '
        Me.lblHead29.AutoSize = True
        Me.lblHead29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead29.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead29.Location = New System.Drawing.Point(10, 460)
        Me.lblHead29.Name = "lblHead29"
        Me.lblHead29.Size = New System.Drawing.Size(35, 16)
        Me.lblHead29.TabIndex = 671
        Me.lblHead29.Text = "H29"
        Me.lblHead29.Visible = False
        '
        'txtHead20
        '
        Me.txtHead20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead20.Location = New System.Drawing.Point(700, 310)
        Me.txtHead20.Name = "txtHead20"
        Me.txtHead20.Size = New System.Drawing.Size(60, 23)
        Me.txtHead20.TabIndex = 668
        Me.txtHead20.Visible = False
        '
        'lblHead20
        '
        Me.lblHead20.AutoSize = True
        Me.lblHead20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead20.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead20.Location = New System.Drawing.Point(390, 310)
        Me.lblHead20.Name = "lblHead20"
        Me.lblHead20.Size = New System.Drawing.Size(35, 16)
        Me.lblHead20.TabIndex = 669
        Me.lblHead20.Text = "H20"
        Me.lblHead20.Visible = False
        '
        'txtHead27
        '
        Me.txtHead27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead27.Location = New System.Drawing.Point(310, 430)
        Me.txtHead27.Name = "txtHead27"
        Me.txtHead27.Size = New System.Drawing.Size(68, 23)
        Me.txtHead27.TabIndex = 666
        Me.txtHead27.Visible = False
        '
        'lblHead27
        '
        Me.lblHead27.AutoSize = True
        Me.lblHead27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead27.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead27.Location = New System.Drawing.Point(10, 430)
        Me.lblHead27.Name = "lblHead27"
        Me.lblHead27.Size = New System.Drawing.Size(35, 16)
        Me.lblHead27.TabIndex = 667
        Me.lblHead27.Text = "H27"
        Me.lblHead27.Visible = False
        '
        'txtHead25
        '
        Me.txtHead25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead25.Location = New System.Drawing.Point(310, 400)
        Me.txtHead25.Name = "txtHead25"
        Me.txtHead25.Size = New System.Drawing.Size(68, 23)
        Me.txtHead25.TabIndex = 664
        Me.txtHead25.Visible = False
        '
        'lblHead25
        '
        Me.lblHead25.AutoSize = True
        Me.lblHead25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead25.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead25.Location = New System.Drawing.Point(10, 400)
        Me.lblHead25.Name = "lblHead25"
        Me.lblHead25.Size = New System.Drawing.Size(35, 16)
        Me.lblHead25.TabIndex = 665
        Me.lblHead25.Text = "H25"
        Me.lblHead25.Visible = False
        '
        'txtHead23
        '
        Me.txtHead23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead23.Location = New System.Drawing.Point(310, 370)
        Me.txtHead23.Name = "txtHead23"
        Me.txtHead23.Size = New System.Drawing.Size(68, 23)
        Me.txtHead23.TabIndex = 662
        Me.txtHead23.Visible = False
        '
        'lblHead23
        '
        Me.lblHead23.AutoSize = True
        Me.lblHead23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead23.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead23.Location = New System.Drawing.Point(10, 370)
        Me.lblHead23.Name = "lblHead23"
        Me.lblHead23.Size = New System.Drawing.Size(35, 16)
        Me.lblHead23.TabIndex = 663
        Me.lblHead23.Text = "H23"
        Me.lblHead23.Visible = False
        '
        'txtHead21
        '
        Me.txtHead21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead21.Location = New System.Drawing.Point(310, 340)
        Me.txtHead21.Name = "txtHead21"
        Me.txtHead21.Size = New System.Drawing.Size(68, 23)
        Me.txtHead21.TabIndex = 660
        Me.txtHead21.Visible = False
        '
        'lblHead21
        '
        Me.lblHead21.AutoSize = True
        Me.lblHead21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead21.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead21.Location = New System.Drawing.Point(10, 340)
        Me.lblHead21.Name = "lblHead21"
        Me.lblHead21.Size = New System.Drawing.Size(35, 16)
        Me.lblHead21.TabIndex = 661
        Me.lblHead21.Text = "H21"
        Me.lblHead21.Visible = False
        '
        'txtHead19
        '
        Me.txtHead19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead19.Location = New System.Drawing.Point(310, 310)
        Me.txtHead19.Name = "txtHead19"
        Me.txtHead19.Size = New System.Drawing.Size(68, 23)
        Me.txtHead19.TabIndex = 658
        Me.txtHead19.Visible = False
        '
        'lblHead19
        '
        Me.lblHead19.AutoSize = True
        Me.lblHead19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead19.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead19.Location = New System.Drawing.Point(10, 310)
        Me.lblHead19.Name = "lblHead19"
        Me.lblHead19.Size = New System.Drawing.Size(35, 16)
        Me.lblHead19.TabIndex = 659
        Me.lblHead19.Text = "H19"
        Me.lblHead19.Visible = False
        '
        'txtHead18
        '
        Me.txtHead18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead18.Location = New System.Drawing.Point(700, 280)
        Me.txtHead18.Name = "txtHead18"
        Me.txtHead18.Size = New System.Drawing.Size(60, 23)
        Me.txtHead18.TabIndex = 656
        Me.txtHead18.Visible = False
        '
        'lblHead18
        '
        Me.lblHead18.AutoSize = True
        Me.lblHead18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead18.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead18.Location = New System.Drawing.Point(390, 280)
        Me.lblHead18.Name = "lblHead18"
        Me.lblHead18.Size = New System.Drawing.Size(35, 16)
        Me.lblHead18.TabIndex = 657
        Me.lblHead18.Text = "H18"
        Me.lblHead18.Visible = False
        '
        'lblHead06
        '
        Me.lblHead06.AutoSize = True
        Me.lblHead06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead06.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead06.Location = New System.Drawing.Point(390, 100)
        Me.lblHead06.Name = "lblHead06"
        Me.lblHead06.Size = New System.Drawing.Size(35, 16)
        Me.lblHead06.TabIndex = 655
        Me.lblHead06.Text = "H06"
        Me.lblHead06.Visible = False
        '
        'txtHead06
        '
        Me.txtHead06.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead06.Location = New System.Drawing.Point(700, 100)
        Me.txtHead06.Name = "txtHead06"
        Me.txtHead06.Size = New System.Drawing.Size(60, 23)
        Me.txtHead06.TabIndex = 654
        Me.txtHead06.Visible = False
        '
        'txtHead04
        '
        Me.txtHead04.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead04.Location = New System.Drawing.Point(700, 70)
        Me.txtHead04.Name = "txtHead04"
        Me.txtHead04.Size = New System.Drawing.Size(60, 23)
        Me.txtHead04.TabIndex = 652
        Me.txtHead04.Visible = False
        '
        'lblHead04
        '
        Me.lblHead04.AutoSize = True
        Me.lblHead04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead04.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead04.Location = New System.Drawing.Point(390, 70)
        Me.lblHead04.Name = "lblHead04"
        Me.lblHead04.Size = New System.Drawing.Size(35, 16)
        Me.lblHead04.TabIndex = 653
        Me.lblHead04.Text = "H04"
        Me.lblHead04.Visible = False
        '
        'txtHead16
        '
        Me.txtHead16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead16.Location = New System.Drawing.Point(700, 250)
        Me.txtHead16.Name = "txtHead16"
        Me.txtHead16.Size = New System.Drawing.Size(60, 23)
        Me.txtHead16.TabIndex = 650
        Me.txtHead16.Visible = False
        '
        'lblHead16
        '
        Me.lblHead16.AutoSize = True
        Me.lblHead16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead16.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead16.Location = New System.Drawing.Point(390, 250)
        Me.lblHead16.Name = "lblHead16"
        Me.lblHead16.Size = New System.Drawing.Size(35, 16)
        Me.lblHead16.TabIndex = 651
        Me.lblHead16.Text = "H16"
        Me.lblHead16.Visible = False
        '
        'txtHead14
        '
        Me.txtHead14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead14.Location = New System.Drawing.Point(700, 220)
        Me.txtHead14.Name = "txtHead14"
        Me.txtHead14.Size = New System.Drawing.Size(60, 23)
        Me.txtHead14.TabIndex = 648
        Me.txtHead14.Visible = False
        '
        'lblHead14
        '
        Me.lblHead14.AutoSize = True
        Me.lblHead14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead14.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead14.Location = New System.Drawing.Point(390, 220)
        Me.lblHead14.Name = "lblHead14"
        Me.lblHead14.Size = New System.Drawing.Size(35, 16)
        Me.lblHead14.TabIndex = 649
        Me.lblHead14.Text = "H14"
        Me.lblHead14.Visible = False
        '
        'txtHead12
        '
        Me.txtHead12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead12.Location = New System.Drawing.Point(700, 190)
        Me.txtHead12.Name = "txtHead12"
        Me.txtHead12.Size = New System.Drawing.Size(60, 23)
        Me.txtHead12.TabIndex = 646
        Me.txtHead12.Visible = False
        '
        'lblHead12
        '
        Me.lblHead12.AutoSize = True
        Me.lblHead12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead12.Location = New System.Drawing.Point(390, 190)
        Me.lblHead12.Name = "lblHead12"
        Me.lblHead12.Size = New System.Drawing.Size(35, 16)
        Me.lblHead12.TabIndex = 647
        Me.lblHead12.Text = "H12"
        Me.lblHead12.Visible = False
        '
        'txtHead10
        '
        Me.txtHead10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead10.Location = New System.Drawing.Point(700, 160)
        Me.txtHead10.Name = "txtHead10"
        Me.txtHead10.Size = New System.Drawing.Size(60, 23)
        Me.txtHead10.TabIndex = 644
        Me.txtHead10.Visible = False
        '
        'lblHead10
        '
        Me.lblHead10.AutoSize = True
        Me.lblHead10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead10.Location = New System.Drawing.Point(390, 160)
        Me.lblHead10.Name = "lblHead10"
        Me.lblHead10.Size = New System.Drawing.Size(35, 16)
        Me.lblHead10.TabIndex = 645
        Me.lblHead10.Text = "H10"
        Me.lblHead10.Visible = False
        '
        'txtHead02
        '
        Me.txtHead02.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead02.Location = New System.Drawing.Point(700, 40)
        Me.txtHead02.Name = "txtHead02"
        Me.txtHead02.Size = New System.Drawing.Size(60, 23)
        Me.txtHead02.TabIndex = 642
        Me.txtHead02.Visible = False
        '
        'lblHead02
        '
        Me.lblHead02.AutoSize = True
        Me.lblHead02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead02.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead02.Location = New System.Drawing.Point(390, 40)
        Me.lblHead02.Name = "lblHead02"
        Me.lblHead02.Size = New System.Drawing.Size(35, 16)
        Me.lblHead02.TabIndex = 643
        Me.lblHead02.Text = "H02"
        Me.lblHead02.Visible = False
        '
        'txtHead17
        '
        Me.txtHead17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead17.Location = New System.Drawing.Point(310, 280)
        Me.txtHead17.Name = "txtHead17"
        Me.txtHead17.Size = New System.Drawing.Size(68, 23)
        Me.txtHead17.TabIndex = 640
        Me.txtHead17.Visible = False
        '
        'lblHead17
        '
        Me.lblHead17.AutoSize = True
        Me.lblHead17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead17.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead17.Location = New System.Drawing.Point(10, 280)
        Me.lblHead17.Name = "lblHead17"
        Me.lblHead17.Size = New System.Drawing.Size(35, 16)
        Me.lblHead17.TabIndex = 641
        Me.lblHead17.Text = "H17"
        Me.lblHead17.Visible = False
        '
        'txtHead08
        '
        Me.txtHead08.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead08.Location = New System.Drawing.Point(700, 130)
        Me.txtHead08.Name = "txtHead08"
        Me.txtHead08.Size = New System.Drawing.Size(60, 23)
        Me.txtHead08.TabIndex = 638
        Me.txtHead08.Visible = False
        '
        'lblHead08
        '
        Me.lblHead08.AutoSize = True
        Me.lblHead08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead08.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead08.Location = New System.Drawing.Point(390, 130)
        Me.lblHead08.Name = "lblHead08"
        Me.lblHead08.Size = New System.Drawing.Size(35, 16)
        Me.lblHead08.TabIndex = 639
        Me.lblHead08.Text = "H08"
        Me.lblHead08.Visible = False
        '
        'txtHead15
        '
        Me.txtHead15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead15.Location = New System.Drawing.Point(310, 250)
        Me.txtHead15.Name = "txtHead15"
        Me.txtHead15.Size = New System.Drawing.Size(68, 23)
        Me.txtHead15.TabIndex = 634
        Me.txtHead15.Visible = False
        '
        'lblHead15
        '
        Me.lblHead15.AutoSize = True
        Me.lblHead15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead15.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead15.Location = New System.Drawing.Point(10, 250)
        Me.lblHead15.Name = "lblHead15"
        Me.lblHead15.Size = New System.Drawing.Size(35, 16)
        Me.lblHead15.TabIndex = 635
        Me.lblHead15.Text = "H15"
        Me.lblHead15.Visible = False
        '
        'txtHead13
        '
        Me.txtHead13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead13.Location = New System.Drawing.Point(310, 220)
        Me.txtHead13.Name = "txtHead13"
        Me.txtHead13.Size = New System.Drawing.Size(68, 23)
        Me.txtHead13.TabIndex = 632
        Me.txtHead13.Visible = False
        '
        'lblHead13
        '
        Me.lblHead13.AutoSize = True
        Me.lblHead13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead13.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead13.Location = New System.Drawing.Point(10, 220)
        Me.lblHead13.Name = "lblHead13"
        Me.lblHead13.Size = New System.Drawing.Size(35, 16)
        Me.lblHead13.TabIndex = 633
        Me.lblHead13.Text = "H13"
        Me.lblHead13.Visible = False
        '
        'txtHead11
        '
        Me.txtHead11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead11.Location = New System.Drawing.Point(310, 190)
        Me.txtHead11.Name = "txtHead11"
        Me.txtHead11.Size = New System.Drawing.Size(68, 23)
        Me.txtHead11.TabIndex = 630
        Me.txtHead11.Visible = False
        '
        'lblHead11
        '
        Me.lblHead11.AutoSize = True
        Me.lblHead11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead11.Location = New System.Drawing.Point(10, 190)
        Me.lblHead11.Name = "lblHead11"
        Me.lblHead11.Size = New System.Drawing.Size(35, 16)
        Me.lblHead11.TabIndex = 631
        Me.lblHead11.Text = "H11"
        Me.lblHead11.Visible = False
        '
        'txtHead09
        '
        Me.txtHead09.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead09.Location = New System.Drawing.Point(310, 160)
        Me.txtHead09.Name = "txtHead09"
        Me.txtHead09.Size = New System.Drawing.Size(68, 23)
        Me.txtHead09.TabIndex = 628
        Me.txtHead09.Visible = False
        '
        'lblHead09
        '
        Me.lblHead09.AutoSize = True
        Me.lblHead09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead09.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead09.Location = New System.Drawing.Point(10, 160)
        Me.lblHead09.Name = "lblHead09"
        Me.lblHead09.Size = New System.Drawing.Size(35, 16)
        Me.lblHead09.TabIndex = 629
        Me.lblHead09.Text = "H09"
        Me.lblHead09.Visible = False
        '
        'txtHead03
        '
        Me.txtHead03.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead03.Location = New System.Drawing.Point(310, 70)
        Me.txtHead03.Name = "txtHead03"
        Me.txtHead03.ReadOnly = True
        Me.txtHead03.Size = New System.Drawing.Size(68, 23)
        Me.txtHead03.TabIndex = 626
        Me.txtHead03.Visible = False
        '
        'lblHead03
        '
        Me.lblHead03.AutoSize = True
        Me.lblHead03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead03.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead03.Location = New System.Drawing.Point(10, 70)
        Me.lblHead03.Name = "lblHead03"
        Me.lblHead03.Size = New System.Drawing.Size(35, 16)
        Me.lblHead03.TabIndex = 627
        Me.lblHead03.Text = "H03"
        Me.lblHead03.Visible = False
        '
        'txtHead01
        '
        Me.txtHead01.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead01.Location = New System.Drawing.Point(310, 40)
        Me.txtHead01.Name = "txtHead01"
        Me.txtHead01.Size = New System.Drawing.Size(68, 23)
        Me.txtHead01.TabIndex = 624
        Me.txtHead01.Visible = False
        '
        'lblHead01
        '
        Me.lblHead01.AutoSize = True
        Me.lblHead01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead01.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead01.Location = New System.Drawing.Point(10, 40)
        Me.lblHead01.Name = "lblHead01"
        Me.lblHead01.Size = New System.Drawing.Size(35, 16)
        Me.lblHead01.TabIndex = 625
        Me.lblHead01.Text = "H01"
        Me.lblHead01.Visible = False
        '
        'txtHead07
        '
        Me.txtHead07.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead07.Location = New System.Drawing.Point(310, 130)
        Me.txtHead07.Name = "txtHead07"
        Me.txtHead07.Size = New System.Drawing.Size(68, 23)
        Me.txtHead07.TabIndex = 622
        Me.txtHead07.Visible = False
        '
        'lblHead07
        '
        Me.lblHead07.AutoSize = True
        Me.lblHead07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead07.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead07.Location = New System.Drawing.Point(10, 130)
        Me.lblHead07.Name = "lblHead07"
        Me.lblHead07.Size = New System.Drawing.Size(35, 16)
        Me.lblHead07.TabIndex = 623
        Me.lblHead07.Text = "H07"
        Me.lblHead07.Visible = False
        '
        'txtHead05
        '
        Me.txtHead05.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHead05.Location = New System.Drawing.Point(310, 100)
        Me.txtHead05.Name = "txtHead05"
        Me.txtHead05.Size = New System.Drawing.Size(68, 23)
        Me.txtHead05.TabIndex = 620
        Me.txtHead05.Visible = False
        '
        'lblHead05
        '
        Me.lblHead05.AutoSize = True
        Me.lblHead05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead05.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblHead05.Location = New System.Drawing.Point(10, 100)
        Me.lblHead05.Name = "lblHead05"
        Me.lblHead05.Size = New System.Drawing.Size(35, 16)
        Me.lblHead05.TabIndex = 621
        Me.lblHead05.Text = "H05"
        Me.lblHead05.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(390, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 16)
        Me.Label8.TabIndex = 612
        Me.Label8.Text = "Class"
        '
        'cboClass
        '
        Me.cboClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.Items.AddRange(New Object() {"LKG", "UKG", "I", "II", "III", "IV", "V", "VI", "VII", "VIII", "IX", "X", "XI", "XII"})
        Me.cboClass.Location = New System.Drawing.Point(623, 10)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(135, 24)
        Me.cboClass.TabIndex = 611
        '
        'txtEntryNo
        '
        Me.txtEntryNo.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.txtEntryNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEntryNo.Location = New System.Drawing.Point(137, 7)
        Me.txtEntryNo.Name = "txtEntryNo"
        Me.txtEntryNo.ReadOnly = True
        Me.txtEntryNo.Size = New System.Drawing.Size(90, 23)
        Me.txtEntryNo.TabIndex = 37
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(10, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Entry No"
        '
        'txtDonation
        '
        Me.txtDonation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDonation.Location = New System.Drawing.Point(986, 776)
        Me.txtDonation.Name = "txtDonation"
        Me.txtDonation.Size = New System.Drawing.Size(90, 20)
        Me.txtDonation.TabIndex = 636
        Me.txtDonation.Visible = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(858, 776)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(61, 18)
        Me.Label27.TabIndex = 637
        Me.Label27.Text = "Donation"
        Me.Label27.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(152, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 25)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Fee Structure"
        '
        'cmdGrid
        '
        Me.cmdGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGrid.Location = New System.Drawing.Point(629, 565)
        Me.cmdGrid.Name = "cmdGrid"
        Me.cmdGrid.Size = New System.Drawing.Size(60, 25)
        Me.cmdGrid.TabIndex = 92
        Me.cmdGrid.Text = "&Grid"
        Me.cmdGrid.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDelete.Location = New System.Drawing.Point(497, 565)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(60, 25)
        Me.cmdDelete.TabIndex = 91
        Me.cmdDelete.Text = "&Delete"
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(563, 565)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(60, 25)
        Me.cmdSave.TabIndex = 4
        Me.cmdSave.Text = "&Save"
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdUpdate
        '
        Me.cmdUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate.Location = New System.Drawing.Point(431, 565)
        Me.cmdUpdate.Name = "cmdUpdate"
        Me.cmdUpdate.Size = New System.Drawing.Size(60, 25)
        Me.cmdUpdate.TabIndex = 89
        Me.cmdUpdate.Text = "&Update"
        Me.cmdUpdate.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdNew.Location = New System.Drawing.Point(375, 565)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(50, 25)
        Me.cmdNew.TabIndex = 1
        Me.cmdNew.Text = "&New"
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'cmdOut2
        '
        Me.cmdOut2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOut2.Location = New System.Drawing.Point(695, 565)
        Me.cmdOut2.Name = "cmdOut2"
        Me.cmdOut2.Size = New System.Drawing.Size(50, 25)
        Me.cmdOut2.TabIndex = 531
        Me.cmdOut2.Text = "&Out"
        Me.cmdOut2.UseVisualStyleBackColor = True
        '
        'cmdExit
        '
        Me.cmdExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExit.Location = New System.Drawing.Point(751, 565)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(50, 25)
        Me.cmdExit.TabIndex = 5
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'gridView
        '
        Me.gridView.BackColor = System.Drawing.SystemColors.Control
        Me.gridView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.gridView.CaptionFont = New System.Drawing.Font("Arial", 9.75!)
        Me.gridView.CaptionVisible = False
        Me.gridView.DataMember = ""
        Me.gridView.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.gridView.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.gridView.Location = New System.Drawing.Point(186, 54)
        Me.gridView.Name = "gridView"
        Me.gridView.PreferredRowHeight = 30
        Me.gridView.ReadOnly = True
        Me.gridView.RowHeadersVisible = False
        Me.gridView.RowHeaderWidth = 15
        Me.gridView.Size = New System.Drawing.Size(788, 550)
        Me.gridView.TabIndex = 522
        '
        'cmdClose
        '
        Me.cmdClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClose.Location = New System.Drawing.Point(539, 603)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(80, 30)
        Me.cmdClose.TabIndex = 161
        Me.cmdClose.Text = "&Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cboUpdate
        '
        Me.cboUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.Location = New System.Drawing.Point(821, 15)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(139, 24)
        Me.cboUpdate.TabIndex = 610
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtLibraryNew)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.txtSports)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.txtMedical)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Controls.Add(Me.txtElectric)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Location = New System.Drawing.Point(439, 767)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 117)
        Me.Panel2.TabIndex = 611
        '
        'txtLibraryNew
        '
        Me.txtLibraryNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLibraryNew.Location = New System.Drawing.Point(88, 81)
        Me.txtLibraryNew.Name = "txtLibraryNew"
        Me.txtLibraryNew.Size = New System.Drawing.Size(90, 20)
        Me.txtLibraryNew.TabIndex = 652
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 18)
        Me.Label4.TabIndex = 653
        Me.Label4.Text = "Library"
        '
        'txtSports
        '
        Me.txtSports.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSports.Location = New System.Drawing.Point(88, 55)
        Me.txtSports.Name = "txtSports"
        Me.txtSports.Size = New System.Drawing.Size(90, 20)
        Me.txtSports.TabIndex = 642
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(25, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 18)
        Me.Label10.TabIndex = 643
        Me.Label10.Text = "Sports"
        '
        'txtMedical
        '
        Me.txtMedical.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMedical.Location = New System.Drawing.Point(88, 29)
        Me.txtMedical.Name = "txtMedical"
        Me.txtMedical.Size = New System.Drawing.Size(90, 20)
        Me.txtMedical.TabIndex = 626
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(25, 34)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 18)
        Me.Label34.TabIndex = 627
        Me.Label34.Text = "Medical"
        '
        'txtElectric
        '
        Me.txtElectric.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtElectric.Location = New System.Drawing.Point(88, 3)
        Me.txtElectric.Name = "txtElectric"
        Me.txtElectric.Size = New System.Drawing.Size(90, 20)
        Me.txtElectric.TabIndex = 624
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(25, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(56, 18)
        Me.Label35.TabIndex = 625
        Me.Label35.Text = "Electric"
        '
        'cmdUpdate2
        '
        Me.cmdUpdate2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdUpdate2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdUpdate2.Location = New System.Drawing.Point(645, 805)
        Me.cmdUpdate2.Name = "cmdUpdate2"
        Me.cmdUpdate2.Size = New System.Drawing.Size(65, 23)
        Me.cmdUpdate2.TabIndex = 612
        Me.cmdUpdate2.Text = "Update"
        Me.cmdUpdate2.UseVisualStyleBackColor = True
        '
        'lblMsg
        '
        Me.lblMsg.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblMsg.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lblMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMsg.ForeColor = System.Drawing.Color.Red
        Me.lblMsg.Location = New System.Drawing.Point(375, 610)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.ReadOnly = True
        Me.lblMsg.Size = New System.Drawing.Size(375, 16)
        Me.lblMsg.TabIndex = 638
        Me.lblMsg.Text = "lblMsg"
        Me.lblMsg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(748, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 16)
        Me.Label3.TabIndex = 699
        Me.Label3.Text = "Search"
        '
        'frmFeeStructure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.CancelButton = Me.cmdExit
        Me.ClientSize = New System.Drawing.Size(1364, 742)
        Me.Controls.Add(Me.gridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdOut2)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdUpdate2)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.cmdUpdate)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdGrid)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.txtDonation)
        Me.Controls.Add(Me.lblMsg)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFeeStructure"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fee Structure"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.gridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboSession1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblPM30 As System.Windows.Forms.Label
    Friend WithEvents lblPM28 As System.Windows.Forms.Label
    Friend WithEvents lblPM26 As System.Windows.Forms.Label
    Friend WithEvents lblPM24 As System.Windows.Forms.Label
    Friend WithEvents lblPM22 As System.Windows.Forms.Label
    Friend WithEvents lblPM20 As System.Windows.Forms.Label
    Friend WithEvents lblPM18 As System.Windows.Forms.Label
    Friend WithEvents lblPM06 As System.Windows.Forms.Label
    Friend WithEvents lblPM04 As System.Windows.Forms.Label
    Friend WithEvents lblPM16 As System.Windows.Forms.Label
    Friend WithEvents lblPM14 As System.Windows.Forms.Label
    Friend WithEvents lblPM12 As System.Windows.Forms.Label
    Friend WithEvents lblPM10 As System.Windows.Forms.Label
    Friend WithEvents lblPM02 As System.Windows.Forms.Label
    Friend WithEvents lblPM08 As System.Windows.Forms.Label
    Friend WithEvents lblPM03 As System.Windows.Forms.Label
    Friend WithEvents lblPM01 As System.Windows.Forms.Label
    Friend WithEvents lblPM29 As System.Windows.Forms.Label
    Friend WithEvents lblPM27 As System.Windows.Forms.Label
    Friend WithEvents lblPM25 As System.Windows.Forms.Label
    Friend WithEvents lblPM23 As System.Windows.Forms.Label
    Friend WithEvents lblPM21 As System.Windows.Forms.Label
    Friend WithEvents lblPM19 As System.Windows.Forms.Label
    Friend WithEvents lblPM17 As System.Windows.Forms.Label
    Friend WithEvents lblPM15 As System.Windows.Forms.Label
    Friend WithEvents lblPM13 As System.Windows.Forms.Label
    Friend WithEvents lblPM11 As System.Windows.Forms.Label
    Friend WithEvents lblPM09 As System.Windows.Forms.Label
    Friend WithEvents lblPM07 As System.Windows.Forms.Label
    Friend WithEvents lblPM05 As System.Windows.Forms.Label
    Friend WithEvents txtHead30 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead30 As System.Windows.Forms.Label
    Friend WithEvents txtHead28 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead28 As System.Windows.Forms.Label
    Friend WithEvents txtHead26 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead26 As System.Windows.Forms.Label
    Friend WithEvents txtHead24 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead24 As System.Windows.Forms.Label
    Friend WithEvents txtHead22 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead22 As System.Windows.Forms.Label
    Friend WithEvents txtHead29 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead29 As System.Windows.Forms.Label
    Friend WithEvents txtHead20 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead20 As System.Windows.Forms.Label
    Friend WithEvents txtHead27 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead27 As System.Windows.Forms.Label
    Friend WithEvents txtHead25 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead25 As System.Windows.Forms.Label
    Friend WithEvents txtHead23 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead23 As System.Windows.Forms.Label
    Friend WithEvents txtHead21 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead21 As System.Windows.Forms.Label
    Friend WithEvents txtHead19 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead19 As System.Windows.Forms.Label
    Friend WithEvents txtHead18 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead18 As System.Windows.Forms.Label
    Friend WithEvents lblHead06 As System.Windows.Forms.Label
    Friend WithEvents txtHead06 As System.Windows.Forms.TextBox
    Friend WithEvents txtHead04 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead04 As System.Windows.Forms.Label
    Friend WithEvents txtHead16 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead16 As System.Windows.Forms.Label
    Friend WithEvents txtHead14 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead14 As System.Windows.Forms.Label
    Friend WithEvents txtHead12 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead12 As System.Windows.Forms.Label
    Friend WithEvents txtHead10 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead10 As System.Windows.Forms.Label
    Friend WithEvents txtHead02 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead02 As System.Windows.Forms.Label
    Friend WithEvents txtHead17 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead17 As System.Windows.Forms.Label
    Friend WithEvents txtHead08 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead08 As System.Windows.Forms.Label
    Friend WithEvents txtHead15 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead15 As System.Windows.Forms.Label
    Friend WithEvents txtHead13 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead13 As System.Windows.Forms.Label
    Friend WithEvents txtHead11 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead11 As System.Windows.Forms.Label
    Friend WithEvents txtHead09 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead09 As System.Windows.Forms.Label
    Friend WithEvents txtHead03 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead03 As System.Windows.Forms.Label
    Friend WithEvents txtHead01 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead01 As System.Windows.Forms.Label
    Friend WithEvents txtHead07 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead07 As System.Windows.Forms.Label
    Friend WithEvents txtHead05 As System.Windows.Forms.TextBox
    Friend WithEvents lblHead05 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents txtEntryNo As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDonation As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdGrid As System.Windows.Forms.Button
    Friend WithEvents cmdDelete As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdUpdate As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents cmdOut2 As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents gridView As System.Windows.Forms.DataGrid
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cboUpdate As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtLibraryNew As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSports As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtMedical As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtElectric As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmdUpdate2 As System.Windows.Forms.Button
    Friend WithEvents lblMsg As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
End Namespace
