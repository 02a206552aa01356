''' <summary>
''' Starts the built program under mono from a fresh temporary folder that holds only the
''' executable, its config and the schema script. It then polls every 200 ms, for up to 60 seconds,
''' until the process exits or Trading_manager.db appears holding the "parameters sums" object. The
''' test passes only if the program is still running and the file exists, which shows that opening
''' the main window created the database from the script. The process is then killed.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartOpensTheMainWindowWhichMakesTheDatabase()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "betbanky-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        For Each name As String In {"BetBanky.exe", "BetBanky.exe.config", "Trading_manager.sql"}
            IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), IO.Path.Combine(folder, name))
        Next

        Using program As Process = Process.Start(New ProcessStartInfo("mono", """" & IO.Path.Combine(folder, "BetBanky.exe") & """") With {.UseShellExecute = False})
            Dim database As String = IO.Path.Combine(folder, "Trading_manager.db")
            Dim waited As Stopwatch = Stopwatch.StartNew()
            Do Until program.HasExited OrElse waited.Elapsed.TotalSeconds > 60 OrElse
                     (IO.File.Exists(database) AndAlso TestDatabase.Scalar(database, "SELECT COUNT(*) FROM sqlite_master WHERE name = 'parameters sums'").Equals(1L))
                Threading.Thread.Sleep(200)
            Loop
            Assert.False(program.HasExited)
            Assert.True(IO.File.Exists(database))
            program.Kill()
        End Using
    End Sub

End Class
