''' <summary>
''' The register's data set: the table Odal with the columns that Form1's adapters map.
''' </summary>
Public Class DataSet1
    Inherits DataSet

    Public ReadOnly Odal As New DataTable("Odal")

    Public Sub New()
        MyBase.New()
        With Odal.Columns
            .Add("Ankomstdatum", GetType(Date))
            .Add("Expdatum", GetType(Date))
            .Add("Kod1", GetType(Integer))
            .Add("Kod2", GetType(Integer))
            .Add("Kod3", GetType(Integer))
            .Add("kod4", GetType(Integer))
            .Add("Kommentar1", GetType(String))
            .Add("Kommentar2", GetType(String))
            .Add("Kommentar3", GetType(String))
            .Add("Kommentar4", GetType(String))
            .Add("Ärende", GetType(String))
            ' Numbered as the database numbers new rows: from 1, one past the highest.
            With .Add("ID", GetType(Integer))
                .AutoIncrement = True
                .AutoIncrementSeed = 1
            End With
        End With
        Odal.PrimaryKey = New DataColumn() {Odal.Columns("ID")}
        Tables.Add(Odal)
    End Sub

End Class
