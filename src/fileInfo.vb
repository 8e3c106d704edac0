''' <summary>
''' On load, this form hides five file-type icon controls, then calls showFileName on the filInfo
''' instance it creates in a field; its close button disposes the form.
''' </summary>
Public Class fileInfo

    Private finfo As New filInfo

    Private Sub fil_info_but_close_Click(sender As System.Object, e As System.EventArgs) Handles fil_info_but_close.Click
        ' Dispose closes the form and frees its handle, so this instance cannot be shown again and
        ' needs to be created anew.
        Me.Dispose()
    End Sub

    Private Sub fileInfo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        tab1_file_icon_inf.Visible = False
        tab1_file_icon_com.Visible = False
        tab1_file_icon_cmd.Visible = False
        tab1_file_icon_exe.Visible = False
        tab1_file_icon_vbs.Visible = False
        finfo.showFileName()
    End Sub

    Private Sub tab1_file_icon_vbs_Click(sender As System.Object, e As System.EventArgs) Handles tab1_file_icon_vbs.Click

    End Sub
End Class
