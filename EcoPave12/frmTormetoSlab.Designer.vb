<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTormetoSlab
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Call Form_Initialize_Renamed()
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
	Public WithEvents OptDowelYes As System.Windows.Forms.RadioButton
	Public WithEvents optDowelNo As System.Windows.Forms.RadioButton
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Option2 As System.Windows.Forms.RadioButton
	Public WithEvents Option1 As System.Windows.Forms.RadioButton
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents h1_V As System.Windows.Forms.TextBox
	Public WithEvents Cancel As System.Windows.Forms.Button
	Public WithEvents OK As System.Windows.Forms.Button
	Public WithEvents Sc_V As System.Windows.Forms.TextBox
	Public WithEvents k1_V As System.Windows.Forms.TextBox
	Public WithEvents h1 As System.Windows.Forms.Label
	Public WithEvents Sc As System.Windows.Forms.Label
	Public WithEvents k1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.OptDowelYes = New System.Windows.Forms.RadioButton
		Me.optDowelNo = New System.Windows.Forms.RadioButton
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.Option2 = New System.Windows.Forms.RadioButton
		Me.Option1 = New System.Windows.Forms.RadioButton
		Me.h1_V = New System.Windows.Forms.TextBox
		Me.Cancel = New System.Windows.Forms.Button
		Me.OK = New System.Windows.Forms.Button
		Me.Sc_V = New System.Windows.Forms.TextBox
		Me.k1_V = New System.Windows.Forms.TextBox
		Me.h1 = New System.Windows.Forms.Label
		Me.Sc = New System.Windows.Forms.Label
		Me.k1 = New System.Windows.Forms.Label
		Me.E1_V = New System.Windows.Forms.TextBox
		Me.E1 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.SuspendLayout()
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(OptDowelYes)
		Me.Frame1.Controls.Add(optDowelNo)
		Me.Frame1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(36, 334)
		Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(230, 86)
		Me.Frame1.TabIndex = 11
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Doweled Joints"
		Me.OptDowelYes.BackColor = System.Drawing.SystemColors.Control
		Me.OptDowelYes.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptDowelYes.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptDowelYes.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptDowelYes.Location = New System.Drawing.Point(24, 36)
		Me.OptDowelYes.Margin = New System.Windows.Forms.Padding(4)
		Me.OptDowelYes.Name = "OptDowelYes"
		Me.OptDowelYes.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptDowelYes.Size = New System.Drawing.Size(74, 28)
		Me.OptDowelYes.TabIndex = 13
		Me.OptDowelYes.Text = "Yes"
		Me.OptDowelYes.UseVisualStyleBackColor = False
		Me.optDowelNo.BackColor = System.Drawing.SystemColors.Control
		Me.optDowelNo.Checked = True
		Me.optDowelNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.optDowelNo.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.optDowelNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.optDowelNo.Location = New System.Drawing.Point(120, 36)
		Me.optDowelNo.Margin = New System.Windows.Forms.Padding(4)
		Me.optDowelNo.Name = "optDowelNo"
		Me.optDowelNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.optDowelNo.Size = New System.Drawing.Size(74, 30)
		Me.optDowelNo.TabIndex = 12
		Me.optDowelNo.TabStop = True
		Me.optDowelNo.Text = "No"
		Me.optDowelNo.UseVisualStyleBackColor = False
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Option2)
		Me.Frame3.Controls.Add(Option1)
		Me.Frame3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(36, 238)
		Me.Frame3.Margin = New System.Windows.Forms.Padding(4)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(230, 86)
		Me.Frame3.TabIndex = 8
		Me.Frame3.TabStop = False
		Me.Frame3.Text = "Concrete Shoulder"
		Me.Option2.BackColor = System.Drawing.SystemColors.Control
		Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option2.Location = New System.Drawing.Point(120, 36)
		Me.Option2.Margin = New System.Windows.Forms.Padding(4)
		Me.Option2.Name = "Option2"
		Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option2.Size = New System.Drawing.Size(74, 30)
		Me.Option2.TabIndex = 10
		Me.Option2.Text = "No"
		Me.Option2.UseVisualStyleBackColor = False
		Me.Option1.BackColor = System.Drawing.SystemColors.Control
		Me.Option1.Checked = True
		Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Option1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Option1.Location = New System.Drawing.Point(24, 36)
		Me.Option1.Margin = New System.Windows.Forms.Padding(4)
		Me.Option1.Name = "Option1"
		Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Option1.Size = New System.Drawing.Size(74, 28)
		Me.Option1.TabIndex = 9
		Me.Option1.TabStop = True
		Me.Option1.Text = "Yes"
		Me.Option1.UseVisualStyleBackColor = False
		Me.h1_V.AcceptsReturn = True
		Me.h1_V.BackColor = System.Drawing.SystemColors.Window
		Me.h1_V.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.h1_V.ForeColor = System.Drawing.SystemColors.WindowText
		Me.h1_V.Location = New System.Drawing.Point(412, 16)
		Me.h1_V.Margin = New System.Windows.Forms.Padding(4)
		Me.h1_V.MaxLength = 0
		Me.h1_V.Name = "h1_V"
		Me.h1_V.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.h1_V.Size = New System.Drawing.Size(96, 29)
		Me.h1_V.TabIndex = 6
		Me.h1_V.Text = "6.0"
		Me.h1_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.Cancel.BackColor = System.Drawing.SystemColors.Control
		Me.Cancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.Cancel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Cancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Cancel.Location = New System.Drawing.Point(396, 358)
		Me.Cancel.Margin = New System.Windows.Forms.Padding(4)
		Me.Cancel.Name = "Cancel"
		Me.Cancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Cancel.Size = New System.Drawing.Size(110, 50)
		Me.Cancel.TabIndex = 5
		Me.Cancel.Text = "Cancel"
		Me.Cancel.UseVisualStyleBackColor = False
		Me.OK.BackColor = System.Drawing.SystemColors.Control
		Me.OK.Cursor = System.Windows.Forms.Cursors.Default
		Me.OK.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OK.Location = New System.Drawing.Point(396, 298)
		Me.OK.Margin = New System.Windows.Forms.Padding(4)
		Me.OK.Name = "OK"
		Me.OK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OK.Size = New System.Drawing.Size(110, 50)
		Me.OK.TabIndex = 4
		Me.OK.Text = "&OK"
		Me.OK.UseVisualStyleBackColor = False
		Me.Sc_V.AcceptsReturn = True
		Me.Sc_V.BackColor = System.Drawing.SystemColors.Window
		Me.Sc_V.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Sc_V.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Sc_V.Location = New System.Drawing.Point(412, 118)
		Me.Sc_V.Margin = New System.Windows.Forms.Padding(4)
		Me.Sc_V.MaxLength = 0
		Me.Sc_V.Name = "Sc_V"
		Me.Sc_V.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Sc_V.Size = New System.Drawing.Size(96, 29)
		Me.Sc_V.TabIndex = 2
		Me.Sc_V.Text = "400"
		Me.Sc_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.k1_V.AcceptsReturn = True
		Me.k1_V.BackColor = System.Drawing.SystemColors.Window
		Me.k1_V.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.k1_V.ForeColor = System.Drawing.SystemColors.WindowText
		Me.k1_V.Location = New System.Drawing.Point(412, 69)
		Me.k1_V.Margin = New System.Windows.Forms.Padding(4)
		Me.k1_V.MaxLength = 0
		Me.k1_V.Name = "k1_V"
		Me.k1_V.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.k1_V.Size = New System.Drawing.Size(96, 29)
		Me.k1_V.TabIndex = 0
		Me.k1_V.Text = "161"
		Me.k1_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.h1.BackColor = System.Drawing.SystemColors.Control
		Me.h1.Cursor = System.Windows.Forms.Cursors.Default
		Me.h1.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.h1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.h1.Location = New System.Drawing.Point(24, 24)
		Me.h1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.h1.Name = "h1"
		Me.h1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.h1.Size = New System.Drawing.Size(362, 38)
		Me.h1.TabIndex = 7
		Me.h1.Text = "Trial Thickness, h (in)"
		Me.Sc.BackColor = System.Drawing.SystemColors.Control
		Me.Sc.Cursor = System.Windows.Forms.Cursors.Default
		Me.Sc.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Sc.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Sc.Location = New System.Drawing.Point(24, 120)
		Me.Sc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Sc.Name = "Sc"
		Me.Sc.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Sc.Size = New System.Drawing.Size(362, 38)
		Me.Sc.TabIndex = 3
		Me.Sc.Text = "Modulus of Rupture, MR (psi)"
		Me.k1.BackColor = System.Drawing.SystemColors.Control
		Me.k1.Cursor = System.Windows.Forms.Cursors.Default
		Me.k1.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.k1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.k1.Location = New System.Drawing.Point(18, 72)
		Me.k1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.k1.Name = "k1"
		Me.k1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.k1.Size = New System.Drawing.Size(386, 38)
		Me.k1.TabIndex = 1
		Me.k1.Text = "Composite Modulus of Support,  k (psi/in)"
		Me.E1_V.AcceptsReturn = True
		Me.E1_V.BackColor = System.Drawing.SystemColors.Window
		Me.E1_V.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.E1_V.ForeColor = System.Drawing.SystemColors.WindowText
		Me.E1_V.Location = New System.Drawing.Point(412, 171)
		Me.E1_V.Margin = New System.Windows.Forms.Padding(4)
		Me.E1_V.MaxLength = 0
		Me.E1_V.Name = "E1_V"
		Me.E1_V.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.E1_V.Size = New System.Drawing.Size(96, 29)
		Me.E1_V.TabIndex = 12
		Me.E1_V.Text = "2700000"
		Me.E1_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		Me.E1.BackColor = System.Drawing.SystemColors.Control
		Me.E1.Cursor = System.Windows.Forms.Cursors.Default
		Me.E1.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.E1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.E1.Location = New System.Drawing.Point(24, 173)
		Me.E1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.E1.Name = "E1"
		Me.E1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.E1.Size = New System.Drawing.Size(362, 38)
		Me.E1.TabIndex = 13
		Me.E1.Text = "Modulus of Elasticity, E (psi)"
		Me.AcceptButton = Me.OK
		Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.Cancel
		Me.ClientSize = New System.Drawing.Size(535, 455)
		Me.ControlBox = False
		Me.Controls.Add(E1_V)
		Me.Controls.Add(E1)
		Me.Controls.Add(Frame1)
		Me.Controls.Add(Frame3)
		Me.Controls.Add(h1_V)
		Me.Controls.Add(Cancel)
		Me.Controls.Add(OK)
		Me.Controls.Add(Sc_V)
		Me.Controls.Add(k1_V)
		Me.Controls.Add(h1)
		Me.Controls.Add(Sc)
		Me.Controls.Add(k1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Location = New System.Drawing.Point(127, 158)
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmTormetoSlab"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Pavement Data"
		Me.Frame1.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()
	End Sub
	Public WithEvents E1_V As System.Windows.Forms.TextBox
	Public WithEvents E1 As System.Windows.Forms.Label
#End Region 
End Class
