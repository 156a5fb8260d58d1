' Run against the SQL Server stand-in (stubs/SqlServer) on 127.0.0.1:1433, which tests/run.sh starts.
Public Class DatabaseServerTests
    ''' <summary>
    ''' This is compared exactly with the single message box that a successful test connection
    ''' shows.
    ''' </summary>
    Private Const Connected As String = "ارتباط با پایگاه داده برقرار می باشد"
    ' The stand-in keeps its databases while it runs, so each test takes a name of its own.
    Private ReadOnly Name As String = "Omega" & Guid.NewGuid().ToString("N").Substring(0, 8)
    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets its own temporary folder as well
    ''' as its own name.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Fills the attach fields with server ".", Name and two paths in Folder, clicks attach twice,
    ''' and returns the message box texts of both clicks, first click first.
    ''' </summary>
    Private Function Attach(ByVal dataFile As String) As List(Of String)
        Directory.CreateDirectory(Folder)
        Dim form As New frmAttachDatabase
        form.Show()
        form.ServerNameTextBox.Text = "."
        form.DatabaseNameTextBox.Text = Name
        form.DatabaseFileTextBox.Text = Path.Combine(Folder, dataFile)
        form.LogAddressFileTextBox.Text = Path.Combine(Folder, "omega_log.ldf")
        File.WriteAllText(form.DatabaseFileTextBox.Text, "")
        File.WriteAllText(form.LogAddressFileTextBox.Text, "")
        Dim shown = Click(form.btnAttachDatabase)
        shown.AddRange(Click(form.btnAttachDatabase))
        form.Close()
        Return shown
    End Function

    Private Function Detach() As List(Of String)
        Dim form As New frmAttachDatabase
        form.Show()
        form.DeatchedServerNameTextBox.Text = "."
        form.DeatachedDatabseNameTextBox.Text = Name
        Dim shown = Click(form.bttDetach)
        shown.AddRange(Click(form.bttDetach))
        form.Close()
        Return shown
    End Function

    <Fact>
    Public Sub PicksTheDatabaseAndLogFilesWithTheFileDialog()
        Directory.CreateDirectory(Folder)
        Dim form As New frmAttachDatabase
        form.Show()
        For Each pick In {New With {.Button = form.btnDatabaseFile, .Box = form.DatabaseFileTextBox, .File = "omega.mdf"},
                          New With {.Button = form.btnLogAddressFile, .Box = form.LogAddressFileTextBox, .File = "omega_log.ldf"}}
            Dim picked = Path.Combine(Folder, pick.File)
            File.WriteAllText(picked, "")
            Answer(AddressOf pick.Button.PerformClick,
                   Sub(dialog)
                       ' The file name box is the dialog's one editable combo box.
                       For Each box In dialog.Controls.OfType(Of ComboBox).Where(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                           box.Text = picked
                       Next
                       CType(dialog.AcceptButton, Button).PerformClick()
                   End Sub)
            Assert.Equal(picked, pick.Box.Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub AttachesAFileWithAQuoteInItsPathOnceAndDetachesItOnce()
        Dim attached = Attach("O'Brien.mdf")
        Assert.Equal("Database Attached ...", attached(0))
        Assert.StartsWith("Database '" & Name & "' already exists.", attached(1))
        Dim detached = Detach()
        Assert.Equal("Database Dettached ...", detached(0))
        Assert.StartsWith("The database '" & Name & "' does not exist.", detached(1))
    End Sub

    <Fact>
    Public Sub TestConnectionOpensMasterAndAttachedDatabasesAndShowsTheLoginErrorForOthers()
        Dim form = OpenSettings(forget:=True)
        ' Nothing stored yet: the decrypt error text is no connection string.
        Assert.StartsWith("Format of the initialization string", Click(form.btnTestConnection).Single())
        form.RadioButton2.Checked = True
        form.TextBox3.Text = "."
        Dim test = Function(database As String)
                       form.TextBox8.Text = database
                       Click(form.btnWriteRegKeys)
                       Return Click(form.btnTestConnection).Single()
                   End Function
        Assert.Equal(Connected, test("master"))
        Attach("omega.mdf")
        Assert.Equal(Connected, test(Name))
        Assert.StartsWith("Cannot open database ""Not" & Name & """ requested by the login.", test("Not" & Name))
        form.Close()
    End Sub
End Class
