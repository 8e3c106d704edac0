Imports USBReader.My

''' <summary>
''' Sticks serve as the removable drives, and each step that shows a message box runs inside
''' Ui.Answering so the box gets a reply.
''' </summary>
Public Class AntivirusTests

    ''' <summary>Opens the antivirus window from the launcher, as the program does.</summary>
    Private Shared Function OpenAntivirus() As Form1
        MyProject.Forms.Form3.Show()
        MyProject.Forms.Form3.Button2.PerformClick()
        ' Read after the click, so this is the default Form1 instance that the launcher's button
        ' is expected to have shown.
        Return MyProject.Forms.Form1
    End Function

    ''' <summary>Plugs in a second stick after usb.</summary>
    Private Shared Function SecondStick(ByVal usb As Stick) As Stick
        Dim other As New Stick()
        ' The new Stick's constructor set USB_DRIVES to its own root alone; this puts back both
        ' roots, joined by Path.PathSeparator, with usb listed before other.
        Environment.SetEnvironmentVariable("USB_DRIVES", usb.Root & Path.PathSeparator & other.Root)
        Return other
    End Function

    Private Shared Function Listed(ByVal antivirus As Form1) As String()
        ' Only the top-level node texts, in tree order, which the tests take as the list of
        ' flagged files.
        Return antivirus.tv.Nodes.Cast(Of TreeNode)().Select(Function(node) node.Text).ToArray()
    End Function

    Private Shared Sub SelectFile(ByVal antivirus As Form1, ByVal file As String)
        ' Single throws unless exactly one node has this text, so selecting a file that is not
        ' listed fails the test.
        antivirus.tv.SelectedNode = antivirus.tv.Nodes.Cast(Of TreeNode)().Single(Function(node) node.Text = file)
    End Sub

    <Fact>
    Public Sub OpenReloadAndRefreshListTheDriveAndItsHiddenSystemOrReadOnlyPrograms()
        Dim usb As New Stick()
        ' The flagged files in the exact order asserted: hidden (leading dot) programs, read-only
        ' programs and the read-only .inf, with .x.exe and sub/y.vbs coming from the Stick
        ' constructor.
        Dim expected As String() = {
            Path.Combine(usb.Root, ".x.exe"), usb.Add(".a.com"), usb.Add(".b.bat"), usb.Add("sub/c.cmd", writable:=False),
            Path.Combine(usb.Root, "sub/y.vbs"), usb.Add("d.inf", writable:=False)}
        ' Hidden but not a program, so it must stay out; f.vbs is a program but neither hidden nor
        ' read-only, and it stays out too.
        usb.Add(".e.txt")
        usb.Add("f.vbs")
        Dim other = SecondStick(usb)
        ' The second stick adds only its constructor's .x.exe and sub/y.vbs, after every entry
        ' from the first stick.
        expected = expected.Concat({Path.Combine(other.Root, ".x.exe"), Path.Combine(other.Root, "sub/y.vbs")}).ToArray()
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   ' No reload, the tray Reload item and the Refresh item must each leave
                   ' identical lists, so a reload replaces the nodes rather than adding to them.
                   For Each reload As Action In {Sub() Exit Sub,
                                                 Sub()
                                                     ' The tray menu is shown before its item is clicked
                                                     ' and closed afterwards, so no menu stays open into
                                                     ' the next pass.
                                                     antivirus.sys_tray_menu.Show(antivirus, Drawing.Point.Empty)
                                                     antivirus.ReloadStripMenuItem5.PerformClick()
                                                     antivirus.sys_tray_menu.Close()
                                                 End Sub,
                                                 Sub() antivirus.RefreshToolStripMenuItem.PerformClick()}
                       reload()
                       ' A drive node reads "( Removable ) ==> " plus the drive name ending in
                       ' "/"; for example, the root /tmp/abc becomes "( Removable ) ==>
                       ' /tmp/abc/".
                       Assert.Equal({"( Removable ) ==> " & usb.Root & "/", "( Removable ) ==> " & other.Root & "/"}, antivirus.dtv.Nodes.Cast(Of TreeNode)().Select(Function(node) node.Text))
                       Assert.Equal(expected, Listed(antivirus))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenFileResetsTheSelectedFilesAttributes()
        Dim usb As New Stick()
        Dim file As String = Path.Combine(usb.Root, "sub/y.vbs")
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   ' The first click has nothing selected and must show no box, since it is not
                   ' answered; the second acts on the read-only sub/y.vbs.
                   antivirus.OpenFileToolStripMenuItem.PerformClick()
                   SelectFile(antivirus, file)
                   antivirus.OpenFileToolStripMenuItem.PerformClick()
                   Assert.Equal(FileAttributes.Normal, IO.File.GetAttributes(file))
               End Sub)
    End Sub

    <Fact>
    Public Sub NoDriveAbortClosesTheWindowAndRetryAsksAgain()
        ' Clearing the variable leaves only fixed drives, so no removable drive is found.
        Environment.SetEnvironmentVariable("USB_DRIVES", Nothing)
        Ui.Run(Sub()
                   ' Retry makes the program look again and show a second no-drive box, which
                   ' Ignore dismisses, so two texts come back.
                   Assert.Equal(2, Ui.Answering(Sub() OpenAntivirus(), DialogResult.Retry, DialogResult.Ignore).Count)
                   Dim antivirus = MyProject.Forms.Form1
                   ' Abort on the box that a reload shows disposes the antivirus window.
                   Ui.Answering(Sub() antivirus.ReloadStripMenuItem5.PerformClick(), DialogResult.Abort)
                   Assert.True(antivirus.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteVirusesRemovesAutorunInfEvenReadOnly()
        Dim usb As New Stick()
        ' Read-only on the first stick, while the second stick keeps the writable autorun.inf from
        ' its constructor, so deletion is checked for both attribute cases.
        Dim autorun As String = usb.Add("autorun.inf", writable:=False)
        Dim other = SecondStick(usb)
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   ' One box per drive: the first run removes both files and the second run finds
                   ' nothing on either drive.
                   Assert.Equal({"Virus removed", "Virus removed"}, Ui.Answering(Sub() antivirus.Button1.PerformClick()))
                   Assert.False(IO.File.Exists(autorun))
                   Assert.False(IO.File.Exists(Path.Combine(other.Root, "autorun.inf")))
                   Assert.Equal({"No Virus found", "No Virus found"}, Ui.Answering(Sub() antivirus.Button1.PerformClick()))
               End Sub)
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheSelectedFileAfterYesAndRescans()
        Dim usb As New Stick()
        Dim hidden As String = Path.Combine(usb.Root, ".x.exe")
        Dim readOnlyFile As String = Path.Combine(usb.Root, "sub/y.vbs")
        Dim madeWritable As String = usb.Add("w.cmd", writable:=False)
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   Dim remove As Action = Sub() antivirus.RemoveToolStripMenuItem.PerformClick()
                   ' With no file selected, Remove shows no box at all.
                   Assert.Empty(Ui.Answering(remove))
                   SelectFile(antivirus, readOnlyFile)
                   Ui.Answering(remove, DialogResult.No)
                   Assert.True(IO.File.Exists(readOnlyFile))
                   ' Yes deletes even the read-only file, the last box reads "file delete", and
                   ' the rescan drops the file from the list.
                   Assert.Equal("file delete", Ui.Answering(remove, DialogResult.Yes).Last())
                   Assert.False(IO.File.Exists(readOnlyFile))
                   Assert.DoesNotContain(readOnlyFile, Listed(antivirus))

                   ' The file was read-only when the list was built, so it is listed; made
                   ' writable afterwards, its deletion reports "File Deleted" instead.
                   IO.File.SetAttributes(madeWritable, FileAttributes.Normal)
                   SelectFile(antivirus, madeWritable)
                   Assert.Equal("File Deleted", Ui.Answering(remove, DialogResult.Yes).Last())
                   Assert.Equal({hidden}, Listed(antivirus))

                   ' Deleted while still listed, so Remove finds no file and reports that.
                   IO.File.Delete(hidden)
                   SelectFile(antivirus, hidden)
                   Assert.Equal("File Not found", Ui.Answering(remove, DialogResult.Yes).Last())
               End Sub)
    End Sub

    <Fact>
    Public Sub SetAttributeNormalMakesTheFileWritableAndRescans()
        Dim usb As New Stick()
        Dim file As String = Path.Combine(usb.Root, "sub/y.vbs")
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   Dim normal As Action = Sub() antivirus.NormalToolStripMenuItem.PerformClick()
                   ' Without a selection, the item reports its failure in a box.
                   Assert.Equal({"unable to set attribute to Normal"}, Ui.Answering(normal))
                   SelectFile(antivirus, file)
                   ' Called directly because this path shows no box; the rescan then drops y.vbs
                   ' and leaves only .x.exe.
                   normal()
                   Assert.Equal(FileAttributes.Normal, IO.File.GetAttributes(file))
                   Assert.Equal({Path.Combine(usb.Root, ".x.exe")}, Listed(antivirus))
               End Sub)
    End Sub

    <Fact>
    Public Sub FileInformationShowsTheSelectedFileAndCloseDisposesIt()
        Dim usb As New Stick()
        ' 2048 bytes, shown as 2048 / 1024 = "2 KB"; the file is read-only so that it is listed.
        Dim file As String = usb.Add("w.exe", writable:=False, size:=2048)
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   antivirus.FileInfoToolStripMenuItem.PerformClick()
                   ' With no selection, the information window stays hidden.
                   Assert.False(MyProject.Forms.fileInfo.Visible)
                   SelectFile(antivirus, file)
                   antivirus.FileInfoToolStripMenuItem.PerformClick()
                   Dim details = MyProject.Forms.fileInfo
                   Dim info As New IO.FileInfo(file)
                   Assert.True(details.Visible)
                   Assert.Equal(file, details.Text)
                   Assert.Equal("w.exe", details.tab1_filname.Text)
                   Assert.Equal("Application File(.exe) ", details.tab1_file_type.Text)
                   Assert.True(details.tab1_file_icon_exe.Visible)
                   Assert.False(details.tab1_file_icon_vbs.Visible)
                   Assert.Equal("2 KB", details.tab1_fil_size.Text)
                   Assert.Equal(info.CreationTime.ToString, details.tab1_fil_created.Text)
                   Assert.Equal(info.LastWriteTime.ToString, details.tab1_fil_modified.Text)
                   Assert.Equal(info.LastAccessTime.ToString, details.tab1_fil_accessed.Text)
                   Assert.Equal("ReadOnly", details.tab_filattrib.Text)
                   Dim other As String = Path.Combine(usb.Root, "sub/y.vbs")
                   SelectFile(antivirus, other)
                   antivirus.FileInfoToolStripMenuItem.PerformClick()
                   ' The default instance is read again after the second click, and its title must
                   ' now name the other file.
                   details = MyProject.Forms.fileInfo
                   Assert.Equal(other, details.Text)
                   details.fil_info_but_close.PerformClick()
                   Assert.True(details.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub MarkFilesShowsCheckBoxes()
        ' A stick is made so that opening the window finds a drive and shows no box that would
        ' block the unanswered call.
        Dim usb As New Stick()
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   antivirus.MarkFilesToolStripMenuItem.PerformClick()
                   Assert.True(antivirus.tv.CheckBoxes)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheAntivirusWindowAndTheLauncherStays()
        Dim usb As New Stick()
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   antivirus.ExitToolStripMenuItem.PerformClick()
                   ' Exit disposes only the antivirus window; the launcher that opened it stays
                   ' visible.
                   Assert.True(antivirus.IsDisposed)
                   Assert.True(MyProject.Forms.Form3.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub StatusBarShowsTheDateAndTimeAndTheProgressAdvances()
        Dim usb As New Stick()
        Ui.Run(Sub()
                   Dim antivirus = OpenAntivirus()
                   Dim now As String = Date.Now.ToShortDateString & " - " & Date.Now.ToShortTimeString
                   ' PumpUntil lets the window's timed updates run for up to five seconds, until
                   ' the text matches and the progress bar has moved past zero.
                   Assert.True(Ui.PumpUntil(Function() antivirus.dateTimeToolStrip.Text = now AndAlso antivirus.progressToolStrip.Value > 0))
               End Sub)
    End Sub

End Class
