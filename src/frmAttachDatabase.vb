' Attaches a SQL Server data file and log file to a server as a named database, and detaches
' databases, using Windows authentication against master. The file buttons fill text boxes through
' one shared open-file dialog. The attach and detach buttons build an EXEC statement from the text
' boxes and pass it to ExecuteSQL. Each attach or detach call replaces the shared cnSQL field
' before ExecuteSQL opens it, runs the statement and closes it, so cnSQL must be set before
' ExecuteSQL runs. Errors appear in a message box and come back as False.
Imports System.Data.SqlClient
Public Class frmAttachDatabase

    Private cnSQL As SqlConnection
    Private Cm As New SqlCommand
    Private Function AttachtoDatabase(ByVal ServerName As String, ByVal DatabaseName As String, ByVal DatabaseAddress As String, ByVal LogFileAddress As String) As Boolean

        Dim sSQL As String
        Try

            ' Connects to master because the target database does not exist on the server until
            ' the attach succeeds.
            cnSQL = New SqlConnection("Data Source=" & ServerName & ";Initial Catalog=Master;Persist Security Info=False;Integrated Security=SSPI ")

            ' Doubling single quotes keeps each value one literal, so O'Brien becomes N'O''Brien'.
            sSQL = "EXEC sp_attach_db @dbname = N'" & DatabaseName.Replace("'", "''") & "',@filename1 = N'" & DatabaseAddress.Replace("'", "''") & "',@filename2 = N'" & LogFileAddress.Replace("'", "''") & "'"
            Return ExecuteSQL(sSQL)

        Catch ex As SqlException
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    Private Function DetachFromDatabase(ByVal ServerName As String, ByVal DatabaseName As String) As Boolean
        Dim sSQL As String

        Try 
            cnSQL = New SqlConnection("Data Source=" & ServerName & ";Initial Catalog=Master;Persist Security Info=False;Integrated Security=SSPI ")

            ' The quoted 'true' is passed as sp_detach_db's second argument, which skips
            ' statistics updates before the detach.
            sSQL = "EXEC sp_detach_db '" & DatabaseName.Replace("'", "''") & "', 'true'"
            Return ExecuteSQL(sSQL)
        Catch ex As SqlException
            MsgBox(ex.Message)
            Return False
        End Try
    End Function


    Private Sub btnDatabaseFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDatabaseFile.Click
        OpenFileDialog1.Title = "Please Select Database File ..."
        OpenFileDialog1.Filter = "Microsoft Database File|*.mdf"
        OpenFileDialog1.FileName = ""
        If Not OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then Exit Sub
        ' Rejects a selection that is empty or only whitespace.
        If OpenFileDialog1.FileName.Trim.Length < 1 Then Exit Sub
        DatabaseFileTextBox.Text = OpenFileDialog1.FileName.Trim
    End Sub

    Private Sub btnLogAddressFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogAddressFile.Click
        OpenFileDialog1.Title = "Please Select Database File ..."
        OpenFileDialog1.Filter = "Microsoft Database Log File|*.ldf"
        OpenFileDialog1.FileName = ""
        If Not OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then Exit Sub
        If OpenFileDialog1.FileName.Trim.Length < 1 Then Exit Sub
        LogAddressFileTextBox.Text = OpenFileDialog1.FileName.Trim
    End Sub

    Private Sub btnAttachDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAttachDatabase.Click
        ' Only success is reported here, because ExecuteSQL has already shown any error.
        If AttachtoDatabase(ServerNameTextBox.Text, DatabaseNameTextBox.Text, DatabaseFileTextBox.Text, LogAddressFileTextBox.Text) Then
            MsgBox("Database Attached ...", vbInformation + vbOKOnly, "")
        End If
    End Sub

    Public Function ExecuteSQL(ByVal sSql As String) As Boolean

        Try
            OpenConnection()
            Dim cmd As New SqlCommand(sSql)
            cmd.Connection = cnSQL
            cmd.ExecuteNonQuery()
            CloseConnection()
            Return True
        Catch ex As Exception
            ' The connection is closed before the error dialog appears, so it is not held open
            ' while the dialog waits.
            CloseConnection()
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

    Private Sub OpenConnection()
        ' Open is called only when the connection is Closed, because opening an already open
        ' connection throws.
        If cnSQL.State = ConnectionState.Closed Then
            cnSQL.Open()
        End If

    End Sub

    Private Sub CloseConnection()
        cnSQL.Close()
    End Sub

 
    Private Sub bttDetach_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttDetach.Click
        If DetachFromDatabase(DeatchedServerNameTextBox.Text, DeatachedDatabseNameTextBox.Text) Then
            MsgBox("Database Dettached ...", vbInformation + vbOKOnly, "")
        End If
    End Sub
End Class
