<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttachDatabase
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttachDatabase))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DatabaseNameTextBox = New System.Windows.Forms.TextBox()
        Me.ServerNameTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LogAddressFileTextBox = New System.Windows.Forms.TextBox()
        Me.DatabaseFileTextBox = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DeatachedDatabseNameTextBox = New System.Windows.Forms.TextBox()
        Me.DeatchedServerNameTextBox = New System.Windows.Forms.TextBox()
        Me.btnLogAddressFile = New System.Windows.Forms.Button()
        Me.btnDatabaseFile = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.bttDetach = New System.Windows.Forms.Button()
        Me.btnAttachDatabase = New System.Windows.Forms.Button()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OMEGADB"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(43, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "Server Name :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Database Name :"
        '
        'DatabaseNameTextBox
        '
        Me.DatabaseNameTextBox.Location = New System.Drawing.Point(122, 96)
        Me.DatabaseNameTextBox.Name = "DatabaseNameTextBox"
        Me.DatabaseNameTextBox.Size = New System.Drawing.Size(187, 21)
        Me.DatabaseNameTextBox.TabIndex = 27
        Me.DatabaseNameTextBox.Text = "omegadb"
        '
        'ServerNameTextBox
        '
        Me.ServerNameTextBox.Location = New System.Drawing.Point(122, 73)
        Me.ServerNameTextBox.Name = "ServerNameTextBox"
        Me.ServerNameTextBox.Size = New System.Drawing.Size(187, 21)
        Me.ServerNameTextBox.TabIndex = 26
        Me.ServerNameTextBox.Text = "."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Database Address File :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(29, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(92, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "Log Address File :"
        '
        'LogAddressFileTextBox
        '
        Me.LogAddressFileTextBox.BackColor = System.Drawing.Color.White
        Me.LogAddressFileTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LogAddressFileTextBox.Enabled = False
        Me.LogAddressFileTextBox.Location = New System.Drawing.Point(122, 142)
        Me.LogAddressFileTextBox.Name = "LogAddressFileTextBox"
        Me.LogAddressFileTextBox.ReadOnly = True
        Me.LogAddressFileTextBox.Size = New System.Drawing.Size(359, 21)
        Me.LogAddressFileTextBox.TabIndex = 31
        '
        'DatabaseFileTextBox
        '
        Me.DatabaseFileTextBox.BackColor = System.Drawing.Color.White
        Me.DatabaseFileTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DatabaseFileTextBox.Enabled = False
        Me.DatabaseFileTextBox.Location = New System.Drawing.Point(122, 119)
        Me.DatabaseFileTextBox.Name = "DatabaseFileTextBox"
        Me.DatabaseFileTextBox.ReadOnly = True
        Me.DatabaseFileTextBox.Size = New System.Drawing.Size(359, 21)
        Me.DatabaseFileTextBox.TabIndex = 30
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(43, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Server Name :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 245)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Database Name :"
        '
        'DeatachedDatabseNameTextBox
        '
        Me.DeatachedDatabseNameTextBox.Location = New System.Drawing.Point(122, 241)
        Me.DeatachedDatabseNameTextBox.Name = "DeatachedDatabseNameTextBox"
        Me.DeatachedDatabseNameTextBox.Size = New System.Drawing.Size(187, 21)
        Me.DeatachedDatabseNameTextBox.TabIndex = 37
        Me.DeatachedDatabseNameTextBox.Text = "omegadb"
        '
        'DeatchedServerNameTextBox
        '
        Me.DeatchedServerNameTextBox.Location = New System.Drawing.Point(122, 218)
        Me.DeatchedServerNameTextBox.Name = "DeatchedServerNameTextBox"
        Me.DeatchedServerNameTextBox.Size = New System.Drawing.Size(187, 21)
        Me.DeatchedServerNameTextBox.TabIndex = 36
        Me.DeatchedServerNameTextBox.Text = "."
        '
        'btnLogAddressFile
        '
        Me.btnLogAddressFile.Image = My.Resources.Resources.openfolderHS
        Me.btnLogAddressFile.Location = New System.Drawing.Point(481, 141)
        Me.btnLogAddressFile.Name = "btnLogAddressFile"
        Me.btnLogAddressFile.Size = New System.Drawing.Size(25, 22)
        Me.btnLogAddressFile.TabIndex = 35
        Me.btnLogAddressFile.UseVisualStyleBackColor = True
        '
        'btnDatabaseFile
        '
        Me.btnDatabaseFile.Image = My.Resources.Resources.openfolderHS
        Me.btnDatabaseFile.Location = New System.Drawing.Point(481, 118)
        Me.btnDatabaseFile.Name = "btnDatabaseFile"
        Me.btnDatabaseFile.Size = New System.Drawing.Size(25, 22)
        Me.btnDatabaseFile.TabIndex = 34
        Me.btnDatabaseFile.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(513, 43)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'bttDetach
        '
        Me.bttDetach.Image = My.Resources.Resources.DeleteFolderHS
        Me.bttDetach.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.bttDetach.Location = New System.Drawing.Point(258, 268)
        Me.bttDetach.Name = "bttDetach"
        Me.bttDetach.Size = New System.Drawing.Size(223, 23)
        Me.bttDetach.TabIndex = 1
        Me.bttDetach.Text = "Detach Database File"
        Me.bttDetach.UseVisualStyleBackColor = True
        '
        'btnAttachDatabase
        '
        Me.btnAttachDatabase.Image = My.Resources.Resources.AttachmentHS
        Me.btnAttachDatabase.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAttachDatabase.Location = New System.Drawing.Point(258, 165)
        Me.btnAttachDatabase.Name = "btnAttachDatabase"
        Me.btnAttachDatabase.Size = New System.Drawing.Size(223, 24)
        Me.btnAttachDatabase.TabIndex = 0
        Me.btnAttachDatabase.Text = "Link To Database Server - Attach ..."
        Me.btnAttachDatabase.UseVisualStyleBackColor = True
        '
        'frmAttachDatabase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(513, 303)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DeatachedDatabseNameTextBox)
        Me.Controls.Add(Me.DeatchedServerNameTextBox)
        Me.Controls.Add(Me.btnLogAddressFile)
        Me.Controls.Add(Me.btnDatabaseFile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LogAddressFileTextBox)
        Me.Controls.Add(Me.DatabaseFileTextBox)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DatabaseNameTextBox)
        Me.Controls.Add(Me.ServerNameTextBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.bttDetach)
        Me.Controls.Add(Me.btnAttachDatabase)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAttachDatabase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Attach Database"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnAttachDatabase As System.Windows.Forms.Button
    Friend WithEvents bttDetach As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DatabaseNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LogAddressFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatabaseFileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnDatabaseFile As System.Windows.Forms.Button
    Friend WithEvents btnLogAddressFile As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DeatachedDatabseNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeatchedServerNameTextBox As System.Windows.Forms.TextBox
End Class
