''' <summary>
''' Offers a newer installer for download: the download button asks where to save, fetches the file
''' at url_file's address to that path, then swaps the visible labels to report success or failure.
''' Closing this form ends the whole application.
''' </summary>
Public Class form_new_version

    Private Sub menu_telrovex_about_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_about.Click
        form_about.Show()
    End Sub

    Private Sub menu_telrovex_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_telrovex_exit.Click
        Me.Close()
    End Sub

    Private Sub but_download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_download.Click

        ' Any failure below, such as an unreachable address or a write error, jumps to er.
        On Error GoTo er

        Dim Webclient1 As New Net.WebClient

        With save_file
            ' The dialog opens in the running executable's folder.
            .InitialDirectory = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
            .Filter = "TELROVEX! Install|TELROVEX.exe"
            .FilterIndex = 1
            .RestoreDirectory = True
        End With

        ' Cancelling the dialog skips the download and leaves the form unchanged.
        If Me.save_file.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' DownloadFile blocks the form until the whole file is written.
            Webclient1.DownloadFile(url_file.Text, save_file.FileName)
            txt_1.Visible = False
            txt_2.Visible = False
            txt_3.Visible = False
            but_download.Visible = False
            txt_6.Visible = True
            txt_6.Text = "DOWNLOAD WAS SUCESSFULL"
        End If

        Exit Sub

' Hides the prompts and button so only the error messages remain.
er:
        txt_1.Visible = False
        txt_2.Visible = False
        txt_3.Visible = False
        txt_4.Visible = False
        but_download.Visible = False
        txt_5.Visible = True
        txt_5.Text = "No Connect Server"
        txt_6.Visible = True
        txt_6.Text = "FATAL ERROR!"

    End Sub

    Private Sub form_new_version_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Ends the whole program, not just this form.
        Application.Exit()
    End Sub
End Class
