' Keeps one shared SQL Server connection built from the app settings. SetConnection closes it and
' replaces it with a newly opened one, and FillListView copies rows from a reader into a ListView.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Module ModProcedure
    Public con As New SqlConnection(My.Settings.SI_DBConnectionString)
    Public Sub FillListView(ByRef lvList As ListView, ByRef myData As SqlDataReader)
        Do While myData.Read
            Dim lvItem As New ListViewItem
            ' Column 0 becomes the item text, and DBNull values are shown as an empty string.
            lvItem.Text = IIf(myData.IsDBNull(0), "", myData.GetValue(0))

            ' The loop starts at 1 because column 0 is already the item text, so a one-column
            ' reader adds no subitems.
            For a = 1 To myData.FieldCount - 1
                If myData.IsDBNull(a) Then

                    lvItem.SubItems.Add("")
                Else
                    lvItem.SubItems.Add(myData.GetValue(a))
                End If
            Next
            lvList.Items.Add(lvItem)
        Loop

    End Sub

    Public Sub SetConnection(Optional Firstcomp As Boolean = False)
        Dim str As String = My.Settings.SI_DBConnectionString

        Try
            If Not IsNothing(con) Then
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End If

            ' Each call replaces the shared object, so any code still holding the old connection
            ' has a closed one.
            con = New SqlConnection(str)
            con.Open()
        Catch ex As Exception
            ' Failures only show two message boxes and are not rethrown, so con may be left
            ' unopened.
            MsgBox(ex.Message)
            MsgBox("Not Connecting to Database Server.Please check your network.")
        End Try
    End Sub

End Module
