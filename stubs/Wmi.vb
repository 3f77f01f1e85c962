' Stand-in for WMI (winmgmts), which this machine does not have. Main.RestartExplorer calls
' GetObject; VB binds that name to this module, in the program's own namespace, before the
' imported Microsoft.VisualBasic one. Only the Win32_Process query is served: it lists this
' machine's running processes, each named by its image name and ended by Terminate.

Public Module Wmi
    Public Function GetObject(ByVal PathName As String) As Object
        Return New WmiService
    End Function
End Module

Public Class WmiService
    Public Function ExecQuery(ByVal Query As String) As List(Of Win32Process)
        If Not Query.ToLower().EndsWith("from win32_process") Then Throw New NotSupportedException(Query)
        Dim Items As New List(Of Win32Process)
        For Each Item In Process.GetProcesses()
            Try
                ' comm holds the image name, also for a script such as stubs/explorer.exe.
                Items.Add(New Win32Process With {.Name = System.IO.File.ReadAllText("/proc/" & Item.Id & "/comm").TrimEnd(), .Process = Item})
            Catch ex As System.IO.IOException
                ' The process ended while the list was read.
            End Try
        Next
        Return Items
    End Function
End Class

Public Class Win32Process
    Public Name As String
    Friend Process As Process

    Public Sub Terminate()
        Process.Kill()
    End Sub
End Class
