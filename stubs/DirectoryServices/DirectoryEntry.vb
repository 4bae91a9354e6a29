' Stand-in for the WinNT: provider of System.DirectoryServices (Windows' network browsing).
' "WinNT:" holds one domain, WORKGROUP; "WinNT://WORKGROUP" holds one computer per host name
' of /etc/hosts.
Imports System.IO

Public Class DirectoryEntry
    Inherits System.ComponentModel.Component
    Public Property Path As String
    Public Property Name As String
    Public Property SchemaClassName As String

    Public ReadOnly Property Children() As IEnumerable(Of DirectoryEntry)
        Get
            If Path = "WinNT:" Then
                Return {New DirectoryEntry With {.Path = "WinNT://WORKGROUP", .Name = "WORKGROUP", .SchemaClassName = "Domain"}}
            ElseIf Path = "WinNT://WORKGROUP" Then
                Return File.ReadAllLines("/etc/hosts") _
                    .SelectMany(Function(line) line.Split("#"c)(0).Split({" "c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries).Skip(1)) _
                    .Distinct() _
                    .Select(Function(host) New DirectoryEntry With {.Path = Path & "/" & host, .Name = host, .SchemaClassName = "Computer"})
            End If
            Throw New IOException("No such directory path: " & Path)
        End Get
    End Property
End Class
