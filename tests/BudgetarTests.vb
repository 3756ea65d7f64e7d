''' <summary>Budgetår (Form4), opened from Registrera: archive a year and restore it.</summary>
Public Class BudgetarTests
    Inherits Register

    Private ReadOnly Years As Form4

    Public Sub New()
        ' Seeds one row, then clicks Registrera's Button5; Opened throws unless that click left
        ' exactly one Form4 open.
        Seed("2026-12-01", "första")
        Window.Button5.PerformClick()
        Years = Opened(Of Form4)()
    End Sub

    ''' <summary>
    ''' Reads Kommentar1 of every row in a file in the register's folder; Query's FailIfMissing
    ''' makes a missing archive throw rather than give an empty list.
    ''' </summary>
    Private Function Comments(file As String) As Object()
        Return Query(file, "SELECT Kommentar1 FROM Odal").Rows.Cast(Of DataRow).Select(Function(row) row(0)).ToArray()
    End Function

    <Fact>
    Public Sub YearButtonArchivesAndEmptiesTheRegister()
        ' Button6 archives to Odal2008.mdb, so the archive keeps the seeded row and the live table
        ' is left empty.
        ClickAndClose(Years.Button6)

        Assert.Equal({"första"}, Comments("Odal2008.mdb"))
        Assert.Empty(Comments("Odal.mdb"))
        Window.Button1.PerformClick()
        Assert.Empty(Window.DataSet11.Odal.Rows)
    End Sub

    <Fact>
    Public Sub YearButtonLeavesAnExistingArchiveAndTheRegisterAsTheyAre()
        ClickAndClose(Years.Button6)
        Seed("2026-12-02", "andra")

        Assert.Throws(Of IO.IOException)(Sub() ClickAndClose(Years.Button6))

        Assert.Equal({"första"}, Comments("Odal2008.mdb"))
        Assert.Equal({"andra"}, Comments("Odal.mdb"))
    End Sub

    <Fact>
    Public Sub AterstallBringsTheYearBack()
        ClickAndClose(Years.Button6)

        ClickAndClose(Years.Button5)

        Assert.Equal({"första"}, Comments("Odal.mdb"))
        Window.Button1.PerformClick()
        Assert.Equal("första", Window.DataSet11.Odal.Rows(0)("Kommentar1"))
    End Sub

    <Fact>
    Public Sub AterstallOfAYearNeverArchivedCopiesNothing()
        ' Button5 restores 2008, and no Odal2008.mdb exists yet, so FileCopy throws before any
        ' message box opens and no closer is needed.
        Assert.Throws(Of IO.FileNotFoundException)(Sub() Years.Button5.PerformClick())

        Assert.Equal({"första"}, Comments("Odal.mdb"))
    End Sub

End Class
