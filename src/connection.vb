Imports System.Data.OleDb
Imports System.Drawing.Printing
Module connection
    Public cnt As OleDbConnection
    Public reader As OleDbDataReader
    Public cmd As OleDbCommand
    Public incharge As String
    Public apistr As String
    Public apistr1 As String
    Public lockcount As Integer

    ''' <summary>
    ''' This must run before any form queries, since cnt stays unset until then.
    ''' </summary>
    Public Sub connect() 'This is where we setup the connection to the database. If you used a password for you database you can add it here.

        cnt = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\tortanix1.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")  'It helps if you have this line of code the same as your Data Source
        'if yours is different. So first get your data from your database for the connection

        cnt.Open()
    End Sub

    ''' <summary>
    ''' As a KeyPress handler, this marks typed double and single quotes handled so they never reach
    ''' the control.
    ''' </summary>
    Public Sub stopkey(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = Chr(34) Or e.KeyChar = Chr(39) Then
            e.Handled = True
        End If
    End Sub
End Module
