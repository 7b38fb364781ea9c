Partial Class frmMain
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.deviceAddress = New System.Windows.Forms.TextBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.TextBox15 = New System.Windows.Forms.TextBox
		Me.TextBox16 = New System.Windows.Forms.TextBox
		Me.TextBox8 = New System.Windows.Forms.TextBox
		Me.nBytesArray = New System.Windows.Forms.TextBox
		Me.TextBox9 = New System.Windows.Forms.TextBox
		Me.Label19 = New System.Windows.Forms.Label
		Me.TextBox10 = New System.Windows.Forms.TextBox
		Me.Label20 = New System.Windows.Forms.Label
		Me.TextBox11 = New System.Windows.Forms.TextBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.TextBox12 = New System.Windows.Forms.TextBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.TextBox13 = New System.Windows.Forms.TextBox
		Me.TextBox14 = New System.Windows.Forms.TextBox
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label15 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.subAddress = New System.Windows.Forms.TextBox
		Me.Text17 = New System.Windows.Forms.TextBox
		Me.Text16 = New System.Windows.Forms.TextBox
		Me.Text15 = New System.Windows.Forms.TextBox
		Me.Text14 = New System.Windows.Forms.TextBox
		Me.Text13 = New System.Windows.Forms.TextBox
		Me.Text12 = New System.Windows.Forms.TextBox
		Me.Text11 = New System.Windows.Forms.TextBox
		Me.Text10 = New System.Windows.Forms.TextBox
		Me.readArrayCommand = New System.Windows.Forms.Button
		Me.writeArrayCommand = New System.Windows.Forms.Button
		Me.errorCodeArrayLabel = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.Label35 = New System.Windows.Forms.Label
		Me.Label34 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.TextBox7 = New System.Windows.Forms.TextBox
		Me.TextBox6 = New System.Windows.Forms.TextBox
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.TextBox5 = New System.Windows.Forms.TextBox
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.writeData = New System.Windows.Forms.TextBox
		Me.nBytes = New System.Windows.Forms.TextBox
		Me.readCommand = New System.Windows.Forms.Button
		Me.writeCommand = New System.Windows.Forms.Button
		Me.Label8 = New System.Windows.Forms.Label
		Me.errorCodeLabel = New System.Windows.Forms.Label
		Me.readDataLabel = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.setFrequencyButton = New System.Windows.Forms.Button
		Me.getFrequencyButton = New System.Windows.Forms.Button
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Command4 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.Label21 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblErrorCode = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.lblErrorCode1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.readDLLVersionButton = New System.Windows.Forms.Button
		Me.exitButton = New System.Windows.Forms.Button
		Me.readDeviceFWButton = New System.Windows.Forms.Button
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.resetButton = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		CType(Me.Command4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblErrorCode, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblErrorCode1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.SuspendLayout()
		'
		'deviceAddress
		'
		Me.deviceAddress.AcceptsReturn = True
		Me.deviceAddress.BackColor = System.Drawing.SystemColors.Window
		Me.deviceAddress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.deviceAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.deviceAddress.ForeColor = System.Drawing.SystemColors.ControlText
		Me.deviceAddress.Location = New System.Drawing.Point(10, 39)
		Me.deviceAddress.MaxLength = 2
		Me.deviceAddress.Name = "deviceAddress"
		Me.deviceAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.deviceAddress.Size = New System.Drawing.Size(31, 21)
		Me.deviceAddress.TabIndex = 46
		Me.deviceAddress.Text = "3E"
		Me.deviceAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.TextBox15)
		Me.Frame3.Controls.Add(Me.TextBox16)
		Me.Frame3.Controls.Add(Me.TextBox8)
		Me.Frame3.Controls.Add(Me.nBytesArray)
		Me.Frame3.Controls.Add(Me.TextBox9)
		Me.Frame3.Controls.Add(Me.Label19)
		Me.Frame3.Controls.Add(Me.TextBox10)
		Me.Frame3.Controls.Add(Me.Label20)
		Me.Frame3.Controls.Add(Me.TextBox11)
		Me.Frame3.Controls.Add(Me.Label18)
		Me.Frame3.Controls.Add(Me.TextBox12)
		Me.Frame3.Controls.Add(Me.Label17)
		Me.Frame3.Controls.Add(Me.TextBox13)
		Me.Frame3.Controls.Add(Me.TextBox14)
		Me.Frame3.Controls.Add(Me.Label16)
		Me.Frame3.Controls.Add(Me.Label15)
		Me.Frame3.Controls.Add(Me.Label14)
		Me.Frame3.Controls.Add(Me.Label13)
		Me.Frame3.Controls.Add(Me.Label12)
		Me.Frame3.Controls.Add(Me.Label11)
		Me.Frame3.Controls.Add(Me.subAddress)
		Me.Frame3.Controls.Add(Me.Text17)
		Me.Frame3.Controls.Add(Me.Text16)
		Me.Frame3.Controls.Add(Me.Text15)
		Me.Frame3.Controls.Add(Me.Text14)
		Me.Frame3.Controls.Add(Me.Text13)
		Me.Frame3.Controls.Add(Me.Text12)
		Me.Frame3.Controls.Add(Me.Text11)
		Me.Frame3.Controls.Add(Me.Text10)
		Me.Frame3.Controls.Add(Me.readArrayCommand)
		Me.Frame3.Controls.Add(Me.writeArrayCommand)
		Me.Frame3.Controls.Add(Me.errorCodeArrayLabel)
		Me.Frame3.Controls.Add(Me.Label10)
		Me.Frame3.Controls.Add(Me.Label37)
		Me.Frame3.Controls.Add(Me.Label36)
		Me.Frame3.Controls.Add(Me.Label35)
		Me.Frame3.Controls.Add(Me.Label34)
		Me.Frame3.Controls.Add(Me.Label33)
		Me.Frame3.Controls.Add(Me.Label32)
		Me.Frame3.Controls.Add(Me.Label31)
		Me.Frame3.Controls.Add(Me.Label30)
		Me.Frame3.Controls.Add(Me.Label9)
		Me.Frame3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(19, 210)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(392, 188)
		Me.Frame3.TabIndex = 24
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "WriteArray and ReadArray functions"
		'
		'TextBox15
		'
		Me.TextBox15.AcceptsReturn = True
		Me.TextBox15.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox15.Location = New System.Drawing.Point(125, 161)
		Me.TextBox15.MaxLength = 2
		Me.TextBox15.Name = "TextBox15"
		Me.TextBox15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox15.Size = New System.Drawing.Size(21, 21)
		Me.TextBox15.TabIndex = 69
		Me.TextBox15.Text = "A"
		Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox16
		'
		Me.TextBox16.AcceptsReturn = True
		Me.TextBox16.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox16.Location = New System.Drawing.Point(145, 161)
		Me.TextBox16.MaxLength = 2
		Me.TextBox16.Name = "TextBox16"
		Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox16.Size = New System.Drawing.Size(87, 21)
		Me.TextBox16.TabIndex = 68
		Me.TextBox16.Text = "Sub-Address"
		Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox8
		'
		Me.TextBox8.AcceptsReturn = True
		Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox8.Location = New System.Drawing.Point(231, 161)
		Me.TextBox8.MaxLength = 2
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox8.Size = New System.Drawing.Size(21, 21)
		Me.TextBox8.TabIndex = 67
		Me.TextBox8.Text = "A"
		Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'nBytesArray
		'
		Me.nBytesArray.AcceptsReturn = True
		Me.nBytesArray.BackColor = System.Drawing.SystemColors.Window
		Me.nBytesArray.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nBytesArray.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nBytesArray.ForeColor = System.Drawing.SystemColors.ControlText
		Me.nBytesArray.Location = New System.Drawing.Point(238, 26)
		Me.nBytesArray.MaxLength = 2
		Me.nBytesArray.Name = "nBytesArray"
		Me.nBytesArray.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nBytesArray.Size = New System.Drawing.Size(25, 21)
		Me.nBytesArray.TabIndex = 53
		Me.nBytesArray.Text = "1"
		Me.nBytesArray.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox9
		'
		Me.TextBox9.AcceptsReturn = True
		Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox9.Location = New System.Drawing.Point(364, 161)
		Me.TextBox9.MaxLength = 2
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox9.Size = New System.Drawing.Size(21, 21)
		Me.TextBox9.TabIndex = 66
		Me.TextBox9.Text = "P"
		Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.Location = New System.Drawing.Point(279, 61)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(15, 14)
		Me.Label19.TabIndex = 53
		Me.Label19.Text = "7"
		'
		'TextBox10
		'
		Me.TextBox10.AcceptsReturn = True
		Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox10.Location = New System.Drawing.Point(344, 161)
		Me.TextBox10.MaxLength = 2
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox10.Size = New System.Drawing.Size(21, 21)
		Me.TextBox10.TabIndex = 65
		Me.TextBox10.Text = "A"
		Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label20
		'
		Me.Label20.BackColor = System.Drawing.SystemColors.Control
		Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label20.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label20.Location = New System.Drawing.Point(147, 28)
		Me.Label20.Name = "Label20"
		Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label20.Size = New System.Drawing.Size(85, 18)
		Me.Label20.TabIndex = 54
		Me.Label20.Text = "No. of Bytes"
		'
		'TextBox11
		'
		Me.TextBox11.AcceptsReturn = True
		Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox11.Location = New System.Drawing.Point(84, 161)
		Me.TextBox11.MaxLength = 2
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox11.Size = New System.Drawing.Size(42, 21)
		Me.TextBox11.TabIndex = 64
		Me.TextBox11.Text = "W/R"
		Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.Location = New System.Drawing.Point(250, 61)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(15, 14)
		Me.Label18.TabIndex = 52
		Me.Label18.Text = "6"
		'
		'TextBox12
		'
		Me.TextBox12.AcceptsReturn = True
		Me.TextBox12.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox12.Location = New System.Drawing.Point(7, 161)
		Me.TextBox12.MaxLength = 2
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox12.Size = New System.Drawing.Size(21, 21)
		Me.TextBox12.TabIndex = 63
		Me.TextBox12.Text = "S"
		Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(229, 61)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(15, 14)
		Me.Label17.TabIndex = 51
		Me.Label17.Text = "5"
		'
		'TextBox13
		'
		Me.TextBox13.AcceptsReturn = True
		Me.TextBox13.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox13.Location = New System.Drawing.Point(251, 161)
		Me.TextBox13.MaxLength = 2
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox13.Size = New System.Drawing.Size(96, 21)
		Me.TextBox13.TabIndex = 62
		Me.TextBox13.Text = "NBytes of Data"
		Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox14
		'
		Me.TextBox14.AcceptsReturn = True
		Me.TextBox14.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox14.Location = New System.Drawing.Point(27, 161)
		Me.TextBox14.MaxLength = 2
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox14.Size = New System.Drawing.Size(60, 21)
		Me.TextBox14.TabIndex = 61
		Me.TextBox14.Text = "Address"
		Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Location = New System.Drawing.Point(202, 61)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(15, 14)
		Me.Label16.TabIndex = 50
		Me.Label16.Text = "4"
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.Location = New System.Drawing.Point(170, 61)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(15, 14)
		Me.Label15.TabIndex = 49
		Me.Label15.Text = "3"
		'
		'Label14
		'
		Me.Label14.AutoSize = True
		Me.Label14.Location = New System.Drawing.Point(147, 61)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(15, 14)
		Me.Label14.TabIndex = 48
		Me.Label14.Text = "2"
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.Location = New System.Drawing.Point(122, 61)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(15, 14)
		Me.Label13.TabIndex = 47
		Me.Label13.Text = "1"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Location = New System.Drawing.Point(101, 61)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(15, 14)
		Me.Label12.TabIndex = 46
		Me.Label12.Text = "0"
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Location = New System.Drawing.Point(62, 61)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(24, 14)
		Me.Label11.TabIndex = 45
		Me.Label11.Text = "Bit"
		'
		'subAddress
		'
		Me.subAddress.AcceptsReturn = True
		Me.subAddress.BackColor = System.Drawing.SystemColors.Window
		Me.subAddress.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.subAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.subAddress.ForeColor = System.Drawing.SystemColors.ControlText
		Me.subAddress.Location = New System.Drawing.Point(101, 25)
		Me.subAddress.MaxLength = 2
		Me.subAddress.Name = "subAddress"
		Me.subAddress.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.subAddress.Size = New System.Drawing.Size(28, 21)
		Me.subAddress.TabIndex = 44
		Me.subAddress.Text = "01"
		Me.subAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text17
		'
		Me.Text17.AcceptsReturn = True
		Me.Text17.BackColor = System.Drawing.SystemColors.Window
		Me.Text17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text17.Location = New System.Drawing.Point(269, 89)
		Me.Text17.MaxLength = 2
		Me.Text17.Name = "Text17"
		Me.Text17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text17.Size = New System.Drawing.Size(25, 21)
		Me.Text17.TabIndex = 19
		Me.Text17.Text = "00"
		Me.Text17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text16
		'
		Me.Text16.AcceptsReturn = True
		Me.Text16.BackColor = System.Drawing.SystemColors.Window
		Me.Text16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text16.Location = New System.Drawing.Point(245, 89)
		Me.Text16.MaxLength = 2
		Me.Text16.Name = "Text16"
		Me.Text16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text16.Size = New System.Drawing.Size(25, 21)
		Me.Text16.TabIndex = 18
		Me.Text16.Text = "00"
		Me.Text16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text15
		'
		Me.Text15.AcceptsReturn = True
		Me.Text15.BackColor = System.Drawing.SystemColors.Window
		Me.Text15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text15.Location = New System.Drawing.Point(221, 89)
		Me.Text15.MaxLength = 2
		Me.Text15.Name = "Text15"
		Me.Text15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text15.Size = New System.Drawing.Size(25, 21)
		Me.Text15.TabIndex = 17
		Me.Text15.Text = "00"
		Me.Text15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text14
		'
		Me.Text14.AcceptsReturn = True
		Me.Text14.BackColor = System.Drawing.SystemColors.Window
		Me.Text14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text14.Location = New System.Drawing.Point(197, 89)
		Me.Text14.MaxLength = 2
		Me.Text14.Name = "Text14"
		Me.Text14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text14.Size = New System.Drawing.Size(25, 21)
		Me.Text14.TabIndex = 16
		Me.Text14.Text = "00"
		Me.Text14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text13
		'
		Me.Text13.AcceptsReturn = True
		Me.Text13.BackColor = System.Drawing.SystemColors.Window
		Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text13.Location = New System.Drawing.Point(166, 89)
		Me.Text13.MaxLength = 2
		Me.Text13.Name = "Text13"
		Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text13.Size = New System.Drawing.Size(25, 21)
		Me.Text13.TabIndex = 15
		Me.Text13.Text = "00"
		Me.Text13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text12
		'
		Me.Text12.AcceptsReturn = True
		Me.Text12.BackColor = System.Drawing.SystemColors.Window
		Me.Text12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text12.Location = New System.Drawing.Point(142, 89)
		Me.Text12.MaxLength = 2
		Me.Text12.Name = "Text12"
		Me.Text12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text12.Size = New System.Drawing.Size(25, 21)
		Me.Text12.TabIndex = 14
		Me.Text12.Text = "00"
		Me.Text12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text11
		'
		Me.Text11.AcceptsReturn = True
		Me.Text11.BackColor = System.Drawing.SystemColors.Window
		Me.Text11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text11.Location = New System.Drawing.Point(118, 89)
		Me.Text11.MaxLength = 2
		Me.Text11.Name = "Text11"
		Me.Text11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text11.Size = New System.Drawing.Size(25, 21)
		Me.Text11.TabIndex = 13
		Me.Text11.Text = "00"
		Me.Text11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Text10
		'
		Me.Text10.AcceptsReturn = True
		Me.Text10.BackColor = System.Drawing.SystemColors.Window
		Me.Text10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text10.Location = New System.Drawing.Point(94, 89)
		Me.Text10.MaxLength = 2
		Me.Text10.Name = "Text10"
		Me.Text10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text10.Size = New System.Drawing.Size(25, 21)
		Me.Text10.TabIndex = 12
		Me.Text10.Text = "00"
		Me.Text10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'readArrayCommand
		'
		Me.readArrayCommand.BackColor = System.Drawing.Color.WhiteSmoke
		Me.readArrayCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.readArrayCommand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.readArrayCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.readArrayCommand.Location = New System.Drawing.Point(6, 116)
		Me.readArrayCommand.Name = "readArrayCommand"
		Me.readArrayCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.readArrayCommand.Size = New System.Drawing.Size(80, 27)
		Me.readArrayCommand.TabIndex = 21
		Me.readArrayCommand.Text = "Read"
		Me.readArrayCommand.UseVisualStyleBackColor = False
		'
		'writeArrayCommand
		'
		Me.writeArrayCommand.BackColor = System.Drawing.Color.WhiteSmoke
		Me.writeArrayCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.writeArrayCommand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.writeArrayCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.writeArrayCommand.Location = New System.Drawing.Point(6, 83)
		Me.writeArrayCommand.Name = "writeArrayCommand"
		Me.writeArrayCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.writeArrayCommand.Size = New System.Drawing.Size(80, 27)
		Me.writeArrayCommand.TabIndex = 20
		Me.writeArrayCommand.Text = "Write"
		Me.writeArrayCommand.UseVisualStyleBackColor = False
		'
		'errorCodeArrayLabel
		'
		Me.errorCodeArrayLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.errorCodeArrayLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.errorCodeArrayLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.errorCodeArrayLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.errorCodeArrayLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.errorCodeArrayLabel.Location = New System.Drawing.Point(357, 25)
		Me.errorCodeArrayLabel.Name = "errorCodeArrayLabel"
		Me.errorCodeArrayLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.errorCodeArrayLabel.Size = New System.Drawing.Size(25, 21)
		Me.errorCodeArrayLabel.TabIndex = 41
		Me.errorCodeArrayLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblErrorCode.SetIndex(Me.Label10, CType(1, Short))
		Me.Label10.Location = New System.Drawing.Point(279, 27)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(72, 13)
		Me.Label10.TabIndex = 40
		Me.Label10.Text = "Error Code"
		'
		'Label37
		'
		Me.Label37.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label37.Location = New System.Drawing.Point(270, 122)
		Me.Label37.Name = "Label37"
		Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label37.Size = New System.Drawing.Size(25, 21)
		Me.Label37.TabIndex = 38
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label36.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label36.Location = New System.Drawing.Point(246, 122)
		Me.Label36.Name = "Label36"
		Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label36.Size = New System.Drawing.Size(25, 21)
		Me.Label36.TabIndex = 37
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label35
		'
		Me.Label35.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label35.Location = New System.Drawing.Point(222, 122)
		Me.Label35.Name = "Label35"
		Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label35.Size = New System.Drawing.Size(25, 21)
		Me.Label35.TabIndex = 36
		Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label34
		'
		Me.Label34.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label34.Location = New System.Drawing.Point(198, 122)
		Me.Label34.Name = "Label34"
		Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label34.Size = New System.Drawing.Size(25, 21)
		Me.Label34.TabIndex = 35
		Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label33.Location = New System.Drawing.Point(164, 122)
		Me.Label33.Name = "Label33"
		Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label33.Size = New System.Drawing.Size(25, 21)
		Me.Label33.TabIndex = 34
		Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label32
		'
		Me.Label32.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label32.Location = New System.Drawing.Point(140, 122)
		Me.Label32.Name = "Label32"
		Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label32.Size = New System.Drawing.Size(25, 21)
		Me.Label32.TabIndex = 33
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label31
		'
		Me.Label31.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label31.Location = New System.Drawing.Point(116, 122)
		Me.Label31.Name = "Label31"
		Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label31.Size = New System.Drawing.Size(25, 21)
		Me.Label31.TabIndex = 32
		Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label30
		'
		Me.Label30.BackColor = System.Drawing.Color.WhiteSmoke
		Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label30.Location = New System.Drawing.Point(92, 122)
		Me.Label30.Name = "Label30"
		Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label30.Size = New System.Drawing.Size(25, 21)
		Me.Label30.TabIndex = 31
		Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label21.SetIndex(Me.Label9, CType(0, Short))
		Me.Label9.Location = New System.Drawing.Point(10, 27)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(85, 19)
		Me.Label9.TabIndex = 30
		Me.Label9.Text = "Sub Address"
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.TextBox7)
		Me.Frame2.Controls.Add(Me.TextBox6)
		Me.Frame2.Controls.Add(Me.TextBox3)
		Me.Frame2.Controls.Add(Me.TextBox2)
		Me.Frame2.Controls.Add(Me.TextBox5)
		Me.Frame2.Controls.Add(Me.TextBox4)
		Me.Frame2.Controls.Add(Me.TextBox1)
		Me.Frame2.Controls.Add(Me.Label6)
		Me.Frame2.Controls.Add(Me.writeData)
		Me.Frame2.Controls.Add(Me.nBytes)
		Me.Frame2.Controls.Add(Me.readCommand)
		Me.Frame2.Controls.Add(Me.writeCommand)
		Me.Frame2.Controls.Add(Me.Label8)
		Me.Frame2.Controls.Add(Me.errorCodeLabel)
		Me.Frame2.Controls.Add(Me.readDataLabel)
		Me.Frame2.Controls.Add(Me.Label7)
		Me.Frame2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(114, 21)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(297, 165)
		Me.Frame2.TabIndex = 22
		Me.Frame2.TabStop = False
		Me.Frame2.Text = "Write and Read Functions"
		'
		'TextBox7
		'
		Me.TextBox7.AcceptsReturn = True
		Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox7.Location = New System.Drawing.Point(128, 128)
		Me.TextBox7.MaxLength = 2
		Me.TextBox7.Name = "TextBox7"
		Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox7.Size = New System.Drawing.Size(21, 21)
		Me.TextBox7.TabIndex = 60
		Me.TextBox7.Text = "A"
		Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox6
		'
		Me.TextBox6.AcceptsReturn = True
		Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox6.Location = New System.Drawing.Point(261, 128)
		Me.TextBox6.MaxLength = 2
		Me.TextBox6.Name = "TextBox6"
		Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox6.Size = New System.Drawing.Size(21, 21)
		Me.TextBox6.TabIndex = 59
		Me.TextBox6.Text = "P"
		Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox3
		'
		Me.TextBox3.AcceptsReturn = True
		Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox3.Location = New System.Drawing.Point(241, 128)
		Me.TextBox3.MaxLength = 2
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox3.Size = New System.Drawing.Size(21, 21)
		Me.TextBox3.TabIndex = 58
		Me.TextBox3.Text = "A"
		Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox2
		'
		Me.TextBox2.AcceptsReturn = True
		Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox2.Location = New System.Drawing.Point(90, 128)
		Me.TextBox2.MaxLength = 2
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox2.Size = New System.Drawing.Size(42, 21)
		Me.TextBox2.TabIndex = 57
		Me.TextBox2.Text = "W/R"
		Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox5
		'
		Me.TextBox5.AcceptsReturn = True
		Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox5.Location = New System.Drawing.Point(13, 128)
		Me.TextBox5.MaxLength = 2
		Me.TextBox5.Name = "TextBox5"
		Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox5.Size = New System.Drawing.Size(21, 21)
		Me.TextBox5.TabIndex = 56
		Me.TextBox5.Text = "S"
		Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox4
		'
		Me.TextBox4.AcceptsReturn = True
		Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox4.Location = New System.Drawing.Point(148, 128)
		Me.TextBox4.MaxLength = 2
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox4.Size = New System.Drawing.Size(96, 21)
		Me.TextBox4.TabIndex = 55
		Me.TextBox4.Text = "NBytes of Data"
		Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox1
		'
		Me.TextBox1.AcceptsReturn = True
		Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
		Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBox1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.TextBox1.Location = New System.Drawing.Point(33, 128)
		Me.TextBox1.MaxLength = 2
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBox1.Size = New System.Drawing.Size(60, 21)
		Me.TextBox1.TabIndex = 47
		Me.TextBox1.Text = "Address"
		Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(11, 28)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(85, 18)
		Me.Label6.TabIndex = 52
		Me.Label6.Text = "Sub Address"
		'
		'writeData
		'
		Me.writeData.AcceptsReturn = True
		Me.writeData.BackColor = System.Drawing.SystemColors.Window
		Me.writeData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.writeData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.writeData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.writeData.Location = New System.Drawing.Point(109, 25)
		Me.writeData.MaxLength = 2
		Me.writeData.Name = "writeData"
		Me.writeData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.writeData.Size = New System.Drawing.Size(28, 21)
		Me.writeData.TabIndex = 5
		Me.writeData.Text = "00"
		Me.writeData.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'nBytes
		'
		Me.nBytes.AcceptsReturn = True
		Me.nBytes.BackColor = System.Drawing.SystemColors.Window
		Me.nBytes.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.nBytes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.nBytes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.nBytes.Location = New System.Drawing.Point(254, 26)
		Me.nBytes.MaxLength = 2
		Me.nBytes.Name = "nBytes"
		Me.nBytes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.nBytes.Size = New System.Drawing.Size(25, 21)
		Me.nBytes.TabIndex = 6
		Me.nBytes.Text = "1"
		Me.nBytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'readCommand
		'
		Me.readCommand.BackColor = System.Drawing.Color.WhiteSmoke
		Me.readCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.readCommand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.readCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.readCommand.Location = New System.Drawing.Point(16, 84)
		Me.readCommand.Name = "readCommand"
		Me.readCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.readCommand.Size = New System.Drawing.Size(80, 27)
		Me.readCommand.TabIndex = 8
		Me.readCommand.Text = "Read"
		Me.readCommand.UseVisualStyleBackColor = False
		'
		'writeCommand
		'
		Me.writeCommand.BackColor = System.Drawing.Color.WhiteSmoke
		Me.writeCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.writeCommand.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.writeCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.writeCommand.Location = New System.Drawing.Point(16, 51)
		Me.writeCommand.Name = "writeCommand"
		Me.writeCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.writeCommand.Size = New System.Drawing.Size(80, 27)
		Me.writeCommand.TabIndex = 7
		Me.writeCommand.Text = "Write"
		Me.writeCommand.UseVisualStyleBackColor = False
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblErrorCode1.SetIndex(Me.Label8, CType(0, Short))
		Me.Label8.Location = New System.Drawing.Point(171, 92)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(72, 13)
		Me.Label8.TabIndex = 51
		Me.Label8.Text = "Error Code"
		'
		'errorCodeLabel
		'
		Me.errorCodeLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.errorCodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.errorCodeLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.errorCodeLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.errorCodeLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.errorCodeLabel.Location = New System.Drawing.Point(254, 90)
		Me.errorCodeLabel.Name = "errorCodeLabel"
		Me.errorCodeLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.errorCodeLabel.Size = New System.Drawing.Size(25, 21)
		Me.errorCodeLabel.TabIndex = 50
		Me.errorCodeLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'readDataLabel
		'
		Me.readDataLabel.BackColor = System.Drawing.Color.WhiteSmoke
		Me.readDataLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.readDataLabel.Cursor = System.Windows.Forms.Cursors.Default
		Me.readDataLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.readDataLabel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.readDataLabel.Location = New System.Drawing.Point(109, 90)
		Me.readDataLabel.Name = "readDataLabel"
		Me.readDataLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.readDataLabel.Size = New System.Drawing.Size(27, 21)
		Me.readDataLabel.TabIndex = 28
		Me.readDataLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(163, 30)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(85, 18)
		Me.Label7.TabIndex = 27
		Me.Label7.Text = "No. of Bytes"
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.SystemColors.Window
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Text1.Location = New System.Drawing.Point(128, 77)
		Me.Text1.MaxLength = 3
		Me.Text1.Name = "Text1"
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(41, 22)
		Me.Text1.TabIndex = 3
		Me.Text1.Text = "100"
		Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'setFrequencyButton
		'
		Me.setFrequencyButton.BackColor = System.Drawing.Color.WhiteSmoke
		Me.setFrequencyButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.setFrequencyButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.setFrequencyButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.setFrequencyButton.Location = New System.Drawing.Point(12, 74)
		Me.setFrequencyButton.Name = "setFrequencyButton"
		Me.setFrequencyButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.setFrequencyButton.Size = New System.Drawing.Size(104, 26)
		Me.setFrequencyButton.TabIndex = 4
		Me.setFrequencyButton.Text = "Set Frequency"
		Me.setFrequencyButton.UseVisualStyleBackColor = False
		'
		'getFrequencyButton
		'
		Me.getFrequencyButton.BackColor = System.Drawing.Color.WhiteSmoke
		Me.getFrequencyButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.getFrequencyButton.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.getFrequencyButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command4.SetIndex(Me.getFrequencyButton, CType(0, Short))
		Me.getFrequencyButton.Location = New System.Drawing.Point(12, 24)
		Me.getFrequencyButton.Name = "getFrequencyButton"
		Me.getFrequencyButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.getFrequencyButton.Size = New System.Drawing.Size(104, 27)
		Me.getFrequencyButton.TabIndex = 2
		Me.getFrequencyButton.Text = "Get Frequency"
		Me.getFrequencyButton.UseVisualStyleBackColor = False
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(175, 30)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(31, 21)
		Me.Label4.TabIndex = 48
		Me.Label4.Text = "KHz"
		'
		'Label38
		'
		Me.Label38.BackColor = System.Drawing.SystemColors.Control
		Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label38.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label38.Location = New System.Drawing.Point(10, 405)
		Me.Label38.Name = "Label38"
		Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label38.Size = New System.Drawing.Size(238, 22)
		Me.Label38.TabIndex = 39
		Me.Label38.Text = "Note: All data must be hexadecimal"
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(175, 79)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(31, 22)
		Me.Label5.TabIndex = 26
		Me.Label5.Text = "KHz"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Window
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(128, 29)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(41, 21)
		Me.Label3.TabIndex = 25
		Me.Label3.Text = "100"
		'
		'GroupBox2
		'
		Me.GroupBox2.Location = New System.Drawing.Point(12, 70)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(174, 52)
		Me.GroupBox2.TabIndex = 50
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Get DLL Version"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(128, 93)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(52, 21)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "00.00"
		'
		'readDLLVersionButton
		'
		Me.readDLLVersionButton.BackColor = System.Drawing.Color.WhiteSmoke
		Me.readDLLVersionButton.Location = New System.Drawing.Point(22, 91)
		Me.readDLLVersionButton.Name = "readDLLVersionButton"
		Me.readDLLVersionButton.Size = New System.Drawing.Size(90, 23)
		Me.readDLLVersionButton.TabIndex = 0
		Me.readDLLVersionButton.Text = "Read"
		Me.readDLLVersionButton.UseVisualStyleBackColor = False
		'
		'exitButton
		'
		Me.exitButton.BackColor = System.Drawing.Color.WhiteSmoke
		Me.exitButton.Location = New System.Drawing.Point(351, 569)
		Me.exitButton.Name = "exitButton"
		Me.exitButton.Size = New System.Drawing.Size(75, 23)
		Me.exitButton.TabIndex = 52
		Me.exitButton.Text = "Exit"
		Me.exitButton.UseVisualStyleBackColor = False
		'
		'readDeviceFWButton
		'
		Me.readDeviceFWButton.BackColor = System.Drawing.Color.WhiteSmoke
		Me.readDeviceFWButton.Location = New System.Drawing.Point(22, 32)
		Me.readDeviceFWButton.Name = "readDeviceFWButton"
		Me.readDeviceFWButton.Size = New System.Drawing.Size(89, 23)
		Me.readDeviceFWButton.TabIndex = 0
		Me.readDeviceFWButton.Text = "Read"
		Me.readDeviceFWButton.UseVisualStyleBackColor = False
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.Label1)
		Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(173, 51)
		Me.GroupBox1.TabIndex = 53
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "Get Device FW Version"
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(115, 22)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(52, 20)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "00.00"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.setFrequencyButton)
		Me.GroupBox3.Controls.Add(Me.Label3)
		Me.GroupBox3.Controls.Add(Me.Label5)
		Me.GroupBox3.Controls.Add(Me.Label4)
		Me.GroupBox3.Controls.Add(Me.getFrequencyButton)
		Me.GroupBox3.Controls.Add(Me.Text1)
		Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.GroupBox3.Location = New System.Drawing.Point(198, 13)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(213, 109)
		Me.GroupBox3.TabIndex = 54
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "I2C Frequency"
		'
		'resetButton
		'
		Me.resetButton.BackColor = System.Drawing.Color.WhiteSmoke
		Me.resetButton.Location = New System.Drawing.Point(270, 569)
		Me.resetButton.Name = "resetButton"
		Me.resetButton.Size = New System.Drawing.Size(75, 23)
		Me.resetButton.TabIndex = 55
		Me.resetButton.Text = "Reset"
		Me.resetButton.UseVisualStyleBackColor = False
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.deviceAddress)
		Me.Frame1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(13, 21)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(89, 72)
		Me.Frame1.TabIndex = 45
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Device Address"
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.Frame3)
		Me.GroupBox4.Controls.Add(Me.Frame2)
		Me.GroupBox4.Controls.Add(Me.Frame1)
		Me.GroupBox4.Controls.Add(Me.Label38)
		Me.GroupBox4.Location = New System.Drawing.Point(13, 133)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(425, 430)
		Me.GroupBox4.TabIndex = 56
		Me.GroupBox4.TabStop = False
		Me.GroupBox4.Text = "I2C Functions"
		'
		'frmMain
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(450, 604)
		Me.Controls.Add(Me.resetButton)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.readDLLVersionButton)
		Me.Controls.Add(Me.readDeviceFWButton)
		Me.Controls.Add(Me.exitButton)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox4)
		Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(400, 235)
		Me.Name = "frmMain"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "USB-to-I2C GUI for 73-769-001 Adapter"
		Me.Frame3.ResumeLayout(False)
		Me.Frame3.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		CType(Me.Command4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblErrorCode, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblErrorCode1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.GroupBox4.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents deviceAddress As System.Windows.Forms.TextBox
	Public WithEvents subAddress As System.Windows.Forms.TextBox
	Public WithEvents Text16 As System.Windows.Forms.TextBox
	Public WithEvents Text15 As System.Windows.Forms.TextBox
	Public WithEvents Text14 As System.Windows.Forms.TextBox
	Public WithEvents Text13 As System.Windows.Forms.TextBox
	Public WithEvents Text12 As System.Windows.Forms.TextBox
	Public WithEvents Text11 As System.Windows.Forms.TextBox
	Public WithEvents Text10 As System.Windows.Forms.TextBox
	Public WithEvents readArrayCommand As System.Windows.Forms.Button
	Public WithEvents writeArrayCommand As System.Windows.Forms.Button
	Public WithEvents errorCodeArrayLabel As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label37 As System.Windows.Forms.Label
	Public WithEvents Label36 As System.Windows.Forms.Label
	Public WithEvents Label35 As System.Windows.Forms.Label
	Public WithEvents Label34 As System.Windows.Forms.Label
	Public WithEvents Label33 As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents writeData As System.Windows.Forms.TextBox
	Public WithEvents nBytes As System.Windows.Forms.TextBox
	Public WithEvents readCommand As System.Windows.Forms.Button
	Public WithEvents writeCommand As System.Windows.Forms.Button
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents errorCodeLabel As System.Windows.Forms.Label
	Public WithEvents readDataLabel As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents setFrequencyButton As System.Windows.Forms.Button
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label38 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Command4 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Label21 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblErrorCode As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents lblErrorCode1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents getFrequencyButton As System.Windows.Forms.Button
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents readDLLVersionButton As System.Windows.Forms.Button
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents exitButton As System.Windows.Forms.Button
	Friend WithEvents readDeviceFWButton As System.Windows.Forms.Button
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents resetButton As System.Windows.Forms.Button
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label19 As System.Windows.Forms.Label
	Friend WithEvents Label18 As System.Windows.Forms.Label
	Friend WithEvents Label17 As System.Windows.Forms.Label
	Friend WithEvents Label16 As System.Windows.Forms.Label
	Friend WithEvents Label15 As System.Windows.Forms.Label
	Friend WithEvents Label14 As System.Windows.Forms.Label
	Friend WithEvents Label13 As System.Windows.Forms.Label
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Text17 As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents nBytesArray As System.Windows.Forms.TextBox
	Public WithEvents Label20 As System.Windows.Forms.Label
	Public WithEvents TextBox5 As System.Windows.Forms.TextBox
	Public WithEvents TextBox4 As System.Windows.Forms.TextBox
	Public WithEvents TextBox1 As System.Windows.Forms.TextBox
	Public WithEvents TextBox7 As System.Windows.Forms.TextBox
	Public WithEvents TextBox6 As System.Windows.Forms.TextBox
	Public WithEvents TextBox3 As System.Windows.Forms.TextBox
	Public WithEvents TextBox2 As System.Windows.Forms.TextBox
	Public WithEvents TextBox15 As System.Windows.Forms.TextBox
	Public WithEvents TextBox16 As System.Windows.Forms.TextBox
	Public WithEvents TextBox8 As System.Windows.Forms.TextBox
	Public WithEvents TextBox9 As System.Windows.Forms.TextBox
	Public WithEvents TextBox10 As System.Windows.Forms.TextBox
	Public WithEvents TextBox11 As System.Windows.Forms.TextBox
	Public WithEvents TextBox12 As System.Windows.Forms.TextBox
	Public WithEvents TextBox13 As System.Windows.Forms.TextBox
	Public WithEvents TextBox14 As System.Windows.Forms.TextBox
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
#End Region
End Class
