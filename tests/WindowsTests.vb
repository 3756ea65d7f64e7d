''' <summary>Rapport (Form3) and Användare (Form5), opened from Registrera.</summary>
Public Class WindowsTests
    Inherits Register

    <Fact>
    Public Sub RapportListsTheRegister()
        Seed("2026-12-01", "första")
        Seed("2026-12-02", "andra")

        Window.Button4.PerformClick()

        Dim report As DataTable = CType(Opened(Of Form3).DataGrid1.DataSource, DataTable)
        ' The expected array is ordered, so this also requires the report to list rows in the
        ' order they were seeded.
        Assert.Equal({"första", "andra"}, report.Rows.Cast(Of DataRow).Select(Function(row) row("Kommentar1")))
    End Sub

    <Fact>
    Public Sub AnvandareSavesAUserThatHamtaReadsBack()
        Window.Button6.PerformClick()
        Dim users As Form5 = Opened(Of Form5)()
        ' The first column is left as Nothing, and only the second column gets the name.
        users.DataTable1.Rows.Add(Nothing, "Anna")
        ClickAndClose(users.Button2)
        users.Dispose()

        Assert.Equal("Anna", Query("Odal.mdb", "SELECT Namn FROM Användare").Rows(0)(0))
        ' A new Form5 is used so the final check does not rely on the disposed form's DataTable1.
        Dim again As New Form5
        again.Show()
        again.Button1.PerformClick()
        Assert.Equal("Anna", again.DataTable1.Rows(0)("Namn"))
    End Sub

End Class
