' stand-in: System.Management (WMI). Mono's System.Management throws NotImplementedException.
' clsRegist reads only ManagementObject("Win32_LogicalDisk=""C:""").Properties("Size").Value;
' this answers it with the real total size of the file system that holds the program.
Imports System.IO

Namespace Global.System.Management

    Public Class ManagementObject
        Private ReadOnly m_path As String

        Public Sub New(ByVal path As String)
            m_path = path
        End Sub

        Public ReadOnly Property Properties() As PropertyDataCollection
            Get
                Return New PropertyDataCollection(m_path)
            End Get
        End Property
    End Class

    Public Class PropertyDataCollection
        Private ReadOnly m_path As String

        Friend Sub New(ByVal path As String)
            m_path = path
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As PropertyData
            Get
                Dim v As Object = Nothing
                ' Any other property, or a path that does not start with Win32_LogicalDisk, gives
                ' a null Value here, where System.Management throws. Size comes back as Long, not
                ' as WMI's UInt64.
                If m_path.StartsWith("Win32_LogicalDisk") AndAlso propertyName = "Size" Then
                    v = ProgramDrive().TotalSize
                End If
                Return New PropertyData(v)
            End Get
        End Property

        ' プログラムのある場所を含む、いちばん長いマウント位置のドライブ
        Private Shared Function ProgramDrive() As DriveInfo
            Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
            Dim best As DriveInfo = Nothing
            For Each d As DriveInfo In DriveInfo.GetDrives()
                Dim root As String = d.RootDirectory.FullName
                If dir.StartsWith(root) AndAlso (best Is Nothing OrElse root.Length > best.RootDirectory.FullName.Length) Then
                    If d.IsReady Then best = d
                End If
            Next
            Return best
        End Function
    End Class

    Public Class PropertyData
        Private ReadOnly m_value As Object

        Friend Sub New(ByVal value As Object)
            m_value = value
        End Sub

        Public ReadOnly Property Value() As Object
            Get
                Return m_value
            End Get
        End Property
    End Class

End Namespace
