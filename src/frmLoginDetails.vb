Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Fills DataGridView1 with every user name and password from the users table when the form loads,
''' and shows each text password cell as eight asterisks while the bound value stays unchanged.
''' </summary>
Public Class frmLoginDetails

    ReadOnly ConnectionString As String = My.Settings.SI_DBConnectionString

    Private ReadOnly Property Connection As SqlConnection
        Get
            ' Each read of this property opens a new connection, so whoever reads it must close
            ' the one it gets.
            Connection = New SqlConnection(ConnectionString)
            Connection.Open()
            Return Connection
        End Get
    End Property

    Function GetData() As DataView

        Dim Query As String = "SELECT RTRIM(Username)[User Name],RTRIM(Password)[Password] FROM users "
        Dim DS As New DataSet()

        Try
            Dim cmd As New SqlCommand()
            Dim da As New SqlDataAdapter()

            cmd.CommandText = Query
            cmd.Connection = Connection
            da.SelectCommand = cmd
            ' Disposes the connection opened above once Fill ends, even when Fill throws.
            Using cmd.Connection
                da.Fill(DS)
            End Using

            GetData = DS.Tables(0).DefaultView

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Private Sub frmLoginDetails_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        DataGridView1.DataSource = GetData()
    End Sub

    Private Sub DataGridView1_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGridView1.CellFormatting
        ' Matches the column alias from the query; DBNull passwords are not strings, so they are
        ' not masked.
        If DataGridView1.Columns(e.ColumnIndex).Name = "Password" AndAlso TypeOf e.Value Is String Then e.Value = "********"
    End Sub
End Class
