''' <summary>
''' Lists the third-party firewall products registered with Windows Security Center (SecurityCenter2
''' WMI namespace) on the local computer and judges for each whether it is enabled.
''' GetFWProductsWin7 queries FirewallProduct, creates one object per entry, fills the private name
''' and state fields, derives Result, Status and Info from the hex form of productState, and returns
''' the collected list. The logic matches the antivirus check, with a different query and messages.
''' </summary>
Public Class FWProductWin7

    Private mdisplayName As String
    Private mproductState As String
    Private mcheckResult As String
    Private mcheckStatus As String
    Private mInfo As String
    Private mInfoLink As LinkLabel

    Public Property FirewallProduct() As String
        Get
            FirewallProduct = mdisplayName
        End Get
        Set(ByVal Value As String)
            mdisplayName = Value
        End Set
    End Property
    Public Property ProductState() As String
        Get
            ProductState = mproductState
        End Get
        Set(ByVal Value As String)
            mproductState = Value
        End Set
    End Property
    Public Property Result() As String
        Get
            Result = mcheckResult
        End Get
        Set(ByVal Value As String)
            mcheckResult = Value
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
    Public Property InfoLink() As LinkLabel
        Get
            InfoLink = mInfoLink
        End Get
        Set(ByVal Value As LinkLabel)
            mInfoLink = Value
        End Set
    End Property

    Public Shared Function GetFWProductsWin7() As List(Of FWProductWin7)
        'initialize objects
        Dim objFWProductWin7 As FWProductWin7
        Dim colObjects As Object
        Dim cComputer As String
        Dim objFWProductWin7Entry As Object
        Dim strProductState As String

        'sets the scope of the WMI search to the local computer
        cComputer = "."
        ' The namespace bind and the query sit outside the Try, so a failure there propagates to
        ' the caller rather than producing an Undetermined entry.
        Dim objwmi As Object = GetObject("winmgmts:\\" & cComputer & "\root\SecurityCenter2")
        colObjects = objwmi.ExecQuery("Select * from FirewallProduct")

        'use a list instance to keep count of the number objects and to manage the index
        Dim plist As New List(Of FWProductWin7)

        For Each objFWProductWin7Entry In colObjects

            Try
                objFWProductWin7 = New FWProductWin7

                With objFWProductWin7

                    .mdisplayName = IIf(IsDBNull(objFWProductWin7Entry.displayName), 0, objFWProductWin7Entry.displayName)
                    .mproductState = IIf(IsDBNull(objFWProductWin7Entry.productState), 0, objFWProductWin7Entry.productState)
                    ' Hex turns the numeric state into text, and only its second and third
                    ' characters are compared: 266240 gives "41000", so "10" marks the firewall
                    ' Enabled, while 393472 gives "60100", so "01" marks it Disabled.
                    strProductState = Hex(objFWProductWin7Entry.productState)
                    If Mid(strProductState, 2, 2) = "10" Or Mid(strProductState, 2, 2) = "11" Then
                        .Result = "Enabled"
                        .Status = "Warning"
                        .Info = "Please disable Third-Party Firewall products."
                    ElseIf Mid(strProductState, 2, 2) = "00" Or Mid(strProductState, 2, 2) = "01" Then
                        .Result = "Disabled"
                        .Status = "OK"
                        .Info = "--"
                    End If
                End With
            Catch ex As Exception
                ' The entry is still added after this message, marked Undetermined with Info
                ' unset, so one bad entry does not stop the loop.
                MsgBox("Unable to detemine Firewall Product status.")
                objFWProductWin7.Result = "Undetermined"
                objFWProductWin7.Status = "--"
            End Try
            plist.Add(objFWProductWin7)
        Next
        Return plist

    End Function

End Class
