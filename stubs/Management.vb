' Stand-in for System.Management (WMI), which Mono lacks. It knows one class,
' Win32_ComputerSystemProduct, whose IdentifyingNumber is this machine's identity from
' /etc/machine-id. Only the members the program calls are here.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly query As String

        ''' <summary>
        ''' The scope names a WMI namespace; this machine has only the one class below.
        ''' </summary>
        Public Sub New(queryString As String, scope As String)
            query = queryString
        End Sub

        ''' <summary>
        ''' Answers "select * from Win32_ComputerSystemProduct", with an optional
        ''' "where Property &lt;&gt; 'value'" filter; any other class gives no objects.
        ''' </summary>
        Public Function [Get]() As List(Of ManagementObject)
            Dim found As New List(Of ManagementObject)
            Dim parts As Match = Regex.Match(query, "from\s+(\w+)(?:\s+where\s+(\w+)\s*<>\s*'([^']*)')?", RegexOptions.IgnoreCase)
            If parts.Success AndAlso String.Equals(parts.Groups(1).Value, "Win32_ComputerSystemProduct", StringComparison.OrdinalIgnoreCase) Then
                Dim product As New ManagementObject()
                product.Properties("IdentifyingNumber") = IO.File.ReadAllText("/etc/machine-id").Trim()
                If Not parts.Groups(2).Success OrElse CStr(product(parts.Groups(2).Value)) <> parts.Groups(3).Value Then
                    found.Add(product)
                End If
            End If
            Return found
        End Function
    End Class

    Public Class ManagementObject
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                If Not Properties.ContainsKey(propertyName) Then
                    Throw New ManagementException("Not found")
                End If
                Return Properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class
End Namespace
