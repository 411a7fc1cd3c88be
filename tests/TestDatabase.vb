Imports System.IO
Imports VistaDB.Provider

' The tests share |DataDirectory|, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Gives each test its own copy of the shipped database, holding three fill-ups.</summary>
Friend Module TestDatabase
    Friend Sub UseCopy()
        ' A random folder under the temp path gives each test its own file, so one test's writes
        ' never reach another's.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "CarFuel.db"), Path.Combine(folder, "CarFuel.db"))
        ' Setting DataDirectory makes every connection string that starts with |DataDirectory|
        ' open this copy.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        ' The seed rows take fixed ids 1 to 3, which the tests' id and count checks depend on; row
        ' 3 leaves its stop miles and operator NULL.
        Scalar("INSERT INTO CarFuel_tot (id, Dates, brand_model, Miles_Start, Miles_Stop, Gallons_FillUp, FillUp_Full, Operator) VALUES " &
               "(1, '2026-01-05 00:00:00', 'Ford Focus', 1000, 1300, 10.5, 1, 'Ann'), " &
               "(2, '2026-01-09 00:00:00', 'Honda Civic', 500, 820, 9.25, 0, 'Bob'), " &
               "(3, '2026-01-20 00:00:00', 'Ford Focus', 1300, NULL, 11, 1, NULL)")
    End Sub

    Friend Function Scalar(sql As String) As Object
        ' Each call opens its own connection from the app's connection string, so it reads only
        ' what has been saved to the file, not rows still in memory.
        Using connection As New VistaDBConnection(Global.My.MySettings.Default.CarFuelConnectionString)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = sql
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
