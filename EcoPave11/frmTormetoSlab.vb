' Collects slab inputs (trial thickness, subgrade modulus, modulus of rupture) plus tie and dowel
' choices, with labels and defaults in imperial or metric units according to the main form's
' metric menu. Each showing snapshots the inputs into the temp fields, and Cancel restores them.
' OK passes each text through tormeto_mdl.Input_var_chk with bounds for the chosen units, then
' either keeps the values and hides or restores the text snapshot.
#Region "Imports and Option Declarations"
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
#End Region
Friend Class frmTormetoSlab
#Region "Declarations"

    'IMPORT VARIABLES
    Dim temp_k1 As String
    ''' <summary>
    ''' Text snapshot from the last showing or accepted OK.
    ''' </summary>
    Dim temp_h1 As String
    Dim temp_sc As String

    ''' <summary>
    ''' Radio snapshot, kept as a pair per group so restoring returns each group to a single choice.
    ''' </summary>
    Dim temp_tied1 As Boolean
    Dim temp_tied2 As Boolean
    Dim temp_doweled1 As Boolean
    Dim temp_doweled2 As Boolean

#End Region
#Region "Sub and Function Procedures"
    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        ' Hiding before restoring leaves the snapshot intact, because the VisibleChanged handler
        ' returns early when the form becomes hidden.
        Me.Hide()
        ThicknessBox.Text = temp_h1
        SupportBox.Text = temp_k1
        RuptureBox.Text = temp_sc
        Option1.Checked = temp_tied1
        Option2.Checked = temp_tied2
        OptDowelYes.Checked = temp_doweled1
        optDowelNo.Checked = temp_doweled2
    End Sub

	''' <summary>
	''' Each showing snapshots the inputs that Cancel and a rejected OK restore.
	''' </summary>
	Private Sub frmTormetoSlab_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
		If Not Me.Visible Then Exit Sub
		temp_h1 = ThicknessBox.Text
		temp_k1 = SupportBox.Text
		temp_sc = RuptureBox.Text
		temp_tied1 = Option1.Checked
		temp_tied2 = Option2.Checked
		temp_doweled1 = OptDowelYes.Checked
		temp_doweled2 = optDowelNo.Checked
	End Sub
	Private Sub Form_Initialize_Renamed()
		If Not frmMain1.mnuMetricOption.Checked Then
			ThicknessLabel.Text = "Trial Thickness, h (in)"
			SupportLabel.Text = "Subgrade Modulus, k (psi/in)"
			RuptureLabel.Text = "Modulus of Rupture, Sc (psi)"
			ThicknessBox.Text = CStr(9.5)
			SupportBox.Text = CStr(130)
			RuptureBox.Text = CStr(650)
		Else
			ThicknessLabel.Text = "Trial Thickness, h (cm)"
			SupportLabel.Text = "Subgrade Modulus, k (kPa/mm)"
			RuptureLabel.Text = "Modulus of Rupture, Sc (kPa)"
			' Metric defaults are the imperial ones converted, e.g. 9.5 in × 2.54 = 24.13 cm.
			ThicknessBox.Text = VB6.Format(24.13, "0.0")
			SupportBox.Text = VB6.Format(35.23, "0.0")
			RuptureBox.Text = VB6.Format(4478.5, "0")
		End If
        Option1.Checked = False
        Option2.Checked = True
        OptDowelYes.Checked = True
        optDowelNo.Checked = False

        ' Disabling both unit menus locks in the units these labels and defaults were set for.
        frmMain1.mnuMetricOption.Enabled = False
        frmMain1.mnuEnglishOption.Enabled = False

    End Sub

    Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OkBtn.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        If Not frmMain1.mnuMetricOption.Checked Then
            ThicknessBox.Text = tormeto_mdl.Input_var_chk(ThicknessBox.Text, "h1", 4, 20)
            SupportBox.Text = tormeto_mdl.Input_var_chk(SupportBox.Text, "k", 20, 1000)
            RuptureBox.Text = tormeto_mdl.Input_var_chk(RuptureBox.Text, "Sc", 400, 2000)
        Else
            ' Metric bounds are the imperial ones scaled: 4 and 20 in × 2.54 give 10.16 and 50.8
            ' cm, and 400 psi × 6.89 gives 2756 kPa.
            ThicknessBox.Text = tormeto_mdl.Input_var_chk(ThicknessBox.Text, "h1", 10.16, 50.8)
            SupportBox.Text = tormeto_mdl.Input_var_chk(SupportBox.Text, "k", 5.42, 271)
            RuptureBox.Text = tormeto_mdl.Input_var_chk(RuptureBox.Text, "Sc", 2756, 13780)
        End If

        ' Or evaluates every test; Val returns 0 on non-numeric text, so the combined check does
        ' not throw. One bad box rejects all three.
        If Not IsNumeric(ThicknessBox.Text) Or Not IsNumeric(SupportBox.Text) _
            Or Not IsNumeric(RuptureBox.Text) Or Val(ThicknessBox.Text) < 0 _
            Or Val(SupportBox.Text) < 0 Or Val(RuptureBox.Text) < 0 Then
            ' On rejection the form stays shown, and all three boxes revert, discarding even valid
            ' edits.
            Me.Show()
            ThicknessBox.Text = temp_h1
            SupportBox.Text = temp_k1
            RuptureBox.Text = temp_sc
        Else
            temp_h1 = ThicknessBox.Text
            temp_k1 = SupportBox.Text
            temp_sc = RuptureBox.Text
            Me.Hide()
        End If

        ' Radio choices are saved in both branches, so a rejected OK still keeps them.
        temp_tied1 = Option1.Checked
        temp_tied2 = Option2.Checked
        temp_doweled1 = OptDowelYes.Checked
        temp_doweled2 = optDowelNo.Checked

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
#End Region
End Class
