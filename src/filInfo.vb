' Fills the file-properties form with details of the file whose path is the text of the node
' selected in Form1's tree view. It sets the name and caption, a type label and icon for five
' known extensions, the size, the timestamps and the attributes.
Imports Microsoft.VisualBasic
Imports System
Public Class filInfo
    Public myfileinfo As System.IO.FileInfo
    Private ext As String
    Function showFileName()
        ' The node text is taken as the file path, so a node must be selected before this runs.
        myfileinfo = My.Computer.FileSystem.GetFileInfo(Form1.tv.SelectedNode.Text)
        With fileInfo
            fileInfo.Text = myfileinfo.Name
            .tab1_filname.Text = myfileinfo.Name
            .Text = Form1.tv.SelectedNode.Text
            ' Lowercasing lets ".EXE" match ".exe".
            ext = myfileinfo.Extension.ToLower()
            ' Any unlisted extension leaves the type label and icons unchanged.
            If ext = ".com" Then
                .tab1_file_type.Text = "MS DOS File (.com) "
                .tab1_file_icon_com.Visible = True
            ElseIf ext = ".cmd" Then
                .tab1_file_type.Text = "Windows NT Script File (.cmd) "
                .tab1_file_icon_cmd.Visible = True
            ElseIf ext = ".exe" Then
                .tab1_file_type.Text = "Application File(.exe) "
                .tab1_file_icon_exe.Visible = True
            ElseIf ext = ".vbs" Then
                .tab1_file_type.Text = "VBScript Script File (.vbs) "
                .tab1_file_icon_vbs.Visible = True
            ElseIf ext = ".inf" Then
                .tab1_file_type.Text = "Setup Information File (.inf) "
                .tab1_file_icon_inf.Visible = True
            End If
            ' Math.Round rounds halves to even, so 2560 bytes (2.5) shows "2 KB", and anything up
            ' to 512 bytes shows "0 KB".
            .tab1_fil_size.Text = Math.Round(myfileinfo.Length / 1024).ToString & " KB"
            .tab1_fil_created.Text = myfileinfo.CreationTime.ToString
            .tab1_fil_modified.Text = myfileinfo.LastWriteTime.ToString
            .tab1_fil_accessed.Text = myfileinfo.LastAccessTime.ToString

            ' Flag attributes print as a comma-separated list, such as "ReadOnly, Archive".
            .tab_filattrib.Text = myfileinfo.Attributes.ToString


        End With
        Return 0
    End Function
End Class
