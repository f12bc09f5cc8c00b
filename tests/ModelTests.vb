''' <summary>
''' The rules in tormeto_mdl that the structural jobs rest on. Expected figures were worked out by
''' hand from the design formulas.
''' </summary>
<TestFixture>
Public Class ModelTests

    ''' <summary>
    ''' Each axle code is checked with both shoulder codes at one load per axle, with the first
    ''' three arguments the same in every case.
    ''' </summary>
    <TestCase("SA", "NS", 18, 176.658803)>
    <TestCase("SA", "WS", 18, 146.264008)>
    <TestCase("TA", "NS", 36, 160.059046)>
    <TestCase("TA", "WS", 36, 128.618261)>
    <TestCase("TriA", "NS", 54, 120.780382)>
    <TestCase("TriA", "WS", 54, 107.155674)>
    Public Sub EqStrs_ForEachAxleWithAndWithoutTiedShoulder(ByVal axle As String, ByVal shoulder As String, ByVal load As Single, ByVal expected As Double)
        Assert.That(tormeto_mdl.EqStrs(10, 200, 4000000, load, axle, shoulder), [Is].EqualTo(expected).Within(0.000001))
    End Sub

    <Test>
    Public Sub AllowNeq_FromTheStressRatioAndReliability()
        ' Within(0.0001).Percent allows a relative error of one part in a million, which suits a
        ' count in the millions better than an absolute tolerance.
        Assert.That(tormeto_mdl.AllowNeq(325, 650, 90), [Is].EqualTo(2148682.43).Within(0.0001).Percent)
    End Sub

    <Test>
    Public Sub ErosionFactor_FromThePressureUnderTheSlab()
        ' The pressure k1 * defl is 4.861 psi: Log10(11111 * (0.896 * 4.861)^2 * 0.9984 / (10 * 200^0.73)).
        Assert.That(tormeto_mdl.ErosionFactor(10, 200, 4000000, 18, "SA", "NS", "AGG"), [Is].EqualTo(2.643444).Within(0.000001))
    End Sub

    <Test>
    Public Sub EF_AllowNeq_CutsOffAtNineAndDividesByTheLoadSafetyFactor()
        ' C*J is 7.87 here: at or below 9 the count is one billion.
        Assert.That(tormeto_mdl.EF_AllowNeq(10, 200, 4000000, 18, "SA", "NS", "DOW"), [Is].EqualTo(1000000000.0))
        ' C*J is 31.5 without a tied shoulder (factor 0.06) and 12.1 with one (factor 0.94).
        Assert.That(tormeto_mdl.EF_AllowNeq(10, 200, 4000000, 36, "SA", "NS", "DOW"), [Is].EqualTo(2558745.27).Within(0.0001).Percent)
        ' With the same inputs, the tied-shoulder case must give a larger allowed count than the
        ' untied one above.
        Assert.That(tormeto_mdl.EF_AllowNeq(10, 200, 4000000, 36, "SA", "WS", "DOW"), [Is].EqualTo(8783886.49).Within(0.0001).Percent)
    End Sub

    <Test>
    Public Sub Input_var_chk_RefusesBadTextOffersTheLimitsAndPassesValuesInRange()
        ' The five answers are used in call order: OK, Yes, then No and OK, then Yes. At Dispose,
        ' a leftover answer or a window with no answer fails the test.
        Using modal As New ModalAnswer("OK", "Yes", "No", "OK", "Yes")
            Assert.That(tormeto_mdl.Input_var_chk("-3", "k", 20, 1000), [Is].EqualTo("-3"))
            Assert.That(tormeto_mdl.Input_var_chk("5", "k", 20, 1000), [Is].EqualTo("20"))
            ' Answering No to the offered minimum brings a second message, answered OK, and the
            ' input comes back unchanged.
            Assert.That(tormeto_mdl.Input_var_chk("5", "k", 20, 1000), [Is].EqualTo("5"))
            Assert.That(tormeto_mdl.Input_var_chk("1200.5", "k", 20, 1000), [Is].EqualTo("1000"))
            ' A value equal to the minimum opens no window, since every answer has already been
            ' used.
            Assert.That(tormeto_mdl.Input_var_chk("20", "k", 20, 1000), [Is].EqualTo("20"))
            Dim range As String = "k is not within the typical data range( 20,  1000). Accept the suggested "
            Assert.That(modal.Messages, [Is].EqualTo({"k is an invalid number; please try again!", range & "minimum value?", range & "minimum value?", "Keep the k input value anyway!", range & "maximum value?"}))
        End Using
    End Sub

    <TestCase(5, 20)>
    <TestCase(1200, 1000)>
    <TestCase(130, 130)>
    Public Sub Minmax_BringsValuesIntoTheRange(ByVal value As Single, ByVal expected As Single)
        ' 5 is raised to 20, 1200 is lowered to 1000, and 130 is left as it is.
        Assert.That(tormeto_mdl.Minmax(value, 20, 1000), [Is].EqualTo(expected))
    End Sub
End Class
