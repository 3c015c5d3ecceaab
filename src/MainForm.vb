Imports System.Management

''' <summary>
''' Runs every check on one form. Each Get* method fills its row, writes one line to sw, and may set
''' bPassFail to False and add to iWarningCountCurrent.
''' </summary>
Public Class MainForm
    'public variables:
    Public bFirstRun As Boolean 'indicates whether it is first time to run system check
    Public bPassFail As Boolean 'indicates pass (true) or fail (false) for system check
    ''' <summary>
    ''' Set only inside UpdateProductList, so it reflects the last time that method ran.
    ''' </summary>
    Public iDisabledProducts As Integer 'indicates number of disabled products detected by user
    Public strDisabledProdList As String 'indicates name of disabled products detected by user
    Public iWarningCountInitial As Integer 'indicates number of warnings on first run of system check
    Public iWarningCountCurrent As Integer 'number of warnings after current round of system check
    Public iWarningCountAddressed As Integer 'indicates number of warnings addressed by the user
    Public strAVProduct1, strAVProduct2, strAVProduct3 As String 'indicates specific antivirus product name plus version
    Public strSWProduct1, strSWProduct2, strSWProduct3 As String 'indicates specific antispyware product name plus version
    Public strFWProduct1, strFWProduct2, strFWProduct3 As String 'indicates specific 3rd-party firewall product name
    Public sw As IO.StreamWriter 'stream writer for output log file
    Public strComputerName As String 'holds name of computer on which this application is run
    Public dRunDate As Date 'holds date and time this application is run
    Public strLogFileLocation As String 'holds path to output log file (My Documents folder)
    Public strLogFileName As String 'holds location for output log file
    Public strLogFileFullyQualified As String 'holds fully qualified path + log file name
    ''' <summary>
    ''' 10 is only the initial capacity; the list grows as products are added.
    ''' </summary>
    Public ProductList As New List(Of DisabledProduct)(10) 'object holds list of disabled products

    'add a disabled product to the list of disabled products
    Public Sub AddProduct(ByVal pName As String, ByVal bInitStatus As Boolean, ByVal bFinalStatus As Boolean)
        Dim tmpProduct As New DisabledProduct()
        tmpProduct.ProductName = pName
        tmpProduct.InitialProductState = bInitStatus
        tmpProduct.FinalProductState = bFinalStatus
        ' Only UpdateProductList sets this to True. Callers add entries only on the first run, so
        ' re-runs do not duplicate them.
        tmpProduct.UserDisabled = False
        ProductList.Add(tmpProduct)
    End Sub

    'create user disabled products list
    Public Sub CreateUserDisabledProdList()
        ' Rebuilt from empty on every call so repeated calls do not repeat names. Each name is
        ' tab-indented and ends with a line break, and the result stays empty when no entry is
        ' marked.
        strDisabledProdList = ""
        For Each prod As DisabledProduct In ProductList
            If prod.UserDisabled Then strDisabledProdList = strDisabledProdList & vbTab & prod.ProductName & vbNewLine
        Next
    End Sub

    'update the products list with user changes
    Public Sub UpdateProductList(ByVal strpName As String)
        ' The count is rebuilt from zero over the whole list on every call, so it always equals
        ' the number of entries marked UserDisabled, whatever name was passed.
        iDisabledProducts = 0
        For Each prod As DisabledProduct In ProductList
            ' Matching is by exact name, and every entry with that name is marked. A name not in
            ' the list changes nothing but the recount. An entry gets marked when a product that
            ' warned on the first run later passes, which is read as the user having disabled it.
            If prod.ProductName = strpName Then
                prod.FinalProductState = False
                prod.UserDisabled = True
            End If
            If prod.UserDisabled = True Then iDisabledProducts = iDisabledProducts + 1
        Next
    End Sub

    'reset the text on the controls before re-checking the system
    Public Sub InitializeResultText()
        'Results portion of screen text:
        'Clear warning included in system results summary
        lblResultSummary.Text = ""
        'Clear text in Result column of System Summary table
        lblWinOS.Text = "" 'OS
        lblWinVer.Text = ""
        lblFreeSpace.Text = "" 'hard drive space
        lblRAM.Text = "" 'RAM
        lblProcSpeed.Text = "" 'proc speed
        lbLVid.Text = "" 'vid res
        lblAdminUser.Text = "" 'admin user
        lblUAC.Text = "" 'UAC
        lblDomainsGroups.Text = "" 'domains/groups
        lblWinFW.Text = "" 'win firewall
        'Clear text in 3 av result cells
        lblAVResult1.Text = "" 'av product 1
        lblAVResult2.Text = "" 'av product 2
        lblAVResult3.Text = "" 'av product 3
        'Clear text in 3 sw result cells
        lblSWResult1.Text = "" 'sw prod 1
        lblSWResult2.Text = "" 'sw prod 2
        lblSWResult3.Text = "" 'sw prod 3
        'Clear text in 3 fw result cells
        lblFWResult1.Text = "" 'fw prod 1
        lblFWResult2.Text = "" 'fw prod 2
        lblFWResult3.Text = "" 'fw prod 3

        'Clear text in Status column of System Summary table
        lblWinOSStat.Text = "" 'OS
        lblWinVerStat.Text = ""
        lblFreeSpaceStat.Text = "" 'hard drive space
        lblRAMStat.Text = "" 'RAM
        lblProcSpeedStat.Text = "" 'proc speed
        lblVidResStat.Text = "" 'vid res
        lblAdminUserStat.Text = "" 'admin user
        lblUACStat.Text = "" 'UAC
        lblDomainsGroupsStatus.Text = "" 'domains/groups
        lblWinFWStat.Text = "" 'win firewall
        'Clear text in 3 av status cells
        lblAVStatus1.Text = "" 'av product 1 staus
        lblAVStatus2.Text = "" 'av product 2 staus
        lblAVStatus3.Text = "" 'av product 3 staus
        'Clear text in 3 sw status cells
        lblSWStatus1.Text = "" 'sw product 1 staus
        lblSWStatus2.Text = "" 'sw product 2 staus
        lblSWStatus3.Text = "" 'sw product 3 staus
        'Clear text in 3 fw status cells
        lblFWStatus1.Text = "" 'fw product 1 staus
        lblFWStatus2.Text = "" 'fw product 2 staus
        lblFWStatus3.Text = "" 'fw product 3 staus

        'Clear text in Details column of System Check table
        lblWinOSDetails.Text = "" 'OS
        lblOSVerInadequate.Text = ""
        lblFreeSpaceDetails.Text = "" 'hard drive space
        lblRAMDetails.Text = "" 'RAM
        lblProcSpeedDetails.Text = "" 'proc speed
        lblVidResDetails.Text = "" 'vid res
        lblAdminUserDetails.Text = "" 'admin user
        lblUACDetails.Text = "" 'UAC
        lblDomainsGroups.Text = "" 'domains/groups
        lblWinFWDetails.Text = "" 'win firewall
        'Clear text in 3 av details cells
        lblAVDetails1.Text = "" 'av product 1 details
        lblAVDetails2.Text = "" 'av product 2 details
        lblAVDetails3.Text = "" 'av product 3 details
        'Clear text in 3 sw details cells
        lblSWDetails1.Text = "" 'sw product 1 details
        lblSWDetails2.Text = "" 'sw product 2 details
        lblSWDetails3.Text = "" 'sw product 3 details
        'Clear text in 3 fw details cells
        lblFWDetails1.Text = "" 'fw product 1 details
        lblFWDetails2.Text = "" 'fw product 2 details
        lblFWDetails3.Text = "" 'fw product 3 details

        'Clear text in Info column of System Check table
        'Clear text in info cells
        lblOSInfo.Text = ""
        lblOSVersionInfo.Text = ""
        lblFreeSpaceInfo.Text = "" 'hard drive space
        lblRAMinfo.Text = "" 'RAM
        lblProcInfo.Text = "" 'proc speed
        lblVidResInfo.Text = "" 'vid res
        lblAdminUserInfo.Text = "" 'admin user
        lblUACInfo.Text = "" 'UAC
        lblDomainInfo.Text = "" 'domains/groups
        lblFirewallInfo.Text = "" 'win firewall
        'Clear text in 3 av info cells
        lblAVInfo1.Text = "" 'av product 1 info
        lblAVInfo2.Text = "" 'av product 2 info
        lblAVInfo3.Text = "" 'av product 3 info
        'Clear text in 3 sw info cells
        lblSWInfo1.Text = "" 'sw product 1 info
        lblSWInfo2.Text = "" 'sw product 2 info
        lblSWInfo3.Text = "" 'sw product 3 info
        'Clear text in 3 fw info cells
        lblFWInfo1.Text = "" 'fw product 1 info
        lblFWInfo2.Text = "" 'fw product 2 info
        lblFWInfo3.Text = "" 'fw product 3 info

    End Sub

    ''' <summary>
    ''' Deleting the log at start-up leaves the file holding only this session's runs; each run then
    ''' appends its own block.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'specify name and location of log file
        strLogFileLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        strLogFileName = "mvci-sw-system-check-log.txt"
        strLogFileFullyQualified = strLogFileLocation & "\" & strLogFileName
        'if log file already exists in that location delete it before proceeding
        If IO.File.Exists(strLogFileFullyQualified) Then
            IO.File.Delete(strLogFileFullyQualified)
        End If
    End Sub

    Private Sub MainForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' bFirstRun must be True while the click handler runs, so that products warned about are
        ' added to ProductList once. PerformClick runs the handler before the next line executes.
        bFirstRun = True
        iWarningCountInitial = 0
        iWarningCountCurrent = 0
        iWarningCountAddressed = 0
        'execute system check when form first is loaded
        Button1.PerformClick()
        ' Cleared only after the first run has returned, so every later click counts as a re-run.
        ' iWarningCountInitial is still 0 during that first run, so its log always shows 0
        ' warnings addressed.
        bFirstRun = False
        'initialize total number of warnings
        iWarningCountInitial = iWarningCountCurrent
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'first clear any previous result text
        InitializeResultText()
        ' Each check adds to this counter, so it is reset before any of them runs.
        iWarningCountCurrent = 0
        'point to the Cursor Object in the Cursor class and set the Current Cursor to the Wait Cursor
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        'get the computer name
        strComputerName = My.Computer.Name
        'get the run date/time
        dRunDate = Now()

        'stream output to log file
        strLogFileLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        strLogFileName = "mvci-sw-system-check-log.txt"
        strLogFileFullyQualified = strLogFileLocation & "\" & strLogFileName
        ' AppendText creates the file if it is missing and appends otherwise. The Get* methods
        ' below all write to sw, so they must run only between this line and the Close at the end
        ' of this handler.
        sw = IO.File.AppendText(strLogFileFullyQualified)
        'write heading info to log file
        sw.WriteLine("Ixdalin MVCI Software System Check Results")
        sw.WriteLine("----------------------------------------")
        sw.WriteLine("Computer Name: " & strComputerName)
        sw.WriteLine("Date/Time: " & dRunDate)

        'if result of system check is pass, then launch ESI 2.0 installation
        If bPassFail = True Then
            MessageBox.Show("Please insert ESI 2.0 DVD #1 to continue installation.")
            Me.Close()
            Exit Sub
        End If

        'with each clicking of the button, reinitialize pass/fail
        bPassFail = True

        'Display progress bar and initialize progress state
        ProgressBar1.Visible = True
        ' With Minimum at 1 and Maximum at 100, every Value set below must stay within 1 to 100,
        ' or the progress bar throws.
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 1

        ProgressBar1.Value = 10
        'Get OS Info
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_OperatingSystem")
        Dim strOS As String = ""
        Dim strOSVersion As String = ""
        Dim strOSVersionShort As String = ""
        Dim strOSCheck As String
        For Each objItem As ManagementObject In objWMIService.Get()
            strOS = objItem.Item("caption").ToString
            strOSVersion = objItem.Item("version").ToString
            strOSVersionShort = strOSVersion.Split("."c)(0)
            lblWinOS.Text = strOS
            lblWinVer.Text = strOSVersion
            ' Only the major version, the part before the first ".", is compared, and as a number.
            ' "5.1.2600" gives "5", "6.1.7601" gives "6" and "10.0.19045" gives "10". The same value
            ' later chooses which product checks run.
            If Val(strOSVersionShort) < 5 Then
                'handle the case in which a user's computer has an OS that is not compatible with Ixdalin M-VCI (win2k or below)
                strOSCheck = "Warning"
                lblWinVerStat.ForeColor = Color.Red
                lblWinOSStat.ForeColor = Color.Red
                lblResultSummary.ForeColor = Color.Red
                lblWinOSDetails.Text = "Operating System not supported."
                lblOSVerInadequate.Text = "Operating System version not supported."
                lblOSInfo.Text = "Info..."
                lblOSVersionInfo.Text = "Info..."
                bPassFail = False
                iWarningCountCurrent = iWarningCountCurrent + 1
            Else
                strOSCheck = "OK"
                lblWinVerStat.ForeColor = Color.Green
                lblWinOSStat.ForeColor = Color.Green
                lblOSVerInadequate.Text = "--"
                lblWinOSDetails.Text = "--"
            End If
            lblWinOSStat.Text = strOSCheck
            lblWinVerStat.Text = strOSCheck
            ' Both log lines carry the same status, since OS name and version share one check.
            sw.WriteLine("Operating System: " & strOSCheck)
            sw.WriteLine("Operating System Version: " & strOSCheck)
        Next

        ' The OS loop must come first, because strOSVersionShort is passed on here and decides the
        ' product sections.
        GetFreeDiskSpace()
        ProgressBar1.Value = 20
        GetMemory()
        ProgressBar1.Value = 30
        GetProcessor()
        ProgressBar1.Value = 40
        GetVidRes()
        ProgressBar1.Value = 50
        GetAdminUser()
        ProgressBar1.Value = 60
        GetUAC()
        ProgressBar1.Value = 70
        GetDomainsGroups()
        ProgressBar1.Value = 80
        GetWinFirewall(strOSVersionShort)
        ProgressBar1.Value = 90

        ' Major version 5 uses the AVProductXP lookup and lists antivirus products only. The
        ' anti-spyware and firewall tables are filled only when the major version is greater than
        ' 5. If the OS query returns no rows the value stays empty and none of these product
        ' sections runs.
        If strOSVersionShort = "5" Then
            Dim AVProducts As IList(Of AVProductXP)
            Dim LocalAVProdXP As AVProductXP
            AVProducts = AVProductXP.GetAVProducts()
            Dim i As Integer = 0
            'detect and display av products:
            For Each LocalAVProdXP In AVProducts
                ' Only three rows exist per table. A fourth or later product still raises the
                ' index but is not shown, counted or logged.
                If i = 0 Then
                    lblAVName1.Text = LocalAVProdXP.AntiVirusProduct
                    lblAVResult1.Text = LocalAVProdXP.Result
                    lblAVStatus1.Text = LocalAVProdXP.Status
                    lblAVDetails1.Text = LocalAVProdXP.Info
                    ' On this path the name used in the info pop-up includes the version; the
                    ' other path stores the name only.
                    strAVProduct1 = LocalAVProdXP.AntiVirusProduct & " " & LocalAVProdXP.Version
                    ' Here the warning is driven by ScanningEnabled, not by the Status text shown
                    ' in the row.
                    If LocalAVProdXP.ScanningEnabled Then
                        lblAVStatus1.ForeColor = Color.Red
                        lblAVInfo1.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        ' Added only on the first run, so a product is listed once however many
                        ' re-runs follow.
                        If bFirstRun Then AddProduct(LocalAVProdXP.AntiVirusProduct, True, True)
                    Else
                        lblAVStatus1.ForeColor = Color.Green
                        lblAVInfo1.Text = ""
                        ' Reached when the product does not warn. If it warned on the first run,
                        ' this marks it as disabled by the user and recounts iDisabledProducts.
                        UpdateProductList(LocalAVProdXP.AntiVirusProduct)
                    End If
                    sw.WriteLine("Anti Virus Product 1: " & LocalAVProdXP.Status)
                ElseIf i = 1 Then
                    lblAVName2.Text = LocalAVProdXP.AntiVirusProduct
                    lblAVResult2.Text = LocalAVProdXP.Result
                    lblAVStatus2.Text = LocalAVProdXP.Status
                    lblAVDetails2.Text = LocalAVProdXP.Info
                    strAVProduct2 = LocalAVProdXP.AntiVirusProduct & " " & LocalAVProdXP.Version
                    If LocalAVProdXP.ScanningEnabled Then
                        lblAVStatus2.ForeColor = Color.Red
                        lblAVInfo2.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalAVProdXP.AntiVirusProduct, True, True)
                    Else
                        lblAVStatus2.ForeColor = Color.Green
                        lblAVInfo2.Text = ""
                        UpdateProductList(LocalAVProdXP.AntiVirusProduct)
                    End If
                    sw.WriteLine("Anti Virus Product 2: " & LocalAVProdXP.Status)
                ElseIf i = 2 Then
                    lblAVName3.Text = LocalAVProdXP.AntiVirusProduct
                    lblAVResult3.Text = LocalAVProdXP.Result
                    lblAVStatus3.Text = LocalAVProdXP.Status
                    lblAVDetails3.Text = LocalAVProdXP.Info
                    strAVProduct3 = LocalAVProdXP.AntiVirusProduct & " " & LocalAVProdXP.Version
                    If LocalAVProdXP.ScanningEnabled Then
                        lblAVStatus3.ForeColor = Color.Red
                        lblAVInfo3.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalAVProdXP.AntiVirusProduct, True, True)
                    Else
                        lblAVStatus3.ForeColor = Color.Green
                        lblAVInfo3.Text = ""
                        UpdateProductList(LocalAVProdXP.AntiVirusProduct)
                    End If
                    sw.WriteLine("Anti Virus Product 3: " & LocalAVProdXP.Status)
                End If
                i += 1
            Next
        End If
        ' This and the two sections below need a major version above 5, for example "6" or "10".
        If Val(strOSVersionShort) > 5 Then
            Dim AVProductsWin7 As IList(Of AVProductWin7)
            Dim LocalAVProdWin7 As AVProductWin7
            AVProductsWin7 = AVProductWin7.GetAVProductsWin7()
            Dim j As Integer = 0
            'detect and display av products:
            For Each LocalAVProdWin7 In AVProductsWin7
                If j = 0 Then
                    lblAVName1.Text = LocalAVProdWin7.AntiVirusProduct
                    lblAVResult1.Text = LocalAVProdWin7.Result
                    lblAVStatus1.Text = LocalAVProdWin7.Status
                    lblAVDetails1.Text = LocalAVProdWin7.Info
                    strAVProduct1 = LocalAVProdWin7.AntiVirusProduct
                    ' Exact match on "Warning"; any other Status text counts as passed.
                    If LocalAVProdWin7.Status = "Warning" Then
                        lblAVStatus1.ForeColor = Color.Red
                        lblAVInfo1.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalAVProdWin7.AntiVirusProduct, True, True)
                    Else
                        lblAVStatus1.ForeColor = Color.Green
                        lblAVInfo1.Text = ""
                        UpdateProductList(LocalAVProdWin7.AntiVirusProduct)
                    End If
                    sw.WriteLine("Anti Virus Product 1: " & LocalAVProdWin7.Status)
                ElseIf j = 1 Then
                    lblAVName2.Text = LocalAVProdWin7.AntiVirusProduct
                    lblAVResult2.Text = LocalAVProdWin7.Result
                    lblAVStatus2.Text = LocalAVProdWin7.Status
                    lblAVDetails2.Text = LocalAVProdWin7.Info
                    strAVProduct2 = LocalAVProdWin7.AntiVirusProduct
                    If LocalAVProdWin7.Status = "Warning" Then
                        lblAVStatus2.ForeColor = Color.Red
                        lblAVInfo2.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalAVProdWin7.AntiVirusProduct, True, True)
                    Else
                        lblAVStatus2.ForeColor = Color.Green
                        lblAVInfo2.Text = ""
                        UpdateProductList(LocalAVProdWin7.AntiVirusProduct)
                    End If
                    sw.WriteLine("Anti Virus Product 2: " & LocalAVProdWin7.Status)
                ElseIf j = 2 Then
                    lblAVName3.Text = LocalAVProdWin7.AntiVirusProduct
                    lblAVResult3.Text = LocalAVProdWin7.Result
                    lblAVStatus3.Text = LocalAVProdWin7.Status
                    lblAVDetails3.Text = LocalAVProdWin7.Info
                    strAVProduct3 = LocalAVProdWin7.AntiVirusProduct
                    If LocalAVProdWin7.Status = "Warning" Then
                        lblAVStatus3.ForeColor = Color.Red
                        lblAVInfo3.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalAVProdWin7.AntiVirusProduct, True, True)
                    Else
                        lblAVStatus3.ForeColor = Color.Green
                        lblAVInfo3.Text = ""
                        UpdateProductList(LocalAVProdWin7.AntiVirusProduct)
                    End If
                    sw.WriteLine("Anti Virus Product 3: " & LocalAVProdWin7.Status)
                End If
                j += 1
            Next
        End If

        'detect and display sw products:
        If Val(strOSVersionShort) > 5 Then
            Dim SWProductsWin7 As IList(Of SWProductWin7)
            Dim LocalSWProdWin7 As SWProductWin7
            SWProductsWin7 = SWProductWin7.GetSWProductsWin7()
            Dim k As Integer = 0
            For Each LocalSWProdWin7 In SWProductsWin7
                If k = 0 Then
                    lblSWName1.Text = LocalSWProdWin7.AntiSpywareProduct
                    lblSWResult1.Text = LocalSWProdWin7.Result
                    lblSWStatus1.Text = LocalSWProdWin7.Status
                    lblSWDetails1.Text = LocalSWProdWin7.Info
                    strSWProduct1 = LocalSWProdWin7.AntiSpywareProduct
                    If LocalSWProdWin7.Status = "Warning" Then
                        lblSWStatus1.ForeColor = Color.Red
                        lblSWInfo1.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalSWProdWin7.AntiSpywareProduct, True, True)
                    Else
                        lblSWStatus1.ForeColor = Color.Green
                        lblSWInfo1.Text = ""
                        UpdateProductList(LocalSWProdWin7.AntiSpywareProduct)
                    End If
                    sw.WriteLine("Anti Spyware Product 1: " & LocalSWProdWin7.Status)
                ElseIf k = 1 Then
                    lblSWName2.Text = LocalSWProdWin7.AntiSpywareProduct
                    lblSWResult2.Text = LocalSWProdWin7.Result
                    lblSWStatus2.Text = LocalSWProdWin7.Status
                    lblSWDetails2.Text = LocalSWProdWin7.Info
                    strSWProduct2 = LocalSWProdWin7.AntiSpywareProduct
                    If LocalSWProdWin7.Status = "Warning" Then
                        lblSWStatus2.ForeColor = Color.Red
                        lblSWInfo2.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalSWProdWin7.AntiSpywareProduct, True, True)
                    Else
                        lblSWStatus2.ForeColor = Color.Green
                        lblSWInfo2.Text = ""
                        UpdateProductList(LocalSWProdWin7.AntiSpywareProduct)
                    End If
                    sw.WriteLine("Anti Spyware Product 2: " & LocalSWProdWin7.Status)
                ElseIf k = 2 Then
                    lblSWName3.Text = LocalSWProdWin7.AntiSpywareProduct
                    lblSWResult3.Text = LocalSWProdWin7.Result
                    lblSWStatus3.Text = LocalSWProdWin7.Status
                    lblSWDetails3.Text = LocalSWProdWin7.Info
                    strSWProduct3 = LocalSWProdWin7.AntiSpywareProduct
                    If LocalSWProdWin7.Status = "Warning" Then
                        lblSWStatus3.ForeColor = Color.Red
                        lblSWInfo3.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalSWProdWin7.AntiSpywareProduct, True, True)
                    Else
                        lblSWStatus3.ForeColor = Color.Green
                        lblSWInfo3.Text = ""
                        UpdateProductList(LocalSWProdWin7.AntiSpywareProduct)
                    End If
                    sw.WriteLine("Anti Spyware Product 3: " & LocalSWProdWin7.Status)
                End If
                k += 1
            Next
        End If

        'detect and display firewall products:
        If Val(strOSVersionShort) > 5 Then
            Dim FWProductsWin7 As IList(Of FWProductWin7)
            Dim LocalFWProdWin7 As FWProductWin7
            FWProductsWin7 = FWProductWin7.GetFWProductsWin7()
            Dim l As Integer = 0
            For Each LocalFWProdWin7 In FWProductsWin7
                If l = 0 Then
                    lblFWName1.Text = LocalFWProdWin7.FirewallProduct
                    lblFWResult1.Text = LocalFWProdWin7.Result
                    lblFWStatus1.Text = LocalFWProdWin7.Status
                    lblFWDetails1.Text = LocalFWProdWin7.Info
                    strFWProduct1 = LocalFWProdWin7.FirewallProduct
                    If LocalFWProdWin7.Status = "Warning" Then
                        lblFWStatus1.ForeColor = Color.Red
                        lblFWInfo1.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalFWProdWin7.FirewallProduct, True, True)
                    Else
                        lblFWStatus1.ForeColor = Color.Green
                        lblFWInfo1.Text = ""
                        UpdateProductList(LocalFWProdWin7.FirewallProduct)
                    End If
                    sw.WriteLine("3rd-Party Firewall Product 1: " & LocalFWProdWin7.Status)
                ElseIf l = 1 Then
                    lblFWName2.Text = LocalFWProdWin7.FirewallProduct
                    lblFWResult2.Text = LocalFWProdWin7.Result
                    lblFWStatus2.Text = LocalFWProdWin7.Status
                    lblFWDetails2.Text = LocalFWProdWin7.Info
                    strFWProduct2 = LocalFWProdWin7.FirewallProduct
                    If LocalFWProdWin7.Status = "Warning" Then
                        lblFWStatus2.ForeColor = Color.Red
                        lblFWInfo2.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalFWProdWin7.FirewallProduct, True, True)
                    Else
                        lblFWStatus2.ForeColor = Color.Green
                        lblFWInfo2.Text = ""
                        UpdateProductList(LocalFWProdWin7.FirewallProduct)
                    End If
                    sw.WriteLine("3rd-Party Firewall Product 2: " & LocalFWProdWin7.Status)
                ElseIf l = 2 Then
                    lblFWName3.Text = LocalFWProdWin7.FirewallProduct
                    lblFWResult3.Text = LocalFWProdWin7.Result
                    lblFWStatus3.Text = LocalFWProdWin7.Status
                    lblFWDetails3.Text = LocalFWProdWin7.Info
                    strFWProduct3 = LocalFWProdWin7.FirewallProduct
                    If LocalFWProdWin7.Status = "Warning" Then
                        lblFWStatus3.ForeColor = Color.Red
                        lblFWInfo3.Text = "Info..."
                        bPassFail = False
                        iWarningCountCurrent += 1
                        If bFirstRun Then AddProduct(LocalFWProdWin7.FirewallProduct, True, True)
                    Else
                        lblFWStatus3.ForeColor = Color.Green
                        lblFWInfo3.Text = ""
                        UpdateProductList(LocalFWProdWin7.FirewallProduct)
                    End If
                    sw.WriteLine("3rd-Party Firewall Product 3: " & LocalFWProdWin7.Status)
                End If
                l += 1
            Next
        End If

        ProgressBar1.Value = 100
        If bPassFail = False Then
            lblResultSummary.ForeColor = Color.Red
            lblResultSummary.Text = iWarningCountCurrent & " System warnings identified. Please address and re-run System Check."
            ' The same Button1 handler serves the run, re-run and finish steps. The "&" gives the
            ' button an Alt-key mnemonic.
            Button1.Text = "&Re-Run"
        Else
            lblResultSummary.ForeColor = Color.Green
            lblResultSummary.Text = "System Check Successful! You may proceed with ESI 2.0 Installation."
            Button1.Text = "&Finish"
            ' With Button2 hidden after a pass, Button1 ("Finish") is the only way on.
            Button2.Hide()
        End If
        'update the number of warnings that the user addressed as a result of this run of the system check:
        If iWarningCountCurrent < iWarningCountInitial Then
            ' Never negative. For example, 5 warnings at first and 2 now gives 3 addressed; more
            ' warnings than at first gives 0.
            iWarningCountAddressed = iWarningCountInitial - iWarningCountCurrent
        Else
            iWarningCountAddressed = 0
        End If

        'complete and close log file
        sw.WriteLine("Total System Check Warnings = " & iWarningCountCurrent)
        sw.WriteLine("System Check Warnings Addressed = " & iWarningCountAddressed)
        sw.WriteLine(vbCrLf)
        ' Ends this run's writer; the next click opens a new one through AppendText.
        sw.Flush()
        sw.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'display custom message and alert to user
        Dim strMsg, strTitle As String
        Dim styleAlert As MessageBoxButtons
        Dim usrresponse As DialogResult
        strMsg = "There are still " & iWarningCountCurrent & " System warnings present. Click OK to continue with ESI 2.0 installation. Click Cancel to return to System Check."
        strTitle = "System Check"
        styleAlert = MessageBoxButtons.OKCancel
        ' Only OK continues and closes the form; Cancel returns to the check screen. The warning
        ' count shown comes from the latest run.
        usrresponse = MessageBox.Show(strMsg, strTitle, styleAlert)
        'get a list of user disabled products
        CreateUserDisabledProdList()
        'if user wants to proceed with installation
        If usrresponse = DialogResult.OK Then
            'if user has disabled products, alert them to list of disabled products, and that they need to re-enable them, once installation is complete
            If iDisabledProducts > 0 Then
                'display user notice prior to launching ESI 2.0:
                MessageBox.Show("Please insert ESI 2.0 DVD #1 to proceed with installation." & vbNewLine & vbNewLine _
                                & "REMINDER: System Check has detected that you have disabled the following products:" & vbNewLine _
                                & vbNewLine & strDisabledProdList & vbNewLine _
                                & "Once the ESI 2.0 installation is complete you may re-enable these products.", _
                                strTitle, MessageBoxButtons.OK)
            Else
                'display user notice prior to launching ESI 2.0:
                MessageBox.Show("Please insert ESI 2.0 DVD #1 to proceed with installation.", _
                               strTitle, MessageBoxButtons.OK)
            End If
            'finally, launch ESI 2.0 install:
            Me.Close()
        End If
    End Sub

    Public Sub DisplayInfoContent(ByVal strContent As String)
        ' Sets the text on the default InfoPopup instance. ShowDialog blocks until the pop-up
        ' closes.
        InfoPopup.lblPopupContent.Text = strContent
        InfoPopup.ShowDialog()
    End Sub

    'Get Free Disk Space
    Public Sub GetFreeDiskSpace()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_LogicalDisk")
        Dim strName, strFreeSpace, strDetails, strCheck, strProgFiles, strDrive As String
        Dim dGigsFree As Double
        Dim uFreeSpace As UInt64
        strProgFiles = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)
        ' The first two characters of the Program Files path, for example "C:" from "C:\Program
        ' Files", are matched against each drive caption. Only that drive is checked.
        strDrive = strProgFiles.Substring(0, 2)

        strFreeSpace = "0"
        ' If no caption matches, the status stays "--", the row keeps its cleared text and no
        ' warning is counted.
        strCheck = "--"
        strDetails = ""
        lblFreeSpaceInfo.Text = ""

        For Each objItem As ManagementObject In objWMIService.Get()
            strName = objItem.Item("caption").ToString
            If strName = strDrive Then
                'make sure hard drive space is more than 40 GB
                strFreeSpace = objItem.Item("FreeSpace").ToString
                uFreeSpace = Convert.ToInt64(strFreeSpace)
                ' Dividing by 1073741824 (2^30) gives GiB. For example, 53687091200 bytes gives
                ' 50.0 and passes. Exactly 40.0 warns, as the test needs more than 40.
                dGigsFree = uFreeSpace / 1073741824
                If dGigsFree > 40 Then
                    strCheck = "OK"
                    strDetails = ""
                    lblFreeSpaceStat.ForeColor = Color.Green
                Else
                    strCheck = "Warning"
                    strDetails = "Not enough free disk space."
                    lblFreeSpaceStat.ForeColor = Color.Red
                    lblResultSummary.ForeColor = Color.Red
                    lblFreeSpaceDetails.Text = strDetails
                    lblFreeSpaceInfo.Text = "Info..."
                    bPassFail = False
                    iWarningCountCurrent += 1
                End If
                'assign results to appropriate object on form
                Label6.Text = "Hard Drive Free Space:"
                ' The "Fixed" format shows two decimals, so 50 shows as "50.00 GBs".
                lblFreeSpace.Text = Format(dGigsFree, "FIXED") & " GBs"
                lblFreeSpaceStat.Text = strCheck
            End If
        Next
        'write result to log file:
        sw.WriteLine("Hard Drive Free Space: " & strCheck)
    End Sub

    'Get Memory
    Private Sub GetMemory()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_ComputerSystem")
        Dim strRAM, strCheck, strDetails As String
        Dim dGigsRAM As Double
        Dim uRAM As UInt64
        strRAM = "0"
        strCheck = "--"
        strDetails = ""
        lblRAMinfo.Text = ""

        ' Each row returned overwrites the labels, and the last one sets the logged status.
        For Each objItem As ManagementObject In objWMIService.Get()
            'make sure memory is more than 0.5 GB
            strRAM = objItem.Item("totalphysicalmemory").ToString
            uRAM = Convert.ToInt64(strRAM)
            ' 536870912 bytes gives exactly 0.5 and warns; the test needs more than 0.5.
            dGigsRAM = uRAM / 1073741824
            If dGigsRAM > 0.5 Then
                strCheck = "OK"
                strDetails = "--"
                lblRAMStat.ForeColor = Color.Green
                lblRAMDetails.Text = strDetails
            Else
                strCheck = "Warning"
                strDetails = "Insufficient memory to run application."
                lblRAMStat.ForeColor = Color.Red
                lblResultSummary.ForeColor = Color.Red
                lblRAMDetails.Text = strDetails
                lblRAMinfo.Text = "Info..."
                bPassFail = False
                iWarningCountCurrent += 1
            End If
            'assign results to appropriate object on form
            Label7.Text = "Memory (RAM):"
            lblRAM.Text = Format(dGigsRAM, "FIXED") & " GBs"
            lblRAMStat.Text = strCheck
        Next
        'write result to log file:
        sw.WriteLine("Memory (RAM): " & strCheck)
    End Sub

    'Get Processor information
    Private Sub GetProcessor()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_Processor")
        Dim strProcSpeed As String = "none"
        Dim strCheck As String
        Dim uProcSpeed As UInt32
        Dim dGHz As Double
        Dim strDetails As String
        strCheck = "--"
        strDetails = ""
        lblProcInfo.Text = ""

        ' With several processor rows, each slow one adds a warning, while the labels and the log
        ' show only the last row's result.
        For Each objItem As ManagementObject In objWMIService.Get()
            'make sure processor speed is >= 2 GHz
            strProcSpeed = objItem.Item("maxclockspeed").ToString
            uProcSpeed = Convert.ToInt32(strProcSpeed)
            ' maxclockspeed is in MHz. For example, 2400 gives 2.4 and passes, 1995 gives 1.995
            ' and warns, and exactly 2000 passes.
            dGHz = uProcSpeed / 1000
            If dGHz >= 2 Then
                strCheck = "OK"
                strDetails = "--"
                lblProcSpeedDetails.Text = strDetails
                lblProcSpeedStat.ForeColor = Color.Green
            Else
                strCheck = "Warning"
                strDetails = "Higher CPU speed recommended."
                lblProcSpeedStat.ForeColor = Color.Red
                lblResultSummary.ForeColor = Color.Red
                lblProcSpeedDetails.Text = strDetails
                lblProcInfo.Text = "Info..."
                bPassFail = False
                iWarningCountCurrent += 1
            End If
            'assign results to appropriate object on form
            Label8.Text = "Processor Speed:"
            lblProcSpeed.Text = Format(dGHz, "FIXED") & " GHz"
            lblProcSpeedStat.Text = strCheck
        Next
        'write result to log file:
        sw.WriteLine("Processor Speed: " & strCheck)
    End Sub

    'Get Video Resolution
    Private Sub GetVidRes()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_VideoController")
        Dim intAt As Integer
        Dim uVRHoriz As UInt32 = 0
        Dim uVRVert As UInt32 = 0
        Dim strCheck As String = "--"
        lblVidResDetails.Text = "--"
        lblVidResInfo.Text = ""

        ' Each qualifying controller may add a warning; the last one's values stay on screen and
        ' in the log.
        For Each objItem As ManagementObject In objWMIService.Get()
            intAt = CType(objItem.Item("Availability"), Integer)
            ' Only controllers reporting Availability 3 are read. If none does, the status stays
            ' "--" and no warning is counted.
            If intAt = 3 Then
                uVRHoriz = CType(objItem.Item("CurrentHorizontalResolution"), UInt32)
                uVRVert = CType(objItem.Item("CurrentVerticalResolution"), UInt32)
                Label9.Text = "Video Resolution:"
                lbLVid.Text = uVRHoriz & " x " & uVRVert
                ' Only the horizontal resolution is tested. For example, 1024 x 600 passes and 800
                ' x 600 warns.
                If uVRHoriz < 1024 Then
                    strCheck = "Warning"
                    lblVidResStat.ForeColor = Color.Red
                    lblResultSummary.ForeColor = Color.Red
                    lblVidResDetails.Text = "Inadequate video resolution."
                    lblVidResInfo.Text = "Info..."
                    bPassFail = False
                    iWarningCountCurrent += 1
                Else
                    strCheck = "OK"
                    lblVidResStat.ForeColor = Color.Green
                    lblVidResDetails.Text = "--"
                End If
                lblVidResStat.Text = strCheck
            End If
        Next
        'write result to log file:
        sw.WriteLine("Video Resolution: " & strCheck)
    End Sub

    'Get Admin User
    Private Sub GetAdminUser()
        Dim objWMIService As New ManagementObjectSearcher("SELECT * FROM Win32_Group WHERE LocalAccount = True")
        Dim strUser As String = ""
        Dim strAdmin As String = "--"
        Dim strDetails As String
        Dim strCheck As String = "--"
        Dim bUserCheck As Boolean = False
        'first, we read the local groups, then check that the user is in the administrators role.
        For Each objItem As ManagementObject In objWMIService.Get()
            ' Once "Administrators" has been read, later rows are skipped, so strUser keeps that
            ' name.
            If strUser <> "Administrators" Then
                strUser = objItem.Item("Name").ToString
                If My.User.IsInRole(Microsoft.VisualBasic.ApplicationServices.BuiltInRole.Administrator) Then
                    'The role is the built-in Administrators group, known by its identity and not by
                    'its name, so this holds on Windows in any language and only for its members.
                    bUserCheck = True
                    strAdmin = "Yes"
                    strCheck = "OK"
                    strDetails = "--"
                    lblAdminUserDetails.Text = strDetails
                    lblAdminUserStat.ForeColor = Color.Green
                End If
            End If
        Next
        ' The strUser <> "" test keeps an empty group query from raising a warning; the status
        ' then stays "--".
        If strUser <> "" AndAlso bUserCheck = False Then
            strAdmin = "No"
            strCheck = "Warning"
            strDetails = "Administrator account required for installation."
            lblAdminUserStat.ForeColor = Color.Red
            lblResultSummary.ForeColor = Color.Red
            lblAdminUserDetails.Text = strDetails
            lblAdminUserInfo.Text = "Info..."
            bPassFail = False
            iWarningCountCurrent += 1
        End If
        Label11.Text = "Admin Account:"
        lblAdminUser.Text = strAdmin
        lblAdminUserStat.Text = strCheck
        'write result to log file:
        sw.WriteLine("Admin Account: " & strCheck)
    End Sub

    'has to be public or friend for use by another form
    'Get User Account Control settings
    Public Sub GetUAC()
        Dim intUAC As Integer
        Dim strUAC, strDetails As String
        Dim strCheck As String = "--"
        strDetails = "--"
        lblUACInfo.Text = ""
        ' GetValue returns Nothing here whether the key or the value is missing. That case shows
        ' "N/A" and passes without a warning.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System\", "EnableLUA", Nothing) Is Nothing Then
            strUAC = "N/A"
            Label12.Text = "User Account Control (UAC):"
            lblUAC.Text = strUAC
            strCheck = "OK"
            lblUACStat.Text = strCheck
            lblUACStat.ForeColor = Color.Green
            lblUACDetails.Text = strDetails
        Else
            intUAC = CType(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Policies\System\", "EnableLUA", Nothing), Integer)
            'UAC on = 1, off = 0
            If intUAC = 1 Then
                strUAC = "On"
                strCheck = "Warning"
                strDetails = "Disable User Account Control (UAC)."
                lblUACStat.ForeColor = Color.Red
                lblResultSummary.ForeColor = Color.Red
                lblUACDetails.Text = strDetails
                lblUACInfo.Text = "Info..."
                bPassFail = False
                iWarningCountCurrent += 1
                ' This name must match the one passed to UpdateProductList below exactly, or a
                ' later pass will not mark it.
                If bFirstRun Then AddProduct("User Account Control (UAC)", True, True)
            Else
                strUAC = "Off"
                strCheck = "OK"
                strDetails = "--"
                lblUACDetails.Text = strDetails
                lblUACStat.ForeColor = Color.Green
                ' Skipped on the first run, when no UAC entry can exist yet, because entries are
                ' added only when UAC warns on that run.
                If bFirstRun = False Then UpdateProductList("User Account Control (UAC)")
            End If
            Label12.Text = "User Account Control (UAC):"
            lblUAC.Text = strUAC
            lblUACStat.Text = strCheck
        End If
        'write result to log file:
        sw.WriteLine("User Account Control (UAC): " & strCheck)
    End Sub

    Private Sub GetDomainsGroups()
        'Informational only: the result is written to the log file and not counted as a warning.
        Dim strCheck As String
        Dim strComputerName, strUserDomainName As String

        ' This local shadows the form field of the same name, so the field keeps the value set in
        ' Button1_Click.
        strComputerName = System.Environment.MachineName
        strUserDomainName = System.Environment.UserDomainName

        ' Equal names mean the user's domain is this machine. Anything else is logged as
        ' "Warning".
        If strComputerName = strUserDomainName Then
            strCheck = "OK"
        Else
            strCheck = "Warning"
        End If

        ' Written to the log only: no label, bPassFail or warning count changes.
        sw.WriteLine("Domain Account: " & strCheck & " (Informational Only. Not included in warning count.)")
    End Sub

    Private Sub GetWinFirewall(ByVal strOS As String)
        Dim intWinFW As Integer
        Dim strWinFW, strDetails As String
        Dim strCheck As String = "--"
        strWinFW = "--"
        strDetails = "--"
        lblFirewallInfo.Text = ""
        'Win firewall enabled = 1
        'Win firewall disabled = 0
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile", "EnableFirewall", Nothing) Is Nothing Then
            strWinFW = "N/A"
            lblSecEssentials1.Text = "Windows Firewall:"
            lblWinFW.Text = strWinFW
            strCheck = "OK"
            lblWinFWStat.Text = strCheck
            lblWinFWStat.ForeColor = Color.Green
            lblWinFWDetails.Text = strDetails
        Else
            intWinFW = CType(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\SharedAccess\Parameters\FirewallPolicy\StandardProfile", "EnableFirewall", Nothing), Integer)
            ' Only 1 warns; any other value is shown as Disabled.
            If intWinFW = 1 Then
                strWinFW = "Enabled"
                strCheck = "Warning"
                strDetails = "Please disable Windows Firewall."
                lblWinFWStat.ForeColor = Color.Red
                lblResultSummary.ForeColor = Color.Red
                lblWinFWDetails.Text = strDetails
                lblFirewallInfo.Text = "Info..."
                bPassFail = False
                iWarningCountCurrent += 1
                ' "Windows Firewall" must match the name passed to UpdateProductList below
                ' exactly.
                If bFirstRun Then AddProduct("Windows Firewall", True, True)
            Else
                strWinFW = "Disabled"
                strCheck = "OK"
                strDetails = "--"
                lblWinFWDetails.Text = strDetails
                lblWinFWStat.ForeColor = Color.Green
                lblFirewallInfo.Text = ""
                If bFirstRun = False Then UpdateProductList("Windows Firewall")
            End If
            lblSecEssentials1.Text = "Windows Firewall:"
            lblWinFW.Text = strWinFW
            lblWinFWStat.Text = strCheck
        End If
        'write result to log file:
        sw.WriteLine("Windows Firewall: " & strCheck)
    End Sub

    Private Sub lblFreeSpaceInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblFreeSpaceInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_FREESPACE
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblRAMinfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblRAMinfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_RAM
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblProcInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblProcInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_PROCESSOR
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblVidResInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblVidResInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_VIDRES
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblAdminUserInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAdminUserInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_ADMINUSER
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblUACInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblUACInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_UAC
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblDomainInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDomainInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_DOMAINSGROUPS
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblFirewallInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblFirewallInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_FIREWALL
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblAVInfo1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAVInfo1.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_ANTIVIRUS
        ' The resource text holds the placeholder "AVPROD", which is replaced by the product name
        ' stored for this row by the last run that filled it.
        strPopupContent = strPopupContent.Replace("AVPROD", strAVProduct1)
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblAVInfo2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAVInfo2.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_ANTIVIRUS
        strPopupContent = strPopupContent.Replace("AVPROD", strAVProduct2)
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblAVInfo3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAVInfo3.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_ANTIVIRUS
        strPopupContent = strPopupContent.Replace("AVPROD", strAVProduct3)
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblSWInfo1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSWInfo1.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_ANTISPYWARE
        ' The resource text holds the placeholder "ASPROD", which is replaced by the name stored
        ' for this row.
        strPopupContent = strPopupContent.Replace("ASPROD", strSWProduct1)
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblSWInfo2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSWInfo2.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_ANTISPYWARE
        strPopupContent = strPopupContent.Replace("ASPROD", strSWProduct2)
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblSWInfo3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSWInfo3.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_ANTISPYWARE
        strPopupContent = strPopupContent.Replace("ASPROD", strSWProduct3)
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblFWInfo1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblFWInfo1.LinkClicked
        ' No placeholder is replaced, so all three firewall rows show the same text.
        Dim strPopupContent As String = My.Resources.Resources.INFO_3RDFIREWALL
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblFWInfo2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblFWInfo2.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_3RDFIREWALL
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblFWInfo3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblFWInfo3.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_3RDFIREWALL
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblOSInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblOSInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_OS
        DisplayInfoContent(strPopupContent)
    End Sub

    Private Sub lblOSVersionInfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblOSVersionInfo.LinkClicked
        Dim strPopupContent As String = My.Resources.Resources.INFO_OSVERSION
        DisplayInfoContent(strPopupContent)
    End Sub
End Class
