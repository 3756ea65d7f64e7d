' Keeps yearly archive copies of the Odal register database and lets any of them be copied back.
' Twelve archive handlers each copy Odal.mdb to OdalYYYY.mdb for one year from 2006 to 2017. Each
' then runs OleDbCommand1 and OleDbCommand2 on OleDbConnection1, opening and closing the
' connection around each command. Twelve restore handlers each copy one of those year files back
' over Odal.mdb without using the connection. The handlers share only the connection and the two
' commands, and a restore needs the year file that the matching archive handler writes.
Option Strict Off
Option Explicit On
Public Class Form4
    ''' <summary>
    ''' Builds the form's controls through InitializeComponent and does nothing else, so the
    ''' handlers below depend only on what the designer sets up.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Archives the live register as Odal2006.mdb; Button2 copies it back. The steps run in a fixed
    ''' order: copy, OleDbCommand1, then OleDbCommand2. If OleDbCommand1 throws, OleDbCommand2 does
    ''' not run and the copy already written stays on disk.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2006.mdb"
        ' File.Copy throws if Odal2006.mdb already exists, so a second click leaves the archive
        ' and the register as they are.
        File.Copy(FromPath, ToPath)
        ' Open sits outside the Try, so if it throws, the Finally block is not entered and there
        ' is nothing to close.
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            ' OleDbCommand2 runs on a fresh open of the same connection that OleDbCommand1 used,
            ' after the Close just above.
            OleDbConnection1.Open()
            ' DELETE FROM Odal removes every row of the register table in the live file. It runs
            ' only after File.Copy has returned, because an exception from the copy leaves the
            ' handler before this point. Rows are therefore never deleted unless the archive file
            ' was written first.
            OleDbCommand2.ExecuteNonQuery()
        Finally
            ' Closed also when a command throws, so that the next click can open it again.
            OleDbConnection1.Close()
        End Try
        ' Reached only when the copy and both commands succeed. Any exception leaves the handler
        ' before the message, so the message means the whole sequence finished.
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Same sequence as Button1_Click for 2007, restored by Button4. Button numbers do not follow
    ''' the years, so go by ToPath, not the button name, when changing a year.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2007.mdb"
        ' Throws when Odal2007.mdb already exists, which stops the handler before any command
        ' runs.
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2008 with the same copy, command and close order as Button1_Click; Button5 restores
    ''' it.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2008.mdb"
        ' A failed copy here leaves the connection unopened and the register unchanged.
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2009 the same way; Button8 restores it.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2009.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2010 the same way; Button10 restores it.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2010.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2011 the same way; Button12 restores it.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2011.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2012 the same way. The buttons for this year are Button23 and, for restoring,
    ''' Button24, which breaks the odd and even pattern used for the other years.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2012.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2013 the same way; Button14 restores it.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2013.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2014 the same way; Button16 restores it.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2014.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2015 the same way; Button18 restores it.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2015.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2016 the same way; Button20 restores it.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2016.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Archives 2017, the last year with a button pair; Button22 restores it. A further year needs
    ''' its own archive and restore handler with a new ToPath, because no handler builds the file
    ''' name from a year value.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal2017.mdb"
        File.Copy(FromPath, ToPath)
        OleDbConnection1.Open()
        Try
            OleDbCommand1.ExecuteNonQuery()
            OleDbConnection1.Close()
            OleDbConnection1.Open()
            OleDbCommand2.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores the 2006 archive over the live Odal.mdb. Unlike File.Copy in the archive handlers,
    ''' the Visual Basic FileCopy replaces an existing destination. Whatever the live file held
    ''' since its last archive is therefore lost.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2006.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        ' If Odal2006.mdb does not exist, because Button1 was never clicked, FileCopy throws and
        ' the message below is not shown.
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2007, the file written by Button3, over the live file with the same overwrite
    ''' behaviour as Button2_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2007.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2008, the file written by Button6.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2008.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2009, the file written by Button7.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2009.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2010, the file written by Button9.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2010.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2011, the file written by Button11.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2011.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2012, the file written by Button23.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2012.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2013, the file written by Button13.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2013.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2014, the file written by Button15.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2014.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2015, the file written by Button17.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2015.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2016, the file written by Button19.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2016.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub

    ''' <summary>
    ''' Restores 2017, the file written by Button21. As with every restore handler, neither command
    ''' is run, so the restored file keeps the rows it had when that year was archived.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim FromPath As String
        Dim ToPath As String
        FromPath = "c:\program\exempelbolaget\Odal\Odal2017.mdb"
        ToPath = "c:\program\exempelbolaget\Odal\Odal.mdb"
        FileCopy(FromPath, ToPath)
        MessageBox.Show("Databasen är kopierad")
    End Sub
End Class
