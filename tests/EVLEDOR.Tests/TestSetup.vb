Imports System.IO

'Forms, default instances, globals and My.Settings are shared state: run the tests one after the other.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSetup
    ''' <summary>Settings back to their defaults; the shipped blank database (Data\reset.den) copied to a new folder,
    ''' and the program pointed at it.</summary>
    Public Function FreshDatabase() As String
        EVLEDOR.My.MySettings.Default.Reset()
        MessageBoxes.Watch?.Stop() ' the watcher answers only the boxes of the test that asked it
        Dim dir As String = Path.Combine(Path.GetTempPath(), "evledor-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim db As String = Path.Combine(dir, "data.mdb")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "reset.den"), db)
        EVLEDOR.My.MySettings.Default.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db
        Return db
    End Function
End Module

''' <summary>Answers the program's message boxes while a test runs (a MsgBox would block it) and keeps their texts.</summary>
Public Class MessageBoxes
    Public Shared ReadOnly Texts As New List(Of String)
    Private Shared Answer As DialogResult
    Friend Shared WithEvents Watch As Timer

    Public Shared Sub AnswerWith(ByVal result As DialogResult)
        Texts.Clear()
        Answer = result
        If Watch Is Nothing Then Watch = New Timer With {.Interval = 50}
        Watch.Start()
    End Sub

    Private Shared Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Watch.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Texts.Add(CStr(text.GetValue(f)))
                f.DialogResult = Answer
                Exit For
            End If
        Next
    End Sub
End Class
