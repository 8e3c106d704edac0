Imports Microsoft.Win32
Imports USBReader.My

Public Class LauncherTests

    <Fact>
    Public Sub StartCommandOpensTheLauncherAndItStaysUp()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "USBReader.exe")
        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                ' Runs the built program as a separate process under mono; if it is still running
                ' after six seconds, the launcher stayed up rather than exiting.
                Assert.False(program.WaitForExit(6000))
                ' xwininfo prints the X display's window tree, in which the launcher's title must
                ' appear as a window name.
                Using windows As Process = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Assert.Contains("""DORTENOR Secure USB"":", windows.StandardOutput.ReadToEnd())
                End Using
            Finally
                ' Kills the program whether or not the asserts passed, so no process outlives the
                ' test.
                program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub UsbAntivirusWithNoDriveAsksAndIgnoreKeepsTheWindowOpen()
        ' No removable drive is present, so the launcher's Button2 meets the no-drive box,
        ' answered here with Ignore.
        Environment.SetEnvironmentVariable("USB_DRIVES", Nothing)
        Ui.Run(Sub()
                   MyProject.Forms.Form3.Show()
                   Dim texts = Ui.Answering(Sub() MyProject.Forms.Form3.Button2.PerformClick(), DialogResult.Ignore)
                   ' Assert.Single also fails if Ignore led to a second box.
                   Assert.StartsWith("Error Occured! No Removal Drive is Found,", Assert.Single(texts))
                   Dim antivirus = MyProject.Forms.Form1
                   ' Ignore keeps the antivirus window open but empty, with no drive nodes and no
                   ' file nodes.
                   Assert.True(antivirus.Visible)
                   Assert.Empty(antivirus.dtv.Nodes)
                   Assert.Empty(antivirus.tv.Nodes)
               End Sub)
    End Sub

    <Fact>
    Public Sub WriteProtectorTurnsProtectionOnThenOff()
        ' Full key name with the hive included, as Registry.GetValue needs.
        Const policy As String = "HKEY_LOCAL_MACHINE\SYSTEM\CurrentControlSet\Control\StorageDevicePolicies"
        Ui.Run(Sub()
                   MyProject.Forms.Form3.Show()
                   ' Button1 opens the write protector, Form2, whose Button1 then writes 1 and
                   ' whose Button2 writes 0.
                   MyProject.Forms.Form3.Button1.PerformClick()
                   Dim protector = MyProject.Forms.Form2
                   Assert.True(protector.Visible)
                   protector.Button1.PerformClick()
                   ' Read straight from the registry, so the check covers the stored DWORD and not
                   ' only the label.
                   Assert.Equal(1, Registry.GetValue(policy, "WriteProtect", Nothing))
                   Assert.Equal("USB write protection is ON", protector.Label1.Text)
                   protector.Button2.PerformClick()
                   Assert.Equal(0, Registry.GetValue(policy, "WriteProtect", Nothing))
                   Assert.Equal("USB write protection is OFF", protector.Label1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutFromButtonAndTrayShowsTheProgramInfoAndOkCloses()
        Ui.Run(Sub()
                   Dim launcher = MyProject.Forms.Form3
                   launcher.Show()
                   ' Both the launcher's About button and its tray item must open the dialog; OK
                   ' disposes it each time, so the second pass gets a new default instance.
                   For Each opener As Action In {Sub() launcher.Button3.PerformClick(), Sub() launcher.AboutToolStripMenuItem.PerformClick()}
                       opener()
                       Dim about = MyProject.Forms.AboutBox1
                       Assert.True(about.Visible)
                       ' The expected values come from the assembly that holds Form3, which is the
                       ' program, not the test assembly.
                       Dim info = New ApplicationServices.AssemblyInfo(GetType(Form3).Assembly)
                       Assert.Equal(info.Title, about.LabelTitle.Text)
                       Assert.Equal("Version " & info.Version.ToString, about.LabelVersion.Text)
                       Assert.Equal(info.Copyright, about.LabelCopyright.Text)
                       Assert.Equal(info.CompanyName, about.LabelCompanyName.Text)
                       Assert.Equal(info.Description, about.LabelDescription.Text)
                       about.OKButton.PerformClick()
                       Assert.True(about.IsDisposed)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TrayHideHidesTheLauncherAndShowBringsItBack()
        Ui.Run(Sub()
                   Dim launcher = MyProject.Forms.Form3
                   launcher.Show()
                   ' The tray's Hide item makes the launcher invisible, and its Show item makes it
                   ' visible again.
                   launcher.HideToolStripMenuItem.PerformClick()
                   Assert.False(launcher.Visible)
                   launcher.ShowToolStripMenuItem.PerformClick()
                   Assert.True(launcher.Visible)
               End Sub)
    End Sub

End Class
