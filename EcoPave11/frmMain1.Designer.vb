Partial Class frmMain1
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuHydrologicalDesign As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveReport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPrintReport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDefaultOptions As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPavementData As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTrafficData As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAxleLoadCategory As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLight As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMedium As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHeavy As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVeryHeavy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem29 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInputAxles As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStructuralDesign As System.Windows.Forms.MenuItem
    Friend WithEvents mnuComputeSlabThickness As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem43 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMetricOption As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEnglishOption As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents mnuComputeReservoirThickness As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFatigueAnalysis As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHydroDesignInputs As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpenFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSaveAs As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents txtReports As System.Windows.Forms.RichTextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.txtReports = New System.Windows.Forms.RichTextBox
        Me.mnuHydrologicalDesign = New System.Windows.Forms.MenuItem
        Me.mnuHydroDesignInputs = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuComputeReservoirThickness = New System.Windows.Forms.MenuItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuDefaultOptions = New System.Windows.Forms.MenuItem
        Me.mnuMetricOption = New System.Windows.Forms.MenuItem
        Me.mnuEnglishOption = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuOpenFile = New System.Windows.Forms.MenuItem
        Me.MenuItem43 = New System.Windows.Forms.MenuItem
        Me.mnuSaveFile = New System.Windows.Forms.MenuItem
        Me.mnuSaveAs = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.mnuSaveReport = New System.Windows.Forms.MenuItem
        Me.mnuPrintReport = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuEdit = New System.Windows.Forms.MenuItem
        Me.mnuPavementData = New System.Windows.Forms.MenuItem
        Me.mnuTrafficData = New System.Windows.Forms.MenuItem
        Me.mnuAxleLoadCategory = New System.Windows.Forms.MenuItem
        Me.mnuLight = New System.Windows.Forms.MenuItem
        Me.mnuMedium = New System.Windows.Forms.MenuItem
        Me.mnuHeavy = New System.Windows.Forms.MenuItem
        Me.mnuVeryHeavy = New System.Windows.Forms.MenuItem
        Me.MenuItem29 = New System.Windows.Forms.MenuItem
        Me.mnuInputAxles = New System.Windows.Forms.MenuItem
        Me.mnuStructuralDesign = New System.Windows.Forms.MenuItem
        Me.mnuFatigueAnalysis = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuComputeSlabThickness = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.SuspendLayout()
        '
        'txtReports
        '
        Me.txtReports.AutoSize = True
        Me.txtReports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReports.Font = New System.Drawing.Font("新細明體", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtReports.Location = New System.Drawing.Point(0, 0)
        Me.txtReports.Name = "txtReports"
        Me.txtReports.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtReports.Size = New System.Drawing.Size(662, 310)
        Me.txtReports.TabIndex = 0
        Me.txtReports.Text = ""
        '
        'mnuHydrologicalDesign
        '
        Me.mnuHydrologicalDesign.Index = 3
        Me.mnuHydrologicalDesign.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHydroDesignInputs, Me.MenuItem2, Me.mnuComputeReservoirThickness})
        Me.mnuHydrologicalDesign.Text = "&Hydrological Design"
        '
        'mnuHydroDesignInputs
        '
        Me.mnuHydroDesignInputs.Index = 0
        Me.mnuHydroDesignInputs.Text = "&Hydrological Design Inputs..."
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.Text = "-"
        '
        'mnuComputeReservoirThickness
        '
        Me.mnuComputeReservoirThickness.Index = 2
        Me.mnuComputeReservoirThickness.Text = "&Compute Reservoir Layer Thickness"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuEdit, Me.mnuStructuralDesign, Me.mnuHydrologicalDesign, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDefaultOptions, Me.MenuItem6, Me.mnuOpenFile, Me.MenuItem43, Me.mnuSaveFile, Me.mnuSaveAs, Me.MenuItem18, Me.mnuSaveReport, Me.mnuPrintReport, Me.MenuItem16, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuDefaultOptions
        '
        Me.mnuDefaultOptions.Index = 0
        Me.mnuDefaultOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMetricOption, Me.mnuEnglishOption})
        Me.mnuDefaultOptions.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuDefaultOptions.Text = "Default &Options"
        '
        'mnuMetricOption
        '
        Me.mnuMetricOption.Index = 0
        Me.mnuMetricOption.Text = "&Metric System"
        '
        'mnuEnglishOption
        '
        Me.mnuEnglishOption.Checked = True
        Me.mnuEnglishOption.DefaultItem = True
        Me.mnuEnglishOption.Enabled = False
        Me.mnuEnglishOption.Index = 1
        Me.mnuEnglishOption.Text = "&English System"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Text = "-"
        '
        'mnuOpenFile
        '
        Me.mnuOpenFile.Index = 2
        Me.mnuOpenFile.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.mnuOpenFile.Text = "Read &Data From File..."
        '
        'MenuItem43
        '
        Me.MenuItem43.Index = 3
        Me.MenuItem43.Text = "-"
        '
        'mnuSaveFile
        '
        Me.mnuSaveFile.Index = 4
        Me.mnuSaveFile.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuSaveFile.Text = "&Save Input Data..."
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Index = 5
        Me.mnuSaveAs.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Me.mnuSaveAs.Text = "Save File &As..."
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 6
        Me.MenuItem18.Text = "-"
        '
        'mnuSaveReport
        '
        Me.mnuSaveReport.Index = 7
        Me.mnuSaveReport.Shortcut = System.Windows.Forms.Shortcut.CtrlR
        Me.mnuSaveReport.Text = "Save &Report..."
        '
        'mnuPrintReport
        '
        Me.mnuPrintReport.Index = 8
        Me.mnuPrintReport.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.mnuPrintReport.Text = "&Print Report..."
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 9
        Me.MenuItem16.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 10
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Me.mnuExit.Text = "&Exit"
        '
        'mnuEdit
        '
        Me.mnuEdit.Index = 1
        Me.mnuEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPavementData, Me.mnuTrafficData, Me.mnuAxleLoadCategory})
        Me.mnuEdit.Text = "&Edit "
        '
        'mnuPavementData
        '
        Me.mnuPavementData.Index = 0
        Me.mnuPavementData.Text = "&Pavement Data..."
        '
        'mnuTrafficData
        '
        Me.mnuTrafficData.Index = 1
        Me.mnuTrafficData.Text = "&Traffic Data..."
        '
        'mnuAxleLoadCategory
        '
        Me.mnuAxleLoadCategory.Index = 2
        Me.mnuAxleLoadCategory.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLight, Me.mnuMedium, Me.mnuHeavy, Me.mnuVeryHeavy, Me.MenuItem29, Me.mnuInputAxles})
        Me.mnuAxleLoadCategory.Text = "&Axle Load Category..."
        '
        'mnuLight
        '
        Me.mnuLight.Index = 0
        Me.mnuLight.Text = "&Residential/Parking Lot"
        '
        'mnuMedium
        '
        Me.mnuMedium.Index = 1
        Me.mnuMedium.Text = "&Collector"
        '
        'mnuHeavy
        '
        Me.mnuHeavy.Index = 2
        Me.mnuHeavy.Text = "&Shoulder for Minor Arterial"
        '
        'mnuVeryHeavy
        '
        Me.mnuVeryHeavy.Index = 3
        Me.mnuVeryHeavy.Text = "&Shoulder for Major Arterial"
        '
        'MenuItem29
        '
        Me.MenuItem29.Index = 4
        Me.MenuItem29.Text = "-"
        '
        'mnuInputAxles
        '
        Me.mnuInputAxles.Index = 5
        Me.mnuInputAxles.Text = "&Input Axles"
        '
        'mnuStructuralDesign
        '
        Me.mnuStructuralDesign.Index = 2
        Me.mnuStructuralDesign.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFatigueAnalysis, Me.MenuItem1, Me.mnuComputeSlabThickness})
        Me.mnuStructuralDesign.Text = "&Structural Design"
        '
        'mnuFatigueAnalysis
        '
        Me.mnuFatigueAnalysis.Index = 0
        Me.mnuFatigueAnalysis.Text = "Fatigue Analysis"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.Text = "-"
        '
        'mnuComputeSlabThickness
        '
        Me.mnuComputeSlabThickness.Index = 2
        Me.mnuComputeSlabThickness.Text = "&Compute Required Slab Thickness"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 4
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "&About"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'frmMain1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 22)
        Me.ClientSize = New System.Drawing.Size(662, 310)
        Me.Controls.Add(Me.txtReports)
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain1"
        Me.Text = "EcoPave Program (Ver 1.2)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
