<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents OutputPorts As System.Windows.Forms.Button
	Public WithEvents InputPorts As System.Windows.Forms.Button
	Public WithEvents Command1 As System.Windows.Forms.Button
	Public WithEvents Text2 As System.Windows.Forms.TextBox
	Public WithEvents Text1 As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.OutputPorts = New System.Windows.Forms.Button
		Me.InputPorts = New System.Windows.Forms.Button
		Me.Command1 = New System.Windows.Forms.Button
		Me.Text2 = New System.Windows.Forms.TextBox
		Me.Text1 = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.ComboBox1 = New System.Windows.Forms.ComboBox
		Me.ComboBox2 = New System.Windows.Forms.ComboBox
		Me.tbNumOutPorts = New System.Windows.Forms.TextBox
		Me.tbNumInPorts = New System.Windows.Forms.TextBox
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
		Me.tsmiTools = New System.Windows.Forms.ToolStripMenuItem
		Me.tsmiSetAllOutputs = New System.Windows.Forms.ToolStripMenuItem
		Me.tsmiSetOddOutputs = New System.Windows.Forms.ToolStripMenuItem
		Me.tsmiSetEvenOutputs = New System.Windows.Forms.ToolStripMenuItem
		Me.tsmiClearOutputs = New System.Windows.Forms.ToolStripMenuItem
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.ORL1 = New System.Windows.Forms.Label
		Me.ORL4 = New System.Windows.Forms.Label
		Me.IRL4 = New System.Windows.Forms.Label
		Me.IRL1 = New System.Windows.Forms.Label
		Me.IRL2 = New System.Windows.Forms.Label
		Me.IRL3 = New System.Windows.Forms.Label
		Me.ORL2 = New System.Windows.Forms.Label
		Me.ORL3 = New System.Windows.Forms.Label
		Me.B100 = New System.Windows.Forms.Label
		Me.B101 = New System.Windows.Forms.Label
		Me.B102 = New System.Windows.Forms.Label
		Me.B103 = New System.Windows.Forms.Label
		Me.B104 = New System.Windows.Forms.Label
		Me.B105 = New System.Windows.Forms.Label
		Me.B106 = New System.Windows.Forms.Label
		Me.B107 = New System.Windows.Forms.Label
		Me.B117 = New System.Windows.Forms.Label
		Me.B116 = New System.Windows.Forms.Label
		Me.B115 = New System.Windows.Forms.Label
		Me.B114 = New System.Windows.Forms.Label
		Me.B113 = New System.Windows.Forms.Label
		Me.B112 = New System.Windows.Forms.Label
		Me.B111 = New System.Windows.Forms.Label
		Me.B110 = New System.Windows.Forms.Label
		Me.B137 = New System.Windows.Forms.Label
		Me.B136 = New System.Windows.Forms.Label
		Me.B135 = New System.Windows.Forms.Label
		Me.B134 = New System.Windows.Forms.Label
		Me.B133 = New System.Windows.Forms.Label
		Me.B132 = New System.Windows.Forms.Label
		Me.B131 = New System.Windows.Forms.Label
		Me.B130 = New System.Windows.Forms.Label
		Me.B127 = New System.Windows.Forms.Label
		Me.B126 = New System.Windows.Forms.Label
		Me.B125 = New System.Windows.Forms.Label
		Me.B124 = New System.Windows.Forms.Label
		Me.B123 = New System.Windows.Forms.Label
		Me.B122 = New System.Windows.Forms.Label
		Me.B121 = New System.Windows.Forms.Label
		Me.B120 = New System.Windows.Forms.Label
		Me.B037 = New System.Windows.Forms.Label
		Me.B036 = New System.Windows.Forms.Label
		Me.B035 = New System.Windows.Forms.Label
		Me.B034 = New System.Windows.Forms.Label
		Me.B033 = New System.Windows.Forms.Label
		Me.B032 = New System.Windows.Forms.Label
		Me.B031 = New System.Windows.Forms.Label
		Me.B030 = New System.Windows.Forms.Label
		Me.B027 = New System.Windows.Forms.Label
		Me.B026 = New System.Windows.Forms.Label
		Me.B025 = New System.Windows.Forms.Label
		Me.B024 = New System.Windows.Forms.Label
		Me.B023 = New System.Windows.Forms.Label
		Me.B022 = New System.Windows.Forms.Label
		Me.B021 = New System.Windows.Forms.Label
		Me.B020 = New System.Windows.Forms.Label
		Me.B017 = New System.Windows.Forms.Label
		Me.B016 = New System.Windows.Forms.Label
		Me.B015 = New System.Windows.Forms.Label
		Me.B014 = New System.Windows.Forms.Label
		Me.B013 = New System.Windows.Forms.Label
		Me.B012 = New System.Windows.Forms.Label
		Me.B011 = New System.Windows.Forms.Label
		Me.B010 = New System.Windows.Forms.Label
		Me.B007 = New System.Windows.Forms.Label
		Me.B006 = New System.Windows.Forms.Label
		Me.B005 = New System.Windows.Forms.Label
		Me.B004 = New System.Windows.Forms.Label
		Me.B003 = New System.Windows.Forms.Label
		Me.B002 = New System.Windows.Forms.Label
		Me.B001 = New System.Windows.Forms.Label
		Me.B000 = New System.Windows.Forms.Label
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'OutputPorts
		'
		Me.OutputPorts.BackColor = System.Drawing.SystemColors.Control
		Me.OutputPorts.Cursor = System.Windows.Forms.Cursors.Default
		Me.OutputPorts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OutputPorts.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OutputPorts.Location = New System.Drawing.Point(18, 245)
		Me.OutputPorts.Name = "OutputPorts"
		Me.OutputPorts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OutputPorts.Size = New System.Drawing.Size(84, 25)
		Me.OutputPorts.TabIndex = 18
		Me.OutputPorts.Text = "Write Ports"
		Me.OutputPorts.UseVisualStyleBackColor = False
		'
		'InputPorts
		'
		Me.InputPorts.BackColor = System.Drawing.SystemColors.Control
		Me.InputPorts.Cursor = System.Windows.Forms.Cursors.Default
		Me.InputPorts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.InputPorts.ForeColor = System.Drawing.SystemColors.ControlText
		Me.InputPorts.Location = New System.Drawing.Point(18, 205)
		Me.InputPorts.Name = "InputPorts"
		Me.InputPorts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.InputPorts.Size = New System.Drawing.Size(84, 25)
		Me.InputPorts.TabIndex = 17
		Me.InputPorts.Text = "Read Ports"
		Me.InputPorts.UseVisualStyleBackColor = False
		'
		'Command1
		'
		Me.Command1.BackColor = System.Drawing.SystemColors.Control
		Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command1.Location = New System.Drawing.Point(18, 165)
		Me.Command1.Name = "Command1"
		Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command1.Size = New System.Drawing.Size(84, 25)
		Me.Command1.TabIndex = 8
		Me.Command1.Text = "Get Devices"
		Me.Command1.UseVisualStyleBackColor = False
		'
		'Text2
		'
		Me.Text2.AcceptsReturn = True
		Me.Text2.BackColor = System.Drawing.SystemColors.Window
		Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text2.Location = New System.Drawing.Point(127, 45)
		Me.Text2.MaxLength = 0
		Me.Text2.Name = "Text2"
		Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text2.Size = New System.Drawing.Size(37, 20)
		Me.Text2.TabIndex = 3
		'
		'Text1
		'
		Me.Text1.AcceptsReturn = True
		Me.Text1.BackColor = System.Drawing.SystemColors.Window
		Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Text1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Text1.Location = New System.Drawing.Point(127, 305)
		Me.Text1.MaxLength = 0
		Me.Text1.Name = "Text1"
		Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text1.Size = New System.Drawing.Size(377, 20)
		Me.Text1.TabIndex = 1
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(350, 47)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(111, 18)
		Me.Label8.TabIndex = 12
		Me.Label8.Text = "Num Output Ports"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(181, 48)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(101, 17)
		Me.Label7.TabIndex = 11
		Me.Label7.Text = "Num Input Ports"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(368, 174)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(111, 16)
		Me.Label6.TabIndex = 10
		Me.Label6.Text = "Outputs"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(150, 174)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(111, 16)
		Me.Label5.TabIndex = 9
		Me.Label5.Text = "InPuts"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(15, 123)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(106, 18)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "Device Description:"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(15, 87)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(106, 18)
		Me.Label3.TabIndex = 5
		Me.Label3.Text = "Selected Device:"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(15, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(106, 20)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Number of Devices:"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(15, 308)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(106, 17)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Error Message:"
		'
		'ComboBox1
		'
		Me.ComboBox1.FormattingEnabled = True
		Me.ComboBox1.Location = New System.Drawing.Point(127, 84)
		Me.ComboBox1.Name = "ComboBox1"
		Me.ComboBox1.Size = New System.Drawing.Size(134, 22)
		Me.ComboBox1.TabIndex = 19
		'
		'ComboBox2
		'
		Me.ComboBox2.FormattingEnabled = True
		Me.ComboBox2.Location = New System.Drawing.Point(127, 120)
		Me.ComboBox2.Name = "ComboBox2"
		Me.ComboBox2.Size = New System.Drawing.Size(171, 22)
		Me.ComboBox2.TabIndex = 20
		'
		'tbNumOutPorts
		'
		Me.tbNumOutPorts.AcceptsReturn = True
		Me.tbNumOutPorts.BackColor = System.Drawing.SystemColors.Window
		Me.tbNumOutPorts.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbNumOutPorts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbNumOutPorts.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbNumOutPorts.Location = New System.Drawing.Point(467, 45)
		Me.tbNumOutPorts.MaxLength = 0
		Me.tbNumOutPorts.Name = "tbNumOutPorts"
		Me.tbNumOutPorts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbNumOutPorts.Size = New System.Drawing.Size(37, 20)
		Me.tbNumOutPorts.TabIndex = 21
		'
		'tbNumInPorts
		'
		Me.tbNumInPorts.AcceptsReturn = True
		Me.tbNumInPorts.BackColor = System.Drawing.SystemColors.Window
		Me.tbNumInPorts.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.tbNumInPorts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tbNumInPorts.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tbNumInPorts.Location = New System.Drawing.Point(286, 45)
		Me.tbNumInPorts.MaxLength = 0
		Me.tbNumInPorts.Name = "tbNumInPorts"
		Me.tbNumInPorts.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.tbNumInPorts.Size = New System.Drawing.Size(37, 20)
		Me.tbNumInPorts.TabIndex = 22
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiTools})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(522, 24)
		Me.MenuStrip1.TabIndex = 24
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'tsmiTools
		'
		Me.tsmiTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiSetAllOutputs, Me.tsmiSetOddOutputs, Me.tsmiSetEvenOutputs, Me.tsmiClearOutputs})
		Me.tsmiTools.Name = "tsmiTools"
		Me.tsmiTools.Size = New System.Drawing.Size(44, 20)
		Me.tsmiTools.Text = "Tools"
		'
		'tsmiSetAllOutputs
		'
		Me.tsmiSetAllOutputs.Name = "tsmiSetAllOutputs"
		Me.tsmiSetAllOutputs.Size = New System.Drawing.Size(170, 22)
		Me.tsmiSetAllOutputs.Text = "Set All Outputs"
		'
		'tsmiSetOddOutputs
		'
		Me.tsmiSetOddOutputs.Name = "tsmiSetOddOutputs"
		Me.tsmiSetOddOutputs.Size = New System.Drawing.Size(170, 22)
		Me.tsmiSetOddOutputs.Text = "Set Odd Outputs"
		'
		'tsmiSetEvenOutputs
		'
		Me.tsmiSetEvenOutputs.Name = "tsmiSetEvenOutputs"
		Me.tsmiSetEvenOutputs.Size = New System.Drawing.Size(170, 22)
		Me.tsmiSetEvenOutputs.Text = "Set Even Outputs"
		'
		'tsmiClearOutputs
		'
		Me.tsmiClearOutputs.Name = "tsmiClearOutputs"
		Me.tsmiClearOutputs.Size = New System.Drawing.Size(170, 22)
		Me.tsmiClearOutputs.Text = "Clear Outputs"
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.Location = New System.Drawing.Point(130, 178)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(16, 16)
		Me.Label9.TabIndex = 25
		Me.Label9.Text = "0"
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.Location = New System.Drawing.Point(270, 178)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(16, 16)
		Me.Label10.TabIndex = 26
		Me.Label10.Text = "7"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.Location = New System.Drawing.Point(488, 178)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(16, 16)
		Me.Label11.TabIndex = 28
		Me.Label11.Text = "7"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomRight
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.Location = New System.Drawing.Point(348, 178)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(16, 16)
		Me.Label12.TabIndex = 27
		Me.Label12.Text = "0"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'ORL1
		'
		Me.ORL1.AutoSize = True
		Me.ORL1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ORL1.Location = New System.Drawing.Point(323, 197)
		Me.ORL1.Name = "ORL1"
		Me.ORL1.Size = New System.Drawing.Size(24, 16)
		Me.ORL1.TabIndex = 29
		Me.ORL1.Text = "10"
		'
		'ORL4
		'
		Me.ORL4.AutoSize = True
		Me.ORL4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ORL4.Location = New System.Drawing.Point(323, 257)
		Me.ORL4.Name = "ORL4"
		Me.ORL4.Size = New System.Drawing.Size(24, 16)
		Me.ORL4.TabIndex = 30
		Me.ORL4.Text = "13"
		'
		'IRL4
		'
		Me.IRL4.AutoSize = True
		Me.IRL4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IRL4.Location = New System.Drawing.Point(292, 257)
		Me.IRL4.Name = "IRL4"
		Me.IRL4.Size = New System.Drawing.Size(24, 16)
		Me.IRL4.TabIndex = 32
		Me.IRL4.Text = "03"
		Me.IRL4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'IRL1
		'
		Me.IRL1.AutoSize = True
		Me.IRL1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IRL1.Location = New System.Drawing.Point(292, 197)
		Me.IRL1.Name = "IRL1"
		Me.IRL1.Size = New System.Drawing.Size(24, 16)
		Me.IRL1.TabIndex = 31
		Me.IRL1.Text = "00"
		Me.IRL1.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'IRL2
		'
		Me.IRL2.AutoSize = True
		Me.IRL2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IRL2.Location = New System.Drawing.Point(292, 217)
		Me.IRL2.Name = "IRL2"
		Me.IRL2.Size = New System.Drawing.Size(24, 16)
		Me.IRL2.TabIndex = 33
		Me.IRL2.Text = "01"
		Me.IRL2.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'IRL3
		'
		Me.IRL3.AutoSize = True
		Me.IRL3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.IRL3.Location = New System.Drawing.Point(292, 237)
		Me.IRL3.Name = "IRL3"
		Me.IRL3.Size = New System.Drawing.Size(24, 16)
		Me.IRL3.TabIndex = 34
		Me.IRL3.Text = "02"
		Me.IRL3.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'ORL2
		'
		Me.ORL2.AutoSize = True
		Me.ORL2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ORL2.Location = New System.Drawing.Point(323, 217)
		Me.ORL2.Name = "ORL2"
		Me.ORL2.Size = New System.Drawing.Size(24, 16)
		Me.ORL2.TabIndex = 35
		Me.ORL2.Text = "11"
		'
		'ORL3
		'
		Me.ORL3.AutoSize = True
		Me.ORL3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ORL3.Location = New System.Drawing.Point(323, 237)
		Me.ORL3.Name = "ORL3"
		Me.ORL3.Size = New System.Drawing.Size(24, 16)
		Me.ORL3.TabIndex = 36
		Me.ORL3.Text = "12"
		'
		'B100
		'
		Me.B100.BackColor = System.Drawing.Color.Black
		Me.B100.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B100.ForeColor = System.Drawing.Color.Gray
		Me.B100.Location = New System.Drawing.Point(350, 197)
		Me.B100.Name = "B100"
		Me.B100.Size = New System.Drawing.Size(20, 19)
		Me.B100.TabIndex = 37
		Me.B100.Text = "0"
		'
		'B101
		'
		Me.B101.BackColor = System.Drawing.Color.Black
		Me.B101.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B101.ForeColor = System.Drawing.Color.Gray
		Me.B101.Location = New System.Drawing.Point(370, 197)
		Me.B101.Name = "B101"
		Me.B101.Size = New System.Drawing.Size(20, 19)
		Me.B101.TabIndex = 38
		Me.B101.Text = "0"
		'
		'B102
		'
		Me.B102.BackColor = System.Drawing.Color.Black
		Me.B102.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B102.ForeColor = System.Drawing.Color.Gray
		Me.B102.Location = New System.Drawing.Point(390, 197)
		Me.B102.Name = "B102"
		Me.B102.Size = New System.Drawing.Size(20, 19)
		Me.B102.TabIndex = 39
		Me.B102.Text = "0"
		'
		'B103
		'
		Me.B103.BackColor = System.Drawing.Color.Black
		Me.B103.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B103.ForeColor = System.Drawing.Color.Gray
		Me.B103.Location = New System.Drawing.Point(410, 197)
		Me.B103.Name = "B103"
		Me.B103.Size = New System.Drawing.Size(20, 19)
		Me.B103.TabIndex = 40
		Me.B103.Text = "0"
		'
		'B104
		'
		Me.B104.BackColor = System.Drawing.Color.Black
		Me.B104.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B104.ForeColor = System.Drawing.Color.Gray
		Me.B104.Location = New System.Drawing.Point(430, 197)
		Me.B104.Name = "B104"
		Me.B104.Size = New System.Drawing.Size(20, 19)
		Me.B104.TabIndex = 41
		Me.B104.Text = "0"
		'
		'B105
		'
		Me.B105.BackColor = System.Drawing.Color.Black
		Me.B105.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B105.ForeColor = System.Drawing.Color.Gray
		Me.B105.Location = New System.Drawing.Point(450, 197)
		Me.B105.Name = "B105"
		Me.B105.Size = New System.Drawing.Size(20, 19)
		Me.B105.TabIndex = 42
		Me.B105.Text = "0"
		'
		'B106
		'
		Me.B106.BackColor = System.Drawing.Color.Black
		Me.B106.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B106.ForeColor = System.Drawing.Color.Gray
		Me.B106.Location = New System.Drawing.Point(470, 197)
		Me.B106.Name = "B106"
		Me.B106.Size = New System.Drawing.Size(20, 19)
		Me.B106.TabIndex = 43
		Me.B106.Text = "0"
		'
		'B107
		'
		Me.B107.BackColor = System.Drawing.Color.Black
		Me.B107.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B107.ForeColor = System.Drawing.Color.Gray
		Me.B107.Location = New System.Drawing.Point(490, 197)
		Me.B107.Name = "B107"
		Me.B107.Size = New System.Drawing.Size(20, 19)
		Me.B107.TabIndex = 44
		Me.B107.Text = "0"
		'
		'B117
		'
		Me.B117.BackColor = System.Drawing.Color.Black
		Me.B117.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B117.ForeColor = System.Drawing.Color.Gray
		Me.B117.Location = New System.Drawing.Point(490, 217)
		Me.B117.Name = "B117"
		Me.B117.Size = New System.Drawing.Size(20, 19)
		Me.B117.TabIndex = 52
		Me.B117.Text = "0"
		'
		'B116
		'
		Me.B116.BackColor = System.Drawing.Color.Black
		Me.B116.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B116.ForeColor = System.Drawing.Color.Gray
		Me.B116.Location = New System.Drawing.Point(470, 217)
		Me.B116.Name = "B116"
		Me.B116.Size = New System.Drawing.Size(20, 19)
		Me.B116.TabIndex = 51
		Me.B116.Text = "0"
		'
		'B115
		'
		Me.B115.BackColor = System.Drawing.Color.Black
		Me.B115.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B115.ForeColor = System.Drawing.Color.Gray
		Me.B115.Location = New System.Drawing.Point(450, 217)
		Me.B115.Name = "B115"
		Me.B115.Size = New System.Drawing.Size(20, 19)
		Me.B115.TabIndex = 50
		Me.B115.Text = "0"
		'
		'B114
		'
		Me.B114.BackColor = System.Drawing.Color.Black
		Me.B114.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B114.ForeColor = System.Drawing.Color.Gray
		Me.B114.Location = New System.Drawing.Point(430, 217)
		Me.B114.Name = "B114"
		Me.B114.Size = New System.Drawing.Size(20, 19)
		Me.B114.TabIndex = 49
		Me.B114.Text = "0"
		'
		'B113
		'
		Me.B113.BackColor = System.Drawing.Color.Black
		Me.B113.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B113.ForeColor = System.Drawing.Color.Gray
		Me.B113.Location = New System.Drawing.Point(410, 217)
		Me.B113.Name = "B113"
		Me.B113.Size = New System.Drawing.Size(20, 19)
		Me.B113.TabIndex = 48
		Me.B113.Text = "0"
		'
		'B112
		'
		Me.B112.BackColor = System.Drawing.Color.Black
		Me.B112.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B112.ForeColor = System.Drawing.Color.Gray
		Me.B112.Location = New System.Drawing.Point(390, 217)
		Me.B112.Name = "B112"
		Me.B112.Size = New System.Drawing.Size(20, 19)
		Me.B112.TabIndex = 47
		Me.B112.Text = "0"
		'
		'B111
		'
		Me.B111.BackColor = System.Drawing.Color.Black
		Me.B111.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B111.ForeColor = System.Drawing.Color.Gray
		Me.B111.Location = New System.Drawing.Point(370, 217)
		Me.B111.Name = "B111"
		Me.B111.Size = New System.Drawing.Size(20, 19)
		Me.B111.TabIndex = 46
		Me.B111.Text = "0"
		'
		'B110
		'
		Me.B110.BackColor = System.Drawing.Color.Black
		Me.B110.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B110.ForeColor = System.Drawing.Color.Gray
		Me.B110.Location = New System.Drawing.Point(350, 217)
		Me.B110.Name = "B110"
		Me.B110.Size = New System.Drawing.Size(20, 19)
		Me.B110.TabIndex = 45
		Me.B110.Text = "0"
		'
		'B137
		'
		Me.B137.BackColor = System.Drawing.Color.Black
		Me.B137.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B137.ForeColor = System.Drawing.Color.Gray
		Me.B137.Location = New System.Drawing.Point(490, 257)
		Me.B137.Name = "B137"
		Me.B137.Size = New System.Drawing.Size(20, 19)
		Me.B137.TabIndex = 68
		Me.B137.Text = "0"
		'
		'B136
		'
		Me.B136.BackColor = System.Drawing.Color.Black
		Me.B136.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B136.ForeColor = System.Drawing.Color.Gray
		Me.B136.Location = New System.Drawing.Point(470, 257)
		Me.B136.Name = "B136"
		Me.B136.Size = New System.Drawing.Size(20, 19)
		Me.B136.TabIndex = 67
		Me.B136.Text = "0"
		'
		'B135
		'
		Me.B135.BackColor = System.Drawing.Color.Black
		Me.B135.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B135.ForeColor = System.Drawing.Color.Gray
		Me.B135.Location = New System.Drawing.Point(450, 257)
		Me.B135.Name = "B135"
		Me.B135.Size = New System.Drawing.Size(20, 19)
		Me.B135.TabIndex = 66
		Me.B135.Text = "0"
		'
		'B134
		'
		Me.B134.BackColor = System.Drawing.Color.Black
		Me.B134.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B134.ForeColor = System.Drawing.Color.Gray
		Me.B134.Location = New System.Drawing.Point(430, 257)
		Me.B134.Name = "B134"
		Me.B134.Size = New System.Drawing.Size(20, 19)
		Me.B134.TabIndex = 65
		Me.B134.Text = "0"
		'
		'B133
		'
		Me.B133.BackColor = System.Drawing.Color.Black
		Me.B133.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B133.ForeColor = System.Drawing.Color.Gray
		Me.B133.Location = New System.Drawing.Point(410, 257)
		Me.B133.Name = "B133"
		Me.B133.Size = New System.Drawing.Size(20, 19)
		Me.B133.TabIndex = 64
		Me.B133.Text = "0"
		'
		'B132
		'
		Me.B132.BackColor = System.Drawing.Color.Black
		Me.B132.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B132.ForeColor = System.Drawing.Color.Gray
		Me.B132.Location = New System.Drawing.Point(390, 257)
		Me.B132.Name = "B132"
		Me.B132.Size = New System.Drawing.Size(20, 19)
		Me.B132.TabIndex = 63
		Me.B132.Text = "0"
		'
		'B131
		'
		Me.B131.BackColor = System.Drawing.Color.Black
		Me.B131.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B131.ForeColor = System.Drawing.Color.Gray
		Me.B131.Location = New System.Drawing.Point(370, 257)
		Me.B131.Name = "B131"
		Me.B131.Size = New System.Drawing.Size(20, 19)
		Me.B131.TabIndex = 62
		Me.B131.Text = "0"
		'
		'B130
		'
		Me.B130.BackColor = System.Drawing.Color.Black
		Me.B130.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B130.ForeColor = System.Drawing.Color.Gray
		Me.B130.Location = New System.Drawing.Point(350, 257)
		Me.B130.Name = "B130"
		Me.B130.Size = New System.Drawing.Size(20, 19)
		Me.B130.TabIndex = 61
		Me.B130.Text = "0"
		'
		'B127
		'
		Me.B127.BackColor = System.Drawing.Color.Black
		Me.B127.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B127.ForeColor = System.Drawing.Color.Gray
		Me.B127.Location = New System.Drawing.Point(490, 237)
		Me.B127.Name = "B127"
		Me.B127.Size = New System.Drawing.Size(20, 19)
		Me.B127.TabIndex = 60
		Me.B127.Text = "0"
		'
		'B126
		'
		Me.B126.BackColor = System.Drawing.Color.Black
		Me.B126.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B126.ForeColor = System.Drawing.Color.Gray
		Me.B126.Location = New System.Drawing.Point(470, 237)
		Me.B126.Name = "B126"
		Me.B126.Size = New System.Drawing.Size(20, 19)
		Me.B126.TabIndex = 59
		Me.B126.Text = "0"
		'
		'B125
		'
		Me.B125.BackColor = System.Drawing.Color.Black
		Me.B125.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B125.ForeColor = System.Drawing.Color.Gray
		Me.B125.Location = New System.Drawing.Point(450, 237)
		Me.B125.Name = "B125"
		Me.B125.Size = New System.Drawing.Size(20, 19)
		Me.B125.TabIndex = 58
		Me.B125.Text = "0"
		'
		'B124
		'
		Me.B124.BackColor = System.Drawing.Color.Black
		Me.B124.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B124.ForeColor = System.Drawing.Color.Gray
		Me.B124.Location = New System.Drawing.Point(430, 237)
		Me.B124.Name = "B124"
		Me.B124.Size = New System.Drawing.Size(20, 19)
		Me.B124.TabIndex = 57
		Me.B124.Text = "0"
		'
		'B123
		'
		Me.B123.BackColor = System.Drawing.Color.Black
		Me.B123.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B123.ForeColor = System.Drawing.Color.Gray
		Me.B123.Location = New System.Drawing.Point(410, 237)
		Me.B123.Name = "B123"
		Me.B123.Size = New System.Drawing.Size(20, 19)
		Me.B123.TabIndex = 56
		Me.B123.Text = "0"
		'
		'B122
		'
		Me.B122.BackColor = System.Drawing.Color.Black
		Me.B122.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B122.ForeColor = System.Drawing.Color.Gray
		Me.B122.Location = New System.Drawing.Point(390, 237)
		Me.B122.Name = "B122"
		Me.B122.Size = New System.Drawing.Size(20, 19)
		Me.B122.TabIndex = 55
		Me.B122.Text = "0"
		'
		'B121
		'
		Me.B121.BackColor = System.Drawing.Color.Black
		Me.B121.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B121.ForeColor = System.Drawing.Color.Gray
		Me.B121.Location = New System.Drawing.Point(370, 237)
		Me.B121.Name = "B121"
		Me.B121.Size = New System.Drawing.Size(20, 19)
		Me.B121.TabIndex = 54
		Me.B121.Text = "0"
		'
		'B120
		'
		Me.B120.BackColor = System.Drawing.Color.Black
		Me.B120.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B120.ForeColor = System.Drawing.Color.Gray
		Me.B120.Location = New System.Drawing.Point(350, 237)
		Me.B120.Name = "B120"
		Me.B120.Size = New System.Drawing.Size(20, 19)
		Me.B120.TabIndex = 53
		Me.B120.Text = "0"
		'
		'B037
		'
		Me.B037.BackColor = System.Drawing.Color.Black
		Me.B037.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B037.ForeColor = System.Drawing.Color.Gray
		Me.B037.Location = New System.Drawing.Point(266, 257)
		Me.B037.Name = "B037"
		Me.B037.Size = New System.Drawing.Size(20, 19)
		Me.B037.TabIndex = 100
		Me.B037.Text = "0"
		'
		'B036
		'
		Me.B036.BackColor = System.Drawing.Color.Black
		Me.B036.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B036.ForeColor = System.Drawing.Color.Gray
		Me.B036.Location = New System.Drawing.Point(246, 257)
		Me.B036.Name = "B036"
		Me.B036.Size = New System.Drawing.Size(20, 19)
		Me.B036.TabIndex = 99
		Me.B036.Text = "0"
		'
		'B035
		'
		Me.B035.BackColor = System.Drawing.Color.Black
		Me.B035.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B035.ForeColor = System.Drawing.Color.Gray
		Me.B035.Location = New System.Drawing.Point(226, 257)
		Me.B035.Name = "B035"
		Me.B035.Size = New System.Drawing.Size(20, 19)
		Me.B035.TabIndex = 98
		Me.B035.Text = "0"
		'
		'B034
		'
		Me.B034.BackColor = System.Drawing.Color.Black
		Me.B034.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B034.ForeColor = System.Drawing.Color.Gray
		Me.B034.Location = New System.Drawing.Point(206, 257)
		Me.B034.Name = "B034"
		Me.B034.Size = New System.Drawing.Size(20, 19)
		Me.B034.TabIndex = 97
		Me.B034.Text = "0"
		'
		'B033
		'
		Me.B033.BackColor = System.Drawing.Color.Black
		Me.B033.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B033.ForeColor = System.Drawing.Color.Gray
		Me.B033.Location = New System.Drawing.Point(186, 257)
		Me.B033.Name = "B033"
		Me.B033.Size = New System.Drawing.Size(20, 19)
		Me.B033.TabIndex = 96
		Me.B033.Text = "0"
		'
		'B032
		'
		Me.B032.BackColor = System.Drawing.Color.Black
		Me.B032.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B032.ForeColor = System.Drawing.Color.Gray
		Me.B032.Location = New System.Drawing.Point(166, 257)
		Me.B032.Name = "B032"
		Me.B032.Size = New System.Drawing.Size(20, 19)
		Me.B032.TabIndex = 95
		Me.B032.Text = "0"
		'
		'B031
		'
		Me.B031.BackColor = System.Drawing.Color.Black
		Me.B031.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B031.ForeColor = System.Drawing.Color.Gray
		Me.B031.Location = New System.Drawing.Point(146, 257)
		Me.B031.Name = "B031"
		Me.B031.Size = New System.Drawing.Size(20, 19)
		Me.B031.TabIndex = 94
		Me.B031.Text = "0"
		'
		'B030
		'
		Me.B030.BackColor = System.Drawing.Color.Black
		Me.B030.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B030.ForeColor = System.Drawing.Color.Gray
		Me.B030.Location = New System.Drawing.Point(126, 257)
		Me.B030.Name = "B030"
		Me.B030.Size = New System.Drawing.Size(20, 19)
		Me.B030.TabIndex = 93
		Me.B030.Text = "0"
		'
		'B027
		'
		Me.B027.BackColor = System.Drawing.Color.Black
		Me.B027.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B027.ForeColor = System.Drawing.Color.Gray
		Me.B027.Location = New System.Drawing.Point(266, 237)
		Me.B027.Name = "B027"
		Me.B027.Size = New System.Drawing.Size(20, 19)
		Me.B027.TabIndex = 92
		Me.B027.Text = "0"
		'
		'B026
		'
		Me.B026.BackColor = System.Drawing.Color.Black
		Me.B026.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B026.ForeColor = System.Drawing.Color.Gray
		Me.B026.Location = New System.Drawing.Point(246, 237)
		Me.B026.Name = "B026"
		Me.B026.Size = New System.Drawing.Size(20, 19)
		Me.B026.TabIndex = 91
		Me.B026.Text = "0"
		'
		'B025
		'
		Me.B025.BackColor = System.Drawing.Color.Black
		Me.B025.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B025.ForeColor = System.Drawing.Color.Gray
		Me.B025.Location = New System.Drawing.Point(226, 237)
		Me.B025.Name = "B025"
		Me.B025.Size = New System.Drawing.Size(20, 19)
		Me.B025.TabIndex = 90
		Me.B025.Text = "0"
		'
		'B024
		'
		Me.B024.BackColor = System.Drawing.Color.Black
		Me.B024.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B024.ForeColor = System.Drawing.Color.Gray
		Me.B024.Location = New System.Drawing.Point(206, 237)
		Me.B024.Name = "B024"
		Me.B024.Size = New System.Drawing.Size(20, 19)
		Me.B024.TabIndex = 89
		Me.B024.Text = "0"
		'
		'B023
		'
		Me.B023.BackColor = System.Drawing.Color.Black
		Me.B023.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B023.ForeColor = System.Drawing.Color.Gray
		Me.B023.Location = New System.Drawing.Point(186, 237)
		Me.B023.Name = "B023"
		Me.B023.Size = New System.Drawing.Size(20, 19)
		Me.B023.TabIndex = 88
		Me.B023.Text = "0"
		'
		'B022
		'
		Me.B022.BackColor = System.Drawing.Color.Black
		Me.B022.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B022.ForeColor = System.Drawing.Color.Gray
		Me.B022.Location = New System.Drawing.Point(166, 237)
		Me.B022.Name = "B022"
		Me.B022.Size = New System.Drawing.Size(20, 19)
		Me.B022.TabIndex = 87
		Me.B022.Text = "0"
		'
		'B021
		'
		Me.B021.BackColor = System.Drawing.Color.Black
		Me.B021.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B021.ForeColor = System.Drawing.Color.Gray
		Me.B021.Location = New System.Drawing.Point(146, 237)
		Me.B021.Name = "B021"
		Me.B021.Size = New System.Drawing.Size(20, 19)
		Me.B021.TabIndex = 86
		Me.B021.Text = "0"
		'
		'B020
		'
		Me.B020.BackColor = System.Drawing.Color.Black
		Me.B020.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B020.ForeColor = System.Drawing.Color.Gray
		Me.B020.Location = New System.Drawing.Point(126, 237)
		Me.B020.Name = "B020"
		Me.B020.Size = New System.Drawing.Size(20, 19)
		Me.B020.TabIndex = 85
		Me.B020.Text = "0"
		'
		'B017
		'
		Me.B017.BackColor = System.Drawing.Color.Black
		Me.B017.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B017.ForeColor = System.Drawing.Color.Gray
		Me.B017.Location = New System.Drawing.Point(266, 217)
		Me.B017.Name = "B017"
		Me.B017.Size = New System.Drawing.Size(20, 19)
		Me.B017.TabIndex = 84
		Me.B017.Text = "0"
		'
		'B016
		'
		Me.B016.BackColor = System.Drawing.Color.Black
		Me.B016.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B016.ForeColor = System.Drawing.Color.Gray
		Me.B016.Location = New System.Drawing.Point(246, 217)
		Me.B016.Name = "B016"
		Me.B016.Size = New System.Drawing.Size(20, 19)
		Me.B016.TabIndex = 83
		Me.B016.Text = "0"
		'
		'B015
		'
		Me.B015.BackColor = System.Drawing.Color.Black
		Me.B015.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B015.ForeColor = System.Drawing.Color.Gray
		Me.B015.Location = New System.Drawing.Point(226, 217)
		Me.B015.Name = "B015"
		Me.B015.Size = New System.Drawing.Size(20, 19)
		Me.B015.TabIndex = 82
		Me.B015.Text = "0"
		'
		'B014
		'
		Me.B014.BackColor = System.Drawing.Color.Black
		Me.B014.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B014.ForeColor = System.Drawing.Color.Gray
		Me.B014.Location = New System.Drawing.Point(206, 217)
		Me.B014.Name = "B014"
		Me.B014.Size = New System.Drawing.Size(20, 19)
		Me.B014.TabIndex = 81
		Me.B014.Text = "0"
		'
		'B013
		'
		Me.B013.BackColor = System.Drawing.Color.Black
		Me.B013.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B013.ForeColor = System.Drawing.Color.Gray
		Me.B013.Location = New System.Drawing.Point(186, 217)
		Me.B013.Name = "B013"
		Me.B013.Size = New System.Drawing.Size(20, 19)
		Me.B013.TabIndex = 80
		Me.B013.Text = "0"
		'
		'B012
		'
		Me.B012.BackColor = System.Drawing.Color.Black
		Me.B012.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B012.ForeColor = System.Drawing.Color.Gray
		Me.B012.Location = New System.Drawing.Point(166, 217)
		Me.B012.Name = "B012"
		Me.B012.Size = New System.Drawing.Size(20, 19)
		Me.B012.TabIndex = 79
		Me.B012.Text = "0"
		'
		'B011
		'
		Me.B011.BackColor = System.Drawing.Color.Black
		Me.B011.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B011.ForeColor = System.Drawing.Color.Gray
		Me.B011.Location = New System.Drawing.Point(146, 217)
		Me.B011.Name = "B011"
		Me.B011.Size = New System.Drawing.Size(20, 19)
		Me.B011.TabIndex = 78
		Me.B011.Text = "0"
		'
		'B010
		'
		Me.B010.BackColor = System.Drawing.Color.Black
		Me.B010.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B010.ForeColor = System.Drawing.Color.Gray
		Me.B010.Location = New System.Drawing.Point(126, 217)
		Me.B010.Name = "B010"
		Me.B010.Size = New System.Drawing.Size(20, 19)
		Me.B010.TabIndex = 77
		Me.B010.Text = "0"
		'
		'B007
		'
		Me.B007.BackColor = System.Drawing.Color.Black
		Me.B007.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B007.ForeColor = System.Drawing.Color.Gray
		Me.B007.Location = New System.Drawing.Point(266, 197)
		Me.B007.Name = "B007"
		Me.B007.Size = New System.Drawing.Size(20, 19)
		Me.B007.TabIndex = 76
		Me.B007.Text = "0"
		'
		'B006
		'
		Me.B006.BackColor = System.Drawing.Color.Black
		Me.B006.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B006.ForeColor = System.Drawing.Color.Gray
		Me.B006.Location = New System.Drawing.Point(246, 197)
		Me.B006.Name = "B006"
		Me.B006.Size = New System.Drawing.Size(20, 19)
		Me.B006.TabIndex = 75
		Me.B006.Text = "0"
		'
		'B005
		'
		Me.B005.BackColor = System.Drawing.Color.Black
		Me.B005.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B005.ForeColor = System.Drawing.Color.Gray
		Me.B005.Location = New System.Drawing.Point(226, 197)
		Me.B005.Name = "B005"
		Me.B005.Size = New System.Drawing.Size(20, 19)
		Me.B005.TabIndex = 74
		Me.B005.Text = "0"
		'
		'B004
		'
		Me.B004.BackColor = System.Drawing.Color.Black
		Me.B004.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B004.ForeColor = System.Drawing.Color.Gray
		Me.B004.Location = New System.Drawing.Point(206, 197)
		Me.B004.Name = "B004"
		Me.B004.Size = New System.Drawing.Size(20, 19)
		Me.B004.TabIndex = 73
		Me.B004.Text = "0"
		'
		'B003
		'
		Me.B003.BackColor = System.Drawing.Color.Black
		Me.B003.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B003.ForeColor = System.Drawing.Color.Gray
		Me.B003.Location = New System.Drawing.Point(186, 197)
		Me.B003.Name = "B003"
		Me.B003.Size = New System.Drawing.Size(20, 19)
		Me.B003.TabIndex = 72
		Me.B003.Text = "0"
		'
		'B002
		'
		Me.B002.BackColor = System.Drawing.Color.Black
		Me.B002.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B002.ForeColor = System.Drawing.Color.Gray
		Me.B002.Location = New System.Drawing.Point(166, 197)
		Me.B002.Name = "B002"
		Me.B002.Size = New System.Drawing.Size(20, 19)
		Me.B002.TabIndex = 71
		Me.B002.Text = "0"
		'
		'B001
		'
		Me.B001.BackColor = System.Drawing.Color.Black
		Me.B001.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B001.ForeColor = System.Drawing.Color.Gray
		Me.B001.Location = New System.Drawing.Point(146, 197)
		Me.B001.Name = "B001"
		Me.B001.Size = New System.Drawing.Size(20, 19)
		Me.B001.TabIndex = 70
		Me.B001.Text = "0"
		'
		'B000
		'
		Me.B000.BackColor = System.Drawing.Color.Black
		Me.B000.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.B000.ForeColor = System.Drawing.Color.Gray
		Me.B000.Location = New System.Drawing.Point(126, 197)
		Me.B000.Name = "B000"
		Me.B000.Size = New System.Drawing.Size(20, 19)
		Me.B000.TabIndex = 69
		Me.B000.Text = "0"
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(522, 337)
		Me.Controls.Add(Me.B037)
		Me.Controls.Add(Me.B036)
		Me.Controls.Add(Me.B035)
		Me.Controls.Add(Me.B034)
		Me.Controls.Add(Me.B033)
		Me.Controls.Add(Me.B032)
		Me.Controls.Add(Me.B031)
		Me.Controls.Add(Me.B030)
		Me.Controls.Add(Me.B027)
		Me.Controls.Add(Me.B026)
		Me.Controls.Add(Me.B025)
		Me.Controls.Add(Me.B024)
		Me.Controls.Add(Me.B023)
		Me.Controls.Add(Me.B022)
		Me.Controls.Add(Me.B021)
		Me.Controls.Add(Me.B020)
		Me.Controls.Add(Me.B017)
		Me.Controls.Add(Me.B016)
		Me.Controls.Add(Me.B015)
		Me.Controls.Add(Me.B014)
		Me.Controls.Add(Me.B013)
		Me.Controls.Add(Me.B012)
		Me.Controls.Add(Me.B011)
		Me.Controls.Add(Me.B010)
		Me.Controls.Add(Me.B007)
		Me.Controls.Add(Me.B006)
		Me.Controls.Add(Me.B005)
		Me.Controls.Add(Me.B004)
		Me.Controls.Add(Me.B003)
		Me.Controls.Add(Me.B002)
		Me.Controls.Add(Me.B001)
		Me.Controls.Add(Me.B000)
		Me.Controls.Add(Me.B137)
		Me.Controls.Add(Me.B136)
		Me.Controls.Add(Me.B135)
		Me.Controls.Add(Me.B134)
		Me.Controls.Add(Me.B133)
		Me.Controls.Add(Me.B132)
		Me.Controls.Add(Me.B131)
		Me.Controls.Add(Me.B130)
		Me.Controls.Add(Me.B127)
		Me.Controls.Add(Me.B126)
		Me.Controls.Add(Me.B125)
		Me.Controls.Add(Me.B124)
		Me.Controls.Add(Me.B123)
		Me.Controls.Add(Me.B122)
		Me.Controls.Add(Me.B121)
		Me.Controls.Add(Me.B120)
		Me.Controls.Add(Me.B117)
		Me.Controls.Add(Me.B116)
		Me.Controls.Add(Me.B115)
		Me.Controls.Add(Me.B114)
		Me.Controls.Add(Me.B113)
		Me.Controls.Add(Me.B112)
		Me.Controls.Add(Me.B111)
		Me.Controls.Add(Me.B110)
		Me.Controls.Add(Me.B107)
		Me.Controls.Add(Me.B106)
		Me.Controls.Add(Me.B105)
		Me.Controls.Add(Me.B104)
		Me.Controls.Add(Me.B103)
		Me.Controls.Add(Me.B102)
		Me.Controls.Add(Me.B101)
		Me.Controls.Add(Me.B100)
		Me.Controls.Add(Me.ORL3)
		Me.Controls.Add(Me.ORL2)
		Me.Controls.Add(Me.IRL3)
		Me.Controls.Add(Me.IRL2)
		Me.Controls.Add(Me.IRL4)
		Me.Controls.Add(Me.IRL1)
		Me.Controls.Add(Me.ORL4)
		Me.Controls.Add(Me.ORL1)
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.tbNumInPorts)
		Me.Controls.Add(Me.tbNumOutPorts)
		Me.Controls.Add(Me.ComboBox2)
		Me.Controls.Add(Me.ComboBox1)
		Me.Controls.Add(Me.OutputPorts)
		Me.Controls.Add(Me.InputPorts)
		Me.Controls.Add(Me.Command1)
		Me.Controls.Add(Me.Text2)
		Me.Controls.Add(Me.Text1)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.MenuStrip1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(3, 22)
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "RP2005 Test"
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Public WithEvents tbNumOutPorts As System.Windows.Forms.TextBox
    Public WithEvents tbNumInPorts As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmiTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSetAllOutputs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSetOddOutputs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSetEvenOutputs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiClearOutputs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ORL1 As System.Windows.Forms.Label
    Friend WithEvents ORL4 As System.Windows.Forms.Label
    Friend WithEvents IRL4 As System.Windows.Forms.Label
    Friend WithEvents IRL1 As System.Windows.Forms.Label
    Friend WithEvents IRL2 As System.Windows.Forms.Label
    Friend WithEvents IRL3 As System.Windows.Forms.Label
    Friend WithEvents ORL2 As System.Windows.Forms.Label
    Friend WithEvents ORL3 As System.Windows.Forms.Label
    Friend WithEvents B100 As System.Windows.Forms.Label
    Friend WithEvents B101 As System.Windows.Forms.Label
    Friend WithEvents B102 As System.Windows.Forms.Label
    Friend WithEvents B103 As System.Windows.Forms.Label
    Friend WithEvents B104 As System.Windows.Forms.Label
    Friend WithEvents B105 As System.Windows.Forms.Label
    Friend WithEvents B106 As System.Windows.Forms.Label
    Friend WithEvents B107 As System.Windows.Forms.Label
    Friend WithEvents B117 As System.Windows.Forms.Label
    Friend WithEvents B116 As System.Windows.Forms.Label
    Friend WithEvents B115 As System.Windows.Forms.Label
    Friend WithEvents B114 As System.Windows.Forms.Label
    Friend WithEvents B113 As System.Windows.Forms.Label
    Friend WithEvents B112 As System.Windows.Forms.Label
    Friend WithEvents B111 As System.Windows.Forms.Label
    Friend WithEvents B110 As System.Windows.Forms.Label
    Friend WithEvents B137 As System.Windows.Forms.Label
    Friend WithEvents B136 As System.Windows.Forms.Label
    Friend WithEvents B135 As System.Windows.Forms.Label
    Friend WithEvents B134 As System.Windows.Forms.Label
    Friend WithEvents B133 As System.Windows.Forms.Label
    Friend WithEvents B132 As System.Windows.Forms.Label
    Friend WithEvents B131 As System.Windows.Forms.Label
    Friend WithEvents B130 As System.Windows.Forms.Label
    Friend WithEvents B127 As System.Windows.Forms.Label
    Friend WithEvents B126 As System.Windows.Forms.Label
    Friend WithEvents B125 As System.Windows.Forms.Label
    Friend WithEvents B124 As System.Windows.Forms.Label
    Friend WithEvents B123 As System.Windows.Forms.Label
    Friend WithEvents B122 As System.Windows.Forms.Label
    Friend WithEvents B121 As System.Windows.Forms.Label
    Friend WithEvents B120 As System.Windows.Forms.Label
    Friend WithEvents B037 As System.Windows.Forms.Label
    Friend WithEvents B036 As System.Windows.Forms.Label
    Friend WithEvents B035 As System.Windows.Forms.Label
    Friend WithEvents B034 As System.Windows.Forms.Label
    Friend WithEvents B033 As System.Windows.Forms.Label
    Friend WithEvents B032 As System.Windows.Forms.Label
    Friend WithEvents B031 As System.Windows.Forms.Label
    Friend WithEvents B030 As System.Windows.Forms.Label
    Friend WithEvents B027 As System.Windows.Forms.Label
    Friend WithEvents B026 As System.Windows.Forms.Label
    Friend WithEvents B025 As System.Windows.Forms.Label
    Friend WithEvents B024 As System.Windows.Forms.Label
    Friend WithEvents B023 As System.Windows.Forms.Label
    Friend WithEvents B022 As System.Windows.Forms.Label
    Friend WithEvents B021 As System.Windows.Forms.Label
    Friend WithEvents B020 As System.Windows.Forms.Label
    Friend WithEvents B017 As System.Windows.Forms.Label
    Friend WithEvents B016 As System.Windows.Forms.Label
    Friend WithEvents B015 As System.Windows.Forms.Label
    Friend WithEvents B014 As System.Windows.Forms.Label
    Friend WithEvents B013 As System.Windows.Forms.Label
    Friend WithEvents B012 As System.Windows.Forms.Label
    Friend WithEvents B011 As System.Windows.Forms.Label
    Friend WithEvents B010 As System.Windows.Forms.Label
    Friend WithEvents B007 As System.Windows.Forms.Label
    Friend WithEvents B006 As System.Windows.Forms.Label
    Friend WithEvents B005 As System.Windows.Forms.Label
    Friend WithEvents B004 As System.Windows.Forms.Label
    Friend WithEvents B003 As System.Windows.Forms.Label
    Friend WithEvents B002 As System.Windows.Forms.Label
    Friend WithEvents B001 As System.Windows.Forms.Label
    Friend WithEvents B000 As System.Windows.Forms.Label
#End Region 
End Class
