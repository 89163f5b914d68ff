<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program's settings at the database that .ci/run loads (the values of App.config,
''' which the test host does not read), before GlobalFunction first reads them.
''' </summary>
Module Db
    Private settingsSet As Boolean

    Sub Ready()
        If settingsSet Then Return
        With RalteTro.My.MySettings.Default
            .Server = "127.0.0.1"
            .Database = If(Environment.GetEnvironmentVariable("RALTETRO_DB"), "raltetrodb")
            .user = "raltetro"
            .password = "raltetro"
            .printerbesar = "PDF"
            .printerkecil = "PDF"
            .printerbarcode = "PDF"
        End With
        settingsSet = True
    End Sub

    Function Scalar(sql As String) As Object
        Return MySqlHelper.ExecuteScalar(varConString, sql)
    End Function

    Sub Exec(sql As String)
        MySqlHelper.ExecuteNonQuery(varConString, sql)
    End Sub
End Module
''' <summary>
''' Base of the tests that reach the database. Mono runs GlobalFunction's initializer when it compiles
''' a method that uses it, so the settings are set here, before any test method is compiled.
''' </summary>
Public MustInherit Class DbTest
    Sub New()
        Db.Ready()
        ' The program's classes keep their connections open; one test process opens more of them
        ' than a pool holds, so each test starts on a fresh pool.
        MySqlConnection.ClearAllPools()
        ' The program prints through the Temp folder beside itself, which is the test host's folder here.
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Temp"))
    End Sub
End Class
