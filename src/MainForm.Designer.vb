<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblSecEssentials1 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.lblOSInfo = New System.Windows.Forms.LinkLabel
        Me.lblOSVersionInfo = New System.Windows.Forms.LinkLabel
        Me.lblWinOSStat = New System.Windows.Forms.Label
        Me.lblWinVerStat = New System.Windows.Forms.Label
        Me.lblFreeSpaceStat = New System.Windows.Forms.Label
        Me.lblProcSpeedStat = New System.Windows.Forms.Label
        Me.lblRAMStat = New System.Windows.Forms.Label
        Me.lblVidResStat = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblFreeSpaceInfo = New System.Windows.Forms.LinkLabel
        Me.lblProcInfo = New System.Windows.Forms.LinkLabel
        Me.lblRAMinfo = New System.Windows.Forms.LinkLabel
        Me.lblVidResInfo = New System.Windows.Forms.LinkLabel
        Me.lblUACInfo = New System.Windows.Forms.LinkLabel
        Me.lblDomainInfo = New System.Windows.Forms.LinkLabel
        Me.lblAdminUserInfo = New System.Windows.Forms.LinkLabel
        Me.lblAdminUserStat = New System.Windows.Forms.Label
        Me.lblUACStat = New System.Windows.Forms.Label
        Me.lblDomainsGroupsStatus = New System.Windows.Forms.Label
        Me.lblWinFWStat = New System.Windows.Forms.Label
        Me.lblFirewallInfo = New System.Windows.Forms.LinkLabel
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblWinOS = New System.Windows.Forms.Label
        Me.lblWinVer = New System.Windows.Forms.Label
        Me.lblFreeSpace = New System.Windows.Forms.Label
        Me.lblProcSpeed = New System.Windows.Forms.Label
        Me.lblRAM = New System.Windows.Forms.Label
        Me.lbLVid = New System.Windows.Forms.Label
        Me.lblAdminUser = New System.Windows.Forms.Label
        Me.lblUAC = New System.Windows.Forms.Label
        Me.lblDomainsGroups = New System.Windows.Forms.Label
        Me.lblWinFW = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button2 = New System.Windows.Forms.Button
        Me.lblResultSummary = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.tblAVProducts = New System.Windows.Forms.TableLayoutPanel
        Me.lblAVName1 = New System.Windows.Forms.Label
        Me.lblAVName2 = New System.Windows.Forms.Label
        Me.lblAVName3 = New System.Windows.Forms.Label
        Me.lblAVResult1 = New System.Windows.Forms.Label
        Me.lblAVResult2 = New System.Windows.Forms.Label
        Me.lblAVResult3 = New System.Windows.Forms.Label
        Me.lblAVStatus1 = New System.Windows.Forms.Label
        Me.lblAVStatus2 = New System.Windows.Forms.Label
        Me.lblAVStatus3 = New System.Windows.Forms.Label
        Me.lblAVDetails1 = New System.Windows.Forms.Label
        Me.lblAVDetails2 = New System.Windows.Forms.Label
        Me.lblAVDetails3 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.tblSWProducts = New System.Windows.Forms.TableLayoutPanel
        Me.lblSWName1 = New System.Windows.Forms.Label
        Me.lblSWName2 = New System.Windows.Forms.Label
        Me.lblSWName3 = New System.Windows.Forms.Label
        Me.lblSWResult1 = New System.Windows.Forms.Label
        Me.lblSWResult2 = New System.Windows.Forms.Label
        Me.lblSWResult3 = New System.Windows.Forms.Label
        Me.lblSWStatus1 = New System.Windows.Forms.Label
        Me.lblSWStatus2 = New System.Windows.Forms.Label
        Me.lblSWStatus3 = New System.Windows.Forms.Label
        Me.lblSWDetails1 = New System.Windows.Forms.Label
        Me.lblSWDetails2 = New System.Windows.Forms.Label
        Me.lblSWDetails3 = New System.Windows.Forms.Label
        Me.lblFWProducts = New System.Windows.Forms.TableLayoutPanel
        Me.lblFWName1 = New System.Windows.Forms.Label
        Me.lblFWName2 = New System.Windows.Forms.Label
        Me.lblFWName3 = New System.Windows.Forms.Label
        Me.lblFWResult1 = New System.Windows.Forms.Label
        Me.lblFWResult2 = New System.Windows.Forms.Label
        Me.lblFWResult3 = New System.Windows.Forms.Label
        Me.lblFWStatus1 = New System.Windows.Forms.Label
        Me.lblFWStatus2 = New System.Windows.Forms.Label
        Me.lblFWStatus3 = New System.Windows.Forms.Label
        Me.lblFWDetails1 = New System.Windows.Forms.Label
        Me.lblFWDetails2 = New System.Windows.Forms.Label
        Me.lblFWDetails3 = New System.Windows.Forms.Label
        Me.lblOSVerInadequate = New System.Windows.Forms.Label
        Me.lblFreeSpaceDetails = New System.Windows.Forms.Label
        Me.lblRAMDetails = New System.Windows.Forms.Label
        Me.lblProcSpeedDetails = New System.Windows.Forms.Label
        Me.lblVidResDetails = New System.Windows.Forms.Label
        Me.lblAdminUserDetails = New System.Windows.Forms.Label
        Me.lblUACDetails = New System.Windows.Forms.Label
        Me.lblDomainsGroupsDetails = New System.Windows.Forms.Label
        Me.lblWinFWDetails = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblWinOSDetails = New System.Windows.Forms.Label
        Me.lblAVInfo1 = New System.Windows.Forms.LinkLabel
        Me.lblAVInfo2 = New System.Windows.Forms.LinkLabel
        Me.lblAVInfo3 = New System.Windows.Forms.LinkLabel
        Me.lblSWInfo1 = New System.Windows.Forms.LinkLabel
        Me.lblSWInfo2 = New System.Windows.Forms.LinkLabel
        Me.lblSWInfo3 = New System.Windows.Forms.LinkLabel
        Me.lblFWInfo2 = New System.Windows.Forms.LinkLabel
        Me.lblFWInfo3 = New System.Windows.Forms.LinkLabel
        Me.lblFWInfo1 = New System.Windows.Forms.LinkLabel
        Me.Label15 = New System.Windows.Forms.Label
        Me.tblAVProducts.SuspendLayout()
        Me.tblSWProducts.SuspendLayout()
        Me.lblFWProducts.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 84
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(48, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Operating System:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(48, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Version:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(146, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Hardware Requirements:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(48, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Hard Drive Free Space:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(48, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Memory (RAM):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(48, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Processor Speed:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(48, 167)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Video Resolution:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 191)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "User Permissions:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(48, 207)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Admin Account:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(48, 222)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "User Account Control (UAC):"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(48, 239)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "Domains/Groups:"
        Me.Label13.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(16, 263)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(173, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "Windows Security Essentials:"
        '
        'lblSecEssentials1
        '
        Me.lblSecEssentials1.AutoSize = True
        Me.lblSecEssentials1.Location = New System.Drawing.Point(48, 280)
        Me.lblSecEssentials1.Name = "lblSecEssentials1"
        Me.lblSecEssentials1.Size = New System.Drawing.Size(92, 13)
        Me.lblSecEssentials1.TabIndex = 16
        Me.lblSecEssentials1.Text = "Windows Firewall:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(448, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 13)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "Status"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(512, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(57, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Summary"
        '
        'lblOSInfo
        '
        Me.lblOSInfo.AutoSize = True
        Me.lblOSInfo.Location = New System.Drawing.Point(736, 63)
        Me.lblOSInfo.Name = "lblOSInfo"
        Me.lblOSInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblOSInfo.TabIndex = 19
        '
        'lblOSVersionInfo
        '
        Me.lblOSVersionInfo.AutoSize = True
        Me.lblOSVersionInfo.Location = New System.Drawing.Point(736, 79)
        Me.lblOSVersionInfo.Name = "lblOSVersionInfo"
        Me.lblOSVersionInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblOSVersionInfo.TabIndex = 20
        '
        'lblWinOSStat
        '
        Me.lblWinOSStat.AutoSize = True
        Me.lblWinOSStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinOSStat.Location = New System.Drawing.Point(448, 63)
        Me.lblWinOSStat.Name = "lblWinOSStat"
        Me.lblWinOSStat.Size = New System.Drawing.Size(13, 13)
        Me.lblWinOSStat.TabIndex = 21
        Me.lblWinOSStat.Text = "--"
        Me.lblWinOSStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblWinVerStat
        '
        Me.lblWinVerStat.AutoSize = True
        Me.lblWinVerStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinVerStat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblWinVerStat.Location = New System.Drawing.Point(448, 79)
        Me.lblWinVerStat.Name = "lblWinVerStat"
        Me.lblWinVerStat.Size = New System.Drawing.Size(13, 13)
        Me.lblWinVerStat.TabIndex = 22
        Me.lblWinVerStat.Text = "--"
        Me.lblWinVerStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFreeSpaceStat
        '
        Me.lblFreeSpaceStat.AutoSize = True
        Me.lblFreeSpaceStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreeSpaceStat.Location = New System.Drawing.Point(448, 119)
        Me.lblFreeSpaceStat.Name = "lblFreeSpaceStat"
        Me.lblFreeSpaceStat.Size = New System.Drawing.Size(13, 13)
        Me.lblFreeSpaceStat.TabIndex = 23
        Me.lblFreeSpaceStat.Text = "--"
        Me.lblFreeSpaceStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblProcSpeedStat
        '
        Me.lblProcSpeedStat.AutoSize = True
        Me.lblProcSpeedStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcSpeedStat.Location = New System.Drawing.Point(448, 151)
        Me.lblProcSpeedStat.Name = "lblProcSpeedStat"
        Me.lblProcSpeedStat.Size = New System.Drawing.Size(13, 13)
        Me.lblProcSpeedStat.TabIndex = 24
        Me.lblProcSpeedStat.Text = "--"
        Me.lblProcSpeedStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblRAMStat
        '
        Me.lblRAMStat.AutoSize = True
        Me.lblRAMStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRAMStat.Location = New System.Drawing.Point(448, 135)
        Me.lblRAMStat.Name = "lblRAMStat"
        Me.lblRAMStat.Size = New System.Drawing.Size(13, 13)
        Me.lblRAMStat.TabIndex = 25
        Me.lblRAMStat.Text = "--"
        Me.lblRAMStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblVidResStat
        '
        Me.lblVidResStat.AutoSize = True
        Me.lblVidResStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVidResStat.Location = New System.Drawing.Point(448, 167)
        Me.lblVidResStat.Name = "lblVidResStat"
        Me.lblVidResStat.Size = New System.Drawing.Size(13, 13)
        Me.lblVidResStat.TabIndex = 26
        Me.lblVidResStat.Text = "--"
        Me.lblVidResStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(16, 16)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 13)
        Me.Label25.TabIndex = 27
        Me.Label25.Text = "Category"
        '
        'lblFreeSpaceInfo
        '
        Me.lblFreeSpaceInfo.AutoSize = True
        Me.lblFreeSpaceInfo.Location = New System.Drawing.Point(736, 119)
        Me.lblFreeSpaceInfo.Name = "lblFreeSpaceInfo"
        Me.lblFreeSpaceInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblFreeSpaceInfo.TabIndex = 28
        '
        'lblProcInfo
        '
        Me.lblProcInfo.AutoSize = True
        Me.lblProcInfo.Location = New System.Drawing.Point(736, 151)
        Me.lblProcInfo.Name = "lblProcInfo"
        Me.lblProcInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblProcInfo.TabIndex = 29
        '
        'lblRAMinfo
        '
        Me.lblRAMinfo.AutoSize = True
        Me.lblRAMinfo.Location = New System.Drawing.Point(736, 135)
        Me.lblRAMinfo.Name = "lblRAMinfo"
        Me.lblRAMinfo.Size = New System.Drawing.Size(0, 13)
        Me.lblRAMinfo.TabIndex = 30
        '
        'lblVidResInfo
        '
        Me.lblVidResInfo.AutoSize = True
        Me.lblVidResInfo.Location = New System.Drawing.Point(736, 167)
        Me.lblVidResInfo.Name = "lblVidResInfo"
        Me.lblVidResInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblVidResInfo.TabIndex = 31
        '
        'lblUACInfo
        '
        Me.lblUACInfo.AutoSize = True
        Me.lblUACInfo.Location = New System.Drawing.Point(736, 223)
        Me.lblUACInfo.Name = "lblUACInfo"
        Me.lblUACInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblUACInfo.TabIndex = 32
        '
        'lblDomainInfo
        '
        Me.lblDomainInfo.AutoSize = True
        Me.lblDomainInfo.Location = New System.Drawing.Point(736, 239)
        Me.lblDomainInfo.Name = "lblDomainInfo"
        Me.lblDomainInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblDomainInfo.TabIndex = 33
        '
        'lblAdminUserInfo
        '
        Me.lblAdminUserInfo.AutoSize = True
        Me.lblAdminUserInfo.Location = New System.Drawing.Point(736, 207)
        Me.lblAdminUserInfo.Name = "lblAdminUserInfo"
        Me.lblAdminUserInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblAdminUserInfo.TabIndex = 34
        '
        'lblAdminUserStat
        '
        Me.lblAdminUserStat.AutoSize = True
        Me.lblAdminUserStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdminUserStat.Location = New System.Drawing.Point(448, 207)
        Me.lblAdminUserStat.Name = "lblAdminUserStat"
        Me.lblAdminUserStat.Size = New System.Drawing.Size(13, 13)
        Me.lblAdminUserStat.TabIndex = 35
        Me.lblAdminUserStat.Text = "--"
        Me.lblAdminUserStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblUACStat
        '
        Me.lblUACStat.AutoSize = True
        Me.lblUACStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUACStat.Location = New System.Drawing.Point(448, 223)
        Me.lblUACStat.Name = "lblUACStat"
        Me.lblUACStat.Size = New System.Drawing.Size(13, 13)
        Me.lblUACStat.TabIndex = 36
        Me.lblUACStat.Text = "--"
        Me.lblUACStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblDomainsGroupsStatus
        '
        Me.lblDomainsGroupsStatus.AutoSize = True
        Me.lblDomainsGroupsStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDomainsGroupsStatus.Location = New System.Drawing.Point(448, 239)
        Me.lblDomainsGroupsStatus.Name = "lblDomainsGroupsStatus"
        Me.lblDomainsGroupsStatus.Size = New System.Drawing.Size(13, 13)
        Me.lblDomainsGroupsStatus.TabIndex = 38
        Me.lblDomainsGroupsStatus.Text = "--"
        Me.lblDomainsGroupsStatus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.lblDomainsGroupsStatus.Visible = False
        '
        'lblWinFWStat
        '
        Me.lblWinFWStat.AutoSize = True
        Me.lblWinFWStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinFWStat.Location = New System.Drawing.Point(448, 280)
        Me.lblWinFWStat.Name = "lblWinFWStat"
        Me.lblWinFWStat.Size = New System.Drawing.Size(13, 13)
        Me.lblWinFWStat.TabIndex = 40
        Me.lblWinFWStat.Text = "--"
        Me.lblWinFWStat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblFirewallInfo
        '
        Me.lblFirewallInfo.AutoSize = True
        Me.lblFirewallInfo.Location = New System.Drawing.Point(736, 280)
        Me.lblFirewallInfo.Name = "lblFirewallInfo"
        Me.lblFirewallInfo.Size = New System.Drawing.Size(0, 13)
        Me.lblFirewallInfo.TabIndex = 41
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(688, 531)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 42
        Me.Button1.Text = "Run System Check"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(240, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Result"
        '
        'lblWinOS
        '
        Me.lblWinOS.AutoSize = True
        Me.lblWinOS.Location = New System.Drawing.Point(240, 63)
        Me.lblWinOS.Name = "lblWinOS"
        Me.lblWinOS.Size = New System.Drawing.Size(13, 13)
        Me.lblWinOS.TabIndex = 44
        Me.lblWinOS.Text = "--"
        '
        'lblWinVer
        '
        Me.lblWinVer.AutoSize = True
        Me.lblWinVer.Location = New System.Drawing.Point(240, 79)
        Me.lblWinVer.Name = "lblWinVer"
        Me.lblWinVer.Size = New System.Drawing.Size(13, 13)
        Me.lblWinVer.TabIndex = 45
        Me.lblWinVer.Text = "--"
        '
        'lblFreeSpace
        '
        Me.lblFreeSpace.AutoSize = True
        Me.lblFreeSpace.Location = New System.Drawing.Point(240, 119)
        Me.lblFreeSpace.Name = "lblFreeSpace"
        Me.lblFreeSpace.Size = New System.Drawing.Size(13, 13)
        Me.lblFreeSpace.TabIndex = 46
        Me.lblFreeSpace.Text = "--"
        '
        'lblProcSpeed
        '
        Me.lblProcSpeed.AutoSize = True
        Me.lblProcSpeed.Location = New System.Drawing.Point(240, 151)
        Me.lblProcSpeed.Name = "lblProcSpeed"
        Me.lblProcSpeed.Size = New System.Drawing.Size(13, 13)
        Me.lblProcSpeed.TabIndex = 47
        Me.lblProcSpeed.Text = "--"
        '
        'lblRAM
        '
        Me.lblRAM.AutoSize = True
        Me.lblRAM.Location = New System.Drawing.Point(240, 135)
        Me.lblRAM.Name = "lblRAM"
        Me.lblRAM.Size = New System.Drawing.Size(13, 13)
        Me.lblRAM.TabIndex = 48
        Me.lblRAM.Text = "--"
        '
        'lbLVid
        '
        Me.lbLVid.AutoSize = True
        Me.lbLVid.Location = New System.Drawing.Point(240, 167)
        Me.lbLVid.Name = "lbLVid"
        Me.lbLVid.Size = New System.Drawing.Size(13, 13)
        Me.lbLVid.TabIndex = 49
        Me.lbLVid.Text = "--"
        '
        'lblAdminUser
        '
        Me.lblAdminUser.AutoSize = True
        Me.lblAdminUser.Location = New System.Drawing.Point(240, 207)
        Me.lblAdminUser.Name = "lblAdminUser"
        Me.lblAdminUser.Size = New System.Drawing.Size(13, 13)
        Me.lblAdminUser.TabIndex = 50
        Me.lblAdminUser.Text = "--"
        '
        'lblUAC
        '
        Me.lblUAC.AutoSize = True
        Me.lblUAC.Location = New System.Drawing.Point(240, 223)
        Me.lblUAC.Name = "lblUAC"
        Me.lblUAC.Size = New System.Drawing.Size(13, 13)
        Me.lblUAC.TabIndex = 51
        Me.lblUAC.Text = "--"
        '
        'lblDomainsGroups
        '
        Me.lblDomainsGroups.AutoSize = True
        Me.lblDomainsGroups.Location = New System.Drawing.Point(240, 239)
        Me.lblDomainsGroups.Name = "lblDomainsGroups"
        Me.lblDomainsGroups.Size = New System.Drawing.Size(13, 13)
        Me.lblDomainsGroups.TabIndex = 52
        Me.lblDomainsGroups.Text = "--"
        Me.lblDomainsGroups.Visible = False
        '
        'lblWinFW
        '
        Me.lblWinFW.AutoSize = True
        Me.lblWinFW.Location = New System.Drawing.Point(240, 280)
        Me.lblWinFW.Name = "lblWinFW"
        Me.lblWinFW.Size = New System.Drawing.Size(13, 13)
        Me.lblWinFW.TabIndex = 54
        Me.lblWinFW.Text = "--"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(18, 536)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(117, 13)
        Me.ProgressBar1.TabIndex = 55
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(568, 531)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(112, 23)
        Me.Button2.TabIndex = 56
        Me.Button2.Text = "Continue"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lblResultSummary
        '
        Me.lblResultSummary.AutoSize = True
        Me.lblResultSummary.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultSummary.Location = New System.Drawing.Point(152, 536)
        Me.lblResultSummary.Name = "lblResultSummary"
        Me.lblResultSummary.Size = New System.Drawing.Size(0, 13)
        Me.lblResultSummary.TabIndex = 57
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(16, 319)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(119, 13)
        Me.Label19.TabIndex = 58
        Me.Label19.Text = "Anti Virus Products:"
        '
        'tblAVProducts
        '
        Me.tblAVProducts.ColumnCount = 4
        Me.tblAVProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 192.0!))
        Me.tblAVProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 208.0!))
        Me.tblAVProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tblAVProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 227.0!))
        Me.tblAVProducts.Controls.Add(Me.lblAVName1, 0, 0)
        Me.tblAVProducts.Controls.Add(Me.lblAVName2, 0, 1)
        Me.tblAVProducts.Controls.Add(Me.lblAVName3, 0, 2)
        Me.tblAVProducts.Controls.Add(Me.lblAVResult1, 1, 0)
        Me.tblAVProducts.Controls.Add(Me.lblAVResult2, 1, 1)
        Me.tblAVProducts.Controls.Add(Me.lblAVResult3, 1, 2)
        Me.tblAVProducts.Controls.Add(Me.lblAVStatus1, 2, 0)
        Me.tblAVProducts.Controls.Add(Me.lblAVStatus2, 2, 1)
        Me.tblAVProducts.Controls.Add(Me.lblAVStatus3, 2, 2)
        Me.tblAVProducts.Controls.Add(Me.lblAVDetails1, 3, 0)
        Me.tblAVProducts.Controls.Add(Me.lblAVDetails2, 3, 1)
        Me.tblAVProducts.Controls.Add(Me.lblAVDetails3, 3, 2)
        Me.tblAVProducts.Location = New System.Drawing.Point(45, 336)
        Me.tblAVProducts.Name = "tblAVProducts"
        Me.tblAVProducts.RowCount = 3
        Me.tblAVProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.tblAVProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.tblAVProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.tblAVProducts.Size = New System.Drawing.Size(691, 45)
        Me.tblAVProducts.TabIndex = 59
        '
        'lblAVName1
        '
        Me.lblAVName1.AutoSize = True
        Me.lblAVName1.Location = New System.Drawing.Point(3, 0)
        Me.lblAVName1.Name = "lblAVName1"
        Me.lblAVName1.Size = New System.Drawing.Size(80, 13)
        Me.lblAVName1.TabIndex = 0
        Me.lblAVName1.Text = "None Detected"
        '
        'lblAVName2
        '
        Me.lblAVName2.AutoSize = True
        Me.lblAVName2.Location = New System.Drawing.Point(3, 16)
        Me.lblAVName2.Name = "lblAVName2"
        Me.lblAVName2.Size = New System.Drawing.Size(0, 13)
        Me.lblAVName2.TabIndex = 1
        '
        'lblAVName3
        '
        Me.lblAVName3.AutoSize = True
        Me.lblAVName3.Location = New System.Drawing.Point(3, 32)
        Me.lblAVName3.Name = "lblAVName3"
        Me.lblAVName3.Size = New System.Drawing.Size(0, 13)
        Me.lblAVName3.TabIndex = 2
        '
        'lblAVResult1
        '
        Me.lblAVResult1.AutoSize = True
        Me.lblAVResult1.Location = New System.Drawing.Point(195, 0)
        Me.lblAVResult1.Name = "lblAVResult1"
        Me.lblAVResult1.Size = New System.Drawing.Size(0, 13)
        Me.lblAVResult1.TabIndex = 3
        '
        'lblAVResult2
        '
        Me.lblAVResult2.AutoSize = True
        Me.lblAVResult2.Location = New System.Drawing.Point(195, 16)
        Me.lblAVResult2.Name = "lblAVResult2"
        Me.lblAVResult2.Size = New System.Drawing.Size(0, 13)
        Me.lblAVResult2.TabIndex = 4
        '
        'lblAVResult3
        '
        Me.lblAVResult3.AutoSize = True
        Me.lblAVResult3.Location = New System.Drawing.Point(195, 32)
        Me.lblAVResult3.Name = "lblAVResult3"
        Me.lblAVResult3.Size = New System.Drawing.Size(0, 13)
        Me.lblAVResult3.TabIndex = 5
        '
        'lblAVStatus1
        '
        Me.lblAVStatus1.AutoSize = True
        Me.lblAVStatus1.Location = New System.Drawing.Point(403, 0)
        Me.lblAVStatus1.Name = "lblAVStatus1"
        Me.lblAVStatus1.Size = New System.Drawing.Size(0, 13)
        Me.lblAVStatus1.TabIndex = 6
        '
        'lblAVStatus2
        '
        Me.lblAVStatus2.AutoSize = True
        Me.lblAVStatus2.Location = New System.Drawing.Point(403, 16)
        Me.lblAVStatus2.Name = "lblAVStatus2"
        Me.lblAVStatus2.Size = New System.Drawing.Size(0, 13)
        Me.lblAVStatus2.TabIndex = 7
        '
        'lblAVStatus3
        '
        Me.lblAVStatus3.AutoSize = True
        Me.lblAVStatus3.Location = New System.Drawing.Point(403, 32)
        Me.lblAVStatus3.Name = "lblAVStatus3"
        Me.lblAVStatus3.Size = New System.Drawing.Size(0, 13)
        Me.lblAVStatus3.TabIndex = 8
        '
        'lblAVDetails1
        '
        Me.lblAVDetails1.AutoSize = True
        Me.lblAVDetails1.Location = New System.Drawing.Point(475, 0)
        Me.lblAVDetails1.Name = "lblAVDetails1"
        Me.lblAVDetails1.Size = New System.Drawing.Size(0, 13)
        Me.lblAVDetails1.TabIndex = 9
        '
        'lblAVDetails2
        '
        Me.lblAVDetails2.AutoSize = True
        Me.lblAVDetails2.Location = New System.Drawing.Point(475, 16)
        Me.lblAVDetails2.Name = "lblAVDetails2"
        Me.lblAVDetails2.Size = New System.Drawing.Size(0, 13)
        Me.lblAVDetails2.TabIndex = 10
        '
        'lblAVDetails3
        '
        Me.lblAVDetails3.AutoSize = True
        Me.lblAVDetails3.Location = New System.Drawing.Point(475, 32)
        Me.lblAVDetails3.Name = "lblAVDetails3"
        Me.lblAVDetails3.Size = New System.Drawing.Size(0, 13)
        Me.lblAVDetails3.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 383)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(139, 13)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "Anti Spyware Products:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 447)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(163, 13)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "3rd Party Firewall Products:"
        '
        'tblSWProducts
        '
        Me.tblSWProducts.ColumnCount = 4
        Me.tblSWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.25!))
        Me.tblSWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 51.75!))
        Me.tblSWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.tblSWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 219.0!))
        Me.tblSWProducts.Controls.Add(Me.lblSWName1, 0, 0)
        Me.tblSWProducts.Controls.Add(Me.lblSWName2, 0, 1)
        Me.tblSWProducts.Controls.Add(Me.lblSWName3, 0, 2)
        Me.tblSWProducts.Controls.Add(Me.lblSWResult1, 1, 0)
        Me.tblSWProducts.Controls.Add(Me.lblSWResult2, 1, 1)
        Me.tblSWProducts.Controls.Add(Me.lblSWResult3, 1, 2)
        Me.tblSWProducts.Controls.Add(Me.lblSWStatus1, 2, 0)
        Me.tblSWProducts.Controls.Add(Me.lblSWStatus2, 2, 1)
        Me.tblSWProducts.Controls.Add(Me.lblSWStatus3, 2, 2)
        Me.tblSWProducts.Controls.Add(Me.lblSWDetails1, 3, 0)
        Me.tblSWProducts.Controls.Add(Me.lblSWDetails2, 3, 1)
        Me.tblSWProducts.Controls.Add(Me.lblSWDetails3, 3, 2)
        Me.tblSWProducts.Location = New System.Drawing.Point(45, 400)
        Me.tblSWProducts.Name = "tblSWProducts"
        Me.tblSWProducts.RowCount = 3
        Me.tblSWProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.tblSWProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.tblSWProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.tblSWProducts.Size = New System.Drawing.Size(691, 45)
        Me.tblSWProducts.TabIndex = 62
        '
        'lblSWName1
        '
        Me.lblSWName1.AutoSize = True
        Me.lblSWName1.Location = New System.Drawing.Point(3, 0)
        Me.lblSWName1.Name = "lblSWName1"
        Me.lblSWName1.Size = New System.Drawing.Size(80, 13)
        Me.lblSWName1.TabIndex = 0
        Me.lblSWName1.Text = "None Detected"
        '
        'lblSWName2
        '
        Me.lblSWName2.AutoSize = True
        Me.lblSWName2.Location = New System.Drawing.Point(3, 16)
        Me.lblSWName2.Name = "lblSWName2"
        Me.lblSWName2.Size = New System.Drawing.Size(0, 13)
        Me.lblSWName2.TabIndex = 1
        '
        'lblSWName3
        '
        Me.lblSWName3.AutoSize = True
        Me.lblSWName3.Location = New System.Drawing.Point(3, 32)
        Me.lblSWName3.Name = "lblSWName3"
        Me.lblSWName3.Size = New System.Drawing.Size(0, 13)
        Me.lblSWName3.TabIndex = 2
        '
        'lblSWResult1
        '
        Me.lblSWResult1.AutoSize = True
        Me.lblSWResult1.Location = New System.Drawing.Point(196, 0)
        Me.lblSWResult1.Name = "lblSWResult1"
        Me.lblSWResult1.Size = New System.Drawing.Size(0, 13)
        Me.lblSWResult1.TabIndex = 3
        '
        'lblSWResult2
        '
        Me.lblSWResult2.AutoSize = True
        Me.lblSWResult2.Location = New System.Drawing.Point(196, 16)
        Me.lblSWResult2.Name = "lblSWResult2"
        Me.lblSWResult2.Size = New System.Drawing.Size(0, 13)
        Me.lblSWResult2.TabIndex = 4
        '
        'lblSWResult3
        '
        Me.lblSWResult3.AutoSize = True
        Me.lblSWResult3.Location = New System.Drawing.Point(196, 32)
        Me.lblSWResult3.Name = "lblSWResult3"
        Me.lblSWResult3.Size = New System.Drawing.Size(0, 13)
        Me.lblSWResult3.TabIndex = 5
        '
        'lblSWStatus1
        '
        Me.lblSWStatus1.AutoSize = True
        Me.lblSWStatus1.Location = New System.Drawing.Point(403, 0)
        Me.lblSWStatus1.Name = "lblSWStatus1"
        Me.lblSWStatus1.Size = New System.Drawing.Size(0, 13)
        Me.lblSWStatus1.TabIndex = 6
        '
        'lblSWStatus2
        '
        Me.lblSWStatus2.AutoSize = True
        Me.lblSWStatus2.Location = New System.Drawing.Point(403, 16)
        Me.lblSWStatus2.Name = "lblSWStatus2"
        Me.lblSWStatus2.Size = New System.Drawing.Size(0, 13)
        Me.lblSWStatus2.TabIndex = 7
        '
        'lblSWStatus3
        '
        Me.lblSWStatus3.AutoSize = True
        Me.lblSWStatus3.Location = New System.Drawing.Point(403, 32)
        Me.lblSWStatus3.Name = "lblSWStatus3"
        Me.lblSWStatus3.Size = New System.Drawing.Size(0, 13)
        Me.lblSWStatus3.TabIndex = 8
        '
        'lblSWDetails1
        '
        Me.lblSWDetails1.AutoSize = True
        Me.lblSWDetails1.Location = New System.Drawing.Point(475, 0)
        Me.lblSWDetails1.Name = "lblSWDetails1"
        Me.lblSWDetails1.Size = New System.Drawing.Size(0, 13)
        Me.lblSWDetails1.TabIndex = 9
        '
        'lblSWDetails2
        '
        Me.lblSWDetails2.AutoSize = True
        Me.lblSWDetails2.Location = New System.Drawing.Point(475, 16)
        Me.lblSWDetails2.Name = "lblSWDetails2"
        Me.lblSWDetails2.Size = New System.Drawing.Size(0, 13)
        Me.lblSWDetails2.TabIndex = 10
        '
        'lblSWDetails3
        '
        Me.lblSWDetails3.AutoSize = True
        Me.lblSWDetails3.Location = New System.Drawing.Point(475, 32)
        Me.lblSWDetails3.Name = "lblSWDetails3"
        Me.lblSWDetails3.Size = New System.Drawing.Size(0, 13)
        Me.lblSWDetails3.TabIndex = 11
        '
        'lblFWProducts
        '
        Me.lblFWProducts.ColumnCount = 4
        Me.lblFWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.lblFWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.lblFWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.lblFWProducts.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 219.0!))
        Me.lblFWProducts.Controls.Add(Me.lblFWName1, 0, 0)
        Me.lblFWProducts.Controls.Add(Me.lblFWName2, 0, 1)
        Me.lblFWProducts.Controls.Add(Me.lblFWName3, 0, 2)
        Me.lblFWProducts.Controls.Add(Me.lblFWResult1, 1, 0)
        Me.lblFWProducts.Controls.Add(Me.lblFWResult2, 1, 1)
        Me.lblFWProducts.Controls.Add(Me.lblFWResult3, 1, 2)
        Me.lblFWProducts.Controls.Add(Me.lblFWStatus1, 2, 0)
        Me.lblFWProducts.Controls.Add(Me.lblFWStatus2, 2, 1)
        Me.lblFWProducts.Controls.Add(Me.lblFWStatus3, 2, 2)
        Me.lblFWProducts.Controls.Add(Me.lblFWDetails1, 3, 0)
        Me.lblFWProducts.Controls.Add(Me.lblFWDetails2, 3, 1)
        Me.lblFWProducts.Controls.Add(Me.lblFWDetails3, 3, 2)
        Me.lblFWProducts.Location = New System.Drawing.Point(45, 464)
        Me.lblFWProducts.Name = "lblFWProducts"
        Me.lblFWProducts.RowCount = 3
        Me.lblFWProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.lblFWProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.lblFWProducts.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.lblFWProducts.Size = New System.Drawing.Size(691, 45)
        Me.lblFWProducts.TabIndex = 63
        '
        'lblFWName1
        '
        Me.lblFWName1.AutoSize = True
        Me.lblFWName1.Location = New System.Drawing.Point(3, 0)
        Me.lblFWName1.Name = "lblFWName1"
        Me.lblFWName1.Size = New System.Drawing.Size(80, 13)
        Me.lblFWName1.TabIndex = 0
        Me.lblFWName1.Text = "None Detected"
        '
        'lblFWName2
        '
        Me.lblFWName2.AutoSize = True
        Me.lblFWName2.Location = New System.Drawing.Point(3, 16)
        Me.lblFWName2.Name = "lblFWName2"
        Me.lblFWName2.Size = New System.Drawing.Size(0, 13)
        Me.lblFWName2.TabIndex = 1
        '
        'lblFWName3
        '
        Me.lblFWName3.AutoSize = True
        Me.lblFWName3.Location = New System.Drawing.Point(3, 32)
        Me.lblFWName3.Name = "lblFWName3"
        Me.lblFWName3.Size = New System.Drawing.Size(0, 13)
        Me.lblFWName3.TabIndex = 2
        '
        'lblFWResult1
        '
        Me.lblFWResult1.AutoSize = True
        Me.lblFWResult1.Location = New System.Drawing.Point(195, 0)
        Me.lblFWResult1.Name = "lblFWResult1"
        Me.lblFWResult1.Size = New System.Drawing.Size(0, 13)
        Me.lblFWResult1.TabIndex = 3
        '
        'lblFWResult2
        '
        Me.lblFWResult2.AutoSize = True
        Me.lblFWResult2.Location = New System.Drawing.Point(195, 16)
        Me.lblFWResult2.Name = "lblFWResult2"
        Me.lblFWResult2.Size = New System.Drawing.Size(0, 13)
        Me.lblFWResult2.TabIndex = 4
        '
        'lblFWResult3
        '
        Me.lblFWResult3.AutoSize = True
        Me.lblFWResult3.Location = New System.Drawing.Point(195, 32)
        Me.lblFWResult3.Name = "lblFWResult3"
        Me.lblFWResult3.Size = New System.Drawing.Size(0, 13)
        Me.lblFWResult3.TabIndex = 5
        '
        'lblFWStatus1
        '
        Me.lblFWStatus1.AutoSize = True
        Me.lblFWStatus1.Location = New System.Drawing.Point(403, 0)
        Me.lblFWStatus1.Name = "lblFWStatus1"
        Me.lblFWStatus1.Size = New System.Drawing.Size(0, 13)
        Me.lblFWStatus1.TabIndex = 6
        '
        'lblFWStatus2
        '
        Me.lblFWStatus2.AutoSize = True
        Me.lblFWStatus2.Location = New System.Drawing.Point(403, 16)
        Me.lblFWStatus2.Name = "lblFWStatus2"
        Me.lblFWStatus2.Size = New System.Drawing.Size(0, 13)
        Me.lblFWStatus2.TabIndex = 7
        '
        'lblFWStatus3
        '
        Me.lblFWStatus3.AutoSize = True
        Me.lblFWStatus3.Location = New System.Drawing.Point(403, 32)
        Me.lblFWStatus3.Name = "lblFWStatus3"
        Me.lblFWStatus3.Size = New System.Drawing.Size(0, 13)
        Me.lblFWStatus3.TabIndex = 8
        '
        'lblFWDetails1
        '
        Me.lblFWDetails1.AutoSize = True
        Me.lblFWDetails1.Location = New System.Drawing.Point(475, 0)
        Me.lblFWDetails1.Name = "lblFWDetails1"
        Me.lblFWDetails1.Size = New System.Drawing.Size(0, 13)
        Me.lblFWDetails1.TabIndex = 9
        '
        'lblFWDetails2
        '
        Me.lblFWDetails2.AutoSize = True
        Me.lblFWDetails2.Location = New System.Drawing.Point(475, 16)
        Me.lblFWDetails2.Name = "lblFWDetails2"
        Me.lblFWDetails2.Size = New System.Drawing.Size(0, 13)
        Me.lblFWDetails2.TabIndex = 10
        '
        'lblFWDetails3
        '
        Me.lblFWDetails3.AutoSize = True
        Me.lblFWDetails3.Location = New System.Drawing.Point(475, 32)
        Me.lblFWDetails3.Name = "lblFWDetails3"
        Me.lblFWDetails3.Size = New System.Drawing.Size(0, 13)
        Me.lblFWDetails3.TabIndex = 11
        '
        'lblOSVerInadequate
        '
        Me.lblOSVerInadequate.AutoSize = True
        Me.lblOSVerInadequate.Location = New System.Drawing.Point(520, 80)
        Me.lblOSVerInadequate.Name = "lblOSVerInadequate"
        Me.lblOSVerInadequate.Size = New System.Drawing.Size(13, 13)
        Me.lblOSVerInadequate.TabIndex = 64
        Me.lblOSVerInadequate.Text = "--"
        '
        'lblFreeSpaceDetails
        '
        Me.lblFreeSpaceDetails.AutoSize = True
        Me.lblFreeSpaceDetails.Location = New System.Drawing.Point(520, 120)
        Me.lblFreeSpaceDetails.Name = "lblFreeSpaceDetails"
        Me.lblFreeSpaceDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblFreeSpaceDetails.TabIndex = 65
        Me.lblFreeSpaceDetails.Text = "--"
        '
        'lblRAMDetails
        '
        Me.lblRAMDetails.AutoSize = True
        Me.lblRAMDetails.Location = New System.Drawing.Point(520, 136)
        Me.lblRAMDetails.Name = "lblRAMDetails"
        Me.lblRAMDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblRAMDetails.TabIndex = 66
        Me.lblRAMDetails.Text = "--"
        '
        'lblProcSpeedDetails
        '
        Me.lblProcSpeedDetails.AutoSize = True
        Me.lblProcSpeedDetails.Location = New System.Drawing.Point(520, 152)
        Me.lblProcSpeedDetails.Name = "lblProcSpeedDetails"
        Me.lblProcSpeedDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblProcSpeedDetails.TabIndex = 67
        Me.lblProcSpeedDetails.Text = "--"
        '
        'lblVidResDetails
        '
        Me.lblVidResDetails.AutoSize = True
        Me.lblVidResDetails.Location = New System.Drawing.Point(520, 168)
        Me.lblVidResDetails.Name = "lblVidResDetails"
        Me.lblVidResDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblVidResDetails.TabIndex = 68
        Me.lblVidResDetails.Text = "--"
        '
        'lblAdminUserDetails
        '
        Me.lblAdminUserDetails.AutoSize = True
        Me.lblAdminUserDetails.Location = New System.Drawing.Point(520, 208)
        Me.lblAdminUserDetails.Name = "lblAdminUserDetails"
        Me.lblAdminUserDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblAdminUserDetails.TabIndex = 69
        Me.lblAdminUserDetails.Text = "--"
        '
        'lblUACDetails
        '
        Me.lblUACDetails.AutoSize = True
        Me.lblUACDetails.Location = New System.Drawing.Point(520, 224)
        Me.lblUACDetails.Name = "lblUACDetails"
        Me.lblUACDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblUACDetails.TabIndex = 70
        Me.lblUACDetails.Text = "--"
        '
        'lblDomainsGroupsDetails
        '
        Me.lblDomainsGroupsDetails.AutoSize = True
        Me.lblDomainsGroupsDetails.Location = New System.Drawing.Point(520, 240)
        Me.lblDomainsGroupsDetails.Name = "lblDomainsGroupsDetails"
        Me.lblDomainsGroupsDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblDomainsGroupsDetails.TabIndex = 71
        Me.lblDomainsGroupsDetails.Text = "--"
        Me.lblDomainsGroupsDetails.Visible = False
        '
        'lblWinFWDetails
        '
        Me.lblWinFWDetails.AutoSize = True
        Me.lblWinFWDetails.Location = New System.Drawing.Point(520, 281)
        Me.lblWinFWDetails.Name = "lblWinFWDetails"
        Me.lblWinFWDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblWinFWDetails.TabIndex = 73
        Me.lblWinFWDetails.Text = "--"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(736, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 13)
        Me.Label26.TabIndex = 74
        Me.Label26.Text = "Details"
        '
        'lblWinOSDetails
        '
        Me.lblWinOSDetails.AutoSize = True
        Me.lblWinOSDetails.Location = New System.Drawing.Point(520, 64)
        Me.lblWinOSDetails.Name = "lblWinOSDetails"
        Me.lblWinOSDetails.Size = New System.Drawing.Size(13, 13)
        Me.lblWinOSDetails.TabIndex = 75
        Me.lblWinOSDetails.Text = "--"
        '
        'lblAVInfo1
        '
        Me.lblAVInfo1.AutoSize = True
        Me.lblAVInfo1.Location = New System.Drawing.Point(736, 336)
        Me.lblAVInfo1.Name = "lblAVInfo1"
        Me.lblAVInfo1.Size = New System.Drawing.Size(0, 13)
        Me.lblAVInfo1.TabIndex = 1
        '
        'lblAVInfo2
        '
        Me.lblAVInfo2.AutoSize = True
        Me.lblAVInfo2.Location = New System.Drawing.Point(736, 352)
        Me.lblAVInfo2.Name = "lblAVInfo2"
        Me.lblAVInfo2.Size = New System.Drawing.Size(0, 13)
        Me.lblAVInfo2.TabIndex = 76
        '
        'lblAVInfo3
        '
        Me.lblAVInfo3.AutoSize = True
        Me.lblAVInfo3.Location = New System.Drawing.Point(736, 368)
        Me.lblAVInfo3.Name = "lblAVInfo3"
        Me.lblAVInfo3.Size = New System.Drawing.Size(0, 13)
        Me.lblAVInfo3.TabIndex = 77
        '
        'lblSWInfo1
        '
        Me.lblSWInfo1.AutoSize = True
        Me.lblSWInfo1.Location = New System.Drawing.Point(736, 400)
        Me.lblSWInfo1.Name = "lblSWInfo1"
        Me.lblSWInfo1.Size = New System.Drawing.Size(0, 13)
        Me.lblSWInfo1.TabIndex = 78
        '
        'lblSWInfo2
        '
        Me.lblSWInfo2.AutoSize = True
        Me.lblSWInfo2.Location = New System.Drawing.Point(736, 416)
        Me.lblSWInfo2.Name = "lblSWInfo2"
        Me.lblSWInfo2.Size = New System.Drawing.Size(0, 13)
        Me.lblSWInfo2.TabIndex = 79
        '
        'lblSWInfo3
        '
        Me.lblSWInfo3.AutoSize = True
        Me.lblSWInfo3.Location = New System.Drawing.Point(736, 432)
        Me.lblSWInfo3.Name = "lblSWInfo3"
        Me.lblSWInfo3.Size = New System.Drawing.Size(0, 13)
        Me.lblSWInfo3.TabIndex = 80
        '
        'lblFWInfo2
        '
        Me.lblFWInfo2.AutoSize = True
        Me.lblFWInfo2.Location = New System.Drawing.Point(736, 480)
        Me.lblFWInfo2.Name = "lblFWInfo2"
        Me.lblFWInfo2.Size = New System.Drawing.Size(0, 13)
        Me.lblFWInfo2.TabIndex = 81
        '
        'lblFWInfo3
        '
        Me.lblFWInfo3.AutoSize = True
        Me.lblFWInfo3.Location = New System.Drawing.Point(736, 496)
        Me.lblFWInfo3.Name = "lblFWInfo3"
        Me.lblFWInfo3.Size = New System.Drawing.Size(0, 13)
        Me.lblFWInfo3.TabIndex = 82
        '
        'lblFWInfo1
        '
        Me.lblFWInfo1.AutoSize = True
        Me.lblFWInfo1.Location = New System.Drawing.Point(736, 464)
        Me.lblFWInfo1.Name = "lblFWInfo1"
        Me.lblFWInfo1.Size = New System.Drawing.Size(0, 13)
        Me.lblFWInfo1.TabIndex = 83
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(166, 13)
        Me.Label15.TabIndex = 85
        Me.Label15.Text = "General System Information:"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(818, 558)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblFWInfo1)
        Me.Controls.Add(Me.lblFWInfo3)
        Me.Controls.Add(Me.lblFWInfo2)
        Me.Controls.Add(Me.lblSWInfo3)
        Me.Controls.Add(Me.lblSWInfo2)
        Me.Controls.Add(Me.lblSWInfo1)
        Me.Controls.Add(Me.lblAVInfo3)
        Me.Controls.Add(Me.lblAVInfo2)
        Me.Controls.Add(Me.lblWinOSDetails)
        Me.Controls.Add(Me.lblAVInfo1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lblWinFWDetails)
        Me.Controls.Add(Me.lblDomainsGroupsDetails)
        Me.Controls.Add(Me.lblUACDetails)
        Me.Controls.Add(Me.lblAdminUserDetails)
        Me.Controls.Add(Me.lblVidResDetails)
        Me.Controls.Add(Me.lblProcSpeedDetails)
        Me.Controls.Add(Me.lblRAMDetails)
        Me.Controls.Add(Me.lblFreeSpaceDetails)
        Me.Controls.Add(Me.lblOSVerInadequate)
        Me.Controls.Add(Me.lblFWProducts)
        Me.Controls.Add(Me.tblSWProducts)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.tblAVProducts)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lblResultSummary)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.lblWinFW)
        Me.Controls.Add(Me.lblDomainsGroups)
        Me.Controls.Add(Me.lblUAC)
        Me.Controls.Add(Me.lblAdminUser)
        Me.Controls.Add(Me.lbLVid)
        Me.Controls.Add(Me.lblRAM)
        Me.Controls.Add(Me.lblProcSpeed)
        Me.Controls.Add(Me.lblFreeSpace)
        Me.Controls.Add(Me.lblWinVer)
        Me.Controls.Add(Me.lblWinOS)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblFirewallInfo)
        Me.Controls.Add(Me.lblWinFWStat)
        Me.Controls.Add(Me.lblDomainsGroupsStatus)
        Me.Controls.Add(Me.lblUACStat)
        Me.Controls.Add(Me.lblAdminUserStat)
        Me.Controls.Add(Me.lblAdminUserInfo)
        Me.Controls.Add(Me.lblDomainInfo)
        Me.Controls.Add(Me.lblUACInfo)
        Me.Controls.Add(Me.lblVidResInfo)
        Me.Controls.Add(Me.lblRAMinfo)
        Me.Controls.Add(Me.lblProcInfo)
        Me.Controls.Add(Me.lblFreeSpaceInfo)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.lblVidResStat)
        Me.Controls.Add(Me.lblRAMStat)
        Me.Controls.Add(Me.lblProcSpeedStat)
        Me.Controls.Add(Me.lblFreeSpaceStat)
        Me.Controls.Add(Me.lblWinVerStat)
        Me.Controls.Add(Me.lblWinOSStat)
        Me.Controls.Add(Me.lblOSVersionInfo)
        Me.Controls.Add(Me.lblOSInfo)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lblSecEssentials1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MainForm"
        Me.Text = "Ixdalin M-VCI Software System Check Utility"
        Me.tblAVProducts.ResumeLayout(False)
        Me.tblAVProducts.PerformLayout()
        Me.tblSWProducts.ResumeLayout(False)
        Me.tblSWProducts.PerformLayout()
        Me.lblFWProducts.ResumeLayout(False)
        Me.lblFWProducts.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblSecEssentials1 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblOSInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblOSVersionInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblWinOSStat As System.Windows.Forms.Label
    Friend WithEvents lblWinVerStat As System.Windows.Forms.Label
    Friend WithEvents lblFreeSpaceStat As System.Windows.Forms.Label
    Friend WithEvents lblProcSpeedStat As System.Windows.Forms.Label
    Friend WithEvents lblRAMStat As System.Windows.Forms.Label
    Friend WithEvents lblVidResStat As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblFreeSpaceInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblProcInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRAMinfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblVidResInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblUACInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDomainInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAdminUserInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAdminUserStat As System.Windows.Forms.Label
    Friend WithEvents lblUACStat As System.Windows.Forms.Label
    Friend WithEvents lblDomainsGroupsStatus As System.Windows.Forms.Label
    Friend WithEvents lblWinFWStat As System.Windows.Forms.Label
    Friend WithEvents lblFirewallInfo As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblWinOS As System.Windows.Forms.Label
    Friend WithEvents lblWinVer As System.Windows.Forms.Label
    Friend WithEvents lblFreeSpace As System.Windows.Forms.Label
    Friend WithEvents lblProcSpeed As System.Windows.Forms.Label
    Friend WithEvents lblRAM As System.Windows.Forms.Label
    Friend WithEvents lbLVid As System.Windows.Forms.Label
    Friend WithEvents lblAdminUser As System.Windows.Forms.Label
    Friend WithEvents lblUAC As System.Windows.Forms.Label
    Friend WithEvents lblDomainsGroups As System.Windows.Forms.Label
    Friend WithEvents lblWinFW As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lblResultSummary As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tblAVProducts As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAVName1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tblSWProducts As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSWName1 As System.Windows.Forms.Label
    Friend WithEvents lblFWProducts As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblFWName1 As System.Windows.Forms.Label
    Friend WithEvents lblOSVerInadequate As System.Windows.Forms.Label
    Friend WithEvents lblFreeSpaceDetails As System.Windows.Forms.Label
    Friend WithEvents lblRAMDetails As System.Windows.Forms.Label
    Friend WithEvents lblProcSpeedDetails As System.Windows.Forms.Label
    Friend WithEvents lblVidResDetails As System.Windows.Forms.Label
    Friend WithEvents lblAdminUserDetails As System.Windows.Forms.Label
    Friend WithEvents lblUACDetails As System.Windows.Forms.Label
    Friend WithEvents lblDomainsGroupsDetails As System.Windows.Forms.Label
    Friend WithEvents lblWinFWDetails As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblWinOSDetails As System.Windows.Forms.Label
    Friend WithEvents lblAVInfo1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAVInfo2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAVInfo3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSWInfo1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSWInfo2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSWInfo3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblFWInfo2 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblFWInfo3 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblFWInfo1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAVName2 As System.Windows.Forms.Label
    Friend WithEvents lblAVName3 As System.Windows.Forms.Label
    Friend WithEvents lblAVResult1 As System.Windows.Forms.Label
    Friend WithEvents lblAVResult2 As System.Windows.Forms.Label
    Friend WithEvents lblAVResult3 As System.Windows.Forms.Label
    Friend WithEvents lblAVStatus1 As System.Windows.Forms.Label
    Friend WithEvents lblAVStatus2 As System.Windows.Forms.Label
    Friend WithEvents lblAVStatus3 As System.Windows.Forms.Label
    Friend WithEvents lblAVDetails1 As System.Windows.Forms.Label
    Friend WithEvents lblAVDetails2 As System.Windows.Forms.Label
    Friend WithEvents lblAVDetails3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblSWName2 As System.Windows.Forms.Label
    Friend WithEvents lblSWName3 As System.Windows.Forms.Label
    Friend WithEvents lblSWResult1 As System.Windows.Forms.Label
    Friend WithEvents lblSWResult2 As System.Windows.Forms.Label
    Friend WithEvents lblSWResult3 As System.Windows.Forms.Label
    Friend WithEvents lblSWStatus1 As System.Windows.Forms.Label
    Friend WithEvents lblSWStatus2 As System.Windows.Forms.Label
    Friend WithEvents lblSWStatus3 As System.Windows.Forms.Label
    Friend WithEvents lblSWDetails1 As System.Windows.Forms.Label
    Friend WithEvents lblSWDetails2 As System.Windows.Forms.Label
    Friend WithEvents lblSWDetails3 As System.Windows.Forms.Label
    Friend WithEvents lblFWName2 As System.Windows.Forms.Label
    Friend WithEvents lblFWName3 As System.Windows.Forms.Label
    Friend WithEvents lblFWResult1 As System.Windows.Forms.Label
    Friend WithEvents lblFWResult2 As System.Windows.Forms.Label
    Friend WithEvents lblFWResult3 As System.Windows.Forms.Label
    Friend WithEvents lblFWStatus1 As System.Windows.Forms.Label
    Friend WithEvents lblFWStatus2 As System.Windows.Forms.Label
    Friend WithEvents lblFWStatus3 As System.Windows.Forms.Label
    Friend WithEvents lblFWDetails1 As System.Windows.Forms.Label
    Friend WithEvents lblFWDetails2 As System.Windows.Forms.Label
    Friend WithEvents lblFWDetails3 As System.Windows.Forms.Label

End Class
