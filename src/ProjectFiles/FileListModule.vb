' Holds three public procedures with empty bodies, each taking an array ByRef, and a private
' structure pairing an index array with a length.
Namespace ProjectFiles
Module FileListModule
    Public Sub ReadPaths(ByRef paths As String())
    End Sub

    Public Sub ReadRecords(ByRef records As Persistence.Helpers.StringHelpers.ParseState())
    End Sub

    Public Sub ReadBlocks(ByRef blocks As App.Counters.CounterSet())
    End Sub

    Private Structure IndexSet
        Dim Indices As Integer()
        Dim Length As Integer
    End Structure
End Module
End Namespace
