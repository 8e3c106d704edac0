' Main window of a tool that lists files from removable drives in the tree tv and lets the user
' delete, un-hide, preview or inspect the selected one. Handlers share the drvs list and one
' scanDrv instance; sdrv.reload_drv is called at load and from the Reload menu. After a file is
' changed, tv is cleared and rebuilt by calling sdrv's six scan methods for every root. A node's
' Text is used directly as a file path. The two tray menu items are toggled so that only one shows
' at a time.
Imports System.Security.Principal
Imports System.IO
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO

''' <summary>
''' Main window. drvs holds the removable drive roots, in the order dtv lists them, and every file
''' action below rescans each of them into tv, with drv as the root being checked.
''' </summary>
Public Class Form1
    Public drvType As Object
    Public form_lod As Label
    Public drvName As String

    Public drv As String
    Public drvs As New List(Of String)
    ''' <summary>
    ''' Evaluated once, when the form instance is constructed.
    ''' </summary>
    Public allDrives() As DriveInfo = IO.DriveInfo.GetDrives()
    ''' <summary>
    ''' One instance is shared by every handler, so all rescans go through the same object.
    ''' </summary>
    Private sdrv As New scanDrv()

    Public msr As MsgBoxResult
    Public msmsg As String

    Private mouseOffset As Point
 
 
    Private isMouseDown As Boolean = False

   
    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        tv.Nodes.Clear()
        WebBrowser1.Refresh()
        ' For Each over the field drv assigns the field itself, so after the loop drv holds the
        ' last root in drvs.
        For Each drv In drvs
            sdrv.scnDr_exe(drv)
            sdrv.scnDr_com(drv)
            sdrv.scnDr_bat(drv)
            sdrv.scnDr_cmd(drv)
            sdrv.scnDr_vbs(drv)
            sdrv.scnDr_inf(drv)
        Next
    End Sub


    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
    End Sub

    Private Sub ReloadStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadStripMenuItem5.Click
        sdrv.reload_drv()
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CInt rounds halves to even, so a height of 301 gives 301 / 2 = 150.5, which becomes 150.
        ToolTip1.Show("Click item for preview", Me, CInt(Me.Height / 2), CInt(Me.Width / 2))
        ' Item 0 stays hidden until sys_tray_menu_Opening shows it while the window is visible.
        sys_tray_menu.Items(0).Visible = False
        tv.ImageList = tv_img_lst
        sdrv.reload_drv() 'reloding the drives 
        ' A 1 ms interval keeps the date and time label current; each tick only rewrites that
        ' text.
        tmr1.Interval = 1 'creating time value and stating the timer
        tmr1.Start()
        ' The width timers stay idle until dtv is clicked.
        frmani.Stop()


        Me.Left = 50
        Me.Top = 50

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The name is appended to the root with no separator, so each root must end in one: "E:\"
        ' + "autorun.inf" gives "E:\autorun.inf".
        Dim avf As String = "autorun.inf" 'file name that needs to be deleted from the drive
        For Each drv In drvs
            ' Each drive without the file shows its own message, so three such drives give three
            ' boxes.
            If Not My.Computer.FileSystem.FileExists(drv + avf) Then
                MsgBox("No Virus found")
                Continue For
            End If

            ' Any nonzero attribute set, such as ReadOnly or Hidden, is cleared first, because
            ' File.Delete refuses a read-only file.
            If System.IO.File.GetAttributes(drv + avf) <> CType(0, System.IO.FileAttributes) Then
                System.IO.File.SetAttributes(drv + avf, CType(0, System.IO.FileAttributes))
                System.IO.File.Delete(drv + avf)
            Else
                System.IO.File.Delete(drv + avf)
                MsgBox("No Virus found")
            End If
            ' This is reached once for each drive on which the file existed.
            MsgBox("Virus removed", MsgBoxStyle.Information, "File Removed")
        Next
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only an empty tree produces a message; a non-empty one shows nothing.
        If tv.Nodes.Count = 0 Then
            MsgBox("No virus Found", MsgBoxStyle.Information, "Clean")
        End If
    End Sub
    Private Sub tv_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tv.MouseClick
        ' The menu is shown first and then moved to the cursor's screen position.
        ContextMenuStrip1.Show()
        ContextMenuStrip1.Left = MousePosition.X
        ContextMenuStrip1.Top = MousePosition.Y
    End Sub
    Private Sub RemoveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveToolStripMenuItem.Click
        If tv.SelectedNode Is Nothing Then
            Exit Sub
        End If
        ' The node text is appended right after "file" with no space between them.
        Dim result As MsgBoxResult = MsgBox("Do you really Want to delete this file" & tv.SelectedNode.Text, MsgBoxStyle.YesNo, "Remove")
        Select Case result
            Case MsgBoxResult.Yes

                ' Existence is checked at confirmation time, since the file may have gone after
                ' the scan.
                If IO.File.Exists(tv.SelectedNode.Text) Then
                    ' This is an exact match, so a file marked only Archive takes the Else branch
                    ' and is reset to Normal before deletion.
                    If System.IO.File.GetAttributes(tv.SelectedNode.Text) = System.IO.FileAttributes.Normal Then
                        System.IO.File.Delete(tv.SelectedNode.Text)
                        tv.SelectedNode.Remove()
                        MsgBox("File Deleted")
                        tv.Nodes.Clear()
                        For Each drv In drvs
                            sdrv.scnDr_exe(drv)
                            sdrv.scnDr_com(drv)
                            sdrv.scnDr_bat(drv)
                            sdrv.scnDr_cmd(drv)
                            sdrv.scnDr_vbs(drv)
                            sdrv.scnDr_inf(drv)
                        Next
                    Else
                        System.IO.File.SetAttributes(tv.SelectedNode.Text, System.IO.FileAttributes.Normal) 'changing the file property to normal
                        System.IO.File.Delete(tv.SelectedNode.Text) 'Deleting the file after changing the property
                        tv.SelectedNode.Remove() 'removing the file from the treeview
                        MsgBox("file delete")
                        tv.Nodes.Clear() 'clearing the treeview for scanning it again so that the cleared contents will not display on screen to confirm the file deletion.
                        For Each drv In drvs
                            sdrv.scnDr_exe(drv)
                            sdrv.scnDr_com(drv)
                            sdrv.scnDr_bat(drv)
                            sdrv.scnDr_cmd(drv)
                            sdrv.scnDr_vbs(drv)
                            sdrv.scnDr_inf(drv)
                        Next
                    End If
                Else
                    MsgBox("File Not found")
                End If
        End Select
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        Try
            ' With no node selected, reading SelectedNode.Text throws, and the Catch shows this
            ' same message.
            System.IO.File.SetAttributes(tv.SelectedNode.Text, System.IO.FileAttributes.Normal)
            WebBrowser1.Refresh()
            tv.Nodes.Clear()
            ' The rescan runs only when SetAttributes succeeded; a failure inside a scan also ends
            ' in the Catch message.
            For Each drv In drvs
                sdrv.scnDr_exe(drv)
                sdrv.scnDr_com(drv)
                sdrv.scnDr_bat(drv)
                sdrv.scnDr_cmd(drv)
                sdrv.scnDr_vbs(drv)
                sdrv.scnDr_inf(drv)
            Next
        Catch ex As Exception
            MsgBox("unable to set attribute to Normal")
        End Try

    End Sub

    Private Sub OpenFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFileToolStripMenuItem.Click
        If tv.SelectedNode Is Nothing OrElse Not My.Computer.FileSystem.FileExists(tv.SelectedNode.Text) Then
            Exit Sub
        End If

        ' Attributes are reset before the preview, so a previewed file stays Normal afterwards.
        System.IO.File.SetAttributes(tv.SelectedNode.Text, System.IO.FileAttributes.Normal)
        WebBrowser1.Refresh()
        WebBrowser1.Navigate(tv.SelectedNode.Text)
    End Sub
    Private Sub ShowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Restores the window and swaps the tray items so that item 1 shows and item 0 hides.
        Me.Show()
        Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
        sys_tray_menu.Items(1).Visible = True
        sys_tray_menu.Items(0).Visible = False
        tv.Nodes.Clear()
        For Each drv In drvs
            sdrv.scnDr_exe(drv)
            sdrv.scnDr_com(drv)
            sdrv.scnDr_bat(drv)
            sdrv.scnDr_cmd(drv)
            sdrv.scnDr_vbs(drv)
            sdrv.scnDr_inf(drv)
        Next
    End Sub

    Private Sub sys_tray_menu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles sys_tray_menu.Opening
        ' When the window is hidden, nothing changes here, and the state set by the hide handler
        ' remains.
        If Me.Visible = True Then
            sys_tray_menu.Items(0).Visible = True
            sys_tray_menu.Items(1).Visible = False
        End If
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The taskbar entry is dropped and the window hidden, and then item 1 becomes the visible
        ' tray choice.
        Me.ShowInTaskbar = False
        Me.Hide()
        Me.WindowState = FormWindowState.Minimized
        sys_tray_menu.Items(0).Visible = False
        sys_tray_menu.Items(1).Visible = True
        tv.Nodes.Clear()
        For Each drv In drvs
            sdrv.scnDr_exe(drv)
            sdrv.scnDr_com(drv)
            sdrv.scnDr_bat(drv)
            sdrv.scnDr_cmd(drv)
            sdrv.scnDr_vbs(drv)
            sdrv.scnDr_inf(drv)
        Next
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dispose()
    End Sub

    Private Sub dtv_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles dtv.AfterSelect
        If e.Node.IsSelected Then
            ' The node index selects the root from drvs, relying on both lists sharing one order;
            ' an index past drvs.Count throws ArgumentOutOfRangeException.
            WebBrowser1.Navigate(drvs(e.Node.Index))
        End If
    End Sub

    Private Sub MarkFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkFilesToolStripMenuItem.Click
        ' Only turns on check boxes; no handler here reads the checked state.
        tv.CheckBoxes = True
    End Sub

    Private Sub tmr1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr1.Tick
        dateTimeToolStrip.Text = Date.Now.ToShortDateString & " - " & Date.Now.ToShortTimeString
    End Sub

    Private Sub progressTmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles progressTmr.Tick
        ' Adds 5 per node on each tick, so 4 nodes add 20 per tick; Increment stops at the bar's
        ' Maximum.
        progressToolStrip.Increment(tv.Nodes.Count * 5)
    End Sub

    Private Sub FileInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileInfoToolStripMenuItem.Click
        If tv.SelectedNode Is Nothing Then
            Exit Sub
        End If
        ' A window still open for another file is closed, so that Load fills a new one.
        fileInfo.Dispose()
        fileInfo.Show()
        ' Set after Show, with Activate, so the info window comes to the front.
        fileInfo.TopLevel = True
        fileInfo.Activate()
    End Sub

    Private Sub frmani_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmani.Tick

    End Sub

    Private Sub frmani1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frmani1.Tick

    End Sub

    Private Sub dtv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtv.Click
        ' Only a width of exactly 245 starts frmani at 24 ms; any other width starts frmani1 at 12
        ' ms. The tick handlers are empty, so the click only switches which timer runs.
        If Me.Width = 245 Then
            frmani1.Stop()
            frmani.Start()
            frmani.Interval = 24
        Else
            frmani.Stop()
            frmani1.Start()
            frmani1.Interval = 12
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub
End Class
