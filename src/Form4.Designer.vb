Partial Class Form4
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OleDbCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Button1 As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "2006"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(128, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Återställ"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(24, 80)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "2007"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(128, 80)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 3
        Me.Button4.Text = "Återställ"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(128, 120)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Återställ"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(24, 120)
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 5
        Me.Button6.Text = "2008"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(24, 160)
        Me.Button7.Name = "Button7"
        Me.Button7.TabIndex = 6
        Me.Button7.Text = "2009"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(128, 160)
        Me.Button8.Name = "Button8"
        Me.Button8.TabIndex = 7
        Me.Button8.Text = "Återställ"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(24, 200)
        Me.Button9.Name = "Button9"
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "2010"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(128, 200)
        Me.Button10.Name = "Button10"
        Me.Button10.TabIndex = 9
        Me.Button10.Text = "Återställ"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(24, 240)
        Me.Button11.Name = "Button11"
        Me.Button11.TabIndex = 10
        Me.Button11.Text = "2011"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(128, 240)
        Me.Button12.Name = "Button12"
        Me.Button12.TabIndex = 11
        Me.Button12.Text = "Återställ"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(472, 72)
        Me.Button13.Name = "Button13"
        Me.Button13.TabIndex = 12
        Me.Button13.Text = "2013"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(576, 72)
        Me.Button14.Name = "Button14"
        Me.Button14.TabIndex = 13
        Me.Button14.Text = "Återställ"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(472, 112)
        Me.Button15.Name = "Button15"
        Me.Button15.TabIndex = 14
        Me.Button15.Text = "2014"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(576, 112)
        Me.Button16.Name = "Button16"
        Me.Button16.TabIndex = 15
        Me.Button16.Text = "Återställ"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(472, 152)
        Me.Button17.Name = "Button17"
        Me.Button17.TabIndex = 16
        Me.Button17.Text = "2015"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(576, 152)
        Me.Button18.Name = "Button18"
        Me.Button18.TabIndex = 17
        Me.Button18.Text = "Återställ"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(472, 192)
        Me.Button19.Name = "Button19"
        Me.Button19.TabIndex = 18
        Me.Button19.Text = "2016"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(576, 192)
        Me.Button20.Name = "Button20"
        Me.Button20.TabIndex = 19
        Me.Button20.Text = "Återställ"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(472, 232)
        Me.Button21.Name = "Button21"
        Me.Button21.TabIndex = 20
        Me.Button21.Text = "2017"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(576, 232)
        Me.Button22.Name = "Button22"
        Me.Button22.TabIndex = 21
        Me.Button22.Text = "Återställ"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(472, 32)
        Me.Button23.Name = "Button23"
        Me.Button23.TabIndex = 22
        Me.Button23.Text = "2012"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(576, 32)
        Me.Button24.Name = "Button24"
        Me.Button24.TabIndex = 23
        Me.Button24.Text = "Återställ"
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = "SELECT Ankomstdatum, Expdatum, Kod1, Kod2, Kod3, kod4, Kommentar1, Kommentar2, Komm" & _
            "entar3, Kommentar4, Ärende FROM Odal"
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Program\Exempelbolaget\Odal\Odal.md" & _
            "b;Persist Security Info=False;"
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "DELETE FROM Odal"
        Me.OleDbCommand2.Connection = Me.OleDbConnection1
        '
        'Form4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(680, 470)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Button24, Me.Button23, Me.Button22, Me.Button21, Me.Button20, Me.Button19, Me.Button18, Me.Button17, Me.Button16, Me.Button15, Me.Button14, Me.Button13, Me.Button12, Me.Button11, Me.Button10, Me.Button9, Me.Button8, Me.Button7, Me.Button6, Me.Button5, Me.Button4, Me.Button3, Me.Button2, Me.Button1})
        Me.Name = "Form4"
        Me.Text = "Budgetår"
        Me.ResumeLayout(False)

    End Sub
End Class
