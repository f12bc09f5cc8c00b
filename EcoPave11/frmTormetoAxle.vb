' A modal-style dialog that edits ten rows of single, tandem and tridem axle loads, each paired
' with a second value in its matching _V box, and keeps a snapshot of the last accepted text for
' every box. Showing the form takes the snapshot. OK runs each box through
' tormeto_mdl.Input_var_chk, commits the passing rows to the snapshot and hides the form. Cancel
' puts the snapshot back. Form_Initialize_Renamed fills default loads in kips or kN, following the
' metric menu on frmMain1.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmTormetoAxle
	Inherits System.Windows.Forms.Form
	
	
	''' <summary>
	''' Six parallel snapshot arrays, one slot for each of the ten rows (0 to 9). Every restore in
	''' Cancel and OK reads these, so each array must stay aligned with its control array by row
	''' index.
	''' </summary>
	Private temp_ssingle(9) As String
	Private temp_ssingle_v(9) As String
	Private temp_tandem(9) As String
	Private temp_tandem_v(9) As String
	Private temp_tridem(9) As String
	Private temp_tridem_v(9) As String
	
	Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cancel.Click
		
		' Every row is restored from the snapshot taken when the dialog was last shown or at the
		' last passing OK row.
		Me.Hide()
		' Hiding first does no harm: the VisibleChanged handler returns early while the form is
		' hidden, so the snapshot read below is not overwritten.
		Dim counter As Short
		For counter = 0 To 9
			ssingle(counter).Text = temp_ssingle(counter)
			ssingle_V(counter).Text = temp_ssingle_v(counter)
			tandem(counter).Text = temp_tandem(counter)
			tandem_V(counter).Text = temp_tandem_v(counter)
			tridem(counter).Text = temp_tridem(counter)
			tridem_V(counter).Text = temp_tridem_v(counter)
		Next 
		
	End Sub
	
	''' <summary>
	''' This runs each time the dialog is shown, not when it only regains focus, so edits made before
	''' switching away or before a message closes are not taken as the restore point.
	''' </summary>
	Private Sub frmTormetoAxle_VisibleChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.VisibleChanged
		
		' Hide calls also raise this event, and without this exit they would copy the edited text
		' over the restore point.
		If Not Me.Visible Then Exit Sub
		Dim counter As Short
		For counter = 0 To 9
			temp_ssingle(counter) = ssingle(counter).Text
			temp_ssingle_v(counter) = ssingle_V(counter).Text
			temp_tandem(counter) = tandem(counter).Text
			temp_tandem_v(counter) = tandem_V(counter).Text
			temp_tridem(counter) = tridem(counter).Text
			temp_tridem_v(counter) = tridem_V(counter).Text
		Next 
	End Sub
	
	''' <summary>
	''' Each load column drops by a fixed step per row from a top value: 30 by 2 for single, 52 by 4
	''' for tandem, and 76 by 6 for tridem. Only load boxes are set here, and the _V boxes keep
	''' their text.
	''' </summary>
	Private Sub Form_Initialize_Renamed()
		
		Dim counter As Short
		
		If frmMain1.mnuMetricOption.Checked = False Then
			For counter = 0 To 2
				Label9(counter).Text = "Axle Load (kips)"
			Next 
			
			For counter = 0 To 9
				' For example, row 3 gets 30 - 6 = 24 kips, tandem 52 - 12 = 40, and tridem 76 -
				' 18 = 58.
				ssingle(counter).Text = CStr(30 - counter * 2)
			Next 
			For counter = 0 To 9
				tandem(counter).Text = CStr(52 - counter * 4)
			Next 
			For counter = 0 To 9
				tridem(counter).Text = CStr(76 - counter * 6)
			Next 
			
		Else
			For counter = 0 To 2
				Label9(counter).Text = "Axle Load (kN)"
			Next 
			For counter = 0 To 9
				' The kip values are scaled by 4.45 to kN. Row 3 single becomes 24 * 4.45 = 106.8,
				' shown as "106.8".
				ssingle(counter).Text = VB6.Format((30 - counter * 2) * 4.45, "0.0")
			Next 
			For counter = 0 To 9
				tandem(counter).Text = VB6.Format((52 - counter * 4) * 4.45, "0.0")
			Next 
			For counter = 0 To 9
				tridem(counter).Text = VB6.Format((76 - counter * 6) * 4.45, "0.0")
			Next 
		End If
		
		' Metric option modificaiton
		frmMain1.mnuMetricOption.Enabled = False
		' Once both unit menu items are disabled, the unit cannot be changed from the main menu,
		' so it stays the one these defaults and OK's bounds were chosen for.
		frmMain1.mnuEnglishOption.Enabled = False
	End Sub

	Private Sub OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ok.Click
		
		Dim counter As Short
		
		Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
		
		' The metric bounds in the other branch are these kip bounds times 4.45: 2 to 8.9, 100 to
		' 445, 4 to 17.8, 200 to 890, and 300 to 1335. The _V bounds of 0 to 10000 are the same in
		' both units.
		If frmMain1.mnuMetricOption.Checked = False Then
			For counter = 0 To 9
				ssingle(counter).Text = tormeto_mdl.Input_var_chk((ssingle(counter).Text), "Single Axle Load", 2, 100)
				ssingle_V(counter).Text = tormeto_mdl.Input_var_chk((ssingle_V(counter).Text), "Single Axle", 0, 10000)
				tandem(counter).Text = tormeto_mdl.Input_var_chk((tandem(counter).Text), "Tandem Axle", 4, 200)
				tandem_V(counter).Text = tormeto_mdl.Input_var_chk((tandem_V(counter).Text), "Tandem Axle", 0, 10000)
				tridem(counter).Text = tormeto_mdl.Input_var_chk((tridem(counter).Text), "Tridem Axle", 4, 300)
				tridem_V(counter).Text = tormeto_mdl.Input_var_chk((tridem_V(counter).Text), "Tridem Axle", 0, 10000)
			Next 
			
		Else
			For counter = 0 To 9
				ssingle(counter).Text = tormeto_mdl.Input_var_chk((ssingle(counter).Text), "Single Axle Load", 8.9!, 445)
				ssingle_V(counter).Text = tormeto_mdl.Input_var_chk((ssingle_V(counter).Text), "Single Axle", 0, 10000)
				tandem(counter).Text = tormeto_mdl.Input_var_chk((tandem(counter).Text), "Tandem Axle", 17.8!, 890)
				tandem_V(counter).Text = tormeto_mdl.Input_var_chk((tandem_V(counter).Text), "Tandem Axle", 0, 10000)
				tridem(counter).Text = tormeto_mdl.Input_var_chk((tridem(counter).Text), "Tridem Axle", 17.8!, 1335)
				tridem_V(counter).Text = tormeto_mdl.Input_var_chk((tridem_V(counter).Text), "Tridem Axle", 0, 10000)
			Next 
		End If
		
		' Rows are checked in order. Each passing row is copied into the snapshot, and the form is
		' hidden once the last row passes. The first failing row is reset from the snapshot and the
		' form stays up. Rows after it are neither checked nor committed.
		For counter = 0 To 9
			' VB's Or evaluates all six tests. One non-numeric box fails the whole row, and all
			' six of its boxes, including valid ones, revert.
			If Not (IsNumeric(ssingle(counter).Text)) Or Not (IsNumeric(ssingle_V(counter).Text)) Or Not (IsNumeric(tandem(counter).Text)) Or Not (IsNumeric(tandem_V(counter).Text)) Or Not (IsNumeric(tridem(counter).Text)) Or Not (IsNumeric(tridem_V(counter).Text)) Then
				Me.Show()
				ssingle(counter).Text = temp_ssingle(counter)
				ssingle_V(counter).Text = temp_ssingle_v(counter)
				tandem(counter).Text = temp_tandem(counter)
				tandem_V(counter).Text = temp_tandem_v(counter)
				tridem(counter).Text = temp_tridem(counter)
				tridem_V(counter).Text = temp_tridem_v(counter)
				Exit For
			ElseIf Val(ssingle(counter).Text) < 0 Or Val(ssingle_V(counter).Text) < 0 Or Val(tandem(counter).Text) < 0 Or Val(tandem_V(counter).Text) < 0 Or Val(tridem(counter).Text) < 0 Or Val(tridem_V(counter).Text) < 0 Then 
				Me.Show()
				ssingle(counter).Text = temp_ssingle(counter)
				ssingle_V(counter).Text = temp_ssingle_v(counter)
				tandem(counter).Text = temp_tandem(counter)
				tandem_V(counter).Text = temp_tandem_v(counter)
				tridem(counter).Text = temp_tridem(counter)
				tridem_V(counter).Text = temp_tridem_v(counter)
				Exit For
			Else
				' Passing rows become the new restore point at once, so a later failing row cannot
				' undo them.
				temp_ssingle(counter) = ssingle(counter).Text
				temp_ssingle_v(counter) = ssingle_V(counter).Text
				temp_tandem(counter) = tandem(counter).Text
				temp_tandem_v(counter) = tandem_V(counter).Text
				temp_tridem(counter) = tridem(counter).Text
				temp_tridem_v(counter) = tridem_V(counter).Text
				' The form is hidden only after all ten rows pass, and any failure leaves it
				' visible.
				If counter = 9 Then Me.Hide()
			End If
		Next 
		
		' Nothing exits the method early, so the wait cursor is reset on every path.
		Cursor.Current = System.Windows.Forms.Cursors.Default
		
	End Sub
End Class
