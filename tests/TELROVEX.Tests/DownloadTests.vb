Imports System.IO

''' <summary>
''' Each test starts a real download through the new-version form into the temp folder, then checks
''' the status labels the form sets.
''' </summary>
Public Class DownloadTests
    ''' <summary>
    ''' Clicks DOWNLOAD NEW and answers the save dialog with its Save button once it is open.
    ''' </summary>
    Private Function Download(ByVal url As String, ByVal target As String) As form_new_version
        ' Setting the default instance to Nothing makes the next read of MyProject.Forms build a
        ' new form, so labels from an earlier test do not carry over.
        MyProject.Forms.form_new_version = Nothing
        Dim f = MyProject.Forms.form_new_version
        f.Show()
        f.url_file.Text = url
        f.save_file.FileName = target
        ' The timer is started before the click so that a dialog opened during the click can be
        ' answered from a tick; it takes the first open form other than f that has an AcceptButton
        ' and clicks that button.
        Dim answer As New Timer With {.Interval = 300}
        AddHandler answer.Tick, Sub()
                                    For Each dialog As Form In Application.OpenForms
                                        If dialog IsNot f AndAlso dialog.AcceptButton IsNot Nothing Then
                                            answer.Stop()
                                            dialog.AcceptButton.PerformClick()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        answer.Start()
        f.but_download.PerformClick()
        ' The timer is disposed only after PerformClick has returned.
        answer.Dispose()
        f.Hide()
        Return f
    End Function

    <Fact>
    Public Sub DownloadSavesServedFile()
        Dim target = Path.Combine(Path.GetTempPath(), "telrovex_setup.exe")
        File.Delete(target)
        Dim f = Download("http://ftp.downloads.example/setup.exe", target)
        Assert.Equal("DOWNLOAD WAS SUCESSFULL", f.txt_6.Text)
        ' The expected bytes are read from a path five folders above the test's working directory,
        ' so the check depends on where the runner starts.
        Assert.Equal(File.ReadAllBytes("../../../../../stubs/downloads/setup.exe"), File.ReadAllBytes(target))
    End Sub

    <Fact>
    Public Sub FailedDownloadShowsFatalError()
        ' A file that does not exist on the server is expected to leave a connection message and a
        ' fatal error instead of a success text.
        Dim f = Download("http://ftp.downloads.example/missing.exe", Path.Combine(Path.GetTempPath(), "telrovex_missing.exe"))
        Assert.Equal("No Connect Server", f.txt_5.Text)
        Assert.Equal("FATAL ERROR!", f.txt_6.Text)
    End Sub
End Class
