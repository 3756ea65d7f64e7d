<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A temporary working folder that holds the register at c:/program/exempelbolaget/Odal/Odal.mdb,
''' made from src/Odal.sql, as the README's start has it.
''' </summary>
Public MustInherit Class Register
    Implements IDisposable

    Protected Const Folder As String = "c:/program/exempelbolaget/Odal/"
    Private ReadOnly Before As String = IO.Directory.GetCurrentDirectory()
    Private ReadOnly Work As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    ' Registrera as the program starts it, on that folder's register.
    Protected ReadOnly Window As Form1

    Protected Sub New()
        Dim script As String = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Odal.sql"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Work, Folder))
        IO.Directory.SetCurrentDirectory(Work)
        Execute("Odal.mdb", script)
        Window = New Form1
        Window.Show()
    End Sub

    ' Runs SQL on a file in the register's folder, with the values as parameters.
    Protected Sub Execute(file As String, sql As String, ParamArray values() As Object)
        Using connection As New SqliteConnection("Data Source=" & Folder & file), command As New SqliteCommand(sql, connection)
            For Each value As Object In values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub

    Protected Function Query(file As String, sql As String) As DataTable
        Dim table As New DataTable
        Using adapter As New SqliteDataAdapter(sql, "Data Source=" & Folder & file & ";FailIfMissing=True")
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Protected Sub Seed(arrival As String, comment As String)
        Execute("Odal.mdb", "INSERT INTO Odal(Ankomstdatum, Kod1, Kommentar1) VALUES (?, 1, ?)", arrival, comment)
    End Sub

    ' Clicks the button and closes the message box that the click opens, as a user would.
    Protected Shared Sub ClickAndClose(button As Button)
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If open.GetType().Name = "MessageBoxForm" Then open.Close()
                                    Next
                                End Sub
        closer.Start()
        Try
            button.PerformClick()
        Finally
            closer.Dispose()
        End Try
    End Sub

    ' The window that a click opened.
    Protected Shared Function Opened(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToArray()
            open.Dispose()
        Next
        IO.Directory.SetCurrentDirectory(Before)
        IO.Directory.Delete(Work, True)
    End Sub

End Class
