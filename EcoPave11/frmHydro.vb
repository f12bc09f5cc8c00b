''' <summary>
''' Dialog for the six hydrological inputs, kept as text. The temp_ fields hold the last accepted
''' values and are used to restore the boxes on cancel or rejected input.
''' </summary>
Public Class frmHydro
    Dim temp_Ap As String
    Dim temp_Ab As String
    Dim temp_Permb As String
    Dim temp_Precip As String
    Dim temp_DetTime As String
    Dim temp_GammaS As String

    Public Sub New()
        InitializeComponent()
        Form_Initialize_Renamed()
    End Sub

    ''' <summary>
    ''' Sets unit labels and defaults. Metric defaults are the English ones converted, e.g. 16000
    ''' ft^2 x 0.09290304 = 1486.44864 m^2, 1 in. = 25.4 mm, 0.5 in./hr = 12.7 mm/hr.
    ''' </summary>
    Private Sub Form_Initialize_Renamed()
        If frmMain1.mnuMetricOption.Checked = False Then
            Ap.Text = "Pervious Concrete Area, ft^2 = "
            Ab.Text = "Non-Pervious Area To be Drained, ft^2 = "
            Precip.Text = "Design Storm Precipitation, in. = "
            DetTime.Text = "Detention Time of Water in Pervious Section (typically 24 hrs Or less), hrs = "
            Permb.Text = "Permeability/ Infiltration Rate Of Soil, in./hr = "
            GammaS.Text = "Void Ratio Of the Subbase/Reservoir, % = "

            Ap_V.Text = 16000
            Ab_V.Text = 32000
            Precip_V.Text = 1
            DetTime_V.Text = 24
            Permb_V.Text = 0.5
            GammaS_V.Text = 40
        Else
            Ap.Text = "Pervious Concrete Area, m^2 = "
            Ab.Text = "Non-Pervious Area To be Drained, m^2 = "
            Precip.Text = "Design Storm Precipitation, mm = "
            DetTime.Text = "Detention Time of Water in Pervious Section (typically 24 hrs Or less), hrs = "
            Permb.Text = "Permeability/ Infiltration Rate Of Soil, mm/hr = "
            GammaS.Text = "Void Ratio Of the Subbase/Reservoir, % = "

            Ap_V.Text = 1486.44864
            Ab_V.Text = 2972.89728
            Precip_V.Text = 25.4
            DetTime_V.Text = 24
            Permb_V.Text = 12.7
            GammaS_V.Text = 40
        End If

        ' Both unit options are disabled so the unit system stays the one these labels and
        ' defaults were set for.
        frmMain1.mnuMetricOption.Enabled = False
        frmMain1.mnuEnglishOption.Enabled = False

    End Sub

    '’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’+
    '   OK-to Leave Screen after User clicks OK                                                                                +
    '   . 	We first need to verify that the user has entered appropriate values in the data entry windows.  We can do          +
    '       this by executing a function that does this for us (Input variable check).                                          +
    '   . We next need to hide the user input window after we ascertain that all the information entered is good               +
    '’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’+
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        ' The Input variable check uses a function to check user input

        If frmMain1.mnuMetricOption.Checked = False Then
            ' Each field is checked with its name and allowed range; areas must be at least 1 and
            ' the void ratio 1 to 95.
            Ap_V.Text = Input_var_chk(Ap_V.Text, "Ap", 1, 1000000)
            Ab_V.Text = Input_var_chk(Ab_V.Text, "Ab", 1, 1000000)
            DetTime_V.Text = Input_var_chk(DetTime_V.Text, "DetTime", 0, 100)
            Permb_V.Text = Input_var_chk(Permb_V.Text, "Permb", 0, 100)
            Precip_V.Text = Input_var_chk(Precip_V.Text, "Precip", 0, 100)
            GammaS_V.Text = Input_var_chk(GammaS_V.Text, "GammaS", 1, 95)
        Else
            ' Metric limits are the English ones converted: 1,000,000 ft^2 = 92903.04 m^2 and 100
            ' in. = 2540 mm.
            Ap_V.Text = Input_var_chk(Ap_V.Text, "Ap", 1, 92903.04)
            Ab_V.Text = Input_var_chk(Ab_V.Text, "Ab", 1, 92903.04)

            DetTime_V.Text = Input_var_chk(DetTime_V.Text, "DetTime", 0, 100)
            Permb_V.Text = Input_var_chk(Permb_V.Text, "Permb", 0, 2540)
            Precip_V.Text = Input_var_chk(Precip_V.Text, "Precip", 0, 2540)
            GammaS_V.Text = Input_var_chk(GammaS_V.Text, "GammaS", 1, 95)
        End If

        ' Any non-numeric or negative value rejects the whole entry. The form stays open and every
        ' box returns to the last accepted value.
        If IsNumeric(Ap_V.Text) = False Or IsNumeric(GammaS_V.Text) = False Or IsNumeric(Precip_V.Text) = False Or IsNumeric(Ab_V.Text) = False Or IsNumeric(DetTime_V.Text) = False Or IsNumeric(Permb_V.Text) = False Or Val(Ap_V.Text) < 0 Or Val(GammaS_V.Text) < 0 Or Val(Ab_V.Text) < 0 Or Val(DetTime_V.Text) < 0 Or Val(Permb_V.Text) < 0 Or Val(Precip_V.Text) < 0 Then

            Show()

            Ap_V.Text = temp_Ap
            Ab_V.Text = temp_Ab
            DetTime_V.Text = temp_DetTime
            Permb_V.Text = temp_Permb
            Precip_V.Text = temp_Precip
            GammaS_V.Text = temp_GammaS
        Else

            ' Store the accepted values before hiding, so a later cancel restores these. Hiding
            ' keeps the instance and its values for reuse.
            temp_Ap = Ap_V.Text
            temp_Ab = Ab_V.Text
            temp_Precip = Precip_V.Text
            temp_DetTime = DetTime_V.Text
            temp_Permb = Permb_V.Text
            temp_GammaS = GammaS_V.Text
            Me.Hide()
        End If

    End Sub


    '’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’
    '   Cancel-to Leave Screen after User clicks cancel
    '’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’’
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Restore the last accepted values so cancelled edits are discarded.
        Me.Hide()
        Ap_V.Text = temp_Ap
        Ab_V.Text = temp_Ab
        Permb_V.Text = temp_Permb
        Precip_V.Text = temp_Precip
        DetTime_V.Text = temp_DetTime
        GammaS_V.Text = temp_GammaS


    End Sub

    '  When this screen is launched we want to store the default values in the temporary variables just in case the user cancels
    Private Sub frmHydro_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' The snapshot is taken each time the form is shown, not when it only regains focus, so
        ' cancel returns to the values shown when the form was opened or last accepted.
        If Not Me.Visible Then Exit Sub
        temp_Ap = Ap_V.Text
        temp_Ab = Ab_V.Text
        temp_Precip = Precip_V.Text
        temp_DetTime = DetTime_V.Text
        temp_Permb = Permb_V.Text
        temp_GammaS = GammaS_V.Text

    End Sub


End Class
