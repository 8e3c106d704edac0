''' <summary>A temp folder that USB_DRIVES names as the USB stick, holding the files a test asks for.</summary>
Friend Class Stick
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>Makes the stick with hidden .x.exe, read-only sub/y.vbs, ordinary z.exe and autorun.inf.</summary>
    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Root, "sub"))
        Environment.SetEnvironmentVariable("USB_DRIVES", Root)
        Add(".x.exe")
        Add("sub/y.vbs", writable:=False)
        Add("z.exe")
        Add("autorun.inf")
    End Sub

    Public Function Add(ByVal name As String, Optional ByVal writable As Boolean = True, Optional ByVal size As Integer = 1) As String
        Dim file As String = Path.Combine(Root, name)
        IO.File.WriteAllBytes(file, New Byte(size - 1) {})
        If Not writable Then IO.File.SetAttributes(file, FileAttributes.ReadOnly)
        Return file
    End Function
End Class
