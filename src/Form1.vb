''' <summary>
''' A form that loads, filters and saves rows in the shared dataset DataSet11 through two OLE DB
''' adapters, and opens three other forms. The search button sets the first adapter's Ankomstdatum
''' parameter from the text box, then clears and refills the dataset. The update button writes
''' dataset changes back through that same first adapter. Each form-opening button shows its form,
''' then closes OleDbConnection1. Without the Clear before the refill, Fill would merge the new rows
''' into those already loaded. The text box string goes to the Ankomstdatum parameter unparsed.
''' Clearing the form variable drops only this local reference, and the shown form stays open.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " FILL BUTTON "

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        OleDbDataAdapter2.Fill(DataSet11)

    End Sub

#End Region

#Region " SEARCH BUTTON "

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        OleDbDataAdapter1.SelectCommand.Parameters("Ankomstdatum").Value = TextBox1.Text

        DataSet11.Clear()
        OleDbDataAdapter1.Fill(DataSet11)

    End Sub

#End Region

#Region " UPDATE BUTTON "

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        OleDbDataAdapter1.Update(DataSet11)
        MessageBox.Show("Databasen är uppdaterad")

    End Sub

#End Region

#Region " ReportForm1 BUTTON "

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim ReportForm1 As New Form3
        ReportForm1.Show()

        ReportForm1 = Nothing

        OleDbConnection1.Close()

    End Sub

#End Region

#Region " Budgetår BUTTON "

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim BudgetYear As New Form4
        BudgetYear.Show()

        BudgetYear = Nothing

        OleDbConnection1.Close()

    End Sub

#End Region

#Region " USER BUTTON "

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim User As New Form5
        User.Show()

        User = Nothing

        OleDbConnection1.Close()

    End Sub

#End Region

End Class
