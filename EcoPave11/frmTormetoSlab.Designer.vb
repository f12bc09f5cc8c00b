<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmTormetoSlab
    Inherits System.Windows.Forms.Form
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
    Public WithEvents OptDowelYes As System.Windows.Forms.RadioButton
    Public WithEvents optDowelNo As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents Option2 As System.Windows.Forms.RadioButton
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents ThicknessBox As System.Windows.Forms.TextBox
    Public WithEvents Cancel As System.Windows.Forms.Button
    Public WithEvents OkBtn As System.Windows.Forms.Button
    Public WithEvents RuptureBox As System.Windows.Forms.TextBox
    Public WithEvents SupportBox As System.Windows.Forms.TextBox
    Public WithEvents ThicknessLabel As System.Windows.Forms.Label
    Public WithEvents RuptureLabel As System.Windows.Forms.Label
    Public WithEvents SupportLabel As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.OptDowelYes = New System.Windows.Forms.RadioButton()
        Me.optDowelNo = New System.Windows.Forms.RadioButton()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me.ThicknessBox = New System.Windows.Forms.TextBox()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.OkBtn = New System.Windows.Forms.Button()
        Me.RuptureBox = New System.Windows.Forms.TextBox()
        Me.SupportBox = New System.Windows.Forms.TextBox()
        Me.ThicknessLabel = New System.Windows.Forms.Label()
        Me.RuptureLabel = New System.Windows.Forms.Label()
        Me.SupportLabel = New System.Windows.Forms.Label()
        Me.ElasticityBox = New System.Windows.Forms.TextBox()
        Me.ElasticityLabel = New System.Windows.Forms.Label()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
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
        '
        'OptDowelYes
        '
        Me.OptDowelYes.BackColor = System.Drawing.SystemColors.Control
        Me.OptDowelYes.Checked = True
        Me.OptDowelYes.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptDowelYes.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptDowelYes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptDowelYes.Location = New System.Drawing.Point(24, 36)
        Me.OptDowelYes.Margin = New System.Windows.Forms.Padding(4)
        Me.OptDowelYes.Name = "OptDowelYes"
        Me.OptDowelYes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptDowelYes.Size = New System.Drawing.Size(74, 28)
        Me.OptDowelYes.TabIndex = 13
        Me.OptDowelYes.TabStop = True
        Me.OptDowelYes.Text = "Yes"
        Me.OptDowelYes.UseVisualStyleBackColor = False
        '
        'optDowelNo
        '
        Me.optDowelNo.BackColor = System.Drawing.SystemColors.Control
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
        '
        'Frame3
        '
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
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Checked = True
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(120, 36)
        Me.Option2.Margin = New System.Windows.Forms.Padding(4)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(74, 30)
        Me.Option2.TabIndex = 10
        Me.Option2.TabStop = True
        Me.Option2.Text = "No"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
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
        '
        'ThicknessBox
        '
        Me.ThicknessBox.AcceptsReturn = True
        Me.ThicknessBox.BackColor = System.Drawing.SystemColors.Window
        Me.ThicknessBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ThicknessBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ThicknessBox.Location = New System.Drawing.Point(412, 16)
        Me.ThicknessBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ThicknessBox.MaxLength = 0
        Me.ThicknessBox.Name = "ThicknessBox"
        Me.ThicknessBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThicknessBox.Size = New System.Drawing.Size(96, 29)
        Me.ThicknessBox.TabIndex = 6
        Me.ThicknessBox.Text = "9.5"
        Me.ThicknessBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Cancel
        '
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
        '
        'OkBtn
        '
        Me.OkBtn.BackColor = System.Drawing.SystemColors.Control
        Me.OkBtn.Cursor = System.Windows.Forms.Cursors.Default
        Me.OkBtn.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OkBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OkBtn.Location = New System.Drawing.Point(396, 298)
        Me.OkBtn.Margin = New System.Windows.Forms.Padding(4)
        Me.OkBtn.Name = "OkBtn"
        Me.OkBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OkBtn.Size = New System.Drawing.Size(110, 50)
        Me.OkBtn.TabIndex = 4
        Me.OkBtn.Text = "&OK"
        Me.OkBtn.UseVisualStyleBackColor = False
        '
        'RuptureBox
        '
        Me.RuptureBox.AcceptsReturn = True
        Me.RuptureBox.BackColor = System.Drawing.SystemColors.Window
        Me.RuptureBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RuptureBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RuptureBox.Location = New System.Drawing.Point(412, 118)
        Me.RuptureBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RuptureBox.MaxLength = 0
        Me.RuptureBox.Name = "RuptureBox"
        Me.RuptureBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RuptureBox.Size = New System.Drawing.Size(96, 29)
        Me.RuptureBox.TabIndex = 2
        Me.RuptureBox.Text = "650"
        Me.RuptureBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SupportBox
        '
        Me.SupportBox.AcceptsReturn = True
        Me.SupportBox.BackColor = System.Drawing.SystemColors.Window
        Me.SupportBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SupportBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SupportBox.Location = New System.Drawing.Point(412, 69)
        Me.SupportBox.Margin = New System.Windows.Forms.Padding(4)
        Me.SupportBox.MaxLength = 0
        Me.SupportBox.Name = "SupportBox"
        Me.SupportBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SupportBox.Size = New System.Drawing.Size(96, 29)
        Me.SupportBox.TabIndex = 0
        Me.SupportBox.Text = "130"
        Me.SupportBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ThicknessLabel
        '
        Me.ThicknessLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ThicknessLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ThicknessLabel.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThicknessLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ThicknessLabel.Location = New System.Drawing.Point(24, 24)
        Me.ThicknessLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ThicknessLabel.Name = "ThicknessLabel"
        Me.ThicknessLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ThicknessLabel.Size = New System.Drawing.Size(362, 38)
        Me.ThicknessLabel.TabIndex = 7
        Me.ThicknessLabel.Text = "Trial Thickness, h (in)"
        '
        'RuptureLabel
        '
        Me.RuptureLabel.BackColor = System.Drawing.SystemColors.Control
        Me.RuptureLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.RuptureLabel.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RuptureLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RuptureLabel.Location = New System.Drawing.Point(24, 120)
        Me.RuptureLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.RuptureLabel.Name = "RuptureLabel"
        Me.RuptureLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RuptureLabel.Size = New System.Drawing.Size(362, 38)
        Me.RuptureLabel.TabIndex = 3
        Me.RuptureLabel.Text = "Modulus of Rupture, Sc (psi)"
        '
        'SupportLabel
        '
        Me.SupportLabel.BackColor = System.Drawing.SystemColors.Control
        Me.SupportLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.SupportLabel.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SupportLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SupportLabel.Location = New System.Drawing.Point(18, 72)
        Me.SupportLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SupportLabel.Name = "SupportLabel"
        Me.SupportLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SupportLabel.Size = New System.Drawing.Size(386, 38)
        Me.SupportLabel.TabIndex = 1
        Me.SupportLabel.Text = "Composite Modulus of Support,  k (psi/in)"
        '
        'ElasticityBox
        '
        Me.ElasticityBox.AcceptsReturn = True
        Me.ElasticityBox.BackColor = System.Drawing.SystemColors.Window
        Me.ElasticityBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.ElasticityBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ElasticityBox.Location = New System.Drawing.Point(412, 171)
        Me.ElasticityBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ElasticityBox.MaxLength = 0
        Me.ElasticityBox.Name = "ElasticityBox"
        Me.ElasticityBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElasticityBox.Size = New System.Drawing.Size(96, 29)
        Me.ElasticityBox.TabIndex = 12
        Me.ElasticityBox.Text = "4000000"
        Me.ElasticityBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ElasticityLabel
        '
        Me.ElasticityLabel.BackColor = System.Drawing.SystemColors.Control
        Me.ElasticityLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.ElasticityLabel.Font = New System.Drawing.Font("Times New Roman", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElasticityLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ElasticityLabel.Location = New System.Drawing.Point(24, 173)
        Me.ElasticityLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.ElasticityLabel.Name = "ElasticityLabel"
        Me.ElasticityLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ElasticityLabel.Size = New System.Drawing.Size(362, 38)
        Me.ElasticityLabel.TabIndex = 13
        Me.ElasticityLabel.Text = "Modulus of Elasticity, E1 (psi)"
        '
        'frmTormetoSlab
        '
        Me.AcceptButton = Me.OkBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(535, 455)
        Me.ControlBox = False
        Me.Controls.Add(ElasticityBox)
        Me.Controls.Add(ElasticityLabel)
        Me.Controls.Add(Frame1)
        Me.Controls.Add(Frame3)
        Me.Controls.Add(ThicknessBox)
        Me.Controls.Add(Cancel)
        Me.Controls.Add(OkBtn)
        Me.Controls.Add(RuptureBox)
        Me.Controls.Add(SupportBox)
        Me.Controls.Add(ThicknessLabel)
        Me.Controls.Add(RuptureLabel)
        Me.Controls.Add(SupportLabel)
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
    Public WithEvents ElasticityBox As System.Windows.Forms.TextBox
    Public WithEvents ElasticityLabel As System.Windows.Forms.Label
#End Region
End Class
