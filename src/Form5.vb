''' <summary>
''' Loads DataTable1 through OleDbDataAdapter1 on one button, and on the other writes its added,
''' changed and deleted rows back through the same adapter, confirming only when Update returns.
''' </summary>
Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " FILL BUTTON "

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OleDbDataAdapter1.Fill(DataTable1)

    End Sub

#End Region

#Region " UPDATE BUTTON "

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        OleDbDataAdapter1.Update(DataTable1)
        MessageBox.Show("Databasen är uppdaterad")

    End Sub

#End Region

End Class
