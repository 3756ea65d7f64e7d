''' <summary>Registrera (Form1): Hämta, Sök and Spara on the register's file.</summary>
Public Class RegistreraTests
    Inherits Register

    Private ReadOnly Property Grid As DataTable
        Get
            ' The cast fails unless the grid's DataSource is a DataTable.
            Return CType(Window.DataGrid1.DataSource, DataTable)
        End Get
    End Property

    <Fact>
    Public Sub HamtaShowsEveryRow()
        Seed("2026-12-01", "första")
        Seed("2026-12-02", "andra")

        Window.Button1.PerformClick()

        Assert.Equal({"första", "andra"}, Grid.Rows.Cast(Of DataRow).Select(Function(row) row("Kommentar1")))
        ' Ankomstdatum comes back as a Date, though Seed passed it as text.
        Assert.Equal(#12/2/2026#, Grid.Rows(1)("Ankomstdatum"))
    End Sub

    <Fact>
    Public Sub SokShowsOnlyTheTypedDate()
        Seed("2026-12-01", "första")
        Seed("2026-12-02", "andra")
        Seed("2026-12-01", "tredje")
        Window.Button1.PerformClick()

        ' Only the rows seeded with this date stay, in seed order, so the 2026-12-02 row drops
        ' out.
        Window.TextBox1.Text = "2026-12-01"
        Window.Button2.PerformClick()

        Assert.Equal({"första", "tredje"}, Grid.Rows.Cast(Of DataRow).Select(Function(row) row("Kommentar1")))
    End Sub

    <Fact>
    Public Sub SokFailsOnTextThatIsNoDate()
        ' TextBox1 is untouched here, and Sök is expected to fail with the cast exception that
        ' text which is no date gives.
        Assert.Throws(Of InvalidCastException)(Sub() Window.Button2.PerformClick())
    End Sub

    <Fact>
    Public Sub SparaWritesNewChangedAndDeletedRows()
        Seed("2026-12-01", "ändras")
        Seed("2026-12-02", "tas bort")
        Window.Button1.PerformClick()

        Grid.Rows(0)("Kommentar1") = "ändrad"
        Grid.Rows(1).Delete()
        ' Values fill columns by position; the saved query below expects the third to be Kod1 and
        ' the seventh Kommentar1.
        Grid.Rows.Add(#12/3/2026#, Nothing, 5, Nothing, Nothing, Nothing, "ny")
        ClickAndClose(Window.Button3)

        ' Ordering by ID puts the kept row before the new one, and the deleted row must be gone.
        Dim saved As DataTable = Query("Odal.mdb", "SELECT Ankomstdatum || '|' || Kod1 || '|' || Kommentar1 FROM Odal ORDER BY ID")
        Assert.Equal({"2026-12-01|1|ändrad", "2026-12-03|5|ny"}, saved.Rows.Cast(Of DataRow).Select(Function(row) row(0)))
    End Sub

    <Fact>
    Public Sub SparaAgainChangesARowItSavedInAnEmptyRegister()
        ' No Hämta first: the row is added to an empty grid, so the second Spara must update this
        ' row and not insert another.
        Grid.Rows.Add(#12/3/2026#, Nothing, 5)
        ClickAndClose(Window.Button3)

        Grid.Rows(0)("Kod1") = 6
        ClickAndClose(Window.Button3)

        ' SQLite returns integers as Long, hence 6L; had the second Spara inserted a row, row 0
        ' would still hold 5.
        Assert.Equal(6L, Query("Odal.mdb", "SELECT Kod1 FROM Odal").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub SparaRaisesConcurrencyErrorForARowChangedElsewhere()
        Seed("2026-12-01", "första")
        Window.Button1.PerformClick()
        ' Changes the stored row after Hämta, so Spara's update matches no row and the adapter
        ' raises DBConcurrencyException.
        Execute("Odal.mdb", "UPDATE Odal SET Kommentar1 = ?", "ändrad av någon annan")

        Grid.Rows(0)("Kommentar1") = "ändrad här"

        Assert.Throws(Of DBConcurrencyException)(Sub() Window.Button3.PerformClick())
    End Sub

End Class
