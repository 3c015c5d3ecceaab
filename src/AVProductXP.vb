''' <summary>
''' Reads antivirus products from the older SecurityCenter WMI namespace on the local computer and
''' reports for each whether on-access scanning is on. GetAVProducts builds one object per query
''' result, copying the display name, version and scanning flag into private fields, then sets
''' Result, Status and Info from that flag alone; the properties expose these values to callers.
''' </summary>
Public Class AVProductXP

    Private mdisplayName As String
    Private minstanceGuid As String
    Private menableOnAccessUIMd5Hash As String
    Private menableOnAccessUIParameters As String
    Private monAccessScanningEnabled As String
    Private mpathToEnableOnAccessUI As String
    Private mpathToUpdateUI As String
    Private mproductUptoDate As String
    Private mupdateUIMd5Hash As String
    Private mupdateUIParameters As String
    Private mversionNumber As String
    Private mCheckResult As String
    Private mcheckStatus As String
    Private mInfo As String


    Public Property AntiVirusProduct() As String
        Get
            AntiVirusProduct = mdisplayName
        End Get
        Set(ByVal Value As String)
            mdisplayName = Value
        End Set
    End Property
    Public Property Version() As String
        Get
            Version = mversionNumber
        End Get
        Set(ByVal Value As String)
            mversionNumber = Value
        End Set
    End Property
    Public Property ScanningEnabled() As String
        Get
            ScanningEnabled = monAccessScanningEnabled
        End Get
        Set(ByVal Value As String)
            monAccessScanningEnabled = Value
        End Set
    End Property
    Public Property Result() As String
        Get
            Result = mCheckResult
        End Get
        Set(ByVal Value As String)
            mCheckResult = Value
        End Set
    End Property
    Public Property Status() As String
        Get
            Status = mcheckStatus
        End Get
        Set(ByVal Value As String)
            mcheckStatus = Value
        End Set
    End Property
    Public Property Info() As String
        Get
            Info = mInfo
        End Get
        Set(ByVal Value As String)
            mInfo = Value
        End Set
    End Property

    Public Shared Function GetAVProducts() As List(Of AVProductXP)

        Dim objAVProduct As AVProductXP
        Dim colObjects As Object
        Dim cComputer As String
        Dim objAVProductEntry As Object

        cComputer = "."
        ' Unlike the SecurityCenter2 variant, there is no Try around the entries, so any WMI or
        ' late-binding error leaves GetAVProducts and no partial list is returned.
        Dim objwmi As Object = GetObject("winmgmts:\\" & cComputer & "\root\SecurityCenter")
        colObjects = objwmi.ExecQuery("Select * from AntiVirusProduct")

        Dim plist As New List(Of AVProductXP)

        For Each objAVProductEntry In colObjects
            objAVProduct = New AVProductXP
            With objAVProduct
                ' IIf evaluates both branches, and a DBNull value is replaced by 0, which is
                ' stored as the string "0".
                .mdisplayName = IIf(IsDBNull(objAVProductEntry.displayName), 0, objAVProductEntry.displayName)
                .mversionNumber = IIf(IsDBNull(objAVProductEntry.versionNumber), 0, objAVProductEntry.versionNumber)
                ' The flag is kept as a string, so a WMI Boolean True arrives as "True"; a DBNull
                ' flag becomes "0" and fails the test below.
                .monAccessScanningEnabled = IIf(IsDBNull(objAVProductEntry.onAccessScanningEnabled), 0, objAVProductEntry.onAccessScanningEnabled)
                If .monAccessScanningEnabled = "True" Then
                    .Result = "Scanning Enabled"
                    .Status = "Warning"
                    .Info = "Please disable Anti Virus Scanning"
                Else
                    .Result = "Scanning Disabled"
                    .Status = "OK"
                End If
            End With
            plist.Add(objAVProduct)
        Next

        Return plist

    End Function

End Class
