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
    ''' Runs the body with the table renamed away, then puts it back.
    ''' </summary>
    Sub WithoutTable(ByVal table As String, ByVal body As Action)
        Sql("RENAME TABLE " & table & " TO " & table & "_off")
        Try
            body()
        Finally
            Sql("RENAME TABLE " & table & "_off TO " & table)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the body with the database account renamed away, so that a new connection fails, then
    ''' puts it back.
    ''' </summary>
    Sub WithoutAccount(ByVal account As String, ByVal body As Action)
        Sql("RENAME USER '" & account & "'@'%' TO '" & account & "_off'@'%'")
        MySql.Data.MySqlClient.MySqlConnection.ClearAllPools()
        Try
            body()
        Finally
            Sql("RENAME USER '" & account & "_off'@'%' TO '" & account & "'@'%'")
        End Try
    End Sub

    Function FreshStart() As form_start
        MyProject.Forms.form_start = Nothing
        MyProject.Forms.form_start.Show()
        Return MyProject.Forms.form_start
    End Function
End Module
