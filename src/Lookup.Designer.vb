<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lookup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Lookup))
        Me.gbIPInfos = New System.Windows.Forms.GroupBox()
        Me.tbLongtitude = New System.Windows.Forms.TextBox()
        Me.tbCity = New System.Windows.Forms.TextBox()
        Me.tbRegion = New System.Windows.Forms.TextBox()
        Me.tbLatitude = New System.Windows.Forms.TextBox()
        Me.tbISP = New System.Windows.Forms.TextBox()
        Me.tbLocalIP = New System.Windows.Forms.TextBox()
        Me.tbTelPrefix = New System.Windows.Forms.TextBox()
        Me.tbPublicIP = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pbFlag = New System.Windows.Forms.PictureBox()
        Me.lbCountry = New System.Windows.Forms.Label()
        Me.gbPCInfo = New System.Windows.Forms.GroupBox()
        Me.lbpctype = New System.Windows.Forms.Label()
        Me.lbpcmanufacturer = New System.Windows.Forms.Label()
        Me.lbosversion = New System.Windows.Forms.Label()
        Me.lbospath = New System.Windows.Forms.Label()
        Me.lbossp = New System.Windows.Forms.Label()
        Me.lbosarchitecture = New System.Windows.Forms.Label()
        Me.lbosname = New System.Windows.Forms.Label()
        Me.lbtimezone = New System.Windows.Forms.Label()
        Me.lbkeyboard = New System.Windows.Forms.Label()
        Me.lbusername = New System.Windows.Forms.Label()
        Me.lbpcname = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbPCNameCaption = New System.Windows.Forms.Label()
        Me.gbDrives = New System.Windows.Forms.GroupBox()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeaderRank = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderReady = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderPath = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderType = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderLabel = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderFormat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderTotal = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderFree = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.gbBiosInfo = New System.Windows.Forms.GroupBox()
        Me.lbbiosnumber = New System.Windows.Forms.Label()
        Me.lbbiosmanufacturer = New System.Windows.Forms.Label()
        Me.lbbiosversion = New System.Windows.Forms.Label()
        Me.lbbiosname = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.gbProcessorInfo = New System.Windows.Forms.GroupBox()
        Me.lbprocessorspeed = New System.Windows.Forms.Label()
        Me.lbprocessoridentifier = New System.Windows.Forms.Label()
        Me.lbprocessormanufacturer = New System.Windows.Forms.Label()
        Me.lbprocessorname = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.gbDiverseInfo = New System.Windows.Forms.GroupBox()
        Me.lbchecker = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lbinternet = New System.Windows.Forms.Label()
        Me.lbpcuptime = New System.Windows.Forms.Label()
        Me.lbaudiomanufacturer = New System.Windows.Forms.Label()
        Me.lbaudioname = New System.Windows.Forms.Label()
        Me.lbgraphicsize = New System.Windows.Forms.Label()
        Me.lbGraphicname = New System.Windows.Forms.Label()
        Me.lbvirtualmemory = New System.Windows.Forms.Label()
        Me.lbram = New System.Windows.Forms.Label()
        Me.lbscreenres = New System.Windows.Forms.Label()
        Me.lbdisplay = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.label77 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RunCheckToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.gbIPInfos.SuspendLayout()
        CType(Me.pbFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPCInfo.SuspendLayout()
        Me.gbDrives.SuspendLayout()
        Me.gbBiosInfo.SuspendLayout()
        Me.gbProcessorInfo.SuspendLayout()
        Me.gbDiverseInfo.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbIPInfos
        '
        Me.gbIPInfos.BackColor = System.Drawing.Color.Transparent
        Me.gbIPInfos.Controls.Add(Me.tbLongtitude)
        Me.gbIPInfos.Controls.Add(Me.tbCity)
        Me.gbIPInfos.Controls.Add(Me.tbRegion)
        Me.gbIPInfos.Controls.Add(Me.tbLatitude)
        Me.gbIPInfos.Controls.Add(Me.tbISP)
        Me.gbIPInfos.Controls.Add(Me.tbLocalIP)
        Me.gbIPInfos.Controls.Add(Me.tbTelPrefix)
        Me.gbIPInfos.Controls.Add(Me.tbPublicIP)
        Me.gbIPInfos.Controls.Add(Me.Label9)
        Me.gbIPInfos.Controls.Add(Me.Label8)
        Me.gbIPInfos.Controls.Add(Me.Label7)
        Me.gbIPInfos.Controls.Add(Me.Label6)
        Me.gbIPInfos.Controls.Add(Me.Label5)
        Me.gbIPInfos.Controls.Add(Me.Label4)
        Me.gbIPInfos.Controls.Add(Me.Label3)
        Me.gbIPInfos.Controls.Add(Me.Label2)
        Me.gbIPInfos.Controls.Add(Me.pbFlag)
        Me.gbIPInfos.Controls.Add(Me.lbCountry)
        Me.gbIPInfos.Location = New System.Drawing.Point(12, 30)
        Me.gbIPInfos.Name = "gbIPInfos"
        Me.gbIPInfos.Size = New System.Drawing.Size(229, 219)
        Me.gbIPInfos.TabIndex = 0
        Me.gbIPInfos.TabStop = False
        Me.gbIPInfos.Text = "IP Infos"
        '
        'tbLongtitude
        '
        Me.tbLongtitude.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLongtitude.Location = New System.Drawing.Point(117, 191)
        Me.tbLongtitude.Name = "tbLongtitude"
        Me.tbLongtitude.ReadOnly = True
        Me.tbLongtitude.Size = New System.Drawing.Size(100, 22)
        Me.tbLongtitude.TabIndex = 16
        '
        'tbCity
        '
        Me.tbCity.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCity.Location = New System.Drawing.Point(117, 86)
        Me.tbCity.Name = "tbCity"
        Me.tbCity.ReadOnly = True
        Me.tbCity.Size = New System.Drawing.Size(100, 22)
        Me.tbCity.TabIndex = 12
        '
        'tbRegion
        '
        Me.tbRegion.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbRegion.Location = New System.Drawing.Point(117, 107)
        Me.tbRegion.Name = "tbRegion"
        Me.tbRegion.ReadOnly = True
        Me.tbRegion.Size = New System.Drawing.Size(100, 22)
        Me.tbRegion.TabIndex = 14
        '
        'tbLatitude
        '
        Me.tbLatitude.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLatitude.Location = New System.Drawing.Point(117, 170)
        Me.tbLatitude.Name = "tbLatitude"
        Me.tbLatitude.ReadOnly = True
        Me.tbLatitude.Size = New System.Drawing.Size(100, 22)
        Me.tbLatitude.TabIndex = 18
        '
        'tbISP
        '
        Me.tbISP.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbISP.Location = New System.Drawing.Point(117, 128)
        Me.tbISP.Name = "tbISP"
        Me.tbISP.ReadOnly = True
        Me.tbISP.Size = New System.Drawing.Size(100, 22)
        Me.tbISP.TabIndex = 13
        '
        'tbLocalIP
        '
        Me.tbLocalIP.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLocalIP.Location = New System.Drawing.Point(117, 66)
        Me.tbLocalIP.Name = "tbLocalIP"
        Me.tbLocalIP.ReadOnly = True
        Me.tbLocalIP.Size = New System.Drawing.Size(100, 22)
        Me.tbLocalIP.TabIndex = 11
        '
        'tbTelPrefix
        '
        Me.tbTelPrefix.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbTelPrefix.Location = New System.Drawing.Point(117, 149)
        Me.tbTelPrefix.Name = "tbTelPrefix"
        Me.tbTelPrefix.ReadOnly = True
        Me.tbTelPrefix.Size = New System.Drawing.Size(100, 22)
        Me.tbTelPrefix.TabIndex = 15
        '
        'tbPublicIP
        '
        Me.tbPublicIP.Font = New System.Drawing.Font("Comic Sans MS", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbPublicIP.Location = New System.Drawing.Point(117, 46)
        Me.tbPublicIP.Name = "tbPublicIP"
        Me.tbPublicIP.ReadOnly = True
        Me.tbPublicIP.Size = New System.Drawing.Size(100, 22)
        Me.tbPublicIP.TabIndex = 10
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label9.Location = New System.Drawing.Point(7, 171)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 15)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Latitude:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label8.Location = New System.Drawing.Point(6, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 15)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Longtitude:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label7.Location = New System.Drawing.Point(6, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 15)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Phone Prefix:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label6.Location = New System.Drawing.Point(7, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "ISP:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label5.Location = New System.Drawing.Point(7, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Region:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label4.Location = New System.Drawing.Point(7, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 15)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "City:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label3.Location = New System.Drawing.Point(7, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Local IP:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label2.Location = New System.Drawing.Point(6, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Public IP:"
        '
        'pbFlag
        '
        Me.pbFlag.BackColor = System.Drawing.Color.Transparent
        Me.pbFlag.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbFlag.Location = New System.Drawing.Point(187, 17)
        Me.pbFlag.Name = "pbFlag"
        Me.pbFlag.Size = New System.Drawing.Size(30, 18)
        Me.pbFlag.TabIndex = 0
        Me.pbFlag.TabStop = False
        '
        'lbCountry
        '
        Me.lbCountry.AutoSize = True
        Me.lbCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCountry.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbCountry.Location = New System.Drawing.Point(6, 17)
        Me.lbCountry.Name = "lbCountry"
        Me.lbCountry.Size = New System.Drawing.Size(67, 18)
        Me.lbCountry.TabIndex = 1
        Me.lbCountry.Text = "Country"
        '
        'gbPCInfo
        '
        Me.gbPCInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbPCInfo.Controls.Add(Me.lbpctype)
        Me.gbPCInfo.Controls.Add(Me.lbpcmanufacturer)
        Me.gbPCInfo.Controls.Add(Me.lbosversion)
        Me.gbPCInfo.Controls.Add(Me.lbospath)
        Me.gbPCInfo.Controls.Add(Me.lbossp)
        Me.gbPCInfo.Controls.Add(Me.lbosarchitecture)
        Me.gbPCInfo.Controls.Add(Me.lbosname)
        Me.gbPCInfo.Controls.Add(Me.lbtimezone)
        Me.gbPCInfo.Controls.Add(Me.lbkeyboard)
        Me.gbPCInfo.Controls.Add(Me.lbusername)
        Me.gbPCInfo.Controls.Add(Me.lbpcname)
        Me.gbPCInfo.Controls.Add(Me.Label46)
        Me.gbPCInfo.Controls.Add(Me.Label45)
        Me.gbPCInfo.Controls.Add(Me.Label16)
        Me.gbPCInfo.Controls.Add(Me.Label15)
        Me.gbPCInfo.Controls.Add(Me.Label14)
        Me.gbPCInfo.Controls.Add(Me.Label13)
        Me.gbPCInfo.Controls.Add(Me.Label12)
        Me.gbPCInfo.Controls.Add(Me.Label11)
        Me.gbPCInfo.Controls.Add(Me.Label10)
        Me.gbPCInfo.Controls.Add(Me.Label1)
        Me.gbPCInfo.Controls.Add(Me.lbPCNameCaption)
        Me.gbPCInfo.Location = New System.Drawing.Point(247, 30)
        Me.gbPCInfo.Name = "gbPCInfo"
        Me.gbPCInfo.Size = New System.Drawing.Size(285, 219)
        Me.gbPCInfo.TabIndex = 3
        Me.gbPCInfo.TabStop = False
        Me.gbPCInfo.Text = "Computer Info"
        '
        'lbpctype
        '
        Me.lbpctype.AutoSize = True
        Me.lbpctype.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpctype.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbpctype.Location = New System.Drawing.Point(111, 195)
        Me.lbpctype.Name = "lbpctype"
        Me.lbpctype.Size = New System.Drawing.Size(16, 15)
        Me.lbpctype.TabIndex = 42
        Me.lbpctype.Text = "..."
        '
        'lbpcmanufacturer
        '
        Me.lbpcmanufacturer.AutoSize = True
        Me.lbpcmanufacturer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpcmanufacturer.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbpcmanufacturer.Location = New System.Drawing.Point(111, 178)
        Me.lbpcmanufacturer.Name = "lbpcmanufacturer"
        Me.lbpcmanufacturer.Size = New System.Drawing.Size(16, 15)
        Me.lbpcmanufacturer.TabIndex = 41
        Me.lbpcmanufacturer.Text = "..."
        '
        'lbosversion
        '
        Me.lbosversion.AutoSize = True
        Me.lbosversion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbosversion.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbosversion.Location = New System.Drawing.Point(111, 162)
        Me.lbosversion.Name = "lbosversion"
        Me.lbosversion.Size = New System.Drawing.Size(16, 15)
        Me.lbosversion.TabIndex = 40
        Me.lbosversion.Text = "..."
        '
        'lbospath
        '
        Me.lbospath.AutoSize = True
        Me.lbospath.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbospath.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbospath.Location = New System.Drawing.Point(111, 144)
        Me.lbospath.Name = "lbospath"
        Me.lbospath.Size = New System.Drawing.Size(16, 15)
        Me.lbospath.TabIndex = 39
        Me.lbospath.Text = "..."
        '
        'lbossp
        '
        Me.lbossp.AutoSize = True
        Me.lbossp.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbossp.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbossp.Location = New System.Drawing.Point(111, 126)
        Me.lbossp.Name = "lbossp"
        Me.lbossp.Size = New System.Drawing.Size(16, 15)
        Me.lbossp.TabIndex = 38
        Me.lbossp.Text = "..."
        '
        'lbosarchitecture
        '
        Me.lbosarchitecture.AutoSize = True
        Me.lbosarchitecture.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbosarchitecture.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbosarchitecture.Location = New System.Drawing.Point(111, 108)
        Me.lbosarchitecture.Name = "lbosarchitecture"
        Me.lbosarchitecture.Size = New System.Drawing.Size(16, 15)
        Me.lbosarchitecture.TabIndex = 37
        Me.lbosarchitecture.Text = "..."
        '
        'lbosname
        '
        Me.lbosname.AutoSize = True
        Me.lbosname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbosname.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbosname.Location = New System.Drawing.Point(111, 91)
        Me.lbosname.Name = "lbosname"
        Me.lbosname.Size = New System.Drawing.Size(16, 15)
        Me.lbosname.TabIndex = 36
        Me.lbosname.Text = "..."
        '
        'lbtimezone
        '
        Me.lbtimezone.AutoSize = True
        Me.lbtimezone.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbtimezone.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbtimezone.Location = New System.Drawing.Point(111, 74)
        Me.lbtimezone.Name = "lbtimezone"
        Me.lbtimezone.Size = New System.Drawing.Size(16, 15)
        Me.lbtimezone.TabIndex = 35
        Me.lbtimezone.Text = "..."
        '
        'lbkeyboard
        '
        Me.lbkeyboard.AutoSize = True
        Me.lbkeyboard.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbkeyboard.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbkeyboard.Location = New System.Drawing.Point(111, 56)
        Me.lbkeyboard.Name = "lbkeyboard"
        Me.lbkeyboard.Size = New System.Drawing.Size(16, 15)
        Me.lbkeyboard.TabIndex = 34
        Me.lbkeyboard.Text = "..."
        '
        'lbusername
        '
        Me.lbusername.AutoSize = True
        Me.lbusername.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbusername.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbusername.Location = New System.Drawing.Point(111, 38)
        Me.lbusername.Name = "lbusername"
        Me.lbusername.Size = New System.Drawing.Size(16, 15)
        Me.lbusername.TabIndex = 33
        Me.lbusername.Text = "..."
        '
        'lbpcname
        '
        Me.lbpcname.AutoSize = True
        Me.lbpcname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpcname.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbpcname.Location = New System.Drawing.Point(111, 20)
        Me.lbpcname.Name = "lbpcname"
        Me.lbpcname.Size = New System.Drawing.Size(16, 15)
        Me.lbpcname.TabIndex = 32
        Me.lbpcname.Text = "..."
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label46.Location = New System.Drawing.Point(6, 194)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(36, 15)
        Me.Label46.TabIndex = 24
        Me.Label46.Text = "Type:"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label45.Location = New System.Drawing.Point(6, 177)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(82, 15)
        Me.Label45.TabIndex = 23
        Me.Label45.Text = "Manufacturer:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label16.Location = New System.Drawing.Point(6, 161)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 15)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "OS Version:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label15.Location = New System.Drawing.Point(6, 143)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(52, 15)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "OS Path:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label14.Location = New System.Drawing.Point(6, 125)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(93, 15)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "OS Service Pack:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label13.Location = New System.Drawing.Point(6, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 15)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "OS Architecture:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label12.Location = New System.Drawing.Point(6, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 15)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "OS:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label11.Location = New System.Drawing.Point(6, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 15)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "Time Zone:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label10.Location = New System.Drawing.Point(6, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 15)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Keyboard:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label1.Location = New System.Drawing.Point(6, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 15)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "User Name:"
        '
        'lbPCNameCaption
        '
        Me.lbPCNameCaption.AutoSize = True
        Me.lbPCNameCaption.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbPCNameCaption.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbPCNameCaption.Location = New System.Drawing.Point(6, 19)
        Me.lbPCNameCaption.Name = "lbPCNameCaption"
        Me.lbPCNameCaption.Size = New System.Drawing.Size(99, 15)
        Me.lbPCNameCaption.TabIndex = 3
        Me.lbPCNameCaption.Text = "Computer Name:"
        '
        'gbDrives
        '
        Me.gbDrives.BackColor = System.Drawing.Color.Transparent
        Me.gbDrives.Controls.Add(Me.ListView1)
        Me.gbDrives.Location = New System.Drawing.Point(12, 255)
        Me.gbDrives.Name = "gbDrives"
        Me.gbDrives.Size = New System.Drawing.Size(520, 199)
        Me.gbDrives.TabIndex = 4
        Me.gbDrives.TabStop = False
        Me.gbDrives.Text = "Drives"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderRank, Me.ColumnHeaderReady, Me.ColumnHeaderPath, Me.ColumnHeaderType, Me.ColumnHeaderLabel, Me.ColumnHeaderFormat, Me.ColumnHeaderTotal, Me.ColumnHeaderFree})
        Me.ListView1.Location = New System.Drawing.Point(9, 18)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(504, 175)
        Me.ListView1.TabIndex = 29
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderRank
        '
        Me.ColumnHeaderRank.Text = "#"
        Me.ColumnHeaderRank.Width = 25
        '
        'ColumnHeaderReady
        '
        Me.ColumnHeaderReady.Text = "Ready"
        Me.ColumnHeaderReady.Width = 46
        '
        'ColumnHeaderPath
        '
        Me.ColumnHeaderPath.Text = "Path"
        Me.ColumnHeaderPath.Width = 41
        '
        'ColumnHeaderType
        '
        Me.ColumnHeaderType.Text = "Type"
        Me.ColumnHeaderType.Width = 113
        '
        'ColumnHeaderLabel
        '
        Me.ColumnHeaderLabel.Text = "Volume Label"
        Me.ColumnHeaderLabel.Width = 90
        '
        'ColumnHeaderFormat
        '
        Me.ColumnHeaderFormat.Text = "Format"
        Me.ColumnHeaderFormat.Width = 48
        '
        'ColumnHeaderTotal
        '
        Me.ColumnHeaderTotal.Text = "Total"
        Me.ColumnHeaderTotal.Width = 71
        '
        'ColumnHeaderFree
        '
        Me.ColumnHeaderFree.Text = "Free"
        Me.ColumnHeaderFree.Width = 65
        '
        'gbBiosInfo
        '
        Me.gbBiosInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbBiosInfo.Controls.Add(Me.lbbiosnumber)
        Me.gbBiosInfo.Controls.Add(Me.lbbiosmanufacturer)
        Me.gbBiosInfo.Controls.Add(Me.lbbiosversion)
        Me.gbBiosInfo.Controls.Add(Me.lbbiosname)
        Me.gbBiosInfo.Controls.Add(Me.Label30)
        Me.gbBiosInfo.Controls.Add(Me.Label29)
        Me.gbBiosInfo.Controls.Add(Me.Label28)
        Me.gbBiosInfo.Controls.Add(Me.Label25)
        Me.gbBiosInfo.Location = New System.Drawing.Point(538, 348)
        Me.gbBiosInfo.Name = "gbBiosInfo"
        Me.gbBiosInfo.Size = New System.Drawing.Size(297, 106)
        Me.gbBiosInfo.TabIndex = 5
        Me.gbBiosInfo.TabStop = False
        Me.gbBiosInfo.Text = "Bios"
        '
        'lbbiosnumber
        '
        Me.lbbiosnumber.AutoSize = True
        Me.lbbiosnumber.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbiosnumber.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbbiosnumber.Location = New System.Drawing.Point(94, 73)
        Me.lbbiosnumber.Name = "lbbiosnumber"
        Me.lbbiosnumber.Size = New System.Drawing.Size(16, 15)
        Me.lbbiosnumber.TabIndex = 16
        Me.lbbiosnumber.Text = "..."
        '
        'lbbiosmanufacturer
        '
        Me.lbbiosmanufacturer.AutoSize = True
        Me.lbbiosmanufacturer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbiosmanufacturer.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbbiosmanufacturer.Location = New System.Drawing.Point(94, 37)
        Me.lbbiosmanufacturer.Name = "lbbiosmanufacturer"
        Me.lbbiosmanufacturer.Size = New System.Drawing.Size(16, 15)
        Me.lbbiosmanufacturer.TabIndex = 15
        Me.lbbiosmanufacturer.Text = "..."
        '
        'lbbiosversion
        '
        Me.lbbiosversion.AutoSize = True
        Me.lbbiosversion.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbiosversion.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbbiosversion.Location = New System.Drawing.Point(94, 55)
        Me.lbbiosversion.Name = "lbbiosversion"
        Me.lbbiosversion.Size = New System.Drawing.Size(16, 15)
        Me.lbbiosversion.TabIndex = 14
        Me.lbbiosversion.Text = "..."
        '
        'lbbiosname
        '
        Me.lbbiosname.AutoSize = True
        Me.lbbiosname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbbiosname.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbbiosname.Location = New System.Drawing.Point(94, 19)
        Me.lbbiosname.Name = "lbbiosname"
        Me.lbbiosname.Size = New System.Drawing.Size(16, 15)
        Me.lbbiosname.TabIndex = 13
        Me.lbbiosname.Text = "..."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label30.Location = New System.Drawing.Point(6, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(54, 15)
        Me.Label30.TabIndex = 12
        Me.Label30.Text = "Number:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label29.Location = New System.Drawing.Point(6, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(82, 15)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "Manufacturer:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label28.Location = New System.Drawing.Point(6, 55)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(49, 15)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Version:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label25.Location = New System.Drawing.Point(6, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(42, 15)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "Name:"
        '
        'gbProcessorInfo
        '
        Me.gbProcessorInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbProcessorInfo.Controls.Add(Me.lbprocessorspeed)
        Me.gbProcessorInfo.Controls.Add(Me.lbprocessoridentifier)
        Me.gbProcessorInfo.Controls.Add(Me.lbprocessormanufacturer)
        Me.gbProcessorInfo.Controls.Add(Me.lbprocessorname)
        Me.gbProcessorInfo.Controls.Add(Me.Label34)
        Me.gbProcessorInfo.Controls.Add(Me.Label33)
        Me.gbProcessorInfo.Controls.Add(Me.Label32)
        Me.gbProcessorInfo.Controls.Add(Me.Label31)
        Me.gbProcessorInfo.Location = New System.Drawing.Point(538, 255)
        Me.gbProcessorInfo.Name = "gbProcessorInfo"
        Me.gbProcessorInfo.Size = New System.Drawing.Size(297, 92)
        Me.gbProcessorInfo.TabIndex = 6
        Me.gbProcessorInfo.TabStop = False
        Me.gbProcessorInfo.Text = "Processor"
        '
        'lbprocessorspeed
        '
        Me.lbprocessorspeed.AutoSize = True
        Me.lbprocessorspeed.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbprocessorspeed.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbprocessorspeed.Location = New System.Drawing.Point(94, 72)
        Me.lbprocessorspeed.Name = "lbprocessorspeed"
        Me.lbprocessorspeed.Size = New System.Drawing.Size(16, 15)
        Me.lbprocessorspeed.TabIndex = 20
        Me.lbprocessorspeed.Text = "..."
        '
        'lbprocessoridentifier
        '
        Me.lbprocessoridentifier.AutoSize = True
        Me.lbprocessoridentifier.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbprocessoridentifier.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbprocessoridentifier.Location = New System.Drawing.Point(94, 54)
        Me.lbprocessoridentifier.Name = "lbprocessoridentifier"
        Me.lbprocessoridentifier.Size = New System.Drawing.Size(16, 15)
        Me.lbprocessoridentifier.TabIndex = 19
        Me.lbprocessoridentifier.Text = "..."
        '
        'lbprocessormanufacturer
        '
        Me.lbprocessormanufacturer.AutoSize = True
        Me.lbprocessormanufacturer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbprocessormanufacturer.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbprocessormanufacturer.Location = New System.Drawing.Point(94, 36)
        Me.lbprocessormanufacturer.Name = "lbprocessormanufacturer"
        Me.lbprocessormanufacturer.Size = New System.Drawing.Size(16, 15)
        Me.lbprocessormanufacturer.TabIndex = 18
        Me.lbprocessormanufacturer.Text = "..."
        '
        'lbprocessorname
        '
        Me.lbprocessorname.AutoSize = True
        Me.lbprocessorname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbprocessorname.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbprocessorname.Location = New System.Drawing.Point(94, 18)
        Me.lbprocessorname.Name = "lbprocessorname"
        Me.lbprocessorname.Size = New System.Drawing.Size(16, 15)
        Me.lbprocessorname.TabIndex = 17
        Me.lbprocessorname.Text = "..."
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label34.Location = New System.Drawing.Point(6, 72)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 15)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Speed:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label33.Location = New System.Drawing.Point(6, 54)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(57, 15)
        Me.Label33.TabIndex = 15
        Me.Label33.Text = "Identifier:"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label32.Location = New System.Drawing.Point(6, 36)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(82, 15)
        Me.Label32.TabIndex = 14
        Me.Label32.Text = "Manufacturer:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label31.Location = New System.Drawing.Point(6, 18)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(42, 15)
        Me.Label31.TabIndex = 13
        Me.Label31.Text = "Name:"
        '
        'gbDiverseInfo
        '
        Me.gbDiverseInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbDiverseInfo.Controls.Add(Me.lbchecker)
        Me.gbDiverseInfo.Controls.Add(Me.ProgressBar1)
        Me.gbDiverseInfo.Controls.Add(Me.lbinternet)
        Me.gbDiverseInfo.Controls.Add(Me.lbpcuptime)
        Me.gbDiverseInfo.Controls.Add(Me.lbaudiomanufacturer)
        Me.gbDiverseInfo.Controls.Add(Me.lbaudioname)
        Me.gbDiverseInfo.Controls.Add(Me.lbgraphicsize)
        Me.gbDiverseInfo.Controls.Add(Me.lbGraphicname)
        Me.gbDiverseInfo.Controls.Add(Me.lbvirtualmemory)
        Me.gbDiverseInfo.Controls.Add(Me.lbram)
        Me.gbDiverseInfo.Controls.Add(Me.lbscreenres)
        Me.gbDiverseInfo.Controls.Add(Me.lbdisplay)
        Me.gbDiverseInfo.Controls.Add(Me.Label53)
        Me.gbDiverseInfo.Controls.Add(Me.Label52)
        Me.gbDiverseInfo.Controls.Add(Me.Label51)
        Me.gbDiverseInfo.Controls.Add(Me.Label50)
        Me.gbDiverseInfo.Controls.Add(Me.Label49)
        Me.gbDiverseInfo.Controls.Add(Me.Label48)
        Me.gbDiverseInfo.Controls.Add(Me.label77)
        Me.gbDiverseInfo.Controls.Add(Me.Label44)
        Me.gbDiverseInfo.Controls.Add(Me.Label43)
        Me.gbDiverseInfo.Location = New System.Drawing.Point(538, 30)
        Me.gbDiverseInfo.Name = "gbDiverseInfo"
        Me.gbDiverseInfo.Size = New System.Drawing.Size(297, 219)
        Me.gbDiverseInfo.TabIndex = 7
        Me.gbDiverseInfo.TabStop = False
        Me.gbDiverseInfo.Text = "Diverse"
        '
        'lbchecker
        '
        Me.lbchecker.AutoSize = True
        Me.lbchecker.Font = New System.Drawing.Font("Segoe UI", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbchecker.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbchecker.Location = New System.Drawing.Point(8, 16)
        Me.lbchecker.Name = "lbchecker"
        Me.lbchecker.Size = New System.Drawing.Size(102, 13)
        Me.lbchecker.TabIndex = 43
        Me.lbchecker.Text = "Internet Checking:"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(9, 33)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(242, 10)
        Me.ProgressBar1.TabIndex = 42
        '
        'lbinternet
        '
        Me.lbinternet.AutoSize = True
        Me.lbinternet.BackColor = System.Drawing.Color.Transparent
        Me.lbinternet.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbinternet.ForeColor = System.Drawing.Color.Black
        Me.lbinternet.Location = New System.Drawing.Point(257, 27)
        Me.lbinternet.Name = "lbinternet"
        Me.lbinternet.Size = New System.Drawing.Size(20, 16)
        Me.lbinternet.TabIndex = 41
        Me.lbinternet.Text = "..."
        '
        'lbpcuptime
        '
        Me.lbpcuptime.AutoSize = True
        Me.lbpcuptime.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbpcuptime.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbpcuptime.Location = New System.Drawing.Point(94, 197)
        Me.lbpcuptime.Name = "lbpcuptime"
        Me.lbpcuptime.Size = New System.Drawing.Size(16, 15)
        Me.lbpcuptime.TabIndex = 40
        Me.lbpcuptime.Text = "..."
        '
        'lbaudiomanufacturer
        '
        Me.lbaudiomanufacturer.AutoSize = True
        Me.lbaudiomanufacturer.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbaudiomanufacturer.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbaudiomanufacturer.Location = New System.Drawing.Point(94, 179)
        Me.lbaudiomanufacturer.Name = "lbaudiomanufacturer"
        Me.lbaudiomanufacturer.Size = New System.Drawing.Size(16, 15)
        Me.lbaudiomanufacturer.TabIndex = 39
        Me.lbaudiomanufacturer.Text = "..."
        '
        'lbaudioname
        '
        Me.lbaudioname.AutoSize = True
        Me.lbaudioname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbaudioname.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbaudioname.Location = New System.Drawing.Point(94, 161)
        Me.lbaudioname.Name = "lbaudioname"
        Me.lbaudioname.Size = New System.Drawing.Size(16, 15)
        Me.lbaudioname.TabIndex = 38
        Me.lbaudioname.Text = "..."
        '
        'lbgraphicsize
        '
        Me.lbgraphicsize.AutoSize = True
        Me.lbgraphicsize.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbgraphicsize.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbgraphicsize.Location = New System.Drawing.Point(94, 143)
        Me.lbgraphicsize.Name = "lbgraphicsize"
        Me.lbgraphicsize.Size = New System.Drawing.Size(16, 15)
        Me.lbgraphicsize.TabIndex = 37
        Me.lbgraphicsize.Text = "..."
        '
        'lbGraphicname
        '
        Me.lbGraphicname.AutoSize = True
        Me.lbGraphicname.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbGraphicname.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbGraphicname.Location = New System.Drawing.Point(94, 126)
        Me.lbGraphicname.Name = "lbGraphicname"
        Me.lbGraphicname.Size = New System.Drawing.Size(16, 15)
        Me.lbGraphicname.TabIndex = 36
        Me.lbGraphicname.Text = "..."
        '
        'lbvirtualmemory
        '
        Me.lbvirtualmemory.AutoSize = True
        Me.lbvirtualmemory.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbvirtualmemory.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbvirtualmemory.Location = New System.Drawing.Point(94, 109)
        Me.lbvirtualmemory.Name = "lbvirtualmemory"
        Me.lbvirtualmemory.Size = New System.Drawing.Size(16, 15)
        Me.lbvirtualmemory.TabIndex = 35
        Me.lbvirtualmemory.Text = "..."
        '
        'lbram
        '
        Me.lbram.AutoSize = True
        Me.lbram.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbram.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbram.Location = New System.Drawing.Point(94, 91)
        Me.lbram.Name = "lbram"
        Me.lbram.Size = New System.Drawing.Size(16, 15)
        Me.lbram.TabIndex = 34
        Me.lbram.Text = "..."
        '
        'lbscreenres
        '
        Me.lbscreenres.AutoSize = True
        Me.lbscreenres.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbscreenres.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbscreenres.Location = New System.Drawing.Point(94, 73)
        Me.lbscreenres.Name = "lbscreenres"
        Me.lbscreenres.Size = New System.Drawing.Size(16, 15)
        Me.lbscreenres.TabIndex = 33
        Me.lbscreenres.Text = "..."
        '
        'lbdisplay
        '
        Me.lbdisplay.AutoSize = True
        Me.lbdisplay.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbdisplay.ForeColor = System.Drawing.SystemColors.InfoText
        Me.lbdisplay.Location = New System.Drawing.Point(94, 55)
        Me.lbdisplay.Name = "lbdisplay"
        Me.lbdisplay.Size = New System.Drawing.Size(16, 15)
        Me.lbdisplay.TabIndex = 32
        Me.lbdisplay.Text = "..."
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label53.Location = New System.Drawing.Point(6, 197)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(67, 15)
        Me.Label53.TabIndex = 29
        Me.Label53.Text = "PC Uptime:"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label52.Location = New System.Drawing.Point(6, 179)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(79, 15)
        Me.Label52.TabIndex = 28
        Me.Label52.Text = "Audio Manu.:"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label51.Location = New System.Drawing.Point(6, 161)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(42, 15)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "Audio:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label50.Location = New System.Drawing.Point(6, 143)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 15)
        Me.Label50.TabIndex = 26
        Me.Label50.Text = "Graphic Cap:"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label49.Location = New System.Drawing.Point(6, 126)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 15)
        Me.Label49.TabIndex = 25
        Me.Label49.Text = "Graphics:"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label48.Location = New System.Drawing.Point(6, 109)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(75, 15)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "Virtual Mem:"
        '
        'label77
        '
        Me.label77.AutoSize = True
        Me.label77.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label77.ForeColor = System.Drawing.SystemColors.InfoText
        Me.label77.Location = New System.Drawing.Point(6, 91)
        Me.label77.Name = "label77"
        Me.label77.Size = New System.Drawing.Size(60, 15)
        Me.label77.TabIndex = 23
        Me.label77.Text = "RAM Cap:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label44.Location = New System.Drawing.Point(6, 73)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(66, 15)
        Me.Label44.TabIndex = 22
        Me.Label44.Text = "Screen Res:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label43.Location = New System.Drawing.Point(6, 55)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(48, 15)
        Me.Label43.TabIndex = 21
        Me.Label43.Text = "Display:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(844, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunCheckToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'RunCheckToolStripMenuItem
        '
        Me.RunCheckToolStripMenuItem.Name = "RunCheckToolStripMenuItem"
        Me.RunCheckToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.RunCheckToolStripMenuItem.Text = "Run Check"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(133, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Lookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(844, 465)
        Me.Controls.Add(Me.gbDiverseInfo)
        Me.Controls.Add(Me.gbBiosInfo)
        Me.Controls.Add(Me.gbProcessorInfo)
        Me.Controls.Add(Me.gbDrives)
        Me.Controls.Add(Me.gbPCInfo)
        Me.Controls.Add(Me.gbIPInfos)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Lookup"
        Me.Opacity = 0.9R
        Me.Text = "selneRo  pcSoftware v 0.1"
        Me.gbIPInfos.ResumeLayout(False)
        Me.gbIPInfos.PerformLayout()
        CType(Me.pbFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPCInfo.ResumeLayout(False)
        Me.gbPCInfo.PerformLayout()
        Me.gbDrives.ResumeLayout(False)
        Me.gbBiosInfo.ResumeLayout(False)
        Me.gbBiosInfo.PerformLayout()
        Me.gbProcessorInfo.ResumeLayout(False)
        Me.gbProcessorInfo.PerformLayout()
        Me.gbDiverseInfo.ResumeLayout(False)
        Me.gbDiverseInfo.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gbIPInfos As System.Windows.Forms.GroupBox
    Friend WithEvents tbCity As System.Windows.Forms.TextBox
    Friend WithEvents tbRegion As System.Windows.Forms.TextBox
    Friend WithEvents tbISP As System.Windows.Forms.TextBox
    Friend WithEvents tbLocalIP As System.Windows.Forms.TextBox
    Friend WithEvents tbPublicIP As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pbFlag As System.Windows.Forms.PictureBox
    Friend WithEvents lbCountry As System.Windows.Forms.Label
    Friend WithEvents tbTelPrefix As System.Windows.Forms.TextBox
    Friend WithEvents tbLongtitude As System.Windows.Forms.TextBox
    Friend WithEvents tbLatitude As System.Windows.Forms.TextBox
    Friend WithEvents gbPCInfo As System.Windows.Forms.GroupBox
    Friend WithEvents lbPCNameCaption As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents gbDrives As System.Windows.Forms.GroupBox
    Friend WithEvents gbBiosInfo As System.Windows.Forms.GroupBox
    Friend WithEvents gbProcessorInfo As System.Windows.Forms.GroupBox
    Friend WithEvents gbDiverseInfo As System.Windows.Forms.GroupBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RunCheckToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lbbiosnumber As System.Windows.Forms.Label
    Friend WithEvents lbbiosmanufacturer As System.Windows.Forms.Label
    Friend WithEvents lbbiosversion As System.Windows.Forms.Label
    Friend WithEvents lbbiosname As System.Windows.Forms.Label
    Friend WithEvents lbprocessorspeed As System.Windows.Forms.Label
    Friend WithEvents lbprocessoridentifier As System.Windows.Forms.Label
    Friend WithEvents lbprocessormanufacturer As System.Windows.Forms.Label
    Friend WithEvents lbprocessorname As System.Windows.Forms.Label
    Friend WithEvents lbpctype As System.Windows.Forms.Label
    Friend WithEvents lbpcmanufacturer As System.Windows.Forms.Label
    Friend WithEvents lbosversion As System.Windows.Forms.Label
    Friend WithEvents lbospath As System.Windows.Forms.Label
    Friend WithEvents lbossp As System.Windows.Forms.Label
    Friend WithEvents lbosarchitecture As System.Windows.Forms.Label
    Friend WithEvents lbosname As System.Windows.Forms.Label
    Friend WithEvents lbtimezone As System.Windows.Forms.Label
    Friend WithEvents lbkeyboard As System.Windows.Forms.Label
    Friend WithEvents lbusername As System.Windows.Forms.Label
    Friend WithEvents lbpcname As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lbinternet As System.Windows.Forms.Label
    Friend WithEvents lbpcuptime As System.Windows.Forms.Label
    Friend WithEvents lbaudiomanufacturer As System.Windows.Forms.Label
    Friend WithEvents lbaudioname As System.Windows.Forms.Label
    Friend WithEvents lbgraphicsize As System.Windows.Forms.Label
    Friend WithEvents lbGraphicname As System.Windows.Forms.Label
    Friend WithEvents lbvirtualmemory As System.Windows.Forms.Label
    Friend WithEvents lbram As System.Windows.Forms.Label
    Friend WithEvents lbscreenres As System.Windows.Forms.Label
    Friend WithEvents lbdisplay As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents label77 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lbchecker As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderPath As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderType As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderLabel As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderFormat As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderTotal As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderFree As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderRank As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderReady As System.Windows.Forms.ColumnHeader

End Class
