<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnectDB
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnectDB))
        Me.btnCreateRegKey = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnDeleteRegKeyes = New System.Windows.Forms.Button
        Me.btnReadReg = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LockServerTextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ReportTextBox = New System.Windows.Forms.TextBox
        Me.btnReportTest = New System.Windows.Forms.Button
        Me.btnReportSave = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnTestConnection = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnWriteRegKeys = New System.Windows.Forms.Button
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.btnCreateRegKey.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCreateRegKey.Location = New System.Drawing.Point(629, 90)
        Me.btnCreateRegKey.Name = "btnCreateRegKey"
        Me.btnCreateRegKey.Size = New System.Drawing.Size(157, 23)
        Me.btnCreateRegKey.TabIndex = 0
        Me.btnCreateRegKey.Text = "Create Reg Keys"
        Me.btnCreateRegKey.UseVisualStyleBackColor = True
        Me.btnCreateRegKey.Visible = False
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(603, 96)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(183, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Visible = False
        Me.btnDeleteRegKeyes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteRegKeyes.Location = New System.Drawing.Point(633, 86)
        Me.btnDeleteRegKeyes.Name = "btnDeleteRegKeyes"
        Me.btnDeleteRegKeyes.Size = New System.Drawing.Size(157, 23)
        Me.btnDeleteRegKeyes.TabIndex = 4
        Me.btnDeleteRegKeyes.Text = "Remove Registery"
        Me.btnDeleteRegKeyes.UseVisualStyleBackColor = True
        Me.btnDeleteRegKeyes.Visible = False
        Me.btnReadReg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReadReg.Location = New System.Drawing.Point(637, 93)
        Me.btnReadReg.Name = "btnReadReg"
        Me.btnReadReg.Size = New System.Drawing.Size(153, 23)
        Me.btnReadReg.TabIndex = 3
        Me.btnReadReg.Text = "Read Registery"
        Me.btnReadReg.UseVisualStyleBackColor = True
        Me.btnReadReg.Visible = False
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(224, 224, 224)
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(607, 89)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(204, 20)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Visible = False
        Me.TextBox3.Enabled = False
        Me.TextBox3.Location = New System.Drawing.Point(117, 127)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(187, 20)
        Me.TextBox3.TabIndex = 4
        Me.TextBox3.Text = "."
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(4, 59)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(195, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1." & vbTab & "Local SQL Express Authentication"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(4, 104)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(149, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.Text = "2." & vbTab & "Windows Authentication"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(5, 176)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(160, 17)
        Me.RadioButton3.TabIndex = 6
        Me.RadioButton3.Text = "3." & vbTab & "SQL Server Authentication"
        Me.RadioButton3.UseVisualStyleBackColor = True
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(117, 199)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(187, 20)
        Me.TextBox4.TabIndex = 7
        Me.TextBox4.Text = "."
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(117, 225)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(187, 20)
        Me.TextBox5.TabIndex = 8
        Me.TextBox5.Text = "sa"
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(117, 251)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.PasswordChar = "*"c
        Me.TextBox6.Size = New System.Drawing.Size(187, 20)
        Me.TextBox6.TabIndex = 9
        Me.TextBox7.Location = New System.Drawing.Point(117, 78)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(187, 20)
        Me.TextBox7.TabIndex = 2
        Me.TextBox7.Text = "omegadb"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(24, 81)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Database Name :"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 153)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Database Name :"
        Me.TextBox8.Enabled = False
        Me.TextBox8.Location = New System.Drawing.Point(117, 150)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(187, 20)
        Me.TextBox8.TabIndex = 5
        Me.TextBox8.Text = "omegadb"
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(24, 278)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Database Name :"
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(117, 275)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(187, 20)
        Me.TextBox9.TabIndex = 10
        Me.TextBox9.Text = "omegadb"
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(52, 254)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Password :"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(44, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "User Name :"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(35, 202)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Server Name :"
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(35, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Server Name :"
        Me.LockServerTextBox.Location = New System.Drawing.Point(429, 78)
        Me.LockServerTextBox.Name = "LockServerTextBox"
        Me.LockServerTextBox.Size = New System.Drawing.Size(187, 20)
        Me.LockServerTextBox.TabIndex = 0
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(341, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "Dongle Server :"
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(341, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 30
        Me.Label9.Text = "Report Address :"
        Me.ReportTextBox.Location = New System.Drawing.Point(429, 195)
        Me.ReportTextBox.Name = "ReportTextBox"
        Me.ReportTextBox.Size = New System.Drawing.Size(187, 20)
        Me.ReportTextBox.TabIndex = 29
        Me.btnReportTest.Image = My.Resources.TaskHS
        Me.btnReportTest.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReportTest.Location = New System.Drawing.Point(429, 268)
        Me.btnReportTest.Name = "btnReportTest"
        Me.btnReportTest.Size = New System.Drawing.Size(187, 23)
        Me.btnReportTest.TabIndex = 32
        Me.btnReportTest.Text = "Test Report"
        Me.btnReportTest.UseVisualStyleBackColor = True
        Me.btnReportSave.Image = My.Resources.PrintHS
        Me.btnReportSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReportSave.Location = New System.Drawing.Point(429, 241)
        Me.btnReportSave.Name = "btnReportSave"
        Me.btnReportSave.Size = New System.Drawing.Size(187, 23)
        Me.btnReportSave.TabIndex = 31
        Me.btnReportSave.Text = "Save Report"
        Me.btnReportSave.UseVisualStyleBackColor = True
        Me.Button2.Image = My.Resources.TaskHS
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(429, 131)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(187, 23)
        Me.Button2.TabIndex = 28
        Me.Button2.Text = "Test Dongle"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button1.Image = My.Resources.ProtectSubdocumentHS
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(429, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Save Dongle"
        Me.Button1.UseVisualStyleBackColor = True
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(850, 56)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Image = My.Resources.HomeHS
        Me.btnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(478, 328)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(138, 23)
        Me.btnClose.TabIndex = 13
        Me.btnClose.Text = "Close" & vbCrLf
        Me.btnClose.UseVisualStyleBackColor = True
        Me.btnTestConnection.Image = My.Resources.TaskHS
        Me.btnTestConnection.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTestConnection.Location = New System.Drawing.Point(117, 328)
        Me.btnTestConnection.Name = "btnTestConnection"
        Me.btnTestConnection.Size = New System.Drawing.Size(190, 23)
        Me.btnTestConnection.TabIndex = 12
        Me.btnTestConnection.Text = "Test Connection ..."
        Me.btnTestConnection.UseVisualStyleBackColor = True
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(625, 60)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(216, 285)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        Me.btnWriteRegKeys.Image = CType(resources.GetObject("btnWriteRegKeys.Image"), System.Drawing.Image)
        Me.btnWriteRegKeys.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnWriteRegKeys.Location = New System.Drawing.Point(117, 302)
        Me.btnWriteRegKeys.Name = "btnWriteRegKeys"
        Me.btnWriteRegKeys.Size = New System.Drawing.Size(189, 23)
        Me.btnWriteRegKeys.TabIndex = 11
        Me.btnWriteRegKeys.Text = "Save Connection ..."
        Me.btnWriteRegKeys.UseVisualStyleBackColor = True
        Me.btnBrowse.Image = My.Resources.openfolderHS
        Me.btnBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBrowse.Location = New System.Drawing.Point(527, 217)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(89, 20)
        Me.btnBrowse.TabIndex = 33
        Me.btnBrowse.Text = "Browse..."
        Me.btnBrowse.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 359)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.btnReportTest)
        Me.Controls.Add(Me.btnReportSave)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ReportTextBox)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LockServerTextBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnTestConnection)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.btnDeleteRegKeyes)
        Me.Controls.Add(Me.btnReadReg)
        Me.Controls.Add(Me.btnWriteRegKeys)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnCreateRegKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConnectDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCreateRegKey As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnWriteRegKeys As System.Windows.Forms.Button
    Friend WithEvents btnDeleteRegKeyes As System.Windows.Forms.Button
    Friend WithEvents btnReadReg As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnTestConnection As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LockServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReportTest As System.Windows.Forms.Button
    Friend WithEvents btnReportSave As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ReportTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
