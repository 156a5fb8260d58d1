' Lets the user compose a SQL Server connection string, check it, and save it with a lock-server
' name and a report folder under the product's key in HKEY_LOCAL_MACHINE. Radio buttons and text
' boxes rebuild the candidate string in TextBox1, but only btnWriteRegKeys stores it; with
' ConnectType 0 it also reloads SqlConnectionString, which the connection test reads. Stored
' values pass through EncryptData and come back through DecryptData, which Load and CheckLock rely
' on. CheckLock queries a Tiny hardware lock, first locally and then through the saved lock
' server.
Imports System.Data.SqlClient
Imports System.Text
Imports TINYLib


Public Class frmConnectDB
    ''' <summary>
    ''' Picks the registry value used for the connection string: 0 means "4.0", which also refreshes
    ''' SqlConnectionString; any other value means "5.0", which does not.
    ''' </summary>
    Public ConnectType As Integer = 0
    Private EncryptionPrefix As String = "Kernel32"
    Public SqlConnectionString As String
    ''' <summary>
    ''' Puts the prefix in front of the text and Base64-encodes its UTF-8 bytes, so the registry
    ''' holds encoded text rather than the plain string.
    ''' </summary>
    Public Function EncryptData(ByVal Pass As String) As String
        Return Convert.ToBase64String(Encoding.UTF8.GetBytes(EncryptionPrefix & Pass))
    End Function
    ''' <summary>
    ''' Reverses EncryptData by decoding Base64 and dropping as many leading characters as the
    ''' prefix has; invalid Base64 or a result shorter than the prefix makes the method return the
    ''' error text instead of throwing.
    ''' </summary>
    Public Function DecryptData(ByVal Pass As String) As String
        Try
            Return Encoding.UTF8.GetString(Convert.FromBase64String(Pass)).Remove(0, EncryptionPrefix.Length)
        Catch ex As Exception
            Return "Error Decrypt Data ."
        End Try
    End Function
    Sub New()

        ' Loads and decodes the saved connection string before the controls exist, so Load can
        ' split it into server and database fields.
        Me.SqlConnectionString = DecryptData(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "4.0", ""))

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnCreateRegKey_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCreateRegKey.Click
        Dim subkey = My.Computer.Registry.LocalMachine.CreateSubKey( _
                      "SOFTWARE\WelleTia\Products\SAM")
        subkey.Close()
    End Sub


    Private Sub btnWriteRegKeys_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWriteRegKeys.Click

        ' Both branches also save the lock server under "x.0"; only the 0 branch reads the new
        ' value back into SqlConnectionString, so the connection test uses the freshly saved
        ' string.
        If ConnectType = 0 Then
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "4.0", _
                  EncryptData(TextBox1.Text))
            SqlConnectionString = DecryptData(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "4.0", ""))
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "x.0", EncryptData(LockServerTextBox.Text))

        Else
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "x.0", EncryptData(LockServerTextBox.Text))
            My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "5.0", _
                 EncryptData(TextBox1.Text))
        End If

    End Sub

    Private Sub btnReadReg_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReadReg.Click

        ' Shows the stored value exactly as it sits in the registry, still encoded; it is not
        ' passed through DecryptData.
        If ConnectType = 0 Then
            TextBox2.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "4.0", "")
        Else
            TextBox2.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "5.0", "")
        End If
    End Sub

    Private Sub btnDeleteRegKeyes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeleteRegKeyes.Click

        Using rk As Microsoft.Win32.RegistryKey = My.Computer.Registry _
                      .LocalMachine.OpenSubKey("Software", True)
            ' DeleteSubKey fails when the key has subkeys of its own or is absent, and it leaves
            ' the parent keys in place.
            rk.DeleteSubKey("WelleTia\Products\SAM")
        End Using
    End Sub


    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton1.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so this string is written again when
        ' another option is chosen, and the Enabled lines follow the new state.
        TextBox1.Text = "Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\" & TextBox7.Text & ".MDF;Integrated Security=True;Connect Timeout=30;User Instance=False"
        TextBox1.Enabled = RadioButton1.Checked
        TextBox7.Enabled = RadioButton1.Checked

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton2.CheckedChanged
        ' Builds a Windows-authentication string from the server (TextBox3) and database
        ' (TextBox8) boxes.
        TextBox1.Text = "Data Source=" & TextBox3.Text & ";" & _
                        "Initial Catalog=" & TextBox8.Text & ";" & _
                        "Integrated Security=True"
        TextBox3.Enabled = RadioButton2.Checked
        TextBox8.Enabled = RadioButton2.Checked
    End Sub

    ''' <summary>
    ''' TextBox3 and TextBox8 share this template, so editing either keeps TextBox1 in step.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox3.TextChanged
        TextBox1.Text = "Data Source=" & TextBox3.Text & ";" & _
                       "Initial Catalog=" & TextBox8.Text & ";" & _
                       "Integrated Security=True"

    End Sub

    ''' <summary>
    ''' TextBox4, 5, 6 and 9 all rebuild the SQL-login string from server, database, user and
    ''' password. Whichever box changes last decides the text in TextBox1.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox4.TextChanged
        TextBox1.Text = "Data Source=" & TextBox4.Text & ";" & _
                       "Initial Catalog=" & TextBox9.Text & ";" & _
                        "Persist Security Info=False;" & _
                        "User ID=" & TextBox5.Text & ";" & _
                        "Password=" & TextBox6.Text & ""
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox5.TextChanged
        TextBox1.Text = "Data Source=" & TextBox4.Text & ";" & _
                       "Initial Catalog=" & TextBox9.Text & ";" & _
                        "Persist Security Info=False;" & _
                        "User ID=" & TextBox5.Text & ";" & _
                        "Password=" & TextBox6.Text & ""
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox6.TextChanged
        TextBox1.Text = "Data Source=" & TextBox4.Text & ";" & _
                       "Initial Catalog=" & TextBox9.Text & ";" & _
                        "Persist Security Info=False;" & _
                        "User ID=" & TextBox5.Text & ";" & _
                        "Password=" & TextBox6.Text & ""
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox7.TextChanged
        TextBox1.Text = "Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\" & TextBox7.Text & ".MDF;Integrated Security=True;Connect Timeout=30;User Instance=False"
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox8.TextChanged
       TextBox1.Text = "Data Source=" & TextBox3.Text & ";" & _
                       "Initial Catalog=" & TextBox8.Text & ";" & _
                       "Integrated Security=True"
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox9.TextChanged
        TextBox1.Text = "Data Source=" & TextBox4.Text & ";" & _
                       "Initial Catalog=" & TextBox9.Text & ";" & _
                        "Persist Security Info=False;" & _
                        "User ID=" & TextBox5.Text & ";" & _
                        "Password=" & TextBox6.Text & ""
    End Sub

    ''' <summary>
    ''' Writes Persist Security Info=True, while the text-box handlers for the same fields write
    ''' False. TextBox1 keeps the form from whichever handler ran last.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton3.CheckedChanged
        TextBox1.Text = "Data Source=" & TextBox4.Text & ";" & _
                      "Initial Catalog=" & TextBox9.Text & ";" & _
                      "Persist Security Info=True;" & _
                      "User ID=" & TextBox5.Text & ";" & _
                      "Password=" & TextBox6.Text & ""
        TextBox4.Enabled = RadioButton3.Checked
        TextBox9.Enabled = RadioButton3.Checked
        TextBox5.Enabled = RadioButton3.Checked
        TextBox6.Enabled = RadioButton3.Checked
    End Sub

    Private Sub btnTestConnection_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnTestConnection.Click

        ' Tests SqlConnectionString, the saved value, not what TextBox1 currently shows. With
        ' ConnectType 0 a new string must be written before it can be tested.
        Dim conn As New SqlClient.SqlConnection
        Try
            conn.ConnectionString = SqlConnectionString
            conn.Open()
            If conn.State = ConnectionState.Open Then
                MsgBox("ارتباط با پایگاه داده برقرار می باشد", MsgBoxStyle.Information, "")
            Else
                MsgBox("ارتباط فعال نمی باشد لطفا کنترل نمائید.", MsgBoxStyle.Critical, "")
            End If
        Catch ex As SqlException
            ' A malformed string raises ArgumentException and a failed login or unreachable server
            ' raises SqlException. Other exception types are not caught here.
            MsgBox(ex.Message)
        Catch ex As ArgumentException
            MsgBox(ex.Message)
        Finally
            conn.Dispose()
        End Try
    End Sub

    Private Sub frmConnectDB_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+F3 opens the attach-database dialog modally and disposes it once the dialog closes.
        If e.Control AndAlso e.KeyCode = Keys.F3 Then
            Dim AttachDB As New frmAttachDatabase
            AttachDB.ShowDialog()
            AttachDB.Dispose()
        End If
    End Sub

    Private Sub frmConnectDB_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' If the value is missing, "PCSERVER" is the default, and it goes through DecryptData like
        ' any other value.
        ReportTextBox.Text = DecryptData(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Reports\SAM", "x.0", "PCSERVER"))
        TextBox1.Text = "Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\omegaDB.MDF;Integrated Security=True;Connect Timeout=30;User Instance=False"
        LockServerTextBox.Text = DecryptData(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "x.0", "PCSERVER"))
        Dim Connection As New SqlClient.SqlConnection
        Try
            ' Assigning the string parses it. A malformed string throws ArgumentException and
            ' leaves the server and database boxes as they are.
            Connection.ConnectionString = SqlConnectionString
        Catch ex As ArgumentException
            Exit Sub
        End Try
        ' Each assignment that changes a box fires its TextChanged handler, which rewrites
        ' TextBox1. The default set above is then replaced by whichever template the last changed
        ' box produced, so a saved string of "Data Source=srv;Initial Catalog=db" ends as the
        ' SQL-login template from TextBox9's handler.
        TextBox3.Text = Connection.DataSource
        TextBox4.Text = Connection.DataSource
        TextBox8.Text = Connection.Database
        TextBox9.Text = Connection.Database
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' Saves only the lock-server name; the connection string stays unchanged.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "x.0", _
                     EncryptData(LockServerTextBox.Text))
    End Sub

    Function CheckLock() As String
        Dim tiny1 As New Tiny

        ' Any runtime error in the lock calls jumps to L0 and yields an empty string, the same
        ' result as a reported lock error.
        On Error GoTo L0
        tiny1.Initialize = True
        tiny1.UserPassWord = "YOUR_DONGLE_PASSWORD"
        tiny1.ShowTinyInfo = True
        ' A nonzero code after the local attempt switches to network mode, using the lock server
        ' saved under "x.0".
        If tiny1.TinyErrCode <> 0 Then
            tiny1.ServerIP = DecryptData(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Products\SAM", "x.0", "PCSERVER"))
            tiny1.NetWorkINIT = True
            If tiny1.TinyErrCode <> 0 Then
                TinyErrorMessage(tiny1)
                Return ""
            End If
            tiny1.UserPassWord = "YOUR_DONGLE_PASSWORD"
            tiny1.ShowTinyInfo = True
            If tiny1.TinyErrCode <> 0 Then
                TinyErrorMessage(tiny1)
                Return ""
            End If

        End If
        ' Success returns the lock's data partition with spaces trimmed. Callers treat any
        ' non-empty result as a working lock, so an empty partition looks like a failure.
        Return Trim(tiny1.DataPartition)

L0:
        Return ""
    End Function
    ''' <summary>
    ''' Code 0 returns True. Codes 1 through 7 show a lock error message, and every code except 0
    ''' falls through to the default return, False.
    ''' </summary>
    Private Function TinyErrorMessage(ByVal tiny1 As Tiny) As Boolean

        Select Case tiny1.TinyErrCode

            Case 0
                Return True
            Case 1
                MsgBox("قفل سخت افزاری موجود نیست", MsgBoxStyle.Critical, "خطا در قفل نرم افزار")
            Case 2
                MsgBox("کد قفل سخت افزاری اشتباه است", MsgBoxStyle.Critical, "خطا در قفل نرم افزار")
            Case 3
                MsgBox("فقل تغییر کرده است", MsgBoxStyle.Critical, "خطا در قفل نرم افزار")
            Case 4
                MsgBox(" خطا در نوشتن قفل سخت افزاری", MsgBoxStyle.Critical, "خطا در قفل نرم افزار")
            Case 5
                MsgBox("خطا در ارتباط برقرار کردن شبکه", MsgBoxStyle.Critical, "خطا در قفل نرم افزار")
            Case 6
                MsgBox("خطا در ارسال و دریافت داده قفل سخت افزاری", MsgBoxStyle.Critical, "خطا در قفل نرم افزار")
            Case 7
                MsgBox("تعداد کاربران ورودی به سیستم بیش از حد مجاز می باشد", MsgBoxStyle.Critical, "خطا در قفل نرم افزار")
        End Select

    End Function
    Public Function FindComapnyWebServerCon(ByVal CompanyID As Integer) As String
        Select Case CompanyID
            Case 0

                Return DecryptData("")
            Case 1

                Return DecryptData("")
            Case 2

                Return DecryptData("")
            Case 3

                Return DecryptData("")
            Case 4

                Return DecryptData("")
            Case Else

                Return DecryptData("")


        End Select
    End Function
    ''' <summary>
    ''' The result of CheckLock alone decides which message appears. Lock error boxes may already
    ''' have been shown by TinyErrorMessage.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        If CheckLock() <> "" Then
            MsgBox("ارتباط باقفل برقرار شد", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, "")
        Else
            MsgBox("ارتباط باقفل برقرار نشد", MsgBoxStyle.Critical, "")

        End If
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowse.Click
        ' The dialog opens at the current path. Its result is not checked, so after Cancel the box
        ' gets back the preset path.
        FolderBrowserDialog1.SelectedPath = ReportTextBox.Text
        FolderBrowserDialog1.ShowDialog()
        ReportTextBox.Text = FolderBrowserDialog1.SelectedPath

    End Sub

    Private Sub btnReportSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReportSave.Click
        ' The folder goes to the Reports key, separate from the Products key that holds the
        ' connection values.
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Reports\SAM", "x.0", _
                    EncryptData(ReportTextBox.Text))
    End Sub

    Private Sub btnReportTest_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReportTest.Click
        ' Reads the saved folder from the registry, not from ReportTextBox, so an unsaved edit is
        ' not tested.
        Dim ReportFilePath As String = DecryptData(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\WelleTia\Reports\SAM", "x.0", _
                             "PCSERVER")) & "\rptFactor.rpt"
        ' Dir returns the file name when the report file exists and an empty string when it does
        ' not.
        If Dir(ReportFilePath, FileAttribute.Normal) <> "" Then
            MsgBox("ارتباط با فايل گزارشات برقرار شد", MsgBoxStyle.Information + MsgBoxStyle.MsgBoxRight, "")
        Else
            MsgBox("ارتباط فايل گزارشات برقرار نشد", MsgBoxStyle.Critical, "")

        End If
    End Sub
End Class
