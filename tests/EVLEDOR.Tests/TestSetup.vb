Imports System.IO

'Forms, default instances, globals and My.Settings are shared state: run the tests one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSetup
    ''' <summary>Copies the shipped blank database (Data\reset.den) to a new folder and points the program at it.</summary>
    Public Function FreshDatabase() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "evledor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim db As String = Path.Combine(dir, "data.mdb")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "reset.den"), db)
        EVLEDOR.My.MySettings.Default.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
        Return db
    End Function
End Module
