Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Raises a control's own events, and changes the test database with the mariadb client.
''' </summary>
Module Ui
    Sub Raise(ByVal target As Control, ByVal handler As String, ByVal e As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    Sub Sql(ByVal statement As String)
        Dim p = Process.Start(New ProcessStartInfo("mariadb", "telrovex_exe -e """ & statement & """") With {.UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    ''' <summary>
    ''' Runs the body with a table or an account renamed away, then puts it back.
    ''' </summary>
    Private Sub Renamed(ByVal kind As String, ByVal name As String, ByVal away As String, ByVal body As Action)
        Sql("RENAME " & kind & " " & name & " TO " & away)
        Try
            body()
        Finally
            Sql("RENAME " & kind & " " & away & " TO " & name)
        End Try
    End Sub

    Sub WithoutTable(ByVal table As String, ByVal body As Action)
        Renamed("TABLE", table, table & "_off", body)
    End Sub

    ''' <summary>
    ''' With the account renamed away, a new connection fails; pooled ones are dropped first.
    ''' </summary>
    Sub WithoutAccount(ByVal account As String, ByVal body As Action)
        Renamed("USER", "'" & account & "'@'%'", "'" & account & "_off'@'%'", Sub()
                                                                                   MySql.Data.MySqlClient.MySqlConnection.ClearAllPools()
                                                                                   body()
                                                                               End Sub)
    End Sub

    Function FreshStart() As form_start
        MyProject.Forms.form_start = Nothing
        MyProject.Forms.form_start.Show()
        Return MyProject.Forms.form_start
    End Function
End Module
