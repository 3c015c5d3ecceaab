''' <summary>
''' Queries the local Windows Security Center (SecurityCenter2 WMI namespace) for registered
''' antivirus products and reports whether each one's scanning appears on. The shared
''' GetAVProductsWin7 does all the work: it runs the WMI query, fills the private fields of one new
''' object per entry, classifies the hex form of productState into Result, Status and Info, and
''' returns the collected list.
''' </summary>
Public Class AVProductWin7

    Private mdisplayName As String
    Private mproductState As String
    Private mcheckResult As String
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

    Public Shared Function GetAVProductsWin7() As List(Of AVProductWin7)
        Dim objAVProductWin7 As AVProductWin7
        Dim colObjects As Object
        Dim cComputer As String
        Dim objAVProductWin7Entry As Object
        Dim strProductState As String

        cComputer = "."
        ' GetObject binds late to WMI, with "." meaning this computer, so the calls on objwmi and
        ' on each entry are resolved at run time; a failure in this bind or the query happens
        ' outside the per-entry Try and propagates to the caller.
        Dim objwmi As Object = GetObject("winmgmts:\\" & cComputer & "\root\SecurityCenter2")
        colObjects = objwmi.ExecQuery("Select * from AntiVirusProduct")

        Dim plist As New List(Of AVProductWin7)

        For Each objAVProductWin7Entry In colObjects

            Try
                objAVProductWin7 = New AVProductWin7

                With objAVProductWin7
                    ' IIf evaluates both branches and returns Object, so a DBNull field is
                    ' replaced by 0, which lands in the String field as "0".
                    .mdisplayName = IIf(IsDBNull(objAVProductWin7Entry.displayName), 0, objAVProductWin7Entry.displayName)
                    .mproductState = IIf(IsDBNull(objAVProductWin7Entry.productState), 0, objAVProductWin7Entry.productState)
                    ' Only the second and third characters of the hex text decide the outcome:
                    ' productState 266240 gives "41000", so Mid yields "10" and the entry is
                    ' Scanning Enabled, while 393472 gives "60100", so "01" makes it Scanning
                    ' Disabled; any other pair leaves Result, Status and Info as Nothing.
                    strProductState = Hex(objAVProductWin7Entry.productState)
                    If Mid(strProductState, 2, 2) = "10" Or Mid(strProductState, 2, 2) = "11" Then
                        .Result = "Scanning Enabled"
                        .Status = "Warning"
                        .Info = "Please disable Anti Virus Scanning"
                    ElseIf Mid(strProductState, 2, 2) = "00" Or Mid(strProductState, 2, 2) = "01" Then
                        .Result = "Scanning Disabled"
                        .Status = "OK"
                        .Info = "--"
                    End If
                End With
            Catch ex As Exception
                ' A failure on one entry shows a message box, marks that entry Undetermined and
                ' still adds it, so the loop goes on to the next product.
                MsgBox("Unable to determine Anti Virus Product status.")
                objAVProductWin7.Result = "Undetermined"
                objAVProductWin7.Status = "--"
            End Try
            plist.Add(objAVProductWin7)
        Next

        Return plist

    End Function

End Class
