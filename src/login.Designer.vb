<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.txtid = New System.Windows.Forms.TextBox()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.btnlogin = New System.Windows.Forms.Button()
        Me.Btncancel = New System.Windows.Forms.Button()
        Me.txtcontactid = New System.Windows.Forms.TextBox()
        Me.txtip = New System.Windows.Forms.TextBox()
        Me.txtgname = New System.Windows.Forms.TextBox()
        Me.txtpaylocationdesc = New System.Windows.Forms.TextBox()
        Me.txtpaylocation = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker3 = New System.ComponentModel.BackgroundWorker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btneng = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tstatmerch = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtserverstat = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtservercolor = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblserverprocess = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txtatmname = New System.Windows.Forms.TextBox()
        Me.txtmercode = New System.Windows.Forms.TextBox()
        Me.txtatmnum = New System.Windows.Forms.TextBox()
        Me.txtread = New System.Windows.Forms.TextBox()
        Me.txtgovt = New System.Windows.Forms.TextBox()
        Me.txtatminit = New System.Windows.Forms.TextBox()
        Me.txtpaytype = New System.Windows.Forms.TextBox()
        Me.txtsacctstat = New System.Windows.Forms.TextBox()
        Me.txtcommand = New System.Windows.Forms.TextBox()
        Me.txtparams = New System.Windows.Forms.TextBox()
        Me.txtiserial = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtadmtype = New System.Windows.Forms.TextBox()
        Me.txtuid = New System.Windows.Forms.TextBox()
        Me.txttranstofile = New System.Windows.Forms.TextBox()
        Me.txtinstidfile = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtTerm_pin = New System.Windows.Forms.TextBox()
        Me.BackgroundWorker4 = New System.ComponentModel.BackgroundWorker()
        Me.txtavblbal = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.txtFccText = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.nicon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SFD1 = New System.Windows.Forms.SaveFileDialog()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PRINTOHOLD = New System.Windows.Forms.PictureBox()
        Me.txtReceipt = New System.Windows.Forms.TextBox()
        Me.txtRecievingAcct = New System.Windows.Forms.TextBox()
        Me.txtWorkTime = New System.Windows.Forms.TextBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.msp231_31 = New System.ComponentModel.BackgroundWorker()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelCardMenu = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PBCard = New System.Windows.Forms.PictureBox()
        Me.lv = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblcard = New System.Windows.Forms.Label()
        Me.CardProgress = New System.Windows.Forms.ProgressBar()
        Me.P_CardOption = New System.Windows.Forms.PictureBox()
        Me.txtCardNo = New System.Windows.Forms.TextBox()
        Me.txtICCID = New System.Windows.Forms.TextBox()
        Me.txtCardLinkage = New System.Windows.Forms.TextBox()
        Me.lblAccesMode = New System.Windows.Forms.Label()
        Me.btnPopulate = New System.Windows.Forms.Button()
        Me.txtVanTerminals = New System.Windows.Forms.TextBox()
        Me.txtCardDataInfo = New System.Windows.Forms.TextBox()
        Me.txtSpinData = New System.Windows.Forms.TextBox()
        Me.txtCardDetails = New System.Windows.Forms.TextBox()
        Me.lblCardSN = New System.Windows.Forms.Label()
        Me.txtFlashSN = New System.Windows.Forms.TextBox()
        Me.txtFlashCard = New System.Windows.Forms.TextBox()
        Me.txtHostCard = New System.Windows.Forms.TextBox()
        Me.txtSCard = New System.Windows.Forms.TextBox()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PRINTOHOLD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCardMenu.SuspendLayout()
        CType(Me.PBCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P_CardOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtid
        '
        Me.txtid.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtid.Location = New System.Drawing.Point(179, 112)
        Me.txtid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtid.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtid.Size = New System.Drawing.Size(244, 30)
        Me.txtid.TabIndex = 0
        '
        'txtcode
        '
        Me.txtcode.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcode.Location = New System.Drawing.Point(543, 15)
        Me.txtcode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcode.Multiline = True
        Me.txtcode.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtcode.Size = New System.Drawing.Size(647, 238)
        Me.txtcode.TabIndex = 1
        '
        'btnlogin
        '
        Me.btnlogin.BackColor = System.Drawing.Color.PaleGreen
        Me.btnlogin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnlogin.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnlogin.Location = New System.Drawing.Point(123, 194)
        Me.btnlogin.Margin = New System.Windows.Forms.Padding(4)
        Me.btnlogin.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.btnlogin.Size = New System.Drawing.Size(116, 43)
        Me.btnlogin.TabIndex = 2
        Me.btnlogin.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.btnlogin.UseVisualStyleBackColor = False
        '
        'Btncancel
        '
        Me.Btncancel.Location = New System.Drawing.Point(519, 228)
        Me.Btncancel.Margin = New System.Windows.Forms.Padding(4)
        Me.Btncancel.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Btncancel.Size = New System.Drawing.Size(100, 28)
        Me.Btncancel.TabIndex = 3
        Me.Btncancel.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Btncancel.UseVisualStyleBackColor = True
        Me.Btncancel.Visible = False
        '
        'txtcontactid
        '
        Me.txtcontactid.Location = New System.Drawing.Point(708, 114)
        Me.txtcontactid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcontactid.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtcontactid.Size = New System.Drawing.Size(132, 22)
        Me.txtcontactid.TabIndex = 4
        Me.txtcontactid.Visible = False
        '
        'txtip
        '
        Me.txtip.Location = New System.Drawing.Point(708, 146)
        Me.txtip.Margin = New System.Windows.Forms.Padding(4)
        Me.txtip.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtip.Size = New System.Drawing.Size(132, 22)
        Me.txtip.TabIndex = 5
        Me.txtip.Visible = False
        '
        'txtgname
        '
        Me.txtgname.Location = New System.Drawing.Point(708, 82)
        Me.txtgname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtgname.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtgname.Size = New System.Drawing.Size(132, 22)
        Me.txtgname.TabIndex = 6
        Me.txtgname.Visible = False
        '
        'txtpaylocationdesc
        '
        Me.txtpaylocationdesc.Location = New System.Drawing.Point(708, 178)
        Me.txtpaylocationdesc.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpaylocationdesc.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtpaylocationdesc.Size = New System.Drawing.Size(132, 22)
        Me.txtpaylocationdesc.TabIndex = 7
        Me.txtpaylocationdesc.Visible = False
        '
        'txtpaylocation
        '
        Me.txtpaylocation.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpaylocation.Location = New System.Drawing.Point(179, 149)
        Me.txtpaylocation.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpaylocation.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtpaylocation.Size = New System.Drawing.Size(244, 30)
        Me.txtpaylocation.TabIndex = 8
        '
        'BackgroundWorker3
        '
        Me.BackgroundWorker3.WorkerReportsProgress = True
        Me.BackgroundWorker3.WorkerSupportsCancellation = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(44, 118)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Label1.Size = New System.Drawing.Size(118, 25)
        Me.Label1.TabIndex = 399
        Me.Label1.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(44, 154)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Label2.Size = New System.Drawing.Size(119, 25)
        Me.Label2.TabIndex = 400
        Me.Label2.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        '
        'btneng
        '
        Me.btneng.BackColor = System.Drawing.Color.PaleGreen
        Me.btneng.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btneng.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btneng.Location = New System.Drawing.Point(240, 194)
        Me.btneng.Margin = New System.Windows.Forms.Padding(4)
        Me.btneng.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.btneng.Size = New System.Drawing.Size(107, 43)
        Me.btneng.TabIndex = 401
        Me.btneng.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.btneng.UseVisualStyleBackColor = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tstatmerch, Me.txtserverstat, Me.txtservercolor, Me.lblserverprocess})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 280)
        Me.StatusStrip1.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 19, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(1463, 29)
        Me.StatusStrip1.TabIndex = 403
        Me.StatusStrip1.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.StatusStrip1.Visible = False
        '
        'tstatmerch
        '
        Me.tstatmerch.BackColor = System.Drawing.Color.Transparent
        Me.tstatmerch.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tstatmerch.ForeColor = System.Drawing.Color.Blue
        Me.tstatmerch.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.tstatmerch.Size = New System.Drawing.Size(0, 24)
        '
        'txtserverstat
        '
        Me.txtserverstat.BackColor = System.Drawing.Color.Aqua
        Me.txtserverstat.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtserverstat.ForeColor = System.Drawing.Color.Navy
        Me.txtserverstat.LinkColor = System.Drawing.Color.White
        Me.txtserverstat.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtserverstat.Size = New System.Drawing.Size(0, 24)
        '
        'txtservercolor
        '
        Me.txtservercolor.BackColor = System.Drawing.Color.LawnGreen
        Me.txtservercolor.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.txtservercolor.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtservercolor.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtservercolor.Size = New System.Drawing.Size(14, 24)
        Me.txtservercolor.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("LQ=="))
        Me.txtservercolor.Visible = False
        '
        'lblserverprocess
        '
        Me.lblserverprocess.BackColor = System.Drawing.Color.Chartreuse
        Me.lblserverprocess.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.lblserverprocess.Size = New System.Drawing.Size(16, 24)
        Me.lblserverprocess.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("LQ=="))
        Me.lblserverprocess.Visible = False
        '
        'txtatmname
        '
        Me.txtatmname.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtatmname.Location = New System.Drawing.Point(31, 228)
        Me.txtatmname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtatmname.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtatmname.Size = New System.Drawing.Size(244, 30)
        Me.txtatmname.TabIndex = 404
        Me.txtatmname.Visible = False
        '
        'txtmercode
        '
        Me.txtmercode.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmercode.Location = New System.Drawing.Point(31, 240)
        Me.txtmercode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtmercode.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtmercode.Size = New System.Drawing.Size(244, 30)
        Me.txtmercode.TabIndex = 405
        Me.txtmercode.Visible = False
        '
        'txtatmnum
        '
        Me.txtatmnum.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtatmnum.Location = New System.Drawing.Point(31, 228)
        Me.txtatmnum.Margin = New System.Windows.Forms.Padding(4)
        Me.txtatmnum.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtatmnum.Size = New System.Drawing.Size(244, 30)
        Me.txtatmnum.TabIndex = 406
        Me.txtatmnum.Visible = False
        '
        'txtread
        '
        Me.txtread.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtread.Location = New System.Drawing.Point(543, 32)
        Me.txtread.Margin = New System.Windows.Forms.Padding(4)
        Me.txtread.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtread.Size = New System.Drawing.Size(244, 30)
        Me.txtread.TabIndex = 407
        Me.txtread.Visible = False
        '
        'txtgovt
        '
        Me.txtgovt.Location = New System.Drawing.Point(708, 210)
        Me.txtgovt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtgovt.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtgovt.Size = New System.Drawing.Size(132, 22)
        Me.txtgovt.TabIndex = 408
        Me.txtgovt.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        '
        'txtatminit
        '
        Me.txtatminit.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtatminit.Location = New System.Drawing.Point(543, 121)
        Me.txtatminit.Margin = New System.Windows.Forms.Padding(4)
        Me.txtatminit.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtatminit.Size = New System.Drawing.Size(132, 30)
        Me.txtatminit.TabIndex = 409
        Me.txtatminit.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        '
        'txtpaytype
        '
        Me.txtpaytype.Location = New System.Drawing.Point(543, 89)
        Me.txtpaytype.Margin = New System.Windows.Forms.Padding(4)
        Me.txtpaytype.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtpaytype.Size = New System.Drawing.Size(132, 22)
        Me.txtpaytype.TabIndex = 412
        Me.txtpaytype.Visible = False
        '
        'txtsacctstat
        '
        Me.txtsacctstat.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsacctstat.Location = New System.Drawing.Point(543, 160)
        Me.txtsacctstat.Margin = New System.Windows.Forms.Padding(4)
        Me.txtsacctstat.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtsacctstat.Size = New System.Drawing.Size(132, 30)
        Me.txtsacctstat.TabIndex = 413
        Me.txtsacctstat.Visible = False
        '
        'txtcommand
        '
        Me.txtcommand.Location = New System.Drawing.Point(179, 282)
        Me.txtcommand.Margin = New System.Windows.Forms.Padding(4)
        Me.txtcommand.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtcommand.Size = New System.Drawing.Size(265, 22)
        Me.txtcommand.TabIndex = 414
        Me.txtcommand.Visible = False
        '
        'txtparams
        '
        Me.txtparams.Location = New System.Drawing.Point(861, 82)
        Me.txtparams.Margin = New System.Windows.Forms.Padding(4)
        Me.txtparams.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtparams.Size = New System.Drawing.Size(132, 22)
        Me.txtparams.TabIndex = 416
        Me.txtparams.Visible = False
        '
        'txtiserial
        '
        Me.txtiserial.Location = New System.Drawing.Point(909, 286)
        Me.txtiserial.Margin = New System.Windows.Forms.Padding(4)
        Me.txtiserial.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtiserial.Size = New System.Drawing.Size(132, 22)
        Me.txtiserial.TabIndex = 417
        Me.txtiserial.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(825, 244)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 418
        Me.Button1.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'txtadmtype
        '
        Me.txtadmtype.Location = New System.Drawing.Point(887, 155)
        Me.txtadmtype.Margin = New System.Windows.Forms.Padding(4)
        Me.txtadmtype.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtadmtype.Size = New System.Drawing.Size(319, 22)
        Me.txtadmtype.TabIndex = 419
        Me.txtadmtype.Visible = False
        '
        'txtuid
        '
        Me.txtuid.Location = New System.Drawing.Point(543, 199)
        Me.txtuid.Margin = New System.Windows.Forms.Padding(4)
        Me.txtuid.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtuid.Size = New System.Drawing.Size(132, 22)
        Me.txtuid.TabIndex = 420
        Me.txtuid.Visible = False
        '
        'txttranstofile
        '
        Me.txttranstofile.Location = New System.Drawing.Point(543, 71)
        Me.txttranstofile.Margin = New System.Windows.Forms.Padding(4)
        Me.txttranstofile.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txttranstofile.Size = New System.Drawing.Size(132, 22)
        Me.txttranstofile.TabIndex = 421
        Me.txttranstofile.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txttranstofile.Visible = False
        '
        'txtinstidfile
        '
        Me.txtinstidfile.Location = New System.Drawing.Point(684, 240)
        Me.txtinstidfile.Margin = New System.Windows.Forms.Padding(4)
        Me.txtinstidfile.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtinstidfile.Size = New System.Drawing.Size(132, 22)
        Me.txtinstidfile.TabIndex = 422
        Me.txtinstidfile.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(825, 32)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button2.Size = New System.Drawing.Size(100, 28)
        Me.Button2.TabIndex = 423
        Me.Button2.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(909, 194)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button3.Size = New System.Drawing.Size(100, 28)
        Me.Button3.TabIndex = 424
        Me.Button3.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'txtTerm_pin
        '
        Me.txtTerm_pin.Location = New System.Drawing.Point(963, 39)
        Me.txtTerm_pin.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTerm_pin.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtTerm_pin.Size = New System.Drawing.Size(132, 22)
        Me.txtTerm_pin.TabIndex = 425
        Me.txtTerm_pin.Visible = False
        '
        'BackgroundWorker4
        '
        Me.BackgroundWorker4.WorkerReportsProgress = True
        Me.BackgroundWorker4.WorkerSupportsCancellation = True
        '
        'txtavblbal
        '
        Me.txtavblbal.Location = New System.Drawing.Point(963, 123)
        Me.txtavblbal.Margin = New System.Windows.Forms.Padding(4)
        Me.txtavblbal.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtavblbal.Size = New System.Drawing.Size(132, 22)
        Me.txtavblbal.TabIndex = 426
        Me.txtavblbal.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(573, 266)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button5.Size = New System.Drawing.Size(100, 28)
        Me.Button5.TabIndex = 427
        Me.Button5.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'txtFccText
        '
        Me.txtFccText.Location = New System.Drawing.Point(581, 286)
        Me.txtFccText.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFccText.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtFccText.Size = New System.Drawing.Size(427, 22)
        Me.txtFccText.TabIndex = 321
        Me.txtFccText.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Transparent
        Me.Button7.Image = CType(resources.GetObject(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("QnV0dG9uNy5JbWFnZQ=="))), System.Drawing.Image)
        Me.Button7.Location = New System.Drawing.Point(448, 283)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button7.Size = New System.Drawing.Size(40, 28)
        Me.Button7.TabIndex = 416
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(527, 283)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.TextBox1.Size = New System.Drawing.Size(132, 22)
        Me.TextBox1.TabIndex = 416
        Me.TextBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(1131, 230)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.TextBox2.Size = New System.Drawing.Size(132, 22)
        Me.TextBox2.TabIndex = 428
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(909, 228)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox3.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.TextBox3.Size = New System.Drawing.Size(132, 22)
        Me.TextBox3.TabIndex = 429
        Me.TextBox3.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.TextBox3.Visible = False
        '
        'nicon
        '
        Me.nicon.Icon = CType(resources.GetObject(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("bmljb24uSWNvbg=="))), System.Drawing.Icon)
        Me.nicon.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.nicon.Visible = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(516, 41)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button4.Size = New System.Drawing.Size(100, 28)
        Me.Button4.TabIndex = 430
        Me.Button4.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'PRINTOHOLD
        '
        Me.PRINTOHOLD.Location = New System.Drawing.Point(60, 0)
        Me.PRINTOHOLD.Margin = New System.Windows.Forms.Padding(4)
        Me.PRINTOHOLD.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.PRINTOHOLD.Size = New System.Drawing.Size(399, 106)
        Me.PRINTOHOLD.TabIndex = 432
        Me.PRINTOHOLD.TabStop = False
        Me.PRINTOHOLD.Visible = False
        '
        'txtReceipt
        '
        Me.txtReceipt.Location = New System.Drawing.Point(1084, 280)
        Me.txtReceipt.Margin = New System.Windows.Forms.Padding(4)
        Me.txtReceipt.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtReceipt.Size = New System.Drawing.Size(132, 22)
        Me.txtReceipt.TabIndex = 416
        Me.txtReceipt.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtReceipt.Visible = False
        '
        'txtRecievingAcct
        '
        Me.txtRecievingAcct.Location = New System.Drawing.Point(681, 261)
        Me.txtRecievingAcct.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRecievingAcct.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtRecievingAcct.Size = New System.Drawing.Size(132, 22)
        Me.txtRecievingAcct.TabIndex = 434
        Me.txtRecievingAcct.Visible = False
        '
        'txtWorkTime
        '
        Me.txtWorkTime.Location = New System.Drawing.Point(948, 255)
        Me.txtWorkTime.Margin = New System.Windows.Forms.Padding(4)
        Me.txtWorkTime.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtWorkTime.Size = New System.Drawing.Size(132, 22)
        Me.txtWorkTime.TabIndex = 416
        Me.txtWorkTime.Visible = False
        '
        'msp231_31
        '
        Me.msp231_31.WorkerReportsProgress = True
        Me.msp231_31.WorkerSupportsCancellation = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox2.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.ImageList = Me.ImageList1
        Me.CheckBox2.Location = New System.Drawing.Point(429, 155)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox2.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.CheckBox2.Size = New System.Drawing.Size(77, 21)
        Me.CheckBox2.TabIndex = 476
        Me.CheckBox2.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("SW1hZ2VMaXN0MS5JbWFnZVN0cmVhbQ=="))), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")))
        Me.ImageList1.Images.SetKeyName(1, System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")))
        '
        'PanelCardMenu
        '
        Me.PanelCardMenu.BackColor = System.Drawing.Color.GreenYellow
        Me.PanelCardMenu.BackgroundImage = CType(resources.GetObject(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("UGFuZWxDYXJkTWVudS5CYWNrZ3JvdW5kSW1hZ2U="))), System.Drawing.Image)
        Me.PanelCardMenu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelCardMenu.Controls.Add(Me.Label3)
        Me.PanelCardMenu.Controls.Add(Me.Button6)
        Me.PanelCardMenu.Controls.Add(Me.PBCard)
        Me.PanelCardMenu.Controls.Add(Me.lv)
        Me.PanelCardMenu.Controls.Add(Me.lblcard)
        Me.PanelCardMenu.Controls.Add(Me.CardProgress)
        Me.PanelCardMenu.Controls.Add(Me.P_CardOption)
        Me.PanelCardMenu.Controls.Add(Me.txtCardNo)
        Me.PanelCardMenu.Location = New System.Drawing.Point(25, 12)
        Me.PanelCardMenu.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelCardMenu.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.PanelCardMenu.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PanelCardMenu.Size = New System.Drawing.Size(463, 256)
        Me.PanelCardMenu.TabIndex = 477
        Me.PanelCardMenu.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(115, 87)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Label3.Size = New System.Drawing.Size(176, 39)
        Me.Label3.TabIndex = 320
        Me.Label3.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(163, 165)
        Me.Button6.Margin = New System.Windows.Forms.Padding(4)
        Me.Button6.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button6.Size = New System.Drawing.Size(100, 28)
        Me.Button6.TabIndex = 319
        Me.Button6.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.Button6.UseVisualStyleBackColor = True
        '
        'PBCard
        '
        Me.PBCard.Location = New System.Drawing.Point(-5, 292)
        Me.PBCard.Margin = New System.Windows.Forms.Padding(4)
        Me.PBCard.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.PBCard.Size = New System.Drawing.Size(496, 12)
        Me.PBCard.TabIndex = 179
        Me.PBCard.TabStop = False
        Me.PBCard.Visible = False
        '
        'lv
        '
        Me.lv.CheckBoxes = True
        Me.lv.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lv.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lv.FullRowSelect = True
        Me.lv.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lv.HideSelection = False
        Me.lv.Location = New System.Drawing.Point(524, 159)
        Me.lv.Margin = New System.Windows.Forms.Padding(5)
        Me.lv.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.lv.ShowItemToolTips = True
        Me.lv.Size = New System.Drawing.Size(159, 250)
        Me.lv.TabIndex = 188
        Me.lv.UseCompatibleStateImageBehavior = False
        Me.lv.View = System.Windows.Forms.View.Details
        Me.lv.Visible = False
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("Tk8="))
        Me.ColumnHeader2.Width = 48
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.ColumnHeader4.Width = 130
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.ColumnHeader5.Width = 130
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.ColumnHeader6.Width = 111
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.ColumnHeader7.Width = 144
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        '
        'lblcard
        '
        Me.lblcard.AutoSize = True
        Me.lblcard.BackColor = System.Drawing.Color.Transparent
        Me.lblcard.Font = New System.Drawing.Font(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("")), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcard.ForeColor = System.Drawing.Color.Black
        Me.lblcard.Location = New System.Drawing.Point(51, 225)
        Me.lblcard.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblcard.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.lblcard.Size = New System.Drawing.Size(345, 20)
        Me.lblcard.TabIndex = 178
        Me.lblcard.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        '
        'CardProgress
        '
        Me.CardProgress.Location = New System.Drawing.Point(-3, 305)
        Me.CardProgress.Margin = New System.Windows.Forms.Padding(4)
        Me.CardProgress.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.CardProgress.Size = New System.Drawing.Size(600, 31)
        Me.CardProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.CardProgress.TabIndex = 175
        Me.CardProgress.Visible = False
        '
        'P_CardOption
        '
        Me.P_CardOption.BackgroundImage = CType(resources.GetObject(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("UF9DYXJkT3B0aW9uLkJhY2tncm91bmRJbWFnZQ=="))), System.Drawing.Image)
        Me.P_CardOption.Location = New System.Drawing.Point(-3, -2)
        Me.P_CardOption.Margin = New System.Windows.Forms.Padding(4)
        Me.P_CardOption.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.P_CardOption.Size = New System.Drawing.Size(461, 187)
        Me.P_CardOption.TabIndex = 189
        Me.P_CardOption.TabStop = False
        Me.P_CardOption.Visible = False
        '
        'txtCardNo
        '
        Me.txtCardNo.Location = New System.Drawing.Point(208, 46)
        Me.txtCardNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCardNo.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtCardNo.Size = New System.Drawing.Size(265, 22)
        Me.txtCardNo.TabIndex = 415
        Me.txtCardNo.Visible = False
        '
        'txtICCID
        '
        Me.txtICCID.Location = New System.Drawing.Point(861, 117)
        Me.txtICCID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtICCID.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtICCID.Size = New System.Drawing.Size(132, 22)
        Me.txtICCID.TabIndex = 478
        Me.txtICCID.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtICCID.Visible = False
        '
        'txtCardLinkage
        '
        Me.txtCardLinkage.Location = New System.Drawing.Point(1003, 82)
        Me.txtCardLinkage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtCardLinkage.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtCardLinkage.Size = New System.Drawing.Size(132, 22)
        Me.txtCardLinkage.TabIndex = 479
        Me.txtCardLinkage.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtCardLinkage.Visible = False
        '
        'lblAccesMode
        '
        Me.lblAccesMode.AutoSize = True
        Me.lblAccesMode.Location = New System.Drawing.Point(27, 283)
        Me.lblAccesMode.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAccesMode.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.lblAccesMode.Size = New System.Drawing.Size(51, 17)
        Me.lblAccesMode.TabIndex = 480
        Me.lblAccesMode.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.lblAccesMode.Visible = False
        '
        'btnPopulate
        '
        Me.btnPopulate.Location = New System.Drawing.Point(63, 277)
        Me.btnPopulate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPopulate.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.btnPopulate.Size = New System.Drawing.Size(100, 28)
        Me.btnPopulate.TabIndex = 481
        Me.btnPopulate.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.btnPopulate.UseVisualStyleBackColor = True
        Me.btnPopulate.Visible = False
        '
        'txtVanTerminals
        '
        Me.txtVanTerminals.Location = New System.Drawing.Point(287, 283)
        Me.txtVanTerminals.Margin = New System.Windows.Forms.Padding(4)
        Me.txtVanTerminals.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtVanTerminals.Size = New System.Drawing.Size(132, 22)
        Me.txtVanTerminals.TabIndex = 416
        Me.txtVanTerminals.Visible = False
        '
        'txtCardDataInfo
        '
        Me.txtCardDataInfo.Location = New System.Drawing.Point(243, 287)
        Me.txtCardDataInfo.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtCardDataInfo.Size = New System.Drawing.Size(201, 22)
        Me.txtCardDataInfo.TabIndex = 482
        Me.txtCardDataInfo.Visible = False
        '
        'txtSpinData
        '
        Me.txtSpinData.Location = New System.Drawing.Point(417, 296)
        Me.txtSpinData.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtSpinData.Size = New System.Drawing.Size(100, 22)
        Me.txtSpinData.TabIndex = 483
        Me.txtSpinData.Visible = False
        '
        'txtCardDetails
        '
        Me.txtCardDetails.Location = New System.Drawing.Point(170, 286)
        Me.txtCardDetails.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtCardDetails.Size = New System.Drawing.Size(100, 22)
        Me.txtCardDetails.TabIndex = 484
        Me.txtCardDetails.Visible = False
        '
        'lblCardSN
        '
        Me.lblCardSN.AutoSize = True
        Me.lblCardSN.Location = New System.Drawing.Point(360, 285)
        Me.lblCardSN.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.lblCardSN.Size = New System.Drawing.Size(51, 17)
        Me.lblCardSN.TabIndex = 485
        Me.lblCardSN.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.lblCardSN.Visible = False
        '
        'txtFlashSN
        '
        Me.txtFlashSN.Location = New System.Drawing.Point(170, 282)
        Me.txtFlashSN.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtFlashSN.Size = New System.Drawing.Size(136, 22)
        Me.txtFlashSN.TabIndex = 416
        Me.txtFlashSN.Visible = False
        '
        'txtFlashCard
        '
        Me.txtFlashCard.Location = New System.Drawing.Point(311, 283)
        Me.txtFlashCard.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtFlashCard.Size = New System.Drawing.Size(100, 22)
        Me.txtFlashCard.TabIndex = 486
        Me.txtFlashCard.Visible = False
        '
        'txtHostCard
        '
        Me.txtHostCard.Location = New System.Drawing.Point(407, 268)
        Me.txtHostCard.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtHostCard.Size = New System.Drawing.Size(100, 22)
        Me.txtHostCard.TabIndex = 416
        Me.txtHostCard.Visible = False
        '
        'txtSCard
        '
        Me.txtSCard.BackColor = System.Drawing.Color.Black
        Me.txtSCard.ForeColor = System.Drawing.Color.LawnGreen
        Me.txtSCard.Location = New System.Drawing.Point(4, 278)
        Me.txtSCard.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.txtSCard.ReadOnly = True
        Me.txtSCard.Size = New System.Drawing.Size(286, 22)
        Me.txtSCard.TabIndex = 488
        Me.txtSCard.Visible = False
        '
        'login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.ForestGreen
        Me.BackgroundImage = CType(resources.GetObject(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("JHRoaXMuQmFja2dyb3VuZEltYWdl"))), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(508, 309)
        Me.Controls.Add(Me.txtSCard)
        Me.Controls.Add(Me.txtHostCard)
        Me.Controls.Add(Me.txtFlashCard)
        Me.Controls.Add(Me.txtFlashSN)
        Me.Controls.Add(Me.lblCardSN)
        Me.Controls.Add(Me.txtCardDetails)
        Me.Controls.Add(Me.txtSpinData)
        Me.Controls.Add(Me.txtCardDataInfo)
        Me.Controls.Add(Me.txtVanTerminals)
        Me.Controls.Add(Me.btnPopulate)
        Me.Controls.Add(Me.lblAccesMode)
        Me.Controls.Add(Me.txtCardLinkage)
        Me.Controls.Add(Me.txtICCID)
        Me.Controls.Add(Me.PanelCardMenu)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.txtWorkTime)
        Me.Controls.Add(Me.txtRecievingAcct)
        Me.Controls.Add(Me.txtReceipt)
        Me.Controls.Add(Me.PRINTOHOLD)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.txtFccText)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.txtavblbal)
        Me.Controls.Add(Me.txtTerm_pin)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.txtinstidfile)
        Me.Controls.Add(Me.txttranstofile)
        Me.Controls.Add(Me.txtuid)
        Me.Controls.Add(Me.txtadmtype)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtiserial)
        Me.Controls.Add(Me.txtparams)
        Me.Controls.Add(Me.txtcommand)
        Me.Controls.Add(Me.txtsacctstat)
        Me.Controls.Add(Me.txtpaytype)
        Me.Controls.Add(Me.txtatminit)
        Me.Controls.Add(Me.txtgovt)
        Me.Controls.Add(Me.txtread)
        Me.Controls.Add(Me.txtatmnum)
        Me.Controls.Add(Me.txtmercode)
        Me.Controls.Add(Me.txtatmname)
        Me.Controls.Add(Me.btneng)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtpaylocation)
        Me.Controls.Add(Me.txtpaylocationdesc)
        Me.Controls.Add(Me.txtgname)
        Me.Controls.Add(Me.txtip)
        Me.Controls.Add(Me.txtcontactid)
        Me.Controls.Add(Me.Btncancel)
        Me.Controls.Add(Me.btnlogin)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.txtid)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String("JHRoaXMuSWNvbg=="))), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = System.Text.Encoding.UTF8.GetString(System.Convert.FromBase64String(""))
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PRINTOHOLD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCardMenu.ResumeLayout(False)
        Me.PanelCardMenu.PerformLayout()
        CType(Me.PBCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P_CardOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents txtid As System.Windows.Forms.TextBox
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents btnlogin As System.Windows.Forms.Button
    Friend WithEvents Btncancel As System.Windows.Forms.Button
    Friend WithEvents txtcontactid As System.Windows.Forms.TextBox
    Friend WithEvents txtip As System.Windows.Forms.TextBox
    Friend WithEvents txtgname As System.Windows.Forms.TextBox
    Friend WithEvents txtpaylocationdesc As System.Windows.Forms.TextBox
    Friend WithEvents txtpaylocation As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btneng As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tstatmerch As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtserverstat As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtservercolor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblserverprocess As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents txtatmname As System.Windows.Forms.TextBox
    Friend WithEvents txtmercode As System.Windows.Forms.TextBox
    Friend WithEvents txtatmnum As System.Windows.Forms.TextBox
    Friend WithEvents txtread As System.Windows.Forms.TextBox
    Friend WithEvents txtgovt As System.Windows.Forms.TextBox
    Friend WithEvents txtatminit As System.Windows.Forms.TextBox
    Friend WithEvents txtpaytype As System.Windows.Forms.TextBox
    Friend WithEvents txtsacctstat As System.Windows.Forms.TextBox
    Friend WithEvents txtcommand As System.Windows.Forms.TextBox
    Friend WithEvents txtparams As System.Windows.Forms.TextBox
    Friend WithEvents txtiserial As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtadmtype As System.Windows.Forms.TextBox
    Friend WithEvents txtuid As System.Windows.Forms.TextBox
    Friend WithEvents txttranstofile As System.Windows.Forms.TextBox
    Friend WithEvents txtinstidfile As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtTerm_pin As System.Windows.Forms.TextBox
    Friend WithEvents BackgroundWorker4 As System.ComponentModel.BackgroundWorker
    Friend WithEvents txtavblbal As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents txtFccText As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents nicon As System.Windows.Forms.NotifyIcon
    Friend WithEvents SFD1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents PRINTOHOLD As System.Windows.Forms.PictureBox
    Friend WithEvents txtReceipt As System.Windows.Forms.TextBox
    Friend WithEvents txtRecievingAcct As System.Windows.Forms.TextBox
    Friend WithEvents txtWorkTime As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents msp231_31 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PanelCardMenu As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PBCard As System.Windows.Forms.PictureBox
    Friend WithEvents lv As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblcard As System.Windows.Forms.Label
    Friend WithEvents CardProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents P_CardOption As System.Windows.Forms.PictureBox
    Friend WithEvents txtCardNo As System.Windows.Forms.TextBox
    Friend WithEvents txtICCID As System.Windows.Forms.TextBox
    Friend WithEvents txtCardLinkage As System.Windows.Forms.TextBox
    Friend WithEvents lblAccesMode As System.Windows.Forms.Label
    Friend WithEvents btnPopulate As System.Windows.Forms.Button
    Friend WithEvents txtVanTerminals As System.Windows.Forms.TextBox
    Friend WithEvents txtCardDataInfo As System.Windows.Forms.TextBox
    Friend WithEvents txtSpinData As System.Windows.Forms.TextBox
    Friend WithEvents txtCardDetails As System.Windows.Forms.TextBox
    Friend WithEvents lblCardSN As System.Windows.Forms.Label
    Friend WithEvents txtFlashSN As System.Windows.Forms.TextBox
    Friend WithEvents txtFlashCard As System.Windows.Forms.TextBox
    Friend WithEvents txtHostCard As System.Windows.Forms.TextBox
    Friend WithEvents txtSCard As System.Windows.Forms.TextBox
End Class
