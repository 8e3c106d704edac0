' Stand-in for System.IO.DriveInfo, compiled only where the OS is not Windows: Mono there reports
' no drive as Removable, and this machine has no USB stick. The mounted drives are Fixed, and each
' folder named in the environment variable USB_DRIVES (separated by Path.PathSeparator) is a
' Removable drive. A name ends in "/", as a Windows drive root ends in "\" ("E:\").
Namespace Global.System.IO

    Public NotInheritable Class DriveInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property DriveType As DriveType

        Private Sub New(ByVal root As String, ByVal type As DriveType)
            Name = If(root.EndsWith(Path.DirectorySeparatorChar), root, root & Path.DirectorySeparatorChar)
            DriveType = type
        End Sub

        Public Shared Function GetDrives() As DriveInfo()
            Dim drives As New Collections.Generic.List(Of DriveInfo)
            For Each root As String In Environment.GetLogicalDrives()
                drives.Add(New DriveInfo(root, DriveType.Fixed))
            Next
            Dim usb As String = If(Environment.GetEnvironmentVariable("USB_DRIVES"), "")
            For Each folder As String In usb.Split(New Char() {Path.PathSeparator}, StringSplitOptions.RemoveEmptyEntries)
                drives.Add(New DriveInfo(folder, DriveType.Removable))
            Next
            Return drives.ToArray()
        End Function
    End Class

End Namespace
