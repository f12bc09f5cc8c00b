<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTormetoTraffic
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
        Me.Cancel = New System.Windows.Forms.Button
        Me.OK = New System.Windows.Forms.Button
        Me.ADT_V = New System.Windows.Forms.TextBox
        Me.ADT = New System.Windows.Forms.Label
        Me.TD_V = New System.Windows.Forms.TextBox
        Me.track = New System.Windows.Forms.Label
        Me.grow_V = New System.Windows.Forms.TextBox
        Me.grow = New System.Windows.Forms.Label
        Me.DD_V = New System.Windows.Forms.TextBox
        Me.DD = New System.Windows.Forms.Label
        Me.LD_V = New System.Windows.Forms.TextBox
        Me.LD = New System.Windows.Forms.Label
        Me.Years_V = New System.Windows.Forms.TextBox
        Me.Years = New System.Windows.Forms.Label
        Me.R1_V = New System.Windows.Forms.TextBox
        Me.R1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(358, 372)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(112, 34)
        Me.Cancel.TabIndex = 8
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(142, 372)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(112, 34)
        Me.OK.TabIndex = 7
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'ADT_V
        '
        Me.ADT_V.Location = New System.Drawing.Point(358, 30)
        Me.ADT_V.Name = "ADT_V"
        Me.ADT_V.Size = New System.Drawing.Size(122, 29)
        Me.ADT_V.TabIndex = 0
        Me.ADT_V.Text = "1000"
        Me.ADT_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ADT
        '
        Me.ADT.AutoSize = True
        Me.ADT.Location = New System.Drawing.Point(34, 35)
        Me.ADT.Name = "ADT"
        Me.ADT.Text = "Average Daily Traffic (ADT)"
        '
        'TD_V
        '
        Me.TD_V.Location = New System.Drawing.Point(358, 76)
        Me.TD_V.Name = "TD_V"
        Me.TD_V.Size = New System.Drawing.Size(122, 29)
        Me.TD_V.TabIndex = 1
        Me.TD_V.Text = "10"
        Me.TD_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'track
        '
        Me.track.AutoSize = True
        Me.track.Location = New System.Drawing.Point(34, 81)
        Me.track.Name = "track"
        Me.track.Text = "Trucks in ADT, %"
        '
        'grow_V
        '
        Me.grow_V.Location = New System.Drawing.Point(358, 122)
        Me.grow_V.Name = "grow_V"
        Me.grow_V.Size = New System.Drawing.Size(122, 29)
        Me.grow_V.TabIndex = 2
        Me.grow_V.Text = "4"
        Me.grow_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grow
        '
        Me.grow.AutoSize = True
        Me.grow.Location = New System.Drawing.Point(34, 127)
        Me.grow.Name = "grow"
        Me.grow.Text = "Annual Growth Rate, %"
        '
        'DD_V
        '
        Me.DD_V.Location = New System.Drawing.Point(358, 168)
        Me.DD_V.Name = "DD_V"
        Me.DD_V.Size = New System.Drawing.Size(122, 29)
        Me.DD_V.TabIndex = 3
        Me.DD_V.Text = "50"
        Me.DD_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'DD
        '
        Me.DD.AutoSize = True
        Me.DD.Location = New System.Drawing.Point(34, 173)
        Me.DD.Name = "DD"
        Me.DD.Text = "Directional Distribution, %"
        '
        'LD_V
        '
        Me.LD_V.Location = New System.Drawing.Point(358, 214)
        Me.LD_V.Name = "LD_V"
        Me.LD_V.Size = New System.Drawing.Size(122, 29)
        Me.LD_V.TabIndex = 4
        Me.LD_V.Text = "100"
        Me.LD_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LD
        '
        Me.LD.AutoSize = True
        Me.LD.Location = New System.Drawing.Point(34, 219)
        Me.LD.Name = "LD"
        Me.LD.Text = "Lane Distribution, %"
        '
        'Years_V
        '
        Me.Years_V.Location = New System.Drawing.Point(358, 260)
        Me.Years_V.Name = "Years_V"
        Me.Years_V.Size = New System.Drawing.Size(122, 29)
        Me.Years_V.TabIndex = 5
        Me.Years_V.Text = "20"
        Me.Years_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Years
        '
        Me.Years.AutoSize = True
        Me.Years.Location = New System.Drawing.Point(34, 265)
        Me.Years.Name = "Years"
        Me.Years.Text = "Design Period, years"
        '
        'R1_V
        '
        Me.R1_V.Location = New System.Drawing.Point(358, 306)
        Me.R1_V.Name = "R1_V"
        Me.R1_V.Size = New System.Drawing.Size(122, 29)
        Me.R1_V.TabIndex = 6
        Me.R1_V.Text = "90"
        Me.R1_V.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'R1
        '
        Me.R1.AutoSize = True
        Me.R1.Location = New System.Drawing.Point(34, 311)
        Me.R1.Name = "R1"
        Me.R1.Text = "Reliability, %"
        '
        'frmTormetoTraffic
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(506, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.ADT_V)
        Me.Controls.Add(Me.ADT)
        Me.Controls.Add(Me.TD_V)
        Me.Controls.Add(Me.track)
        Me.Controls.Add(Me.grow_V)
        Me.Controls.Add(Me.grow)
        Me.Controls.Add(Me.DD_V)
        Me.Controls.Add(Me.DD)
        Me.Controls.Add(Me.LD_V)
        Me.Controls.Add(Me.LD)
        Me.Controls.Add(Me.Years_V)
        Me.Controls.Add(Me.Years)
        Me.Controls.Add(Me.R1_V)
        Me.Controls.Add(Me.R1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTormetoTraffic"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Traffic Data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents ADT_V As System.Windows.Forms.TextBox
    Friend WithEvents ADT As System.Windows.Forms.Label
    Friend WithEvents TD_V As System.Windows.Forms.TextBox
    Friend WithEvents track As System.Windows.Forms.Label
    Friend WithEvents grow_V As System.Windows.Forms.TextBox
    Friend WithEvents grow As System.Windows.Forms.Label
    Friend WithEvents DD_V As System.Windows.Forms.TextBox
    Friend WithEvents DD As System.Windows.Forms.Label
    Friend WithEvents LD_V As System.Windows.Forms.TextBox
    Friend WithEvents LD As System.Windows.Forms.Label
    Friend WithEvents Years_V As System.Windows.Forms.TextBox
    Friend WithEvents Years As System.Windows.Forms.Label
    Friend WithEvents R1_V As System.Windows.Forms.TextBox
    Friend WithEvents R1 As System.Windows.Forms.Label
End Class
