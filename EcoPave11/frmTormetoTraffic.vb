''' <summary>
''' Dialog for the seven traffic inputs, kept as text. The temp_ fields hold the last accepted
''' values and are used to restore the boxes on cancel or rejected input.
''' </summary>
Public Class frmTormetoTraffic
    Dim temp_ADT As String
    Dim temp_TD As String
    Dim temp_grow As String
    Dim temp_DD As String
    Dim temp_LD As String
    Dim temp_R1 As String
    Dim temp_Years As String

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Any non-numeric or negative value rejects the whole entry. The form stays open and every
        ' box returns to the last accepted value.
        If IsNumeric(ADT_V.Text) = False Or IsNumeric(TD_V.Text) = False Or IsNumeric(grow_V.Text) = False Or IsNumeric(DD_V.Text) = False Or IsNumeric(LD_V.Text) = False Or IsNumeric(R1_V.Text) = False Or IsNumeric(Years_V.Text) = False Or Val(ADT_V.Text) < 0 Or Val(TD_V.Text) < 0 Or Val(grow_V.Text) < 0 Or Val(DD_V.Text) < 0 Or Val(LD_V.Text) < 0 Or Val(R1_V.Text) < 0 Or Val(Years_V.Text) < 0 Then

            Show()

            RestoreValues()
        Else
            StoreValues()
            Me.Hide()
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Restore the last accepted values so cancelled edits are discarded.
        Me.Hide()
        RestoreValues()
    End Sub

    '  When this screen is shown we store the values shown in case the user cancels
    Private Sub frmTormetoTraffic_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then StoreValues()
    End Sub

    Private Sub StoreValues()
        temp_ADT = ADT_V.Text
        temp_TD = TD_V.Text
        temp_grow = grow_V.Text
        temp_DD = DD_V.Text
        temp_LD = LD_V.Text
        temp_R1 = R1_V.Text
        temp_Years = Years_V.Text
    End Sub

    Private Sub RestoreValues()
        ADT_V.Text = temp_ADT
        TD_V.Text = temp_TD
        grow_V.Text = temp_grow
        DD_V.Text = temp_DD
        LD_V.Text = temp_LD
        R1_V.Text = temp_R1
        Years_V.Text = temp_Years
    End Sub
End Class
