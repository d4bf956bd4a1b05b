Imports System.Security.AccessControl
Imports IO = System.IO
Module Module1
    Public RecordTable As New DataTable
    ''' <summary>
    ''' Starts at meter 1 until the MeterSelect dialog sets it from the clicked control.
    ''' </summary>
    Public MeterSelectID As Integer = 1
    Public WithEvents cn As New SqlClient.SqlConnection
    Public SearchSQL As String = ""
    Public MeterSelectStr As String = ""

    ''' <summary>
    ''' Grants the current Windows user write access on the program's folder under Program Files.
    ''' Returns True whenever the folder exists, even if the grant throws. Otherwise it reports the
    ''' missing folder, exits the application and returns False.
    ''' </summary>
    Function UpdateACL() As Boolean
        Dim path As String = ""
        ' A non-empty ProgramFiles(x86) variable means 64-bit Windows, so the x86 Program Files
        ' folder is used.
        If Not Environment.GetEnvironmentVariable("ProgramFiles(x86)") = "" Then
            path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "示範公司\用電分析小幫手")
        Else
            path = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "示範公司\用電分析小幫手")
        End If
        If IO.Directory.Exists(path) Then
            Try
                Dim dSecurity As DirectorySecurity = IO.Directory.GetAccessControl(path, AccessControlSections.All)
                ' The inherit flags extend the write rule to subfolders and files inside the
                ' folder.
                dSecurity.AddAccessRule(New FileSystemAccessRule(Security.Principal.WindowsIdentity.GetCurrent().Name, FileSystemRights.Write, InheritanceFlags.ContainerInherit Or InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))
                IO.Directory.SetAccessControl(path, dSecurity)
            Catch ex As Exception

            End Try
            Return True
        Else
            MessageBox.Show("資料夾不存在", "用電分析小幫手", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Application.Exit()
            Return False
        End If
    End Function
End Module
