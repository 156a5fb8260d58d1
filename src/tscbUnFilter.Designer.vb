<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tscbUnFilter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(tscbUnFilter))
        Me.AC_KolTextBox = New System.Windows.Forms.TextBox
        Me.AC_MoinTextBox = New System.Windows.Forms.TextBox
        Me.AC_Tafs5TextBox = New System.Windows.Forms.TextBox
        Me.AC_TafsTextBox = New System.Windows.Forms.TextBox
        Me.AC_Tafs7TextBox = New System.Windows.Forms.TextBox
        Me.AC_Tafs6TextBox = New System.Windows.Forms.TextBox
        Me.AC_DescTextBox = New System.Windows.Forms.TextBox
        Me.AC_Tafs8TextBox = New System.Windows.Forms.TextBox
        Me.AC_DescEnTextBox = New System.Windows.Forms.TextBox
        Me.AC_BedTextBox = New System.Windows.Forms.TextBox
        Me.AC_BesTextBox = New System.Windows.Forms.TextBox
        Me.lblKolDesc = New System.Windows.Forms.Label
        Me.lblMoinDesc = New System.Windows.Forms.Label
        Me.lblTafsDesc = New System.Windows.Forms.Label
        Me.lblTafs5Desc = New System.Windows.Forms.Label
        Me.lblTafs6Desc = New System.Windows.Forms.Label
        Me.lblTafs7Desc = New System.Windows.Forms.Label
        Me.TafsDescLabel = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.btnKolCode = New System.Windows.Forms.Button
        Me.btnTafs5Code = New System.Windows.Forms.Button
        Me.btnTafs7Code = New System.Windows.Forms.Button
        Me.btnTafs8Code = New System.Windows.Forms.Button
        Me.btnTafs6Code = New System.Windows.Forms.Button
        Me.btnTafs4Code = New System.Windows.Forms.Button
        Me.btnMoinCode = New System.Windows.Forms.Button
        Me.Tafs5DescLabel = New System.Windows.Forms.Label
        Me.Tafs6DescLabel = New System.Windows.Forms.Label
        Me.GroupBoxFilter = New System.Windows.Forms.GroupBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tscbFilter = New System.Windows.Forms.ToolStripComboBox
        Me.tscbFilterSearch = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ColumnCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnDesc = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColumnType = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFilter.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AC_KolTextBox
        '
        Me.AC_KolTextBox.Location = New System.Drawing.Point(686, 33)
        Me.AC_KolTextBox.MaxLength = 3
        Me.AC_KolTextBox.Name = "AC_KolTextBox"
        Me.AC_KolTextBox.Size = New System.Drawing.Size(58, 21)
        Me.AC_KolTextBox.TabIndex = 0
        '
        'AC_MoinTextBox
        '
        Me.AC_MoinTextBox.Location = New System.Drawing.Point(468, 32)
        Me.AC_MoinTextBox.MaxLength = 3
        Me.AC_MoinTextBox.Name = "AC_MoinTextBox"
        Me.AC_MoinTextBox.Size = New System.Drawing.Size(58, 21)
        Me.AC_MoinTextBox.TabIndex = 1
        '
        'AC_Tafs5TextBox
        '
        Me.AC_Tafs5TextBox.Location = New System.Drawing.Point(644, 55)
        Me.AC_Tafs5TextBox.MaxLength = 10
        Me.AC_Tafs5TextBox.Name = "AC_Tafs5TextBox"
        Me.AC_Tafs5TextBox.Size = New System.Drawing.Size(100, 21)
        Me.AC_Tafs5TextBox.TabIndex = 3
        '
        'AC_TafsTextBox
        '
        Me.AC_TafsTextBox.Location = New System.Drawing.Point(193, 31)
        Me.AC_TafsTextBox.MaxLength = 6
        Me.AC_TafsTextBox.Name = "AC_TafsTextBox"
        Me.AC_TafsTextBox.Size = New System.Drawing.Size(100, 21)
        Me.AC_TafsTextBox.TabIndex = 2
        '
        'AC_Tafs7TextBox
        '
        Me.AC_Tafs7TextBox.Location = New System.Drawing.Point(644, 78)
        Me.AC_Tafs7TextBox.MaxLength = 10
        Me.AC_Tafs7TextBox.Name = "AC_Tafs7TextBox"
        Me.AC_Tafs7TextBox.Size = New System.Drawing.Size(100, 21)
        Me.AC_Tafs7TextBox.TabIndex = 5
        '
        'AC_Tafs6TextBox
        '
        Me.AC_Tafs6TextBox.Location = New System.Drawing.Point(193, 54)
        Me.AC_Tafs6TextBox.MaxLength = 10
        Me.AC_Tafs6TextBox.Name = "AC_Tafs6TextBox"
        Me.AC_Tafs6TextBox.Size = New System.Drawing.Size(100, 21)
        Me.AC_Tafs6TextBox.TabIndex = 4
        '
        'AC_DescTextBox
        '
        Me.AC_DescTextBox.Location = New System.Drawing.Point(146, 104)
        Me.AC_DescTextBox.Name = "AC_DescTextBox"
        Me.AC_DescTextBox.Size = New System.Drawing.Size(598, 21)
        Me.AC_DescTextBox.TabIndex = 7
        '
        'AC_Tafs8TextBox
        '
        Me.AC_Tafs8TextBox.Location = New System.Drawing.Point(193, 78)
        Me.AC_Tafs8TextBox.MaxLength = 10
        Me.AC_Tafs8TextBox.Name = "AC_Tafs8TextBox"
        Me.AC_Tafs8TextBox.Size = New System.Drawing.Size(100, 21)
        Me.AC_Tafs8TextBox.TabIndex = 6
        '
        'AC_DescEnTextBox
        '
        Me.AC_DescEnTextBox.Location = New System.Drawing.Point(146, 127)
        Me.AC_DescEnTextBox.Name = "AC_DescEnTextBox"
        Me.AC_DescEnTextBox.Size = New System.Drawing.Size(598, 21)
        Me.AC_DescEnTextBox.TabIndex = 8
        '
        'AC_BedTextBox
        '
        Me.AC_BedTextBox.Location = New System.Drawing.Point(374, 151)
        Me.AC_BedTextBox.Name = "AC_BedTextBox"
        Me.AC_BedTextBox.Size = New System.Drawing.Size(141, 21)
        Me.AC_BedTextBox.TabIndex = 10
        '
        'AC_BesTextBox
        '
        Me.AC_BesTextBox.Location = New System.Drawing.Point(146, 150)
        Me.AC_BesTextBox.Name = "AC_BesTextBox"
        Me.AC_BesTextBox.Size = New System.Drawing.Size(147, 21)
        Me.AC_BesTextBox.TabIndex = 11
        '
        'lblKolDesc
        '
        Me.lblKolDesc.AutoSize = True
        Me.lblKolDesc.Location = New System.Drawing.Point(641, 36)
        Me.lblKolDesc.Name = "lblKolDesc"
        Me.lblKolDesc.Size = New System.Drawing.Size(11, 13)
        Me.lblKolDesc.TabIndex = 12
        Me.lblKolDesc.Text = ":"
        '
        'lblMoinDesc
        '
        Me.lblMoinDesc.AutoSize = True
        Me.lblMoinDesc.Location = New System.Drawing.Point(453, 35)
        Me.lblMoinDesc.Name = "lblMoinDesc"
        Me.lblMoinDesc.Size = New System.Drawing.Size(11, 13)
        Me.lblMoinDesc.TabIndex = 13
        Me.lblMoinDesc.Text = ":"
        '
        'lblTafsDesc
        '
        Me.lblTafsDesc.AutoSize = True
        Me.lblTafsDesc.Location = New System.Drawing.Point(161, 36)
        Me.lblTafsDesc.Name = "lblTafsDesc"
        Me.lblTafsDesc.Size = New System.Drawing.Size(11, 13)
        Me.lblTafsDesc.TabIndex = 14
        Me.lblTafsDesc.Text = ":"
        '
        'lblTafs5Desc
        '
        Me.lblTafs5Desc.AutoSize = True
        Me.lblTafs5Desc.Location = New System.Drawing.Point(607, 58)
        Me.lblTafs5Desc.Name = "lblTafs5Desc"
        Me.lblTafs5Desc.Size = New System.Drawing.Size(11, 13)
        Me.lblTafs5Desc.TabIndex = 15
        Me.lblTafs5Desc.Text = ":"
        '
        'lblTafs6Desc
        '
        Me.lblTafs6Desc.AutoSize = True
        Me.lblTafs6Desc.Location = New System.Drawing.Point(161, 59)
        Me.lblTafs6Desc.Name = "lblTafs6Desc"
        Me.lblTafs6Desc.Size = New System.Drawing.Size(11, 13)
        Me.lblTafs6Desc.TabIndex = 16
        Me.lblTafs6Desc.Text = ":"
        '
        'lblTafs7Desc
        '
        Me.lblTafs7Desc.AutoSize = True
        Me.lblTafs7Desc.Location = New System.Drawing.Point(607, 81)
        Me.lblTafs7Desc.Name = "lblTafs7Desc"
        Me.lblTafs7Desc.Size = New System.Drawing.Size(11, 13)
        Me.lblTafs7Desc.TabIndex = 17
        Me.lblTafs7Desc.Text = ":"
        '
        'TafsDescLabel
        '
        Me.TafsDescLabel.AutoSize = True
        Me.TafsDescLabel.Location = New System.Drawing.Point(161, 315)
        Me.TafsDescLabel.Name = "TafsDescLabel"
        Me.TafsDescLabel.Size = New System.Drawing.Size(11, 13)
        Me.TafsDescLabel.TabIndex = 18
        Me.TafsDescLabel.Text = ":"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(750, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(41, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "کد کل :"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(532, 35)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "کد معین :"
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(299, 56)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(75, 13)
        Me.Label22.TabIndex = 28
        Me.Label22.Text = "سطح ششم :"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(750, 55)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 13)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "سطح پنجم :"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(299, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 13)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "سطح چهارم :"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(750, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(70, 13)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "سطح هفتم :"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(299, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "سطح هشتم :"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(749, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "شرح :"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(750, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "لاتین"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(583, 149)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(161, 21)
        Me.ComboBox1.TabIndex = 33
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(750, 152)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "نوع ارز :"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(521, 154)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "بدهکار :"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(299, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "بستانکار :"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnCode, Me.ColumnDesc, Me.ColumnType})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 17)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 10
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(297, 177)
        Me.DataGridView1.TabIndex = 0
        '
        'btnKolCode
        '
        Me.btnKolCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKolCode.BackColor = System.Drawing.SystemColors.Control
        Me.btnKolCode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnKolCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnKolCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnKolCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKolCode.Location = New System.Drawing.Point(667, 33)
        Me.btnKolCode.Name = "btnKolCode"
        Me.btnKolCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnKolCode.Size = New System.Drawing.Size(18, 20)
        Me.btnKolCode.TabIndex = 10145
        Me.btnKolCode.TabStop = False
        Me.btnKolCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnKolCode.UseVisualStyleBackColor = False
        '
        'btnTafs5Code
        '
        Me.btnTafs5Code.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTafs5Code.BackColor = System.Drawing.SystemColors.Control
        Me.btnTafs5Code.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTafs5Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTafs5Code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTafs5Code.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTafs5Code.Location = New System.Drawing.Point(623, 55)
        Me.btnTafs5Code.Name = "btnTafs5Code"
        Me.btnTafs5Code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnTafs5Code.Size = New System.Drawing.Size(18, 20)
        Me.btnTafs5Code.TabIndex = 10146
        Me.btnTafs5Code.TabStop = False
        Me.btnTafs5Code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTafs5Code.UseVisualStyleBackColor = False
        '
        'btnTafs7Code
        '
        Me.btnTafs7Code.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTafs7Code.BackColor = System.Drawing.SystemColors.Control
        Me.btnTafs7Code.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTafs7Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTafs7Code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTafs7Code.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTafs7Code.Location = New System.Drawing.Point(623, 79)
        Me.btnTafs7Code.Name = "btnTafs7Code"
        Me.btnTafs7Code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnTafs7Code.Size = New System.Drawing.Size(18, 20)
        Me.btnTafs7Code.TabIndex = 10147
        Me.btnTafs7Code.TabStop = False
        Me.btnTafs7Code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTafs7Code.UseVisualStyleBackColor = False
        '
        'btnTafs8Code
        '
        Me.btnTafs8Code.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTafs8Code.BackColor = System.Drawing.SystemColors.Control
        Me.btnTafs8Code.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTafs8Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTafs8Code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTafs8Code.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTafs8Code.Location = New System.Drawing.Point(175, 78)
        Me.btnTafs8Code.Name = "btnTafs8Code"
        Me.btnTafs8Code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnTafs8Code.Size = New System.Drawing.Size(18, 20)
        Me.btnTafs8Code.TabIndex = 10148
        Me.btnTafs8Code.TabStop = False
        Me.btnTafs8Code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTafs8Code.UseVisualStyleBackColor = False
        '
        'btnTafs6Code
        '
        Me.btnTafs6Code.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTafs6Code.BackColor = System.Drawing.SystemColors.Control
        Me.btnTafs6Code.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTafs6Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTafs6Code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTafs6Code.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTafs6Code.Location = New System.Drawing.Point(175, 53)
        Me.btnTafs6Code.Name = "btnTafs6Code"
        Me.btnTafs6Code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnTafs6Code.Size = New System.Drawing.Size(18, 20)
        Me.btnTafs6Code.TabIndex = 10149
        Me.btnTafs6Code.TabStop = False
        Me.btnTafs6Code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTafs6Code.UseVisualStyleBackColor = False
        '
        'btnTafs4Code
        '
        Me.btnTafs4Code.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTafs4Code.BackColor = System.Drawing.SystemColors.Control
        Me.btnTafs4Code.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnTafs4Code.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTafs4Code.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTafs4Code.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTafs4Code.Location = New System.Drawing.Point(175, 30)
        Me.btnTafs4Code.Name = "btnTafs4Code"
        Me.btnTafs4Code.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnTafs4Code.Size = New System.Drawing.Size(18, 20)
        Me.btnTafs4Code.TabIndex = 10150
        Me.btnTafs4Code.TabStop = False
        Me.btnTafs4Code.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnTafs4Code.UseVisualStyleBackColor = False
        '
        'btnMoinCode
        '
        Me.btnMoinCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMoinCode.BackColor = System.Drawing.SystemColors.Control
        Me.btnMoinCode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMoinCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnMoinCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnMoinCode.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMoinCode.Location = New System.Drawing.Point(464, 31)
        Me.btnMoinCode.Name = "btnMoinCode"
        Me.btnMoinCode.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnMoinCode.Size = New System.Drawing.Size(18, 20)
        Me.btnMoinCode.TabIndex = 10151
        Me.btnMoinCode.TabStop = False
        Me.btnMoinCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMoinCode.UseVisualStyleBackColor = False
        '
        'Tafs5DescLabel
        '
        Me.Tafs5DescLabel.AutoSize = True
        Me.Tafs5DescLabel.Location = New System.Drawing.Point(161, 340)
        Me.Tafs5DescLabel.Name = "Tafs5DescLabel"
        Me.Tafs5DescLabel.Size = New System.Drawing.Size(11, 13)
        Me.Tafs5DescLabel.TabIndex = 10152
        Me.Tafs5DescLabel.Text = ":"
        '
        'Tafs6DescLabel
        '
        Me.Tafs6DescLabel.AutoSize = True
        Me.Tafs6DescLabel.Location = New System.Drawing.Point(161, 363)
        Me.Tafs6DescLabel.Name = "Tafs6DescLabel"
        Me.Tafs6DescLabel.Size = New System.Drawing.Size(11, 13)
        Me.Tafs6DescLabel.TabIndex = 10153
        Me.Tafs6DescLabel.Text = ":"
        '
        'GroupBoxFilter
        '
        Me.GroupBoxFilter.Controls.Add(Me.DataGridView1)
        Me.GroupBoxFilter.Controls.Add(Me.ToolStrip1)
        Me.GroupBoxFilter.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBoxFilter.Location = New System.Drawing.Point(86, 177)
        Me.GroupBoxFilter.Name = "GroupBoxFilter"
        Me.GroupBoxFilter.Size = New System.Drawing.Size(303, 222)
        Me.GroupBoxFilter.TabIndex = 0
        Me.GroupBoxFilter.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tscbFilter, Me.tscbFilterSearch, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 194)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(297, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tscbFilter
        '
        Me.tscbFilter.Name = "tscbFilter"
        Me.tscbFilter.Size = New System.Drawing.Size(200, 25)
        '
        'tscbFilterSearch
        '
        Me.tscbFilterSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tscbFilterSearch.Image = CType(resources.GetObject("tscbFilterSearch.Image"), System.Drawing.Image)
        Me.tscbFilterSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tscbFilterSearch.Name = "tscbFilterSearch"
        Me.tscbFilterSearch.Size = New System.Drawing.Size(23, 22)
        Me.tscbFilterSearch.Text = "ToolStripButton1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ColumnCode
        '
        Me.ColumnCode.HeaderText = "کد"
        Me.ColumnCode.Name = "ColumnCode"
        Me.ColumnCode.ReadOnly = True
        '
        'ColumnDesc
        '
        Me.ColumnDesc.HeaderText = "شرح"
        Me.ColumnDesc.Name = "ColumnDesc"
        Me.ColumnDesc.ReadOnly = True
        '
        'ColumnType
        '
        Me.ColumnType.HeaderText = "ماهیت "
        Me.ColumnType.Name = "ColumnType"
        Me.ColumnType.ReadOnly = True
        '
        'tscbUnFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 458)
        Me.Controls.Add(Me.GroupBoxFilter)
        Me.Controls.Add(Me.Tafs6DescLabel)
        Me.Controls.Add(Me.Tafs5DescLabel)
        Me.Controls.Add(Me.btnMoinCode)
        Me.Controls.Add(Me.btnTafs4Code)
        Me.Controls.Add(Me.btnTafs6Code)
        Me.Controls.Add(Me.btnTafs8Code)
        Me.Controls.Add(Me.btnTafs7Code)
        Me.Controls.Add(Me.btnTafs5Code)
        Me.Controls.Add(Me.btnKolCode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TafsDescLabel)
        Me.Controls.Add(Me.lblTafs7Desc)
        Me.Controls.Add(Me.lblTafs6Desc)
        Me.Controls.Add(Me.lblTafs5Desc)
        Me.Controls.Add(Me.lblTafsDesc)
        Me.Controls.Add(Me.lblMoinDesc)
        Me.Controls.Add(Me.lblKolDesc)
        Me.Controls.Add(Me.AC_BesTextBox)
        Me.Controls.Add(Me.AC_BedTextBox)
        Me.Controls.Add(Me.AC_DescEnTextBox)
        Me.Controls.Add(Me.AC_DescTextBox)
        Me.Controls.Add(Me.AC_Tafs8TextBox)
        Me.Controls.Add(Me.AC_Tafs7TextBox)
        Me.Controls.Add(Me.AC_Tafs6TextBox)
        Me.Controls.Add(Me.AC_Tafs5TextBox)
        Me.Controls.Add(Me.AC_TafsTextBox)
        Me.Controls.Add(Me.AC_MoinTextBox)
        Me.Controls.Add(Me.AC_KolTextBox)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Name = "tscbUnFilter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Text = "frmTest"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFilter.ResumeLayout(False)
        Me.GroupBoxFilter.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AC_KolTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_MoinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_Tafs5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_TafsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_Tafs7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_Tafs6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_DescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_Tafs8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_DescEnTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_BedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AC_BesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblKolDesc As System.Windows.Forms.Label
    Friend WithEvents lblMoinDesc As System.Windows.Forms.Label
    Friend WithEvents lblTafsDesc As System.Windows.Forms.Label
    Friend WithEvents lblTafs5Desc As System.Windows.Forms.Label
    Friend WithEvents lblTafs6Desc As System.Windows.Forms.Label
    Friend WithEvents lblTafs7Desc As System.Windows.Forms.Label
    Friend WithEvents TafsDescLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Public WithEvents btnKolCode As System.Windows.Forms.Button
    Public WithEvents btnTafs5Code As System.Windows.Forms.Button
    Public WithEvents btnTafs7Code As System.Windows.Forms.Button
    Public WithEvents btnTafs8Code As System.Windows.Forms.Button
    Public WithEvents btnTafs6Code As System.Windows.Forms.Button
    Public WithEvents btnTafs4Code As System.Windows.Forms.Button
    Public WithEvents btnMoinCode As System.Windows.Forms.Button
    Friend WithEvents Tafs5DescLabel As System.Windows.Forms.Label
    Friend WithEvents Tafs6DescLabel As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tscbFilter As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tscbFilterSearch As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBoxFilter As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDesc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnType As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
