<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTormetoAxle
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Form_Initialize_Renamed()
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
	Public WithEvents _tridem_V_9 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_8 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_7 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_6 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_5 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_4 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_3 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_2 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_1 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_V_0 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_9 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_8 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_7 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_6 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_5 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_4 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_3 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_2 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_1 As System.Windows.Forms.TextBox
	Public WithEvents _tridem_0 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_9 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_9 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_9 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_9 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_8 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_8 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_8 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_8 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_7 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_7 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_7 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_7 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_6 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_6 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_6 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_6 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_5 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_5 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_5 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_5 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_4 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_4 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_4 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_4 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_3 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_3 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_3 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_3 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_2 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_2 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_2 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_2 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_1 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_1 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_1 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_1 As System.Windows.Forms.TextBox
	Public WithEvents cancel As System.Windows.Forms.Button
	Public WithEvents ok As System.Windows.Forms.Button
	Public WithEvents _ssingle_0 As System.Windows.Forms.TextBox
	Public WithEvents _ssingle_V_0 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_0 As System.Windows.Forms.TextBox
	Public WithEvents _tandem_V_0 As System.Windows.Forms.TextBox
	Public WithEvents _Label5_2 As System.Windows.Forms.Label
	Public WithEvents _Label5_1 As System.Windows.Forms.Label
	Public WithEvents _Label8_2 As System.Windows.Forms.Label
	Public WithEvents _Label8_1 As System.Windows.Forms.Label
	Public WithEvents _Label9_2 As System.Windows.Forms.Label
	Public WithEvents _Label9_1 As System.Windows.Forms.Label
	Public WithEvents _Label9_0 As System.Windows.Forms.Label
	Public WithEvents _Label8_0 As System.Windows.Forms.Label
	Public WithEvents _Label5_0 As System.Windows.Forms.Label
	Public WithEvents Label5 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label8 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents Label9 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents ssingle As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents ssingle_V As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents tandem As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents tandem_V As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents tridem As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	Public WithEvents tridem_V As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._tridem_V_9 = New System.Windows.Forms.TextBox
		Me._tridem_V_8 = New System.Windows.Forms.TextBox
		Me._tridem_V_7 = New System.Windows.Forms.TextBox
		Me._tridem_V_6 = New System.Windows.Forms.TextBox
		Me._tridem_V_5 = New System.Windows.Forms.TextBox
		Me._tridem_V_4 = New System.Windows.Forms.TextBox
		Me._tridem_V_3 = New System.Windows.Forms.TextBox
		Me._tridem_V_2 = New System.Windows.Forms.TextBox
		Me._tridem_V_1 = New System.Windows.Forms.TextBox
		Me._tridem_V_0 = New System.Windows.Forms.TextBox
		Me._tridem_9 = New System.Windows.Forms.TextBox
		Me._tridem_8 = New System.Windows.Forms.TextBox
		Me._tridem_7 = New System.Windows.Forms.TextBox
		Me._tridem_6 = New System.Windows.Forms.TextBox
		Me._tridem_5 = New System.Windows.Forms.TextBox
		Me._tridem_4 = New System.Windows.Forms.TextBox
		Me._tridem_3 = New System.Windows.Forms.TextBox
		Me._tridem_2 = New System.Windows.Forms.TextBox
		Me._tridem_1 = New System.Windows.Forms.TextBox
		Me._tridem_0 = New System.Windows.Forms.TextBox
		Me._tandem_V_9 = New System.Windows.Forms.TextBox
		Me._tandem_9 = New System.Windows.Forms.TextBox
		Me._ssingle_V_9 = New System.Windows.Forms.TextBox
		Me._ssingle_9 = New System.Windows.Forms.TextBox
		Me._tandem_V_8 = New System.Windows.Forms.TextBox
		Me._tandem_8 = New System.Windows.Forms.TextBox
		Me._ssingle_V_8 = New System.Windows.Forms.TextBox
		Me._ssingle_8 = New System.Windows.Forms.TextBox
		Me._tandem_V_7 = New System.Windows.Forms.TextBox
		Me._tandem_7 = New System.Windows.Forms.TextBox
		Me._ssingle_V_7 = New System.Windows.Forms.TextBox
		Me._ssingle_7 = New System.Windows.Forms.TextBox
		Me._tandem_V_6 = New System.Windows.Forms.TextBox
		Me._tandem_6 = New System.Windows.Forms.TextBox
		Me._ssingle_V_6 = New System.Windows.Forms.TextBox
		Me._ssingle_6 = New System.Windows.Forms.TextBox
		Me._tandem_V_5 = New System.Windows.Forms.TextBox
		Me._tandem_5 = New System.Windows.Forms.TextBox
		Me._ssingle_V_5 = New System.Windows.Forms.TextBox
		Me._ssingle_5 = New System.Windows.Forms.TextBox
		Me._tandem_V_4 = New System.Windows.Forms.TextBox
		Me._tandem_4 = New System.Windows.Forms.TextBox
		Me._ssingle_V_4 = New System.Windows.Forms.TextBox
		Me._ssingle_4 = New System.Windows.Forms.TextBox
		Me._tandem_V_3 = New System.Windows.Forms.TextBox
		Me._tandem_3 = New System.Windows.Forms.TextBox
		Me._ssingle_V_3 = New System.Windows.Forms.TextBox
		Me._ssingle_3 = New System.Windows.Forms.TextBox
		Me._tandem_V_2 = New System.Windows.Forms.TextBox
		Me._tandem_2 = New System.Windows.Forms.TextBox
		Me._ssingle_V_2 = New System.Windows.Forms.TextBox
		Me._ssingle_2 = New System.Windows.Forms.TextBox
		Me._tandem_V_1 = New System.Windows.Forms.TextBox
		Me._tandem_1 = New System.Windows.Forms.TextBox
		Me._ssingle_V_1 = New System.Windows.Forms.TextBox
		Me._ssingle_1 = New System.Windows.Forms.TextBox
		Me.cancel = New System.Windows.Forms.Button
		Me.ok = New System.Windows.Forms.Button
		Me._ssingle_0 = New System.Windows.Forms.TextBox
		Me._ssingle_V_0 = New System.Windows.Forms.TextBox
		Me._tandem_0 = New System.Windows.Forms.TextBox
		Me._tandem_V_0 = New System.Windows.Forms.TextBox
		Me._Label5_2 = New System.Windows.Forms.Label
		Me._Label5_1 = New System.Windows.Forms.Label
		Me._Label8_2 = New System.Windows.Forms.Label
		Me._Label8_1 = New System.Windows.Forms.Label
		Me._Label9_2 = New System.Windows.Forms.Label
		Me._Label9_1 = New System.Windows.Forms.Label
		Me._Label9_0 = New System.Windows.Forms.Label
		Me._Label8_0 = New System.Windows.Forms.Label
		Me._Label5_0 = New System.Windows.Forms.Label
		Me.Label5 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label8 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.Label9 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me.ssingle = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.ssingle_V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.tandem = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.tandem_V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.tridem = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.tridem_V = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ssingle, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.ssingle_V, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tandem, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tandem_V, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tridem, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.tridem_V, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me._tridem_V_9.AcceptsReturn = True
		Me._tridem_V_9.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_9, CType(9, Short))
		Me._tridem_V_9.Location = New System.Drawing.Point(516, 408)
		Me._tridem_V_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_9.MaxLength = 0
		Me._tridem_V_9.Name = "_tridem_V_9"
		Me._tridem_V_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_9.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_9.TabIndex = 64
		Me._tridem_V_9.Text = "0"
		Me._tridem_V_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_8.AcceptsReturn = True
		Me._tridem_V_8.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_8, CType(8, Short))
		Me._tridem_V_8.Location = New System.Drawing.Point(516, 372)
		Me._tridem_V_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_8.MaxLength = 0
		Me._tridem_V_8.Name = "_tridem_V_8"
		Me._tridem_V_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_8.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_8.TabIndex = 63
		Me._tridem_V_8.Text = "0"
		Me._tridem_V_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_7.AcceptsReturn = True
		Me._tridem_V_7.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_7, CType(7, Short))
		Me._tridem_V_7.Location = New System.Drawing.Point(516, 336)
		Me._tridem_V_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_7.MaxLength = 0
		Me._tridem_V_7.Name = "_tridem_V_7"
		Me._tridem_V_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_7.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_7.TabIndex = 62
		Me._tridem_V_7.Text = "0"
		Me._tridem_V_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_6.AcceptsReturn = True
		Me._tridem_V_6.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_6, CType(6, Short))
		Me._tridem_V_6.Location = New System.Drawing.Point(516, 300)
		Me._tridem_V_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_6.MaxLength = 0
		Me._tridem_V_6.Name = "_tridem_V_6"
		Me._tridem_V_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_6.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_6.TabIndex = 61
		Me._tridem_V_6.Text = "0"
		Me._tridem_V_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_5.AcceptsReturn = True
		Me._tridem_V_5.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_5, CType(5, Short))
		Me._tridem_V_5.Location = New System.Drawing.Point(516, 264)
		Me._tridem_V_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_5.MaxLength = 0
		Me._tridem_V_5.Name = "_tridem_V_5"
		Me._tridem_V_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_5.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_5.TabIndex = 60
		Me._tridem_V_5.Text = "0"
		Me._tridem_V_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_4.AcceptsReturn = True
		Me._tridem_V_4.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_4, CType(4, Short))
		Me._tridem_V_4.Location = New System.Drawing.Point(516, 228)
		Me._tridem_V_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_4.MaxLength = 0
		Me._tridem_V_4.Name = "_tridem_V_4"
		Me._tridem_V_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_4.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_4.TabIndex = 59
		Me._tridem_V_4.Text = "0"
		Me._tridem_V_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_3.AcceptsReturn = True
		Me._tridem_V_3.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_3, CType(3, Short))
		Me._tridem_V_3.Location = New System.Drawing.Point(516, 192)
		Me._tridem_V_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_3.MaxLength = 0
		Me._tridem_V_3.Name = "_tridem_V_3"
		Me._tridem_V_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_3.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_3.TabIndex = 58
		Me._tridem_V_3.Text = "0"
		Me._tridem_V_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_2.AcceptsReturn = True
		Me._tridem_V_2.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_2, CType(2, Short))
		Me._tridem_V_2.Location = New System.Drawing.Point(516, 156)
		Me._tridem_V_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_2.MaxLength = 0
		Me._tridem_V_2.Name = "_tridem_V_2"
		Me._tridem_V_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_2.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_2.TabIndex = 57
		Me._tridem_V_2.Text = "0"
		Me._tridem_V_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_1.AcceptsReturn = True
		Me._tridem_V_1.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_1, CType(1, Short))
		Me._tridem_V_1.Location = New System.Drawing.Point(516, 120)
		Me._tridem_V_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_1.MaxLength = 0
		Me._tridem_V_1.Name = "_tridem_V_1"
		Me._tridem_V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_1.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_1.TabIndex = 56
		Me._tridem_V_1.Text = "0"
		Me._tridem_V_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_V_0.AcceptsReturn = True
		Me._tridem_V_0.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_V_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_V_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem_V.SetIndex(_tridem_V_0, CType(0, Short))
		Me._tridem_V_0.Location = New System.Drawing.Point(516, 84)
		Me._tridem_V_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_V_0.MaxLength = 0
		Me._tridem_V_0.Name = "_tridem_V_0"
		Me._tridem_V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_V_0.Size = New System.Drawing.Size(96, 29)
		Me._tridem_V_0.TabIndex = 55
		Me._tridem_V_0.Text = "0"
		Me._tridem_V_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_9.AcceptsReturn = True
		Me._tridem_9.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_9, CType(9, Short))
		Me._tridem_9.Location = New System.Drawing.Point(432, 408)
		Me._tridem_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_9.MaxLength = 0
		Me._tridem_9.Name = "_tridem_9"
		Me._tridem_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_9.Size = New System.Drawing.Size(72, 29)
		Me._tridem_9.TabIndex = 54
		Me._tridem_9.Text = "22"
		Me._tridem_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_8.AcceptsReturn = True
		Me._tridem_8.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_8, CType(8, Short))
		Me._tridem_8.Location = New System.Drawing.Point(432, 372)
		Me._tridem_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_8.MaxLength = 0
		Me._tridem_8.Name = "_tridem_8"
		Me._tridem_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_8.Size = New System.Drawing.Size(72, 29)
		Me._tridem_8.TabIndex = 53
		Me._tridem_8.Text = "28"
		Me._tridem_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_7.AcceptsReturn = True
		Me._tridem_7.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_7, CType(7, Short))
		Me._tridem_7.Location = New System.Drawing.Point(432, 336)
		Me._tridem_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_7.MaxLength = 0
		Me._tridem_7.Name = "_tridem_7"
		Me._tridem_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_7.Size = New System.Drawing.Size(72, 29)
		Me._tridem_7.TabIndex = 52
		Me._tridem_7.Text = "34"
		Me._tridem_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_6.AcceptsReturn = True
		Me._tridem_6.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_6, CType(6, Short))
		Me._tridem_6.Location = New System.Drawing.Point(432, 300)
		Me._tridem_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_6.MaxLength = 0
		Me._tridem_6.Name = "_tridem_6"
		Me._tridem_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_6.Size = New System.Drawing.Size(72, 29)
		Me._tridem_6.TabIndex = 51
		Me._tridem_6.Text = "40"
		Me._tridem_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_5.AcceptsReturn = True
		Me._tridem_5.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_5, CType(5, Short))
		Me._tridem_5.Location = New System.Drawing.Point(432, 264)
		Me._tridem_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_5.MaxLength = 0
		Me._tridem_5.Name = "_tridem_5"
		Me._tridem_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_5.Size = New System.Drawing.Size(72, 29)
		Me._tridem_5.TabIndex = 50
		Me._tridem_5.Text = "46"
		Me._tridem_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_4.AcceptsReturn = True
		Me._tridem_4.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_4, CType(4, Short))
		Me._tridem_4.Location = New System.Drawing.Point(432, 228)
		Me._tridem_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_4.MaxLength = 0
		Me._tridem_4.Name = "_tridem_4"
		Me._tridem_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_4.Size = New System.Drawing.Size(72, 29)
		Me._tridem_4.TabIndex = 49
		Me._tridem_4.Text = "52"
		Me._tridem_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_3.AcceptsReturn = True
		Me._tridem_3.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_3, CType(3, Short))
		Me._tridem_3.Location = New System.Drawing.Point(432, 192)
		Me._tridem_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_3.MaxLength = 0
		Me._tridem_3.Name = "_tridem_3"
		Me._tridem_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_3.Size = New System.Drawing.Size(72, 29)
		Me._tridem_3.TabIndex = 48
		Me._tridem_3.Text = "58"
		Me._tridem_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_2.AcceptsReturn = True
		Me._tridem_2.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_2, CType(2, Short))
		Me._tridem_2.Location = New System.Drawing.Point(432, 156)
		Me._tridem_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_2.MaxLength = 0
		Me._tridem_2.Name = "_tridem_2"
		Me._tridem_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_2.Size = New System.Drawing.Size(72, 29)
		Me._tridem_2.TabIndex = 47
		Me._tridem_2.Text = "64"
		Me._tridem_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_1.AcceptsReturn = True
		Me._tridem_1.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_1, CType(1, Short))
		Me._tridem_1.Location = New System.Drawing.Point(432, 120)
		Me._tridem_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_1.MaxLength = 0
		Me._tridem_1.Name = "_tridem_1"
		Me._tridem_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_1.Size = New System.Drawing.Size(72, 29)
		Me._tridem_1.TabIndex = 46
		Me._tridem_1.Text = "70"
		Me._tridem_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tridem_0.AcceptsReturn = True
		Me._tridem_0.BackColor = System.Drawing.SystemColors.Window
		Me._tridem_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tridem_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tridem.SetIndex(_tridem_0, CType(0, Short))
		Me._tridem_0.Location = New System.Drawing.Point(432, 84)
		Me._tridem_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tridem_0.MaxLength = 0
		Me._tridem_0.Name = "_tridem_0"
		Me._tridem_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tridem_0.Size = New System.Drawing.Size(72, 29)
		Me._tridem_0.TabIndex = 45
		Me._tridem_0.Text = "76"
		Me._tridem_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_9.AcceptsReturn = True
		Me._tandem_V_9.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_9, CType(9, Short))
		Me._tandem_V_9.Location = New System.Drawing.Point(312, 408)
		Me._tandem_V_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_9.MaxLength = 0
		Me._tandem_V_9.Name = "_tandem_V_9"
		Me._tandem_V_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_9.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_9.TabIndex = 44
		Me._tandem_V_9.Text = "124.63"
		Me._tandem_V_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_9.AcceptsReturn = True
		Me._tandem_9.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_9, CType(9, Short))
		Me._tandem_9.Location = New System.Drawing.Point(228, 408)
		Me._tandem_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_9.MaxLength = 0
		Me._tandem_9.Name = "_tandem_9"
		Me._tandem_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_9.Size = New System.Drawing.Size(72, 29)
		Me._tandem_9.TabIndex = 43
		Me._tandem_9.Text = "16"
		Me._tandem_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_9.AcceptsReturn = True
		Me._ssingle_V_9.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_9, CType(9, Short))
		Me._ssingle_V_9.Location = New System.Drawing.Point(108, 408)
		Me._ssingle_V_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_9.MaxLength = 0
		Me._ssingle_V_9.Name = "_ssingle_V_9"
		Me._ssingle_V_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_9.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_9.TabIndex = 42
		Me._ssingle_V_9.Text = "168.84"
		Me._ssingle_V_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_9.AcceptsReturn = True
		Me._ssingle_9.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_9, CType(9, Short))
		Me._ssingle_9.Location = New System.Drawing.Point(24, 408)
		Me._ssingle_9.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_9.MaxLength = 0
		Me._ssingle_9.Name = "_ssingle_9"
		Me._ssingle_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_9.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_9.TabIndex = 41
		Me._ssingle_9.Text = "12"
		Me._ssingle_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_8.AcceptsReturn = True
		Me._tandem_V_8.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_8, CType(8, Short))
		Me._tandem_V_8.Location = New System.Drawing.Point(312, 372)
		Me._tandem_V_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_8.MaxLength = 0
		Me._tandem_V_8.Name = "_tandem_V_8"
		Me._tandem_V_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_8.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_8.TabIndex = 40
		Me._tandem_V_8.Text = "112.78"
		Me._tandem_V_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_8.AcceptsReturn = True
		Me._tandem_8.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_8, CType(8, Short))
		Me._tandem_8.Location = New System.Drawing.Point(228, 372)
		Me._tandem_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_8.MaxLength = 0
		Me._tandem_8.Name = "_tandem_8"
		Me._tandem_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_8.Size = New System.Drawing.Size(72, 29)
		Me._tandem_8.TabIndex = 39
		Me._tandem_8.Text = "20"
		Me._tandem_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_8.AcceptsReturn = True
		Me._ssingle_V_8.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_8, CType(8, Short))
		Me._ssingle_V_8.Location = New System.Drawing.Point(108, 372)
		Me._ssingle_V_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_8.MaxLength = 0
		Me._ssingle_V_8.Name = "_ssingle_V_8"
		Me._ssingle_V_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_8.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_8.TabIndex = 38
		Me._ssingle_V_8.Text = "53.94"
		Me._ssingle_V_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_8.AcceptsReturn = True
		Me._ssingle_8.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_8, CType(8, Short))
		Me._ssingle_8.Location = New System.Drawing.Point(24, 372)
		Me._ssingle_8.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_8.MaxLength = 0
		Me._ssingle_8.Name = "_ssingle_8"
		Me._ssingle_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_8.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_8.TabIndex = 37
		Me._ssingle_8.Text = "14"
		Me._ssingle_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_7.AcceptsReturn = True
		Me._tandem_V_7.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_7, CType(7, Short))
		Me._tandem_V_7.Location = New System.Drawing.Point(312, 336)
		Me._tandem_V_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_7.MaxLength = 0
		Me._tandem_V_7.Name = "_tandem_V_7"
		Me._tandem_V_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_7.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_7.TabIndex = 36
		Me._tandem_V_7.Text = "90.52"
		Me._tandem_V_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_7.AcceptsReturn = True
		Me._tandem_7.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_7, CType(7, Short))
		Me._tandem_7.Location = New System.Drawing.Point(228, 336)
		Me._tandem_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_7.MaxLength = 0
		Me._tandem_7.Name = "_tandem_7"
		Me._tandem_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_7.Size = New System.Drawing.Size(72, 29)
		Me._tandem_7.TabIndex = 35
		Me._tandem_7.Text = "24"
		Me._tandem_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_7.AcceptsReturn = True
		Me._ssingle_V_7.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_7, CType(7, Short))
		Me._ssingle_V_7.Location = New System.Drawing.Point(108, 336)
		Me._ssingle_V_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_7.MaxLength = 0
		Me._ssingle_V_7.Name = "_ssingle_V_7"
		Me._ssingle_V_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_7.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_7.TabIndex = 34
		Me._ssingle_V_7.Text = "38.83"
		Me._ssingle_V_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_7.AcceptsReturn = True
		Me._ssingle_7.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_7, CType(7, Short))
		Me._ssingle_7.Location = New System.Drawing.Point(24, 336)
		Me._ssingle_7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_7.MaxLength = 0
		Me._ssingle_7.Name = "_ssingle_7"
		Me._ssingle_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_7.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_7.TabIndex = 33
		Me._ssingle_7.Text = "16"
		Me._ssingle_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_6.AcceptsReturn = True
		Me._tandem_V_6.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_6, CType(6, Short))
		Me._tandem_V_6.Location = New System.Drawing.Point(312, 300)
		Me._tandem_V_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_6.MaxLength = 0
		Me._tandem_V_6.Name = "_tandem_V_6"
		Me._tandem_V_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_6.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_6.TabIndex = 32
		Me._tandem_V_6.Text = "152.21"
		Me._tandem_V_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_6.AcceptsReturn = True
		Me._tandem_6.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_6, CType(6, Short))
		Me._tandem_6.Location = New System.Drawing.Point(228, 300)
		Me._tandem_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_6.MaxLength = 0
		Me._tandem_6.Name = "_tandem_6"
		Me._tandem_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_6.Size = New System.Drawing.Size(72, 29)
		Me._tandem_6.TabIndex = 31
		Me._tandem_6.Text = "28"
		Me._tandem_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_6.AcceptsReturn = True
		Me._ssingle_V_6.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_6, CType(6, Short))
		Me._ssingle_V_6.Location = New System.Drawing.Point(108, 300)
		Me._ssingle_V_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_6.MaxLength = 0
		Me._ssingle_V_6.Name = "_ssingle_V_6"
		Me._ssingle_V_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_6.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_6.TabIndex = 30
		Me._ssingle_V_6.Text = "28.24"
		Me._ssingle_V_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_6.AcceptsReturn = True
		Me._ssingle_6.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_6, CType(6, Short))
		Me._ssingle_6.Location = New System.Drawing.Point(24, 300)
		Me._ssingle_6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_6.MaxLength = 0
		Me._ssingle_6.Name = "_ssingle_6"
		Me._ssingle_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_6.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_6.TabIndex = 29
		Me._ssingle_6.Text = "18"
		Me._ssingle_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_5.AcceptsReturn = True
		Me._tandem_V_5.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_5, CType(5, Short))
		Me._tandem_V_5.Location = New System.Drawing.Point(312, 264)
		Me._tandem_V_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_5.MaxLength = 0
		Me._tandem_V_5.Name = "_tandem_V_5"
		Me._tandem_V_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_5.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_5.TabIndex = 28
		Me._tandem_V_5.Text = "85.50"
		Me._tandem_V_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_5.AcceptsReturn = True
		Me._tandem_5.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_5, CType(5, Short))
		Me._tandem_5.Location = New System.Drawing.Point(228, 264)
		Me._tandem_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_5.MaxLength = 0
		Me._tandem_5.Name = "_tandem_5"
		Me._tandem_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_5.Size = New System.Drawing.Size(72, 29)
		Me._tandem_5.TabIndex = 27
		Me._tandem_5.Text = "32"
		Me._tandem_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_5.AcceptsReturn = True
		Me._ssingle_V_5.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_5, CType(5, Short))
		Me._ssingle_V_5.Location = New System.Drawing.Point(108, 264)
		Me._ssingle_V_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_5.MaxLength = 0
		Me._ssingle_V_5.Name = "_ssingle_V_5"
		Me._ssingle_V_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_5.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_5.TabIndex = 26
		Me._ssingle_V_5.Text = "21.67"
		Me._ssingle_V_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_5.AcceptsReturn = True
		Me._ssingle_5.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_5, CType(5, Short))
		Me._ssingle_5.Location = New System.Drawing.Point(24, 264)
		Me._ssingle_5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_5.MaxLength = 0
		Me._ssingle_5.Name = "_ssingle_5"
		Me._ssingle_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_5.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_5.TabIndex = 25
		Me._ssingle_5.Text = "20"
		Me._ssingle_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_4.AcceptsReturn = True
		Me._tandem_V_4.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_4, CType(4, Short))
		Me._tandem_V_4.Location = New System.Drawing.Point(312, 228)
		Me._tandem_V_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_4.MaxLength = 0
		Me._tandem_V_4.Name = "_tandem_V_4"
		Me._tandem_V_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_4.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_4.TabIndex = 24
		Me._tandem_V_4.Text = "81.42"
		Me._tandem_V_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_4.AcceptsReturn = True
		Me._tandem_4.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_4, CType(4, Short))
		Me._tandem_4.Location = New System.Drawing.Point(228, 228)
		Me._tandem_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_4.MaxLength = 0
		Me._tandem_4.Name = "_tandem_4"
		Me._tandem_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_4.Size = New System.Drawing.Size(72, 29)
		Me._tandem_4.TabIndex = 23
		Me._tandem_4.Text = "36"
		Me._tandem_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_4.AcceptsReturn = True
		Me._ssingle_V_4.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_4, CType(4, Short))
		Me._ssingle_V_4.Location = New System.Drawing.Point(108, 228)
		Me._ssingle_V_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_4.MaxLength = 0
		Me._ssingle_V_4.Name = "_ssingle_V_4"
		Me._ssingle_V_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_4.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_4.TabIndex = 22
		Me._ssingle_V_4.Text = "9.83"
		Me._ssingle_V_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_4.AcceptsReturn = True
		Me._ssingle_4.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_4, CType(4, Short))
		Me._ssingle_4.Location = New System.Drawing.Point(24, 228)
		Me._ssingle_4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_4.MaxLength = 0
		Me._ssingle_4.Name = "_ssingle_4"
		Me._ssingle_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_4.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_4.TabIndex = 21
		Me._ssingle_4.Text = "22"
		Me._ssingle_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_3.AcceptsReturn = True
		Me._tandem_V_3.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_3, CType(3, Short))
		Me._tandem_V_3.Location = New System.Drawing.Point(312, 192)
		Me._tandem_V_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_3.MaxLength = 0
		Me._tandem_V_3.Name = "_tandem_V_3"
		Me._tandem_V_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_3.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_3.TabIndex = 20
		Me._tandem_V_3.Text = "34.27"
		Me._tandem_V_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_3.AcceptsReturn = True
		Me._tandem_3.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_3, CType(3, Short))
		Me._tandem_3.Location = New System.Drawing.Point(228, 192)
		Me._tandem_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_3.MaxLength = 0
		Me._tandem_3.Name = "_tandem_3"
		Me._tandem_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_3.Size = New System.Drawing.Size(72, 29)
		Me._tandem_3.TabIndex = 19
		Me._tandem_3.Text = "40"
		Me._tandem_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_3.AcceptsReturn = True
		Me._ssingle_V_3.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_3, CType(3, Short))
		Me._ssingle_V_3.Location = New System.Drawing.Point(108, 192)
		Me._ssingle_V_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_3.MaxLength = 0
		Me._ssingle_V_3.Name = "_ssingle_V_3"
		Me._ssingle_V_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_3.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_3.TabIndex = 18
		Me._ssingle_V_3.Text = "5.92"
		Me._ssingle_V_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_3.AcceptsReturn = True
		Me._ssingle_3.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_3, CType(3, Short))
		Me._ssingle_3.Location = New System.Drawing.Point(24, 192)
		Me._ssingle_3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_3.MaxLength = 0
		Me._ssingle_3.Name = "_ssingle_3"
		Me._ssingle_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_3.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_3.TabIndex = 17
		Me._ssingle_3.Text = "24"
		Me._ssingle_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_2.AcceptsReturn = True
		Me._tandem_V_2.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_2, CType(2, Short))
		Me._tandem_V_2.Location = New System.Drawing.Point(312, 156)
		Me._tandem_V_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_2.MaxLength = 0
		Me._tandem_V_2.Name = "_tandem_V_2"
		Me._tandem_V_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_2.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_2.TabIndex = 16
		Me._tandem_V_2.Text = "11.48"
		Me._tandem_V_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_2.AcceptsReturn = True
		Me._tandem_2.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_2, CType(2, Short))
		Me._tandem_2.Location = New System.Drawing.Point(228, 156)
		Me._tandem_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_2.MaxLength = 0
		Me._tandem_2.Name = "_tandem_2"
		Me._tandem_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_2.Size = New System.Drawing.Size(72, 29)
		Me._tandem_2.TabIndex = 15
		Me._tandem_2.Text = "44"
		Me._tandem_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_2.AcceptsReturn = True
		Me._ssingle_V_2.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_2, CType(2, Short))
		Me._ssingle_V_2.Location = New System.Drawing.Point(108, 156)
		Me._ssingle_V_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_2.MaxLength = 0
		Me._ssingle_V_2.Name = "_ssingle_V_2"
		Me._ssingle_V_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_2.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_2.TabIndex = 14
		Me._ssingle_V_2.Text = "2.77"
		Me._ssingle_V_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_2.AcceptsReturn = True
		Me._ssingle_2.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_2, CType(2, Short))
		Me._ssingle_2.Location = New System.Drawing.Point(24, 156)
		Me._ssingle_2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_2.MaxLength = 0
		Me._ssingle_2.Name = "_ssingle_2"
		Me._ssingle_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_2.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_2.TabIndex = 13
		Me._ssingle_2.Text = "26"
		Me._ssingle_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_1.AcceptsReturn = True
		Me._tandem_V_1.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_1, CType(1, Short))
		Me._tandem_V_1.Location = New System.Drawing.Point(312, 120)
		Me._tandem_V_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_1.MaxLength = 0
		Me._tandem_V_1.Name = "_tandem_V_1"
		Me._tandem_V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_1.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_1.TabIndex = 12
		Me._tandem_V_1.Text = "3.94"
		Me._tandem_V_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_1.AcceptsReturn = True
		Me._tandem_1.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_1, CType(1, Short))
		Me._tandem_1.Location = New System.Drawing.Point(228, 120)
		Me._tandem_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_1.MaxLength = 0
		Me._tandem_1.Name = "_tandem_1"
		Me._tandem_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_1.Size = New System.Drawing.Size(72, 29)
		Me._tandem_1.TabIndex = 11
		Me._tandem_1.Text = "48"
		Me._tandem_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_1.AcceptsReturn = True
		Me._ssingle_V_1.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_1, CType(1, Short))
		Me._ssingle_V_1.Location = New System.Drawing.Point(108, 120)
		Me._ssingle_V_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_1.MaxLength = 0
		Me._ssingle_V_1.Name = "_ssingle_V_1"
		Me._ssingle_V_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_1.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_1.TabIndex = 10
		Me._ssingle_V_1.Text = "1.35"
		Me._ssingle_V_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_1.AcceptsReturn = True
		Me._ssingle_1.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_1, CType(1, Short))
		Me._ssingle_1.Location = New System.Drawing.Point(24, 120)
		Me._ssingle_1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_1.MaxLength = 0
		Me._ssingle_1.Name = "_ssingle_1"
		Me._ssingle_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_1.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_1.TabIndex = 9
		Me._ssingle_1.Text = "28"
		Me._ssingle_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.cancel.BackColor = System.Drawing.SystemColors.Control
		Me.cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.cancel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.cancel.Location = New System.Drawing.Point(360, 468)
		Me.cancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.cancel.Name = "cancel"
		Me.cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.cancel.Size = New System.Drawing.Size(110, 50)
		Me.cancel.TabIndex = 8
		Me.cancel.Text = "&Cancel"
		Me.cancel.UseVisualStyleBackColor = False
		Me.ok.BackColor = System.Drawing.SystemColors.Control
		Me.ok.Cursor = System.Windows.Forms.Cursors.Default
		Me.ok.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ok.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ok.Location = New System.Drawing.Point(156, 468)
		Me.ok.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.ok.Name = "ok"
		Me.ok.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ok.Size = New System.Drawing.Size(110, 50)
		Me.ok.TabIndex = 7
		Me.ok.Text = "&OK"
		Me.ok.UseVisualStyleBackColor = False
		Me._ssingle_0.AcceptsReturn = True
		Me._ssingle_0.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle.SetIndex(_ssingle_0, CType(0, Short))
		Me._ssingle_0.Location = New System.Drawing.Point(24, 84)
		Me._ssingle_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_0.MaxLength = 0
		Me._ssingle_0.Name = "_ssingle_0"
		Me._ssingle_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_0.Size = New System.Drawing.Size(72, 29)
		Me._ssingle_0.TabIndex = 3
		Me._ssingle_0.Text = "30"
		Me._ssingle_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._ssingle_V_0.AcceptsReturn = True
		Me._ssingle_V_0.BackColor = System.Drawing.SystemColors.Window
		Me._ssingle_V_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._ssingle_V_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ssingle_V.SetIndex(_ssingle_V_0, CType(0, Short))
		Me._ssingle_V_0.Location = New System.Drawing.Point(108, 84)
		Me._ssingle_V_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._ssingle_V_0.MaxLength = 0
		Me._ssingle_V_0.Name = "_ssingle_V_0"
		Me._ssingle_V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ssingle_V_0.Size = New System.Drawing.Size(96, 29)
		Me._ssingle_V_0.TabIndex = 2
		Me._ssingle_V_0.Text = "0.58"
		Me._ssingle_V_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_0.AcceptsReturn = True
		Me._tandem_0.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem.SetIndex(_tandem_0, CType(0, Short))
		Me._tandem_0.Location = New System.Drawing.Point(228, 84)
		Me._tandem_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_0.MaxLength = 0
		Me._tandem_0.Name = "_tandem_0"
		Me._tandem_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_0.Size = New System.Drawing.Size(72, 29)
		Me._tandem_0.TabIndex = 1
		Me._tandem_0.Text = "52"
		Me._tandem_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._tandem_V_0.AcceptsReturn = True
		Me._tandem_V_0.BackColor = System.Drawing.SystemColors.Window
		Me._tandem_V_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._tandem_V_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me.tandem_V.SetIndex(_tandem_V_0, CType(0, Short))
		Me._tandem_V_0.Location = New System.Drawing.Point(312, 84)
		Me._tandem_V_0.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me._tandem_V_0.MaxLength = 0
		Me._tandem_V_0.Name = "_tandem_V_0"
		Me._tandem_V_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._tandem_V_0.Size = New System.Drawing.Size(96, 29)
		Me._tandem_V_0.TabIndex = 0
		Me._tandem_V_0.Text = "1.96"
		Me._tandem_V_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me._Label5_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_2, CType(2, Short))
		Me._Label5_2.Location = New System.Drawing.Point(516, 60)
		Me._Label5_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_2.Name = "_Label5_2"
		Me._Label5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_2.Size = New System.Drawing.Size(98, 26)
		Me._Label5_2.TabIndex = 70
		Me._Label5_2.Text = "Axle/1000"
		Me._Label5_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label5_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_1, CType(1, Short))
		Me._Label5_1.Location = New System.Drawing.Point(312, 60)
		Me._Label5_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_1.Name = "_Label5_1"
		Me._Label5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_1.Size = New System.Drawing.Size(98, 26)
		Me._Label5_1.TabIndex = 69
		Me._Label5_1.Text = "Axle/1000"
		Me._Label5_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(_Label8_2, CType(2, Short))
		Me._Label8_2.Location = New System.Drawing.Point(432, 60)
		Me._Label8_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label8_2.Name = "_Label8_2"
		Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_2.Size = New System.Drawing.Size(74, 26)
		Me._Label8_2.TabIndex = 68
		Me._Label8_2.Text = "Tridem"
		Me._Label8_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(_Label8_1, CType(1, Short))
		Me._Label8_1.Location = New System.Drawing.Point(228, 60)
		Me._Label8_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label8_1.Name = "_Label8_1"
		Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_1.Size = New System.Drawing.Size(74, 26)
		Me._Label8_1.TabIndex = 67
		Me._Label8_1.Text = "Tandem"
		Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_2.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_2, CType(2, Short))
		Me._Label9_2.Location = New System.Drawing.Point(432, 36)
		Me._Label9_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label9_2.Name = "_Label9_2"
		Me._Label9_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_2.Size = New System.Drawing.Size(182, 26)
		Me._Label9_2.TabIndex = 66
		Me._Label9_2.Text = "Axle Load (kips)"
		Me._Label9_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_1, CType(1, Short))
		Me._Label9_1.Location = New System.Drawing.Point(228, 36)
		Me._Label9_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label9_1.Name = "_Label9_1"
		Me._Label9_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_1.Size = New System.Drawing.Size(182, 26)
		Me._Label9_1.TabIndex = 65
		Me._Label9_1.Text = "Axle Load (kips)"
		Me._Label9_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label9_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label9_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label9_0.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label9_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.SetIndex(_Label9_0, CType(0, Short))
		Me._Label9_0.Location = New System.Drawing.Point(24, 36)
		Me._Label9_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label9_0.Name = "_Label9_0"
		Me._Label9_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label9_0.Size = New System.Drawing.Size(182, 26)
		Me._Label9_0.TabIndex = 6
		Me._Label9_0.Text = "Axle Load (kips)"
		Me._Label9_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label8_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label8_0.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label8_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.SetIndex(_Label8_0, CType(0, Short))
		Me._Label8_0.Location = New System.Drawing.Point(24, 60)
		Me._Label8_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label8_0.Name = "_Label8_0"
		Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label8_0.Size = New System.Drawing.Size(74, 26)
		Me._Label8_0.TabIndex = 5
		Me._Label8_0.Text = "Single"
		Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label5_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label5_0.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.SetIndex(_Label5_0, CType(0, Short))
		Me._Label5_0.Location = New System.Drawing.Point(108, 60)
		Me._Label5_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me._Label5_0.Name = "_Label5_0"
		Me._Label5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label5_0.Size = New System.Drawing.Size(98, 26)
		Me._Label5_0.TabIndex = 4
		Me._Label5_0.Text = "Axle/1000"
		Me._Label5_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AcceptButton = Me.ok
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.cancel
		Me.ClientSize = New System.Drawing.Size(640, 561)
		Me.ControlBox = False
		Me.Controls.Add(Me._tridem_V_9)
		Me.Controls.Add(Me._tridem_V_8)
		Me.Controls.Add(Me._tridem_V_7)
		Me.Controls.Add(Me._tridem_V_6)
		Me.Controls.Add(Me._tridem_V_5)
		Me.Controls.Add(Me._tridem_V_4)
		Me.Controls.Add(Me._tridem_V_3)
		Me.Controls.Add(Me._tridem_V_2)
		Me.Controls.Add(Me._tridem_V_1)
		Me.Controls.Add(Me._tridem_V_0)
		Me.Controls.Add(Me._tridem_9)
		Me.Controls.Add(Me._tridem_8)
		Me.Controls.Add(Me._tridem_7)
		Me.Controls.Add(Me._tridem_6)
		Me.Controls.Add(Me._tridem_5)
		Me.Controls.Add(Me._tridem_4)
		Me.Controls.Add(Me._tridem_3)
		Me.Controls.Add(Me._tridem_2)
		Me.Controls.Add(Me._tridem_1)
		Me.Controls.Add(Me._tridem_0)
		Me.Controls.Add(Me._tandem_V_9)
		Me.Controls.Add(Me._tandem_9)
		Me.Controls.Add(Me._ssingle_V_9)
		Me.Controls.Add(Me._ssingle_9)
		Me.Controls.Add(Me._tandem_V_8)
		Me.Controls.Add(Me._tandem_8)
		Me.Controls.Add(Me._ssingle_V_8)
		Me.Controls.Add(Me._ssingle_8)
		Me.Controls.Add(Me._tandem_V_7)
		Me.Controls.Add(Me._tandem_7)
		Me.Controls.Add(Me._ssingle_V_7)
		Me.Controls.Add(Me._ssingle_7)
		Me.Controls.Add(Me._tandem_V_6)
		Me.Controls.Add(Me._tandem_6)
		Me.Controls.Add(Me._ssingle_V_6)
		Me.Controls.Add(Me._ssingle_6)
		Me.Controls.Add(Me._tandem_V_5)
		Me.Controls.Add(Me._tandem_5)
		Me.Controls.Add(Me._ssingle_V_5)
		Me.Controls.Add(Me._ssingle_5)
		Me.Controls.Add(Me._tandem_V_4)
		Me.Controls.Add(Me._tandem_4)
		Me.Controls.Add(Me._ssingle_V_4)
		Me.Controls.Add(Me._ssingle_4)
		Me.Controls.Add(Me._tandem_V_3)
		Me.Controls.Add(Me._tandem_3)
		Me.Controls.Add(Me._ssingle_V_3)
		Me.Controls.Add(Me._ssingle_3)
		Me.Controls.Add(Me._tandem_V_2)
		Me.Controls.Add(Me._tandem_2)
		Me.Controls.Add(Me._ssingle_V_2)
		Me.Controls.Add(Me._ssingle_2)
		Me.Controls.Add(Me._tandem_V_1)
		Me.Controls.Add(Me._tandem_1)
		Me.Controls.Add(Me._ssingle_V_1)
		Me.Controls.Add(Me._ssingle_1)
		Me.Controls.Add(Me.cancel)
		Me.Controls.Add(Me.ok)
		Me.Controls.Add(Me._ssingle_0)
		Me.Controls.Add(Me._ssingle_V_0)
		Me.Controls.Add(Me._tandem_0)
		Me.Controls.Add(Me._tandem_V_0)
		Me.Controls.Add(Me._Label5_2)
		Me.Controls.Add(Me._Label5_1)
		Me.Controls.Add(Me._Label8_2)
		Me.Controls.Add(Me._Label8_1)
		Me.Controls.Add(Me._Label9_2)
		Me.Controls.Add(Me._Label9_1)
		Me.Controls.Add(Me._Label9_0)
		Me.Controls.Add(Me._Label8_0)
		Me.Controls.Add(Me._Label5_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(123, 133)
		Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmTormetoAxle"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Axle-Load Categories"
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ssingle, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.ssingle_V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tandem, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tandem_V, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tridem, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.tridem_V, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
#End Region 
End Class
