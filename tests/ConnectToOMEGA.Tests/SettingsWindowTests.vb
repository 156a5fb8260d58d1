''' <summary>
''' Drives the settings window through the Ui helpers and checks what it stores and shows. Each test
''' clears the tests' registry with OpenSettings(forget:=True), fills boxes and option buttons,
''' clicks a save button, and reads the value back from Products with the form's own DecryptData.
''' Connection strings go under 4.0 or 5.0 and the lock server under x.0, and a reopened form shows
''' what it loads from them. Lock, report and key tests are judged by the texts Answer collects from
''' the modal windows. Because every test shares that registry key, Ui turns off parallel runs.
''' </summary>
Public Class SettingsWindowTests
    Private Const NetworkError As String = "خطا در ارتباط برقرار کردن شبکه"
    Private Const NotConnected As String = "ارتباط باقفل برقرار نشد"

    <Fact>
    Public Sub OpensWithDesignerValuesWhenNothingOrAModeOneConnectionIsStored()
        Dim form = OpenSettings(forget:=True)
        Assert.Equal({".", "omegadb", ".", "omegadb"}, {form.TextBox3.Text, form.TextBox8.Text, form.TextBox4.Text, form.TextBox9.Text})
        ' With the default choice, only TextBox7 feeds the saved string, and it becomes the MDF
        ' file name under |DataDirectory|: "shop" gives shop.MDF.
        form.TextBox7.Text = "shop"
        Click(form.btnWriteRegKeys)
        Assert.Equal("Data Source=.\SQLEXPRESS;AttachDbFilename=|DataDirectory|\shop.MDF;Integrated Security=True;Connect Timeout=30;User Instance=False",
                     form.DecryptData(Registry.GetValue(Products, "4.0", Nothing)))
        form.Close()

        ' A reopened window over that mode-one string still shows the designer values, so that
        ' string fills no field.
        form = OpenSettings()
        Assert.Equal({".", "omegadb"}, {form.TextBox3.Text, form.TextBox8.Text})
        form.Close()
    End Sub

    <Fact>
    Public Sub SavedWindowsConnectionIsStoredAndFillsTheFieldsOnTheNextOpen()
        Dim form = OpenSettings(forget:=True)
        ' RadioButton2 saves Data Source from TextBox3 and Initial Catalog from TextBox8 with
        ' Integrated Security under 4.0, and SqlConnectionString must match TextBox1.
        form.RadioButton2.Checked = True
        form.TextBox3.Text = "DBHOST"
        form.TextBox8.Text = "Sales"
        Click(form.btnWriteRegKeys)
        Assert.Equal("Data Source=DBHOST;Initial Catalog=Sales;Integrated Security=True", form.DecryptData(Registry.GetValue(Products, "4.0", Nothing)))
        Assert.Equal(form.TextBox1.Text, form.SqlConnectionString)
        form.Close()

        form = OpenSettings()
        ' After a reopen, the SQL-login boxes TextBox4 and TextBox9 show the stored server and
        ' database as well.
        Assert.Equal({"DBHOST", "Sales", "DBHOST", "Sales"}, {form.TextBox3.Text, form.TextBox8.Text, form.TextBox4.Text, form.TextBox9.Text})
        ' Remove Registery is hidden by the designer, so it is clicked through OnClick.
        GetType(Button).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.btnDeleteRegKeyes, {EventArgs.Empty})
        Assert.Null(Registry.GetValue(Products, "4.0", Nothing))
        form.Close()
    End Sub

    <Fact>
    Public Sub SqlLoginConnectionGoesUnderFiveWhenACallerSetsAnotherConnectType()
        Dim form = OpenSettings(forget:=True)
        form.RadioButton3.Checked = True
        form.TextBox4.Text = "srv"
        form.TextBox5.Text = "clerk"
        form.TextBox6.Text = "secret"
        form.TextBox9.Text = "Books"
        form.LockServerTextBox.Text = "LOCKHOST"
        ' A caller's ConnectType of 1 moves the SQL-login string from 4.0 to 5.0 and leaves 4.0
        ' unset, and the same save stores the lock server under x.0.
        form.ConnectType = 1
        Click(form.btnWriteRegKeys)
        Assert.Equal("Data Source=srv;Initial Catalog=Books;Persist Security Info=False;User ID=clerk;Password=secret",
                     form.DecryptData(Registry.GetValue(Products, "5.0", Nothing)))
        Assert.Null(Registry.GetValue(Products, "4.0", Nothing))
        Assert.Equal("LOCKHOST", form.DecryptData(Registry.GetValue(Products, "x.0", Nothing)))
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveDongleStoresTheServerAndTestDongleIsRefused()
        Dim form = OpenSettings(forget:=True)
        form.LockServerTextBox.Text = "LOCKHOST"
        Click(form.Button1)
        Assert.Equal("LOCKHOST", form.DecryptData(Registry.GetValue(Products, "x.0", Nothing)))
        ' Test dongle shows two message boxes, and the test expects both refusals in this order.
        Assert.Equal({NetworkError, NotConnected}, Click(form.Button2))
        form.Close()
    End Sub

    <Fact>
    Public Sub BrowsedFolderIsSavedAndTestReportLooksForRptFactorInIt()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim form = OpenSettings(forget:=True)
        form.ReportTextBox.Text = folder
        ' The folder dialog is accepted unchanged, so it keeps the folder already in the box.
        ' Single checks that exactly one modal window opened.
        Assert.Single(Answer(AddressOf form.btnBrowse.PerformClick, Sub(dialog) CType(dialog.AcceptButton, Button).PerformClick()))
        Assert.Equal(folder, form.ReportTextBox.Text)
        Click(form.btnReportSave)
        Assert.Equal({"ارتباط فايل گزارشات برقرار نشد"}, Click(form.btnReportTest))
        File.WriteAllText(Path.Combine(folder, "rptFactor.rpt"), "")
        Assert.Equal({"ارتباط با فايل گزارشات برقرار شد"}, Click(form.btnReportTest))
        form.Close()
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub ControlF3OpensTheAttachWindowAndCloseClosesTheSettingsWindow()
        Dim form = OpenSettings(forget:=True)
        ' OnKeyDown is protected, so reflection calls it on the form to press Ctrl+F3.
        Dim press = Sub() GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form, {New KeyEventArgs(Keys.Control Or Keys.F3)})
        Dim shown As New List(Of String)
        ' The Attach window shows the server's error in a message box that it owns; once the window
        ' is closed, collecting it must leave the program running.
        Assert.Equal({"frmAttachDatabase"}, Answer(press, Sub(attach As frmAttachDatabase)
                                                              attach.ServerNameTextBox.Text = "."
                                                              shown = Click(attach.btnAttachDatabase)
                                                              attach.Close()
                                                          End Sub))
        Assert.StartsWith("Unable to open the physical file", shown.Single())
        ' Forcing a collection and waiting for finalizers makes those of the closed window and its
        ' box run now, before the close button is checked.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        form.btnClose.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub DecryptDataAnswersItsErrorTextForWhatItCannotDecode()
        Dim form As New frmConnectDB
        ' This is the text that reaches SqlClient as a connection string when nothing is stored.
        ' The database test checks for that.
        Assert.Equal("Error Decrypt Data .", form.DecryptData("not base64!"))
    End Sub

    <Fact>
    Public Sub UnFilterFormOpensWithItsLayout()
        Dim form As New tscbUnFilter
        form.Show()
        ' Opening must build the layout: three grid columns and an image on the first tool button.
        Assert.Equal(3, form.DataGridView1.Columns.Count)
        Assert.NotNull(form.ToolStripButton1.Image)
        form.Close()
    End Sub
End Class
