' Queries the local Windows Security Center WMI namespace for anti-spyware products and turns each
' one into an SWProductWin7 record whose result, status and advice text come from its reported
' product state. Callers use the shared GetSWProductsWin7 function, and the properties only store
' and return their backing fields. InfoLink is never set here and stays Nothing unless a caller
' assigns it.
Imports System
Imports System.Management
Imports System.Windows.Forms
Public Class SWProductWin7
    Private mdisplayName As String
    Private mproductState As String
    Private mcheckResult As String
    Private mcheckStatus As String
    Private mInfo As String
    Private mInfoLink As LinkLabel

    Public Property AntiSpywareProduct() As String
        Get
            Return mdisplayName
        End Get
        Set(ByVal value As String)
            mdisplayName = value
        End Set
    End Property

    Public Property ProductState() As String
        Get
            Return mproductState
        End Get
        Set(ByVal value As String)
            mproductState = value
        End Set
    End Property

    Public Property Result() As String
        Get
            Return mcheckResult
        End Get
        Set(ByVal value As String)
            mcheckResult = value
        End Set
    End Property

    Public Property Status() As String
        Get
            Return mcheckStatus
        End Get
        Set(ByVal value As String)
            mcheckStatus = value
        End Set
    End Property

    Public Property Info() As String
        Get
            Return mInfo
        End Get
        Set(ByVal value As String)
            mInfo = value
        End Set
    End Property

    Public Property InfoLink() As LinkLabel
        Get
            Return mInfoLink
        End Get
        Set(ByVal value As LinkLabel)
            mInfoLink = value
        End Set
    End Property

    Public Shared Function GetSWProductsWin7() As List(Of SWProductWin7)

        Dim PCname As String = "."
        ' The "." host makes the winmgmts moniker bind to the local machine; GetObject returns a
        ' late-bound COM object, so ExecQuery and the property reads below are resolved at run
        ' time.
        Dim NamespacePath As String = "winmgmts:\\" & PCname & "\root\SecurityCenter2"
        Dim objWMIService As Object = GetObject(NamespacePath)
        Dim strProductState As String
        Dim objSWProductWin7Entry As Object
        Dim colObjects As Object
        Dim SWProduct As SWProductWin7 = Nothing

        colObjects = objWMIService.ExecQuery("Select * from AntiSpywareProduct")
        Dim ProductList As New List(Of SWProductWin7)
        ' Each returned instance adds exactly one list entry, even when reading it fails, so the
        ' list length matches the query's result count.
        For Each objSWProductWin7Entry In colObjects
            Try
                SWProduct = New SWProductWin7
                With SWProduct
                    ' A DBNull field stores 0, which becomes the string "0" in these String
                    ' fields.
                    .mdisplayName = IIf(IsDBNull(objSWProductWin7Entry.displayName), 0, objSWProductWin7Entry.displayName)
                    .mproductState = IIf(IsDBNull(objSWProductWin7Entry.productState), 0, objSWProductWin7Entry.productState)
                    ' Hex gives uppercase digits without leading zeros and Mid takes characters 2
                    ' and 3; for example 266240 gives "41000", so "10" selects Enabled. Any other
                    ' pair leaves Result, Status and Info as Nothing.
                    strProductState = Hex(objSWProductWin7Entry.productState)
                    If (Mid(strProductState, 2, 2) = "10") Or (Mid(strProductState, 2, 2) = "11") Then
                        .Result = "Enabled"
                        .Status = "Warning"
                        .Info = "Please disable Anti Spyware products"
                    ElseIf (Mid(strProductState, 2, 2) = "00") Or (Mid(strProductState, 2, 2) = "01") Then
                        .Result = "Disabled"
                        .Status = "OK"
                        .Info = "--"
                    End If

                End With
            Catch ex As Exception
                ' SWProduct is created as the first step of Try, so a failed entry still gets
                ' these markers; the message box blocks until dismissed, once per failing entry.
                MsgBox("Unable to determine Anti Spyware Product status")
                SWProduct.Result = "Undetermined"
                SWProduct.Status = "--"
            End Try
            ProductList.Add(SWProduct)
        Next

        Return ProductList
    End Function


End Class
