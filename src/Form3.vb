Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The report shows every row of the register when it opens.
        OleDbDataAdapter1.Fill(DataSet11)

    End Sub

End Class
