<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHydro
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
        Me.components = New System.ComponentModel.Container
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.GammaS_V = New System.Windows.Forms.TextBox
        Me.GammaS = New System.Windows.Forms.Label
        Me.Permb_V = New System.Windows.Forms.TextBox
        Me.Permb = New System.Windows.Forms.Label
        Me.DetTime_V = New System.Windows.Forms.TextBox
        Me.DetTime = New System.Windows.Forms.Label
        Me.Precip_V = New System.Windows.Forms.TextBox
        Me.Precip = New System.Windows.Forms.Label
        Me.Ab_V = New System.Windows.Forms.TextBox
        Me.Ab = New System.Windows.Forms.Label
        Me.Ap_V = New System.Windows.Forms.TextBox
        Me.Ap = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(358, 374)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(112, 34)
        Me.Cancel.TabIndex = 27
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(142, 374)
        Me.OK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(112, 34)
        Me.OK.TabIndex = 26
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'GammaS_V
        '
        Me.GammaS_V.Location = New System.Drawing.Point(358, 316)
        Me.GammaS_V.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GammaS_V.Name = "GammaS_V"
        Me.GammaS_V.Size = New System.Drawing.Size(122, 29)
        Me.GammaS_V.TabIndex = 25
        Me.GammaS_V.Text = "40"
        Me.GammaS_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GammaS
        '
        Me.GammaS.AutoSize = True
        Me.GammaS.Location = New System.Drawing.Point(34, 327)
        Me.GammaS.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.GammaS.Name = "GammaS"
        Me.GammaS.Size = New System.Drawing.Size(284, 18)
        Me.GammaS.TabIndex = 24
        Me.GammaS.Text = "Void Ratio of the Subbase/Reservoir, %"
        '
        'Permb_V
        '
        Me.Permb_V.Location = New System.Drawing.Point(358, 270)
        Me.Permb_V.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Permb_V.Name = "Permb_V"
        Me.Permb_V.Size = New System.Drawing.Size(122, 29)
        Me.Permb_V.TabIndex = 23
        Me.Permb_V.Text = "0.5"
        Me.Permb_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Permb
        '
        Me.Permb.AutoSize = True
        Me.Permb.Location = New System.Drawing.Point(34, 285)
        Me.Permb.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Permb.Name = "Permb"
        Me.Permb.Size = New System.Drawing.Size(309, 18)
        Me.Permb.TabIndex = 22
        Me.Permb.Text = "Permeability/Infiltration Rate of Soil, in./hr"
        '
        'DetTime_V
        '
        Me.DetTime_V.Location = New System.Drawing.Point(358, 214)
        Me.DetTime_V.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DetTime_V.Name = "DetTime_V"
        Me.DetTime_V.Size = New System.Drawing.Size(122, 29)
        Me.DetTime_V.TabIndex = 21
        Me.DetTime_V.Text = "24"
        Me.DetTime_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DetTime
        '
        Me.DetTime.Location = New System.Drawing.Point(34, 214)
        Me.DetTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.DetTime.Name = "DetTime"
        Me.DetTime.Size = New System.Drawing.Size(276, 51)
        Me.DetTime.TabIndex = 20
        Me.DetTime.Text = "Detention Time of Water in Pervious Section (typically 24 hrs or less), hrs"
        '
        'Precip_V
        '
        Me.Precip_V.Location = New System.Drawing.Point(358, 158)
        Me.Precip_V.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Precip_V.Name = "Precip_V"
        Me.Precip_V.Size = New System.Drawing.Size(122, 29)
        Me.Precip_V.TabIndex = 19
        Me.Precip_V.Text = "1"
        Me.Precip_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Precip
        '
        Me.Precip.AutoSize = True
        Me.Precip.Location = New System.Drawing.Point(34, 172)
        Me.Precip.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Precip.Name = "Precip"
        Me.Precip.Size = New System.Drawing.Size(221, 18)
        Me.Precip.TabIndex = 18
        Me.Precip.Text = "Design Storm Precipitation, in."
        '
        'Ab_V
        '
        Me.Ab_V.Location = New System.Drawing.Point(358, 102)
        Me.Ab_V.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Ab_V.Name = "Ab_V"
        Me.Ab_V.Size = New System.Drawing.Size(122, 29)
        Me.Ab_V.TabIndex = 17
        Me.Ab_V.Text = "32000"
        Me.Ab_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ab
        '
        Me.Ab.AutoSize = True
        Me.Ab.Location = New System.Drawing.Point(34, 117)
        Me.Ab.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Ab.Name = "Ab"
        Me.Ab.Size = New System.Drawing.Size(275, 18)
        Me.Ab.TabIndex = 16
        Me.Ab.Text = "Non-Pervious Area to be Drained, ft^2"
        '
        'Ap_V
        '
        Me.Ap_V.Location = New System.Drawing.Point(358, 57)
        Me.Ap_V.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Ap_V.Name = "Ap_V"
        Me.Ap_V.Size = New System.Drawing.Size(122, 29)
        Me.Ap_V.TabIndex = 15
        Me.Ap_V.Text = "16000"
        Me.Ap_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Ap
        '
        Me.Ap.AutoSize = True
        Me.Ap.Location = New System.Drawing.Point(34, 72)
        Me.Ap.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Ap.Name = "Ap"
        Me.Ap.Size = New System.Drawing.Size(209, 18)
        Me.Ap.TabIndex = 14
        Me.Ap.Text = "Pervious Concrete Area, ft^2"
        '
        'frmHydro
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(506, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.GammaS_V)
        Me.Controls.Add(Me.GammaS)
        Me.Controls.Add(Me.Permb_V)
        Me.Controls.Add(Me.Permb)
        Me.Controls.Add(Me.DetTime_V)
        Me.Controls.Add(Me.DetTime)
        Me.Controls.Add(Me.Precip_V)
        Me.Controls.Add(Me.Precip)
        Me.Controls.Add(Me.Ab_V)
        Me.Controls.Add(Me.Ab)
        Me.Controls.Add(Me.Ap_V)
        Me.Controls.Add(Me.Ap)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frmHydro"
        Me.Text = "Hydrological Design Inputs"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents GammaS_V As System.Windows.Forms.TextBox
    Friend WithEvents GammaS As System.Windows.Forms.Label
    Friend WithEvents Permb_V As System.Windows.Forms.TextBox
    Friend WithEvents Permb As System.Windows.Forms.Label
    Friend WithEvents DetTime_V As System.Windows.Forms.TextBox
    Friend WithEvents DetTime As System.Windows.Forms.Label
    Friend WithEvents Precip_V As System.Windows.Forms.TextBox
    Friend WithEvents Precip As System.Windows.Forms.Label
    Friend WithEvents Ab_V As System.Windows.Forms.TextBox
    Friend WithEvents Ab As System.Windows.Forms.Label
    Friend WithEvents Ap_V As System.Windows.Forms.TextBox
    Friend WithEvents Ap As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
