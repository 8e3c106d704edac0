Imports Microsoft.Win32

''' <summary>
''' USB write protector. Windows applies the DWORD WriteProtect (1 on, 0 off) under
''' StorageDevicePolicies to removable storage.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Path under HKEY_LOCAL_MACHINE: setProtection opens it through Registry.LocalMachine, while
    ''' showState prefixes the hive name because Registry.GetValue takes a full key name.
    ''' </summary>
    Private Const policyKey As String = "SYSTEM\CurrentControlSet\Control\StorageDevicePolicies"

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showState()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        setProtection(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        setProtection(0)
    End Sub

    Private Sub setProtection(ByVal value As Integer)
        ' Writing under HKEY_LOCAL_MACHINE needs administrator rights.
        Try
            ' CreateSubKey opens the key writable and creates it when absent, so the first call
            ' also works on a machine that lacks the key.
            Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(policyKey)
                key.SetValue("WriteProtect", value, RegistryValueKind.DWord)
            End Using
        Catch ex As Exception
            MsgBox("Unable to change the write protection. Please run this application as administrator", MsgBoxStyle.Critical, "Error")
        End Try
        ' Runs on success and failure alike, so the label shows what the registry holds rather
        ' than what was requested.
        showState()
    End Sub

    Private Sub showState()
        ' Only a stored 1 reads as ON; a missing value gives the default 0, and any other number
        ' also shows OFF.
        If Registry.GetValue("HKEY_LOCAL_MACHINE\" & policyKey, "WriteProtect", 0) = 1 Then
            Label1.Text = "USB write protection is ON"
        Else
            Label1.Text = "USB write protection is OFF"
        End If
    End Sub
End Class
