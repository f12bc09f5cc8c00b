''' <summary>
''' Every function here works only from its arguments and keeps no state between calls.
''' </summary>
Module tormeto_mdl
    '------------------------------------------------------------------------------------------
    'Procedure : EqStrs
    'Purpose     : Calculate the equivlent strength that represents a TORMETO load design chart
    'Inputs      : h1          - thickness                (float, in)
    '               k1          - k-value                (float, pci)
    '               E1          - elastic modulus              (float, psi)
    '               P           - axle load                (float, Kip)
    '               Axle        - SA, TA, TriA            (string)
    '               TiedShoulder  - NS, WS (string)
    'Outputs      : EqStrs      - equivalent strength
    'Remarks     : None
    '------------------------------------------------------------------------------------------
    Public Function EqStrs(ByVal h1 As Single, ByVal k1 As Single, ByVal E1 As Single, ByVal P As Single, ByVal Axle As String, ByVal TiedShoulder As String) As Double
        ' An Axle outside SA, TA and TriA leaves n and K at 0, so the result is 0. A TiedShoulder
        ' outside NS and WS leaves K and beta at 0, with the same result.
        Dim l, K, n, alpha, beta, theta As Double
        ' Poisson's ratio, the same value as in EF_Defl. Example for l: E1 = 4,000,000, h1 = 10
        ' and k1 = 200 give about 36.1.
        Dim u As Double = 0.15
        'l is a measure of the slab stiffness relative to the supporting soil
        l = ((E1 * h1 ^ 3) / (12 * (1 - u ^ 2) * k1)) ^ 0.25

        'Calculate K from the TORMETO design chart
        If Axle = "SA" Then
            'Calculate equivalent strength factor for the single axle
            n = (P / 24) ^ 0.94 * (9 / 6.75)
            ' n scales the load to the chart reference of 24, 48 or 72 kip. Example: P = 18 on a
            ' single axle gives 0.75^0.94 * 1.333, about 1.02.
            If TiedShoulder = "NS" Then
                K = -1600 + 2525 * Log10(l) + 24.42 * l + 0.204 * l ^ 2
            ElseIf TiedShoulder = "WS" Then
                K = (-970.4 + 1202.6 * Log10(l) + 53.587 * l) * (0.8742 + 0.01088 * k1 ^ 0.447)
            End If
        ElseIf Axle = "TA" Then
            'Calculate equivalent strength factor for the tandem axle
            n = (P / 48) ^ 0.94 * (9 / 6.75)
            If TiedShoulder = "NS" Then
                K = 3029 - 2966.8 * Log10(l) + 133.69 * l - 0.0632 * l ^ 2
            ElseIf TiedShoulder = "WS" Then
                K = (2005.4 - 1980.9 * Log10(l) + 99.008 * l) * (0.8742 + 0.01088 * k1 ^ 0.447)
            End If
        ElseIf Axle = "TriA" Then
            'Calculate equivalent strength factor for the tridem axle
            n = (P / 72) ^ 0.94 * (9 / 6.75)
            If TiedShoulder = "NS" Then
                K = -414.6 + 1460.2 * Log10(l) + 18.902 * l - 0.1243 * l ^ 2
            ElseIf TiedShoulder = "WS" Then
                K = (-88.54 + 134 * Log10(l) + 0.83 * l) * (11.3345 + 0.2218 * k1 ^ 0.448)
            End If
        End If

        'Calculate beta from the TORMETO load capability table
        If TiedShoulder = "NS" Then
            ' Example: h1 = 10 gives 0.892 + 0.117 - 0.033, about 0.975.
            beta = 0.892 + h1 / 85.71 - h1 ^ 2 / 3000
        ElseIf TiedShoulder = "WS" Then
            beta = 1
        End If

        'alpha is the bond factor. A 90% confidence level, an 80% possibility of exceedance is adopted
        alpha = 0.894

        'Theta is an anistropic factor because there is uneven cracking between the longitudinal and transverse paths
        'estimated by testing pavement cores and seismic measurements. According to Sebaaly and Uddin (1991), the average value of
        'the anisotropic factor theta is 0.953.
        theta = 0.953

        'Calculate the equivalent strength
        'K=E1h1^2/6
        EqStrs = 6 * K / h1 ^ 2 * n * beta * alpha * theta
    End Function

    '------------------------------------------------------------------------------------------
    'Procedure : AllowNeq
    'Purpose    : Calculate the allowable number of equivalent strength using TORMETO model
    'Inputs     : Seq     - equivalent strength        (Single, psi)
    '             Sc    - modulus of rupture      (Single, psi)
    '             R1    - reliability level       (Single, %)
    'Outputs    : AllowNeq    - allowable load repetitions conveted to 18-kip single axle load (Double, dimensionless)
    'Remarks    : a lognormal distribution
    '------------------------------------------------------------------------------------------
    Public Function AllowNeq(ByVal Seq As Single, ByVal Sc As Single, ByVal R1 As Single) As Double
        ' The stress ratio is raised to -10.24, so small changes in Seq or Sc move the result
        ' strongly.
        Dim PR As Single = Seq / Sc
        Dim P As Double = 1 - R1 / 100
        ' With P = 1 - R1/100, Log10(1 - P) equals Log10(R1/100), which is negative below 100%, so
        ' the bracket stays positive. Example: PR = 1 and R1 = 90 give about 22.8 repetitions. R1
        ' above 100 makes the bracket negative, and the fractional power then yields NaN.
        AllowNeq = 10 ^ (((-(PR ^ -10.24) * Log10(1 - P)) / 0.0112) ^ 0.217)
    End Function

    '------------------------------------------------------------------------------------------
    'Procedure  : Log10
    'Purpose     : Convert Ln function into Log10
    'Inputs      : x        - any number
    'Outputs     : Log10 - converted log10(x)
    'Remarks     : None
    '------------------------------------------------------------------------------------------
    Public Function Log10(ByVal x As Double) As Double
        ' Math.Log gives NaN for negative x and negative infinity for 0, so arguments must stay
        ' positive.
        Return Math.Log(x) / Math.Log(10)
    End Function

    '------------------------------------------------------------------------------------------
    'Procedure  : Input_var_chk
    'Purpose      : Check user inputs, using default values if it is invalid
    'Inputs        :
    'Input_var    -   Field to be checked (string)
    'var_lbl      -   Label to be used in the message (string)
    'Range_min    -   Minimum value of the variable (float)
    'Range_max    - Maximum value of the variable (float)
    'Outputs      :  Input_var_chk           - Validated input data
    'Remarks      : None
    '------------------------------------------------------------------------------------------
    Public Function Input_var_chk(ByVal input_var As String, ByVal var_lbl As String, ByVal range_min As Single, ByVal range_max As Single) As String
        Dim title As String = "Input Data Check"
        Dim MsgTxt As String
        ' Or evaluates both sides, and Val does not throw on text, so a non-numeric entry still
        ' reaches the message. Negative values are refused here whatever range_min is, and the
        ' text is returned unchanged.
        If Not IsNumeric(input_var) Or Val(input_var) < 0 Then
            MsgTxt = var_lbl + " is an invalid number; please try again!"
            MsgBox(MsgTxt, MsgBoxStyle.OkOnly, title)
            Input_var_chk = input_var
        ElseIf Val(input_var) < range_min Then
            MsgTxt = var_lbl + " is not within the typical data range"
            MsgTxt = MsgTxt + "(" & Str(range_min) & ", " & Str(range_max) & "). "
            MsgTxt = MsgTxt + "Accept the suggested minimum value?"
            If MessageBox.Show(MsgTxt, title, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                ' Str puts a leading space before positive numbers, which LTrim removes.
                Input_var_chk = LTrim(Str(range_min))
            Else
                Input_var_chk = input_var
                MessageBox.Show("Keep the " & var_lbl & " input value anyway!")
            End If
        ElseIf Val(input_var) > range_max Then
            MsgTxt = var_lbl + " is not within the typical data range"
            MsgTxt = MsgTxt + "(" & Str(range_min) & ", " & Str(range_max) & "). "
            MsgTxt = MsgTxt + "Accept the suggested maximum value?"
            If MessageBox.Show(MsgTxt, title, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                Input_var_chk = LTrim(Str(range_max))
            Else
                Input_var_chk = input_var
                MessageBox.Show("Keep the " & var_lbl & " input value anyway!")
            End If
        Else
            ' Both limits are inclusive, so a value equal to range_min or range_max is accepted
            ' without a message.
            Input_var_chk = input_var
        End If
    End Function

    '------------------------------------------------------------------------------------------
    'Procedure : Minmax
    'Purpose    : Check the properties of materials, modifing those out of normal range
    '               into the normal value
    'Inputs     :
    '               mech_var      - variable to be minmaxed (float)
    '               range_min     - minimum value (float)
    '               range_max     - maximum value (float)
    'Outputs   :
    '               Minmax         - modified data
    'Remarks    : None
    '------------------------------------------------------------------------------------------
    Public Function Minmax(ByVal mech_var As Single, ByVal range_min As Single, ByVal range_max As Single) As Single
        ' The lower limit is tested first, so if range_min exceeds range_max the result is
        ' range_min. NaN fails both tests and is returned as is.
        If mech_var < range_min Then
            Minmax = range_min
        ElseIf mech_var > range_max Then
            Minmax = range_max
        Else
            Minmax = mech_var
        End If
    End Function

    '------------------------------------------------------------------------------------------
    'Procedure : ErosionFactor
    'Purpose    : Calculation of erosion factor
    'Inputs     :
    '               h1          - thickness                (float, in)
    '               k1          - k-value                (float, pci)
    '               E1          - elastic modulus                    (float, psi)
    '               P           - axle load                (float, Kip)
    '               Axle        - SA, TA                   (string)
    '               TiedShoulder  - NS, WS                 (string)
    '               Doweled     - AGG or other             (string)
    'Outputs   :
    'Remarks    : None
    '------------------------------------------------------------------------------------------
    Public Function ErosionFactor(ByVal h1 As Single, ByVal k1 As Single, ByVal E1 As Single, ByVal P As Single, ByVal Axle As String, ByVal TiedShoulder As String, ByVal Doweled As String) As Double
        ' Example for C: k1 = 200 and h1 = 10 give 1 - 0.04^2 = 0.9984. The power formula below
        ' must match EF_Power and EF_AllowNeq.
        Dim C As Double

        'Calculate defl-Load deflection
        Dim defl As Double = EF_Defl(h1, k1, E1, P, Axle, TiedShoulder, Doweled)

        'Calculation of load difference between the Interior and corner deflections
        C = 1 - (k1 / 2000 * 4 / h1) ^ 2

        'Calculate power
        Dim pw As Double = 268.7 * (k1 * defl) ^ 2 / (h1 * k1 ^ 0.73)

        'Calculate erosion factor: 11111 * (0.896 * k1 * defl) ^ 2 * C / (h1 * k1 ^ 0.73), with the
        'squared, normalised pressure taken from pw, which is 268.7 times it
        ErosionFactor = Log10(11111 * 0.896 ^ 2 * C * pw / 268.7)
    End Function

    '------------------------------------------------------------------------------------------
    'Procedure : EF_Power
    'Purpose    : Calcuation of power due to energy of foundation support
    'Inputs     :
    '               h1          - thickness                (float, in)
    '               k1          - k-value                (float, pci)
    '               E1          - elastic modulus                    (float, psi)
    '               P           - axle load                (float, Kip)
    '               Axle        - SA, TA                   (string)
    '               TiedShoulder  - NS, WS                 (string)
    '               Doweled     - AGG or other             (string)
    'Outputs   :     EF_Power
    'Remarks    : None
    '------------------------------------------------------------------------------------------
    Public Function EF_Power(ByVal h1 As Single, ByVal k1 As Single, ByVal E1 As Single, ByVal P As Single, ByVal Axle As String, ByVal TiedShoulder As String, ByVal Doweled As String) As Double
        'Calculate defl-Load deflection
        Dim defl As Double = EF_Defl(h1, k1, E1, P, Axle, TiedShoulder, Doweled)

        ' This is the same power formula as in ErosionFactor and EF_AllowNeq, so change all three
        ' together.
        EF_Power = 268.7 * (k1 * defl) ^ 2 / (h1 * k1 ^ 0.73)
    End Function

    '------------------------------------------------------------------------------------------
    'Procedure : EF_AllowNeq
    'Purpose    : Calcuation of allowable number of load repetitions for different axle loads
    'Inputs     :
    '               h1          - thickness                (float, in)
    '               k1          - k-value                (float, pci)
    '               E1          - elastic modulus                    (float, psi)
    '               P           - axle load                (float, Kip)
    '               Axle        - SA, TA                   (string)
    '               TiedShoulder  - NS, WS                 (string)
    '               Doweled     - AGG or other             (string)
    'Outputs   :
    'Remarks    : To include load safety factor (LSF)
    '------------------------------------------------------------------------------------------
    Public Function EF_AllowNeq(ByVal h1 As Single, ByVal k1 As Single, ByVal E1 As Single, ByVal P As Single, ByVal Axle As String, ByVal TiedShoulder As String, ByVal Doweled As String) As Double
        ' C and the power J repeat the formulas in ErosionFactor, so keep them in step.
        Dim LSF As Double

        'Calculate defl-Load deflection
        Dim defl As Double = EF_Defl(h1, k1, E1, P, Axle, TiedShoulder, Doweled)

        'Calculation of load difference between the Interior and corner deflections
        Dim C As Double = 1 - (k1 / 2000 * 4 / h1) ^ 2

        'Calculate power J
        Dim J As Double = 268.7 * (k1 * defl) ^ 2 / (h1 * k1 ^ 0.73)

        'Calculate the load safety factor (LSF)
        If TiedShoulder = "NS" Then
            LSF = 0.06
        Else
            ' Every TiedShoulder value other than "NS" takes 0.94, not only "WS". The result is
            ' divided by LSF, so the smaller factor raises the allowable count.
            LSF = 0.94
        End If

        'calculate allowable number of load repetitions (in 18k single axle load) for a given load
        If C * J > 9 Then
            ' Example: C*J = 10 gives 10^7.747, about 5.6e7, before dividing by LSF. That is about
            ' 5.9e7 with 0.94 and about 9.3e8 with 0.06. At or below 9 the fixed value of one
            ' billion is returned instead.
            EF_AllowNeq = 10 ^ (14.524 - 6.777 * (C * J - 9) ^ 0.103) / LSF
        Else
            EF_AllowNeq = 1000000000 '(billion)
        End If
    End Function


    '------------------------------------------------------------------------------------------
    'Procedure :EF_Defl
    'Purpose    :Calculate the load deflection
    'Inputs     :
    '               h1          - thickness                (float, in)
    '               k1          - k-value                (float, pci)
    '               E1          - elastic modulus                    (float, psi)
    '               P           - axle load                (float, Kip)
    '               Axle        - SA, TA                   (string)
    '               TiedShoulder  - NS, WS                 (string)
    '               Doweled     - AGG or other             (string)
    'Outputs   : EF_Defl
    'Remarks    : None
    '------------------------------------------------------------------------------------------
    Private Function EF_Defl(ByVal h1 As Single, ByVal k1 As Single, ByVal E1 As Single, ByVal P As Single, ByVal Axle As String, ByVal TiedShoulder As String, ByVal Doweled As String) As Double
        Dim l, defl As Double
        Dim u As Double = 0.15
        'l is s measure of the slab stiffness relative to the supporting soil
        l = ((E1 * h1 ^ 3) / (12 * (1 - u ^ 2) * k1)) ^ 0.25

        'Calculate defl-Load deflection
        If Axle = "SA" Then
            If TiedShoulder = "NS" Then
                If Doweled = "AGG" Then
                    ' Only the no-shoulder branches carry the 0.896 factor. Any Doweled value
                    ' other than "AGG" takes the second formula.
                    defl = (1.571 + 46.127 / l + 4372.7 / l ^ 2 - 22886 / l ^ 3) * (0.95 / k1) * (P / 18) * 0.896
                Else
                    defl = (-0.3019 + 128.85 / l + 1105.8 / l ^ 2 + 3269.1 / l ^ 3) * (1 / k1) * (P / 18) * 0.896
                End If
            ElseIf TiedShoulder = "WS" Then
                If Doweled = "AGG" Then
                    ' The k1-dependent factor replaces 1/k1 only for tied shoulders with AGG.
                    defl = (0.5874 + 65.108 / l + 1130.9 / l ^ 2 - 5245.8 / l ^ 3) * ((1.001 - (0.26363 - k1 / 3034.5) ^ 2) / k1) * (P / 18)
                Else
                    defl = (0.018 + 72.99 / l + 323.1 / l ^ 2 + 1620 / l ^ 3) * (1 / k1) * (P / 18)
                End If
            End If
        ElseIf Axle = "TA" Then
            If TiedShoulder = "NS" Then
                If Doweled = "AGG" Then
                    ' Tandem loads are scaled by 36 kip, where single axles use 18 kip.
                    defl = (1.847 + 213.68 / l - 1260.8 / l ^ 2 + 22989 / l ^ 3) * (0.95 / k1) * (P / 36) * 0.896
                Else
                    defl = (1.258 + 97.491 / l + 1484.1 / l ^ 2 - 180 / l ^ 3) * (1 / k1) * (P / 36) * 0.896
                End If
            ElseIf TiedShoulder = "WS" Then
                If Doweled = "AGG" Then
                    defl = (1.47 + 102.2 / l - 1072 / l ^ 2 + 14451 / l ^ 3) * ((1.001 - (0.26363 - k1 / 3034.5) ^ 2) / k1) * (P / 36)
                Else
                    defl = (0.0345 + 146.25 / l - 2385.6 / l ^ 2 + 23848 / l ^ 3) * (1 / k1) * (P / 36)
                End If
            End If
        End If
        ' An Axle other than SA or TA, or a shoulder other than NS or WS, leaves defl at 0.
        ' Callers then get zero power, and ErosionFactor takes Log10 of 0.
        EF_Defl = defl
    End Function

End Module
