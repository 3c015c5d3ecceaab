' Stand-in for the Windows host: the WMI classes of System.Management, which Mono leaves empty.
' Instances come from the plain-text repository named by the WMI_REPOSITORY environment variable,
' read afresh at each query: a line [namespace:Class] starts an instance, Name=Value lines give its
' properties, as text.
Imports System.Collections.Generic
Imports System.Dynamic
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly mScope As String
        Private ReadOnly mQuery As String

        Public Sub New(ByVal queryString As String)
            Me.New("root\cimv2", queryString)
        End Sub

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            mScope = scope
            mQuery = queryString
        End Sub

        ''' <summary>
        ''' Answers SELECT * FROM Class [WHERE Property = Value] for this searcher's namespace.
        ''' </summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim query As Match = Regex.Match(mQuery, "^\s*SELECT\s+\*\s+FROM\s+(\w+)(\s+WHERE\s+(\w+)\s*=\s*'?([^']*?)'?)?\s*$", RegexOptions.IgnoreCase)
            If Not query.Success Then Throw New ArgumentException("Invalid query: " & mQuery)
            Dim instances As New ManagementObjectCollection
            Dim repository As String = System.Environment.GetEnvironmentVariable("WMI_REPOSITORY")
            If String.IsNullOrEmpty(repository) OrElse Not File.Exists(repository) Then Return instances

            Dim current As ManagementObject = Nothing
            For Each line As String In File.ReadAllLines(repository)
                line = line.Trim()
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    current = Nothing
                    If String.Equals(line, "[" & mScope & ":" & query.Groups(1).Value & "]", StringComparison.OrdinalIgnoreCase) Then
                        current = New ManagementObject
                        instances.Add(current)
                    End If
                ElseIf current IsNot Nothing AndAlso line.Contains("=") Then
                    Dim equals As Integer = line.IndexOf("="c)
                    current.Properties(line.Substring(0, equals).Trim()) = line.Substring(equals + 1).Trim()
                End If
            Next

            If query.Groups(2).Success Then
                instances.RemoveAll(Function(instance) Not (instance.Properties.ContainsKey(query.Groups(3).Value) AndAlso
                    String.Equals(CStr(instance.Properties(query.Groups(3).Value)), query.Groups(4).Value, StringComparison.OrdinalIgnoreCase)))
            End If
            Return instances
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    ''' <summary>
    ''' One instance; its properties are read by name, without regard to case, through Item or
    ''' through late binding. A property the instance lacks fails, as on Windows.
    ''' </summary>
    Public Class ManagementObject
        Inherits DynamicObject

        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Properties(propertyName)
            End Get
        End Property

        Public Overrides Function TryGetMember(ByVal binder As GetMemberBinder, ByRef result As Object) As Boolean
            Return Properties.TryGetValue(binder.Name, result)
        End Function
    End Class

End Namespace
