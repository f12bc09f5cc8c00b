' Collects the trial slab inputs (thickness, subgrade modulus, modulus of rupture and modulus of
' elasticity) and the tied and doweled choices, with labels and defaults in English or metric
' units. Form_Initialize_Renamed chooses the units from frmMain1's metric menu check, fills in the
' defaults and disables both unit menu items. Each time the form becomes visible, its inputs are
' copied into the temp_ fields. OK range-checks the values and then either keeps them or restores
' that copy, and Cancel always restores it.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmTormetoSlab
	Inherits System.Windows.Forms.Form
	Dim temp_k1 As String
	Dim temp_h1 As String
	Dim temp_sc As String
	Dim temp_E1 As String	' modulus of elasticity
	Dim temp_tied1 As Boolean
	Dim temp_tied2 As Boolean
	Dim temp_doweled1 As Boolean
	Dim temp_doweled2 As Boolean
	
	''' <summary>
	''' The form is hidden before the values are restored. VisibleChanged exits while Visible is
	''' False, so the restored values are not copied into the snapshot.
	''' </summary>
	Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
		Me.Hide()
		h1_V.Text = (temp_h1)
		k1_V.Text = (temp_k1)
		Sc_V.Text = (temp_sc)
		E1_V.Text = (temp_E1)
		Option1.Checked = temp_tied1
		Option2.Checked = temp_tied2
		OptDowelYes.Checked = temp_doweled1
		optDowelNo.Checked = temp_doweled2
	End Sub
	
	''' <summary>
	''' Each showing snapshots the inputs that Cancel and a rejected OK restore; regaining focus
	''' does not, so edits made before switching away are not taken in.
	''' </summary>
	Private Sub frmTormetoSlab_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.VisibleChanged
		If Not Me.Visible Then Exit Sub
		temp_h1 = h1_V.Text
		temp_k1 = k1_V.Text
		temp_sc = Sc_V.Text
		temp_E1 = E1_V.Text
		temp_tied1 = Option1.Checked
		temp_tied2 = Option2.Checked
		temp_doweled1 = OptDowelYes.Checked
		temp_doweled2 = optDowelNo.Checked
	End Sub
	
	Sub Form_Initialize_Renamed()
		If frmMain1.mnuMetricOption.Checked = False Then
			' English
			h1.Text = "Trial Thickness, h (in)"
			k1.Text = "Subgrade Modulus, k (psi/in)"
			Sc.Text = "Modulus of Rupture, MR (psi)"
			E1.Text = "Modulus of Elasticity, E (psi)"
			h1_V.Text = CStr(6.0)
			k1_V.Text = CStr(161)
			Sc_V.Text = CStr(400)
			E1_V.Text = CStr(2700000)
		Else
			h1.Text = "Trial Thickness, h (cm)"
			k1.Text = "Subgrade Modulus, k (kPa/mm)"
			Sc.Text = "Modulus of Rupture, MR (kPa)"
			E1.Text = "Modulus of Elasticity, E (MPa)"
			' The metric defaults are the English ones converted, e.g. 6 in × 2.54 = 15.24 cm, 161
			' × 0.271 = 43.631 kPa/mm, 400 × 6.89 = 2756 kPa and 2700000 × 0.00689 = 18603 MPa.
			h1_V.Text = VB6.Format(15.24, "0.0") ' 6 in
			k1_V.Text = VB6.Format(43.631, "0.0") ' 161 psi/in
			Sc_V.Text = VB6.Format(2756.0, "0") ' 400 psi
			E1_V.Text = VB6.Format(18603.0, "0") ' 2700000 psi
		End If
		Option1.Checked = True
		Option2.Checked = False
		OptDowelYes.Checked = False
		optDowelNo.Checked = True
		frmMain1.mnuMetricOption.Enabled = False
		frmMain1.mnuEnglishOption.Enabled = False
	End Sub
	
	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OK.Click
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		If frmMain1.mnuMetricOption.Checked = False Then
			h1_V.Text = Input_var_chk(h1_V.Text, "h1", 4, 20)
			k1_V.Text = Input_var_chk(k1_V.Text, "k", 20, 1000)
			Sc_V.Text = Input_var_chk(Sc_V.Text, "Sc", 250, 700)
			E1_V.Text = Input_var_chk(E1_V.Text, "E", 1500000, 5000000)
		Else
			' Metric ranges are the English ones converted, e.g. 4–20 in × 2.54 = 10.16–50.8 cm,
			' 20–1000 psi/in × 0.271 = 5.42–271 kPa/mm and 250–700 psi × 6.89 = 1722.5–4823 kPa.
			h1_V.Text = Input_var_chk(h1_V.Text, "h1", 10.16F, 50.8F)
			k1_V.Text = Input_var_chk(k1_V.Text, "k", 5.42F, 271)
			Sc_V.Text = Input_var_chk(Sc_V.Text, "Sc", 1722.5F, 4823)
			' The E range is 1500000–5000000 psi × 0.00689 = 10335–34450 MPa.
			E1_V.Text = Input_var_chk(E1_V.Text, "E", 10335, 34450)
		End If
		
		' On failure, the form is shown again with the last snapshot restored. On success, the
		' snapshot takes the new text, so a later Cancel returns to these values.
		If Not (IsNumeric(h1_V.Text)) Or Not (IsNumeric(k1_V.Text)) Or Not (IsNumeric(Sc_V.Text)) Or Val(h1_V.Text) < 0 Or Val(k1_V.Text) < 0 Or Val(Sc_V.Text) < 0 Then
			Me.Show()
			h1_V.Text = (temp_h1)
			k1_V.Text = (temp_k1)
			Sc_V.Text = (temp_sc)
			E1_V.Text = (temp_E1)
		Else
			temp_h1 = h1_V.Text
			temp_k1 = k1_V.Text
			temp_sc = Sc_V.Text
			temp_E1 = E1_V.Text
			Me.Hide()
		End If
		
		' The tied and doweled choices are stored in both branches, so a rejected OK still keeps
		' the radio selections.
		temp_tied1 = Option1.Checked
		temp_tied2 = Option2.Checked
		temp_doweled1 = OptDowelYes.Checked
		temp_doweled2 = optDowelNo.Checked
		System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
	End Sub
End Class
