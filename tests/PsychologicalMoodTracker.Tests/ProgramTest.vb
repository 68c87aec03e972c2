Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports PsychologicalMoodTracker.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Gives each test its own data folder, closes the message boxes the program shows (keeping their
''' text), and drops the forms' default instances afterwards.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    ''' <summary>
    ''' A fresh random folder per test instance, so each test starts without a database file.
    ''' </summary>
    Protected ReadOnly DataDirectory As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly Messages As New List(Of String)
    ''' <summary>
    ''' A Windows Forms timer, whose Tick is raised by the message loop a modal message box runs, so
    ''' boxes get closed and the program's call returns.
    ''' </summary>
    Private WithEvents dialogCloser As New Timer() With {.Interval = 50}

    Protected Sub New()
        Directory.CreateDirectory(DataDirectory)
        AppDomain.CurrentDomain.SetData("DataDirectory", DataDirectory)
        dialogCloser.Start()
    End Sub

    Friend ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Private Sub dialogCloser_Tick(sender As Object, e As EventArgs) Handles dialogCloser.Tick
        ' Message boxes are found by their type name and their text is read from a non-public
        ' field. The list is copied before closing so that OpenForms is not changed while it is
        ' enumerated.
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
            Messages.Add(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog))
            dialog.Close()
        Next
    End Sub

    ''' <summary>Runs SQL on the database that the program's OleDb stand-in makes, and returns the rows.</summary>
    Protected Function Query(sql As String, ParamArray values As Object()) As List(Of Object())
        If Not File.Exists(Path.Combine(DataDirectory, "PsychologicalStateTracker.mdb")) Then
            Call New PsychologicalStateTrackerDataSetTableAdapters.tblNotesTableAdapter().Fill(New PsychologicalStateTrackerDataSet.tblNotesDataTable())
        End If
        Dim rows As New List(Of Object())
        Using conn As New SqliteConnection("Data Source=" & Path.Combine(DataDirectory, "PsychologicalStateTracker.mdb")), cmd As New SqliteCommand(sql, conn)
            conn.Open()
            For Each value In values
                ' Unnamed parameters bind to the ? marks in the order the values are given.
                cmd.Parameters.AddWithValue(Nothing, value)
            Next
            Using reader = cmd.ExecuteReader()
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    rows.Add(row)
                End While
            End Using
        End Using
        Return rows
    End Function

    ''' <summary>Starts the program as its users do, runs the action once it is up, then closes what is left open.</summary>
    Protected Sub RunProgram(ByVal whileRunning As Action)
        Dim failure As Exception = Nothing
        Dim tick As New Timer() With {.Interval = 200}
        ' The timer is stopped at once so the action runs a single time. Its exception is kept and
        ' rethrown after the entry point returns, which closing every open form lets it do.
        AddHandler tick.Tick, Sub()
                                  tick.Stop()
                                  Try
                                      whileRunning()
                                  Catch ex As Exception
                                      failure = ex
                                  End Try
                                  For Each openForm In Application.OpenForms.Cast(Of Form)().ToList()
                                      openForm.Close()
                                  Next
                              End Sub
        tick.Start()
        GetType(PsychologicalMoodTracker.frmMain).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        If failure IsNot Nothing Then Throw failure
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogCloser.Dispose()
        ' Setting each default form to Nothing disposes it, so the next test's Forms hands out new
        ' instances.
        For Each defaultInstance In GetType(MyProject.MyForms).GetProperties()
            defaultInstance.SetValue(Forms, Nothing)
        Next
        Directory.Delete(DataDirectory, True)
    End Sub
End Class
