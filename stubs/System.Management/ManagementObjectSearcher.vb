' Stand-in for WMI (System.Management), which Mono does not provide: it answers the queries from
' a repository text file instead of the operating system. The file is named by the environment
' variable WMI_REPOSITORY, else wmi-repository.txt beside this assembly. Each instance is a
' section "[ClassName]" followed by "Property=Value" lines; lines starting with # are comments.
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly queryText As String

        Private Shared ReadOnly QueryPattern As New Regex(
            "^\s*SELECT\s+\*\s+FROM\s+(\w+)(?:\s+WHERE\s+(\w+)\s+IS\s+NOT\s+NULL)?\s*$", RegexOptions.IgnoreCase)

        Public Sub New(queryString As String)
            queryText = queryString
        End Sub

        ''' <summary>
        ''' Runs the query: every instance of the class in the repository, or only those that
        ''' hold the property named in "WHERE Prop IS NOT NULL".
        ''' </summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim match As Match = QueryPattern.Match(queryText)
            If Not match.Success Then
                Throw New ArgumentException("Invalid query: " & queryText)
            End If
            Dim className As String = match.Groups(1).Value
            Dim requiredProperty As String = match.Groups(2).Value
            Dim found As New List(Of ManagementObject)
            For Each instance As ManagementObject In ReadRepository()
                If String.Equals(instance.ClassName, className, StringComparison.OrdinalIgnoreCase) AndAlso
                   (requiredProperty = "" OrElse instance(requiredProperty) IsNot Nothing) Then
                    found.Add(instance)
                End If
            Next
            Return New ManagementObjectCollection(found)
        End Function

        Private Shared Function ReadRepository() As List(Of ManagementObject)
            Dim path As String = Environment.GetEnvironmentVariable("WMI_REPOSITORY")
            If String.IsNullOrEmpty(path) Then
                path = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ManagementObjectSearcher).Assembly.Location), "wmi-repository.txt")
            End If
            Dim instances As New List(Of ManagementObject)
            Dim current As ManagementObject = Nothing
            For Each rawLine As String In File.ReadAllLines(path)
                Dim line As String = rawLine.Trim()
                If line = "" OrElse line.StartsWith("#") Then
                    Continue For
                End If
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    current = New ManagementObject(line.Substring(1, line.Length - 2).Trim())
                    instances.Add(current)
                ElseIf current IsNot Nothing AndAlso line.Contains("=") Then
                    Dim separator As Integer = line.IndexOf("="c)
                    current.Properties(line.Substring(0, separator).Trim()) = line.Substring(separator + 1).Trim()
                Else
                    Throw New FormatException(path & ": unexpected line """ & rawLine & """")
                End If
            Next
            Return instances
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(found As List(Of ManagementObject))
            items = found
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Friend ReadOnly ClassName As String
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(name As String)
            ClassName = name
        End Sub

        ''' <summary>
        ''' The property's value, or Nothing where the instance has none.
        ''' </summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Dim value As Object = Nothing
                Properties.TryGetValue(propertyName, value)
                Return value
            End Get
        End Property
    End Class
End Namespace
