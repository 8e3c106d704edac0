' Scans every removable drive for .exe, .com, .bat, .cmd, .vbs and .inf files that carry the
' Hidden, System or ReadOnly attribute, and lists their full paths in the form's tv tree.
' reload_drv is the entry point. It clears the form's trees and drive list, collects removable
' drive roots into Form1.drvs and the dtv tree, then runs the six per-extension scans on each
' root. The scans differ only in search pattern and return value, and all state is shared through
' the default Form1 instance rather than parameters. When no removable drive is found, the user
' picks ignore, abort or retry.
Imports System.IO

Public Class scanDrv
    ''' <summary>
    ''' Declared without a return type, so the function returns Object. driv is never assigned here,
    ''' so ByRef leaves the caller's value as it was.
    ''' </summary>
    Function scnDr_exe(ByRef driv As String)

        Try
            ' The search runs only when driv is not an existing file, so a root such as "E:\" is
            ' scanned, while a file path yields no nodes.
            If My.Computer.FileSystem.FileExists(driv) = False Then

                ' GetFiles walks every subfolder before the loop starts. If one folder cannot be
                ' read, the exception ends the search for this extension on this drive, and no
                ' node from it is added.
                Dim matches = My.Computer.FileSystem.GetFiles(driv, FileIO.SearchOption.SearchAllSubDirectories, "*.exe").ToArray()
                For Each foundFile As String In matches
                    ' Matching is done on the attribute text. A file whose attributes read
                    ' "Hidden, Archive" contains "Hidden" and is listed. Hidden alone qualifies,
                    ' and so do System or ReadOnly on their own.
                    If (File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Hidden.ToString) And Not File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Directory.ToString)) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.System.ToString) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.ReadOnly.ToString) Then
                        Form1.tv.Nodes.Add(foundFile)
                    End If
                Next
            End If
        Catch ex As Exception
            ' Any failure, including one from GetFiles or GetAttributes, is reported here and the
            ' function still returns normally, so the other scans keep running.
            MsgBox("Error Occured! Please Close this applicationa and Reopen it again", MsgBoxStyle.Critical, "Error")
        End Try
        ' Unlike the other scans, this returns driv unchanged.
        Return driv
    End Function

    ''' <summary>
    ''' Same scan as scnDr_exe with the "*.com" pattern. This function and the four that follow
    ''' return 0 instead of driv.
    ''' </summary>
    Function scnDr_com(ByRef driv As String)
        Try
            If My.Computer.FileSystem.FileExists(driv) = False Then
                Dim matches = My.Computer.FileSystem.GetFiles(driv, FileIO.SearchOption.SearchAllSubDirectories, "*.com").ToArray()
                For Each foundFile As String In matches
                    If (File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Hidden.ToString) And Not File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Directory.ToString)) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.System.ToString) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.ReadOnly.ToString) Then
                        Form1.tv.Nodes.Add(foundFile)
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("Error Occured! Please Close this applicationa and Reopen it again", MsgBoxStyle.Critical, "Error")
        End Try
        Return 0
    End Function
    Function scnDr_bat(ByRef driv As String)
        Try
            If My.Computer.FileSystem.FileExists(driv) = False Then
                Dim matches = My.Computer.FileSystem.GetFiles(driv, FileIO.SearchOption.SearchAllSubDirectories, "*.bat").ToArray()
                For Each foundFile As String In matches
                    If (File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Hidden.ToString) And Not File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Directory.ToString)) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.System.ToString) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.ReadOnly.ToString) Then
                        Form1.tv.Nodes.Add(foundFile)
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("Error Occured! Please Close this applicationa and Reopen it again", MsgBoxStyle.Critical, "Error")
        End Try
        Return 0
    End Function
    Function scnDr_vbs(ByRef driv As String)
        Try
            If My.Computer.FileSystem.FileExists(driv) = False Then
                Dim matches = My.Computer.FileSystem.GetFiles(driv, FileIO.SearchOption.SearchAllSubDirectories, "*.vbs").ToArray()
                For Each foundFile As String In matches
                    If (File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Hidden.ToString) And Not File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Directory.ToString)) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.System.ToString) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.ReadOnly.ToString) Then
                        Form1.tv.Nodes.Add(foundFile)
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("Error Occured! Please Close this applicationa and Reopen it again", MsgBoxStyle.Critical, "Error")
        End Try
        Return 0
    End Function
    Function scnDr_cmd(ByRef driv As String)
        Try
            If My.Computer.FileSystem.FileExists(driv) = False Then
                Dim matches = My.Computer.FileSystem.GetFiles(driv, FileIO.SearchOption.SearchAllSubDirectories, "*.cmd").ToArray()
                For Each foundFile As String In matches
                    If (File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Hidden.ToString) And Not File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Directory.ToString)) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.System.ToString) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.ReadOnly.ToString) Then
                        Form1.tv.Nodes.Add(foundFile)
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("Error Occured! Please Close this applicationa and Reopen it again", MsgBoxStyle.Critical, "Error")
        End Try
        Return 0
    End Function
    Function scnDr_inf(ByRef driv As String)
        Try
            If My.Computer.FileSystem.FileExists(driv) = False Then
                Dim matches = My.Computer.FileSystem.GetFiles(driv, FileIO.SearchOption.SearchAllSubDirectories, "*.inf").ToArray()
                For Each foundFile As String In matches
                    If (File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Hidden.ToString) And Not File.GetAttributes(foundFile).ToString.Contains(FileAttribute.Directory.ToString)) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.System.ToString) Or File.GetAttributes(foundFile).ToString.Contains(FileAttribute.ReadOnly.ToString) Then
                        Form1.tv.Nodes.Add(foundFile)
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox("Error Occured! Please Close this applicationa and Reopen it again", MsgBoxStyle.Critical, "Error")
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Rebuilds the drive list and the results from scratch, so calling it again never leaves
    ''' duplicate nodes from an earlier run.
    ''' </summary>
    Function reload_drv()
        Form1.dtv.Nodes.Clear()
        Form1.tv.Nodes.Clear()
        Form1.drvs.Clear()
        Form1.WebBrowser1.Refresh()

        ' Interval is an Integer, so with a Maximum of 100 the value 33.33 is rounded to 33
        ' milliseconds.
        Form1.progressTmr.Interval = Form1.progressToolStrip.Maximum / 3
        Form1.progressTmr.Start()
        Dim Drives() As DriveInfo = DriveInfo.GetDrives()

        For Each Drive As DriveInfo In Drives

            ' drvType and drvName live on Form1, so after the loop they hold the values of the
            ' last drive enumerated, which need not be removable.
            Form1.drvType = Drive.DriveType
            Form1.drvName = Drive.Name
            If Form1.drvType = DriveType.Removable Then
                ' Only "A:\" is excluded. Every other removable drive, "B:\" included, is added
                ' both to dtv and to drvs.
                If Form1.drvName <> "A:\" Or Form1.drvName = "B:\" Then
                    Form1.dtv.Nodes.Add("( " & Form1.drvType.ToString & " ) ==> " & Form1.drvName)
                    Form1.drvs.Add(Form1.drvName)


                End If

            End If
        Next

        ' Results are grouped by drive, and within a drive by extension in this call order.
        If Form1.dtv.Nodes.Count > 0 Then
            ' The loop variable is the Form1.drv field itself, so after the loop it still holds
            ' the last scanned root.
            For Each Form1.drv In Form1.drvs
                scnDr_exe(Form1.drv)
                scnDr_com(Form1.drv)
                scnDr_bat(Form1.drv)
                scnDr_cmd(Form1.drv)
                scnDr_vbs(Form1.drv)
                scnDr_inf(Form1.drv)
            Next

        Else
            Form1.msmsg = "Error Occured! No Removal Drive is Found," & vbCrLf & " Please Close this application and Insert the pendrive and" & vbCrLf & " then open this application to avoid this error!"
            ' Runs only when no removable drive passed the filter above.
            Form1.msr = MsgBox(Form1.msmsg, MsgBoxStyle.AbortRetryIgnore, "Error")
            ' Ignore returns before the final lines, so progressToolStrip.Maximum is not reset on
            ' this path.
            If Form1.msr = vbIgnore Then
                Return 0
            ElseIf Form1.msr = MsgBoxResult.Abort Then
                ' Abort disposes the form and then falls through to the final lines.
                Form1.Dispose()
            ElseIf Form1.msr = MsgBoxResult.Retry Then
                ' Retry repeats the whole reload, clearing and restarting the timer again. When it
                ' returns, execution continues to the final lines here as well.
                reload_drv()
            End If
        End If
        ' Put back to 100 because the Interval above is derived from this value on the next
        ' reload.
        Form1.progressToolStrip.Maximum = 100
        Return 0
    End Function
End Class
