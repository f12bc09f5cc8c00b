''' <summary>
''' One test a job, through frmMain1's default instance, its menu items and its dialogs, as a user
''' runs them. Each test starts a new program: every default form instance is thrown away first.
''' </summary>
<TestFixture>
Public Class JobTests
    ''' <summary>
    ''' Every test reaches the forms through this one default-instance collection, so a form set to
    ''' Nothing here is the form that the program itself sees as gone.
    ''' </summary>
    Private Shared ReadOnly Forms As EcoPave11.My.MyProject.MyForms = EcoPave11.My.MyProject.Forms
    ''' <summary>
    ''' Each fixture instance gets its own random folder under the temp path. The folder survives
    ''' the extra NewProgram calls inside a test, so a file saved before one of those calls can
    ''' still be read after it.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' NUnit runs this before every test. Tests that need a second program in the same test also
    ''' call it directly.
    ''' </summary>
    <SetUp>
    Public Sub NewProgram()
        ' Assigning Nothing to a My.Forms default instance disposes it. The next read creates a
        ' new form, so the unit labels, defaults and snapshot fields start over.
        Forms.frmMain1 = Nothing
        Forms.frmTormetoSlab = Nothing
        Forms.frmTormetoTraffic = Nothing
        Forms.frmTormetoAxle = Nothing
        Forms.frmHydro = Nothing
        Forms.frmAbout = Nothing
        ' Only the main window is shown. Each dialog is created the first time a test or a menu
        ' handler touches it.
        Forms.frmMain1.Show()
        Directory.CreateDirectory(folder)
    End Sub

    Private Shared ReadOnly Property Main As frmMain1
        Get
            Return Forms.frmMain1
        End Get
    End Property

    ''' <summary>
    ''' Taking Object and calling PerformClick late-bound lets both menu items and buttons be
    ''' passed. The answers are meant for the modal prompts that the click raises, in the order they
    ''' appear.
    ''' </summary>
    Private Shared Sub Click(ByVal item As Object, ParamArray answers As String())
        Using modal As New ModalAnswer(answers)
            item.PerformClick()
        End Using
    End Sub

    Private Shared Function ReportLines() As String()
        ' Splitting on both CRLF and LF with None keeps empty lines, so the positions of the
        ' pieces follow the report's lines.
        Return Main.txtReports.Text.Split({vbCrLf, vbLf}, StringSplitOptions.None)
    End Function

    Private Shared Function ReportLine(ByVal start As String) As String
        ' First throws when no line matches, so a missing report line fails the test instead of
        ' yielding Nothing.
        Return ReportLines().First(Function(l) l.Trim().StartsWith(start))
    End Function

    ''' <summary>Does the action and waits, as a user does, until the window is active.</summary>
    Private Shared Sub UntilActive(ByVal window As Form, ByVal action As Action)
        ' Waiting for Activated rather than Visible matches a real user, who can only type once
        ' the window has focus.
        Dim active As Boolean
        Dim activated As EventHandler = Sub() active = True
        AddHandler window.Activated, activated
        action()
        Dim until As Date = Now.AddSeconds(5)
        ' The loop gives up after five seconds without throwing, and the assertions that follow
        ' catch a window that never became active.
        Do Until active Or Now > until
            Application.DoEvents()
        Loop
        ' The handler is removed so that repeated calls on the same window do not pile up
        ' handlers.
        RemoveHandler window.Activated, activated
    End Sub

    ''' <summary>Clicks the menu item and waits until the dialog it shows is active.</summary>
    Private Shared Sub Open(ByVal item As MenuItem, ByVal dialog As Form)
        UntilActive(dialog, AddressOf item.PerformClick)
    End Sub

    ''' <summary>Switches to the main window and back to the dialog.</summary>
    Private Shared Sub SwitchAwayAndBack(ByVal dialog As Form)
        ' The dialog stays visible the whole time, so its VisibleChanged handler does not fire
        ' again and the snapshot taken at opening is kept. The rollback assertions depend on this.
        UntilActive(Main, AddressOf Main.Activate)
        UntilActive(dialog, AddressOf dialog.Activate)
    End Sub

    ''' <summary>The report's figures on the line that starts with the given text.</summary>
    Private Shared Function Figures(ByVal start As String) As String()
        Return ReportLine(start).Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Shared Function DamageSum() As Double
        ' A line such as "Sum = 87.3%" splits into "Sum", "=" and "87.3%". Index 2 is the figure,
        ' and the percent sign is trimmed before Val.
        Return Val(Figures("Sum =")(2).TrimEnd("%"c))
    End Function

    ''' <summary>The ten rows of figures under an axle heading of the fatigue analysis.</summary>
    Private Shared Function AxleRows(ByVal heading As String) As String()()
        ' The heading has to match the trimmed line exactly. If it never does, SkipWhile consumes
        ' everything and the result is empty.
        Return ReportLines().SkipWhile(Function(l) l.Trim() <> heading).Skip(1).Take(10).Select(Function(l) l.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)).ToArray()
    End Function

    ''' <summary>Every input box of the four dialogs that a .DEF file holds.</summary>
    Private Shared Function Inputs() As List(Of TextBox)
        Dim dialogs As Form() = {Forms.frmTormetoSlab, Forms.frmTormetoTraffic, Forms.frmTormetoAxle, Forms.frmHydro}
        ' Only the dialogs' direct child text boxes are collected, with ElasticityBox left out.
        ' The order follows the dialogs and their Controls collections, so two calls can be
        ' compared element by element.
        Return dialogs.SelectMany(Function(f) f.Controls.OfType(Of TextBox)).Where(Function(b) b.Name <> "ElasticityBox").ToList()
    End Function

    <Test>
    Public Sub Start_OpensMainWindowInEnglishUnits()
        ' A fresh program starts in English units with an empty report.
        Assert.That(Main.Text, [Is].EqualTo("EcoPave Program (Ver 1.2)"))
        Assert.That(Main.mnuEnglishOption.Checked And Not Main.mnuMetricOption.Checked)
        Assert.That(Main.txtReports.Text, [Is].Empty)
    End Sub

    <Test>
    Public Sub DefaultOptions_SwitchUnitsAndTheNextDialogsFollow()
        ' Each unit switch raises one message box, so three "OK" answers are supplied and the
        ' three messages are checked in order.
        Using modal As New ModalAnswer("OK", "OK", "OK")
            Main.mnuMetricOption.PerformClick()
            Assert.That(Main.mnuMetricOption.Checked And Not Main.mnuEnglishOption.Checked)
            Main.mnuEnglishOption.PerformClick()
            Assert.That(Main.mnuEnglishOption.Checked And Not Main.mnuMetricOption.Checked)
            Main.mnuMetricOption.PerformClick()
            Assert.That(modal.Messages, [Is].EqualTo({"Metric System Selected", "English System Selected", "Metric System Selected"}))
        End Using
        ' Opening the dialogs after the switch makes them initialise in metric. The slab default
        ' 24.13 formatted with "0.0" becomes "24.1".
        Main.mnuPavementData.PerformClick()
        Main.mnuHydroDesignInputs.PerformClick()
        Assert.That(Forms.frmTormetoSlab.ThicknessLabel.Text, [Is].EqualTo("Trial Thickness, h (cm)"))
        Assert.That(Forms.frmTormetoSlab.ThicknessBox.Text, [Is].EqualTo("24.1"))
        Assert.That(Forms.frmHydro.Ap.Text, [Is].EqualTo("Pervious Concrete Area, m^2 = "))
        Assert.That(Forms.frmHydro.Ap_V.Text, [Is].EqualTo("1486.44864"))
        ' Initialising the dialogs disables both unit menus, so units can no longer change under
        ' values already entered.
        Assert.That(Main.mnuMetricOption.Enabled Or Main.mnuEnglishOption.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub SaveInputData_ThenReadDataFromFile_BringsEveryInputBack()
        Dim file As String = Path.Combine(folder, "input.DEF")
        For Each box As TextBox In Inputs()
            ' Appending "1" makes every value differ from its default, so a box that was not saved
            ' or not read back would show up.
            box.Text &= "1"
        Next
        ' These two choices are the opposite of the slab dialog's English defaults, which proves
        ' the radio buttons round-trip as well.
        Forms.frmTormetoSlab.Option1.Checked = True
        Forms.frmTormetoSlab.optDowelNo.Checked = True
        Dim saved As String() = Inputs().Select(Function(b) b.Text).ToArray()
        Click(Main.mnuSaveFile, file)

        ' The forms are discarded, but the folder field of this fixture instance still points at
        ' the saved file.
        NewProgram()
        Click(Main.mnuOpenFile, file, "OK")
        Assert.That(Inputs().Select(Function(b) b.Text), [Is].EqualTo(saved))
        Assert.That(Forms.frmTormetoSlab.Option1.Checked And Forms.frmTormetoSlab.optDowelNo.Checked)
        Assert.That(Main.mnuEnglishOption.Checked)
    End Sub

    <Test>
    Public Sub SaveFileAs_InMetricUnits_SwitchesUnitsWhenRead()
        Dim file As String = Path.Combine(folder, "metric.DEF")
        Click(Main.mnuMetricOption, "OK")
        ' Save As first receives the file name and then acknowledges the "Saved!" message.
        Using modal As New ModalAnswer(file, "OK")
            Main.mnuSaveAs.PerformClick()
            Assert.That(modal.Messages, [Is].EqualTo({file & " Saved!"}))
        End Using

        NewProgram()
        Click(Main.mnuOpenFile, file, "OK")
        ' Reading a file saved in metric switches the unit menus, and the slab dialog is then
        ' created with metric labels and defaults.
        Assert.That(Main.mnuMetricOption.Checked And Not Main.mnuEnglishOption.Checked)
        Assert.That(Forms.frmTormetoSlab.ThicknessLabel.Text, [Is].EqualTo("Trial Thickness, h (cm)"))
        Assert.That(Forms.frmTormetoSlab.ThicknessBox.Text, [Is].EqualTo("24.1"))
    End Sub

    <Test>
    Public Sub SaveReport_WritesTheReportOfTheLastAnalysis()
        Dim file As String = Path.Combine(folder, "report.PRN")
        Main.mnuFatigueAnalysis.PerformClick()
        Click(Main.mnuSaveReport, file, "OK")
        ' ReadAllLines returns no element after a final line break, while Split returns an empty
        ' one, so the report's last element is dropped from the comparison.
        Assert.That(IO.File.ReadAllLines(file), [Is].EqualTo(ReportLines().Take(ReportLines().Length - 1)))
        Assert.That(IO.File.ReadAllText(file), Does.Contain("Fatigue Analysis Solutions"))
    End Sub

    <Test>
    Public Sub PrintReport_LaysTheReportOverPagesAndStartsEachJobAtTheTop()
        Main.mnuFatigueAnalysis.PerformClick()
        Dim pages = Function() As Integer
                        ' PreviewPrintController renders the pages in memory, so the page count
                        ' can be read without a printer.
                        Dim preview As New Drawing.Printing.PreviewPrintController
                        Main.PrintDocument1.PrintController = preview
                        Main.PrintDocument1.Print()
                        Return preview.GetPreviewPageInfo().Length
                    End Function
        Dim first As Integer = pages()
        Assert.That(first, [Is].GreaterThan(1))
        ' Printing a second time must give the same page count, which shows that each job starts
        ' from the top of the report and not where the previous one stopped.
        Assert.That(pages(), [Is].EqualTo(first))
    End Sub

    <Test>
    Public Sub Exit_ClosesTheMainWindow()
        ' A reference is kept because reading Main after the exit would create a new default
        ' instance.
        Dim window As frmMain1 = Main
        window.mnuExit.PerformClick()
        Assert.That(window.IsDisposed)
    End Sub

    <Test>
    Public Sub PavementData_ChecksRangesRollsBackAndCancels()
        Dim slab = Forms.frmTormetoSlab
        Open(Main.mnuPavementData, slab)
        slab.ThicknessBox.Text = "12"
        ' The edit to 12 was made after the snapshot, so Cancel has to restore 9.5. The assertion
        ' requires the dialog to be hidden and the text to be 9.5.
        SwitchAwayAndBack(slab)
        slab.Cancel.PerformClick()
        Assert.That(slab.Visible Or slab.ThicknessBox.Text <> "9.5", [Is].False)

        Open(Main.mnuPavementData, slab)
        slab.ThicknessBox.Text = "10"
        slab.OkBtn.PerformClick()
        Assert.That(slab.Visible, [Is].False)
        Open(Main.mnuPavementData, slab)
        slab.ThicknessBox.Text = "ten"
        ' "ten" fails the numeric check after the range prompt is acknowledged. The box rolls back
        ' to 10 because the previous OK accepted that value into the snapshot.
        Click(slab.OkBtn, "OK")
        Assert.That(slab.Visible And slab.ThicknessBox.Text = "10")
        slab.ThicknessBox.Text = "30"
        Using modal As New ModalAnswer("Yes")
            ' 30 lies outside 4–20. Answering "Yes" takes the suggested maximum, and the range
            ' shows up in the message as "( 4,  20)".
            slab.OkBtn.PerformClick()
            Assert.That(modal.Messages(0), Does.EndWith("( 4,  20). Accept the suggested maximum value?"))
        End Using
        Assert.That(slab.ThicknessBox.Text, [Is].EqualTo("20"))
    End Sub

    <Test>
    Public Sub TrafficData_TakesGoodValuesIntoTheNextReportRollsBackAndCancels()
        Dim traffic = Forms.frmTormetoTraffic
        Open(Main.mnuTrafficData, traffic)
        traffic.ADT_V.Text = "5"
        SwitchAwayAndBack(traffic)
        traffic.Cancel.PerformClick()
        ' The default ADT of 1000 comes back after Cancel, even though the dialog was left and
        ' re-entered.
        Assert.That(traffic.Visible Or traffic.ADT_V.Text <> "1000", [Is].False)

        Open(Main.mnuTrafficData, traffic)
        traffic.ADT_V.Text = "2000"
        traffic.OK.PerformClick()
        Assert.That(traffic.Visible, [Is].False)
        Open(Main.mnuTrafficData, traffic)
        traffic.Years_V.Text = ""
        ' An empty box is not numeric, so the whole entry is rejected and Years returns to the
        ' accepted 20.
        traffic.OK.PerformClick()
        Assert.That(traffic.Visible And traffic.Years_V.Text = "20")

        Main.mnuFatigueAnalysis.PerformClick()
        ' The ADT of 2000 accepted by the earlier OK is what the analysis reports.
        Assert.That(ReportLine("Average Daily Traffic (ADT) ="), Does.EndWith("= 2000"))
        ' Twice the trucks of the default 1000: 2 x 315 expected 30-kip single axles.
        Assert.That(AxleRows("Single Axle")(0)(1), [Is].EqualTo("630"))

        traffic.grow_V.Text = "0"
        traffic.Years_V.Text = "10"
        traffic.OK.PerformClick()
        Main.mnuFatigueAnalysis.PerformClick()
        ' No growth: ten years of the same 200 trucks a day, 0.58 30-kip single axles per 1000.
        Assert.That(AxleRows("Single Axle")(0)(1), [Is].EqualTo("212"))
    End Sub

    <Test>
    Public Sub HydrologicalDesignInputs_ChecksRangesRollsBackAndCancels()
        Dim hydro = Forms.frmHydro
        Open(Main.mnuHydroDesignInputs, hydro)
        hydro.Ap_V.Text = "5"
        ' Cancel is pressed without switching away, which shows the plain opening snapshot is
        ' restored.
        hydro.Cancel.PerformClick()
        Assert.That(hydro.Visible Or hydro.Ap_V.Text <> "16000", [Is].False)

        Open(Main.mnuHydroDesignInputs, hydro)
        hydro.Precip_V.Text = "-"
        ' "-" alone is not numeric, so Precip rolls back to its accepted 1 and the dialog stays
        ' open.
        Click(hydro.OK, "OK")
        Assert.That(hydro.Visible And hydro.Precip_V.Text = "1")
        hydro.GammaS_V.Text = "x"
        Click(hydro.OK, "OK")
        Assert.That(hydro.Visible And hydro.GammaS_V.Text = "40")
        hydro.Ap_V.Text = "0.5"
        ' Declining the suggested minimum raises a second message. After that the value 0.5 is
        ' kept and the dialog closes.
        Using modal As New ModalAnswer("No", "OK")
            hydro.OK.PerformClick()
            Assert.That(modal.Messages, [Is].EqualTo({"Ap is not within the typical data range( 1,  1000000). Accept the suggested minimum value?", "Keep the Ap input value anyway!"}))
        End Using
        Assert.That(hydro.Visible Or hydro.Ap_V.Text <> "0.5", [Is].False)
    End Sub

    <Test>
    Public Sub AxleTable_ChecksRangesRollsBackAndCancels()
        Dim axle = Forms.frmTormetoAxle
        Open(Main.mnuInputAxles, axle)
        ' Row 4 of the single-axle counts defaults to 9.83, which Cancel must restore.
        axle.ssingle_V(4).Text = "1"
        SwitchAwayAndBack(axle)
        axle.cancel.PerformClick()
        Assert.That(axle.Visible Or axle.ssingle_V(4).Text <> "9.83", [Is].False)

        Open(Main.mnuInputAxles, axle)
        axle.tandem(2).Text = "250"
        ' 250 is out of range, and "Yes" accepts the suggested value of 200 before the dialog
        ' closes.
        Click(axle.ok, "Yes")
        Assert.That(axle.Visible Or axle.tandem(2).Text <> "200", [Is].False)
        Open(Main.mnuInputAxles, axle)
        axle.tridem_V(0).Text = "many"
        Click(axle.ok, "OK")
        ' The counts are shown with two decimals, so the rollback value is "0.00".
        Assert.That(axle.Visible And axle.tridem_V(0).Text = "0.00")

        ' A bad later row keeps the dialog up and rolls back that row only; rows after it stay
        ' edited, and Cancel still restores them.
        axle.ssingle_V(3).Text = "x"
        axle.ssingle_V(5).Text = "7"
        Click(axle.ok, "OK")
        SwitchAwayAndBack(axle)
        Assert.That(axle.Visible And axle.ssingle_V(3).Text = "5.92" And axle.ssingle_V(5).Text = "7")
        axle.cancel.PerformClick()
        Assert.That(axle.ssingle_V(5).Text, [Is].EqualTo("21.67"))
    End Sub

    <TestCase("mnuLight", False, "22", "0.96", "4", "0.00", "6")>
    <TestCase("mnuLight", True, "97.9", "0.96", "17.8", "0.00", "26.7")>
    <TestCase("mnuMedium", False, "26", "0.07", "8", "47.01", "10")>
    <TestCase("mnuMedium", True, "115.7", "0.07", "35.6", "47.01", "44.5")>
    <TestCase("mnuHeavy", False, "30", "0.45", "16", "99.34", "22")>
    <TestCase("mnuHeavy", True, "133.5", "0.45", "71.2", "99.34", "97.9")>
    <TestCase("mnuVeryHeavy", False, "34", "0.19", "24", "71.16", "22")>
    <TestCase("mnuVeryHeavy", True, "151", "0.19", "107", "71.16", "98")>
    <TestCase("mnuInputAxles", False, "30", "0.58", "16", "124.63", "22")>
    <TestCase("mnuInputAxles", True, "133.5", "0.58", "71.2", "124.63", "97.9")>
    Public Sub AxleLoadCategory_FillsTheTableInTheCurrentUnit(ByVal item As String, ByVal metric As Boolean, ByVal single0 As String, ByVal singleCount0 As String, ByVal tandem9 As String, ByVal tandemCount9 As String, ByVal tridem9 As String)
        If metric Then Click(Main.mnuMetricOption, "OK")
        ' The menu items are reached by reflection as non-public instance properties, so each
        ' category can be named as a string in the test cases.
        CType(GetType(frmMain1).GetProperty(item, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main), MenuItem).PerformClick()
        Dim axle = Forms.frmTormetoAxle
        ' The test cases check row 0 of the single axles and row 9 of the tandems and tridems.
        ' Metric loads are the kips converted, for example 30 kips × 4.45 = 133.5 kN, and the
        ' counts do not change with units.
        Assert.That({axle.ssingle(0).Text, axle.ssingle_V(0).Text, axle.tandem(9).Text, axle.tandem_V(9).Text, axle.tridem(9).Text, axle.tridem_V(9).Text},
                    [Is].EqualTo({single0, singleCount0, tandem9, tandemCount9, tridem9, "0.00"}))
        Assert.That(axle.Label9(1).Text, [Is].EqualTo(If(metric, "Axle Load (kN)", "Axle Load (kips)")))
        Assert.That(Main.mnuMetricOption.Enabled Or Main.mnuEnglishOption.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub FatigueAnalysis_ReportsEachRowFromTheInputsAndTheirSum()
        ' The thickness is set without pressing OK, so the analysis reads the box as it stands.
        Forms.frmTormetoSlab.ThicknessBox.Text = "7"
        Click(Main.mnuFatigueAnalysis, "OK")
        Dim axle = Forms.frmTormetoAxle
        Dim counts As VB6.TextBoxArray() = {axle.ssingle_V, axle.tandem_V, axle.tridem_V}
        ' Trucks in the design lane over the period, in thousands: ADT 1000, 10% trucks, 50% and
        ' 100% distributions, 4% growth over 20 years.
        Dim trucks As Double = 1000 * 0.1 * 365 * 0.5 * 1.0 * (1.04 ^ 20 - 1) / 0.04 / 1000
        Dim sum As Double
        For i As Short = 0 To 2
            Dim kind As String = {"Single", "Tandem", "Tridem"}(i)
            Dim rows As String()() = AxleRows(kind & " Axle")
            For j As Short = 0 To 9
                Dim row As String() = rows(j)
                Dim expected As Double = Val(counts(i)(j).Text) * trucks
                ' Each row is recomputed with the same model functions, using thickness 7, the
                ' default k of 130 and rupture modulus 650, at 90 for the third argument of
                ' AllowNeq.
                Dim stress As Double = tormeto_mdl.EqStrs(7, 130, 4000000, Val(row(0)), {"SA", "TA", "TriA"}(i), "NS")
                Dim allowed As Double = tormeto_mdl.AllowNeq(stress, 650, 90)
                Assert.That(Val(row(1)), [Is].EqualTo(expected).Within(1))
                Assert.That(Val(row(2)), [Is].EqualTo(stress).Within(0.1))
                ' An allowed count of 100,000,000 or more is reported as "Unlimited" with 0.0
                ' damage and is left out of the sum.
                If allowed >= 100000000.0 Then
                    Assert.That(row.Skip(4), [Is].EqualTo({"Unlimited", "0.0"}))
                Else
                    ' The tolerance grows with the allowed count, for example 0.5 + 2,000,000 /
                    ' 1,000,000 = 2.5 repetitions, because large counts are rounded in the report.
                    Assert.That(Val(row(4)), [Is].EqualTo(allowed).Within(0.5 + allowed / 1000000))
                    ' Damage is expected over allowed as a percent. For example, 315 expected
                    ' against 1,000 allowed gives 31.5.
                    Assert.That(Val(row(5)), [Is].EqualTo(expected / allowed * 100).Within(0.1))
                    sum += expected / allowed * 100
                End If
            Next
        Next
        Assert.That(DamageSum(), [Is].EqualTo(sum).Within(0.1))

        ' In metric units the stress and the rupture modulus are both in kPa.
        NewProgram()
        Click(Main.mnuMetricOption, "OK")
        Click(Main.mnuFatigueAnalysis)
        Dim first As String() = AxleRows("Single Axle")(0)
        ' Column 3 is the stress ratio, so in metric it must equal the stress over the rupture box
        ' value, both in kPa.
        Assert.That(Val(first(3)), [Is].EqualTo(Val(first(2)) / Val(Forms.frmTormetoSlab.RuptureBox.Text)).Within(0.001))
    End Sub

    <Test>
    Public Sub ComputeRequiredSlabThickness_ThickensAFailingStartThinsAPassingOne()
        Dim slab = Forms.frmTormetoSlab
        ' Starting below and above the answer gives the same 7.75, so the search moves in either
        ' direction. The result is written back to the box.
        For Each start As String In {"4", "14"}
            slab.ThicknessBox.Text = start
            Using modal As New ModalAnswer("OK")
                Main.mnuComputeSlabThickness.PerformClick()
                Assert.That(modal.Messages, [Is].EqualTo({"The Recommended Minimum Slab Thickness is :  7.75  in."}))
            End Using
            Assert.That(slab.ThicknessBox.Text, [Is].EqualTo("7.75"))
            Assert.That(DamageSum(), [Is].LessThan(100))
        Next
        ' 7.5 must fail at 100% damage or more, so 7.75 is the least passing thickness the search
        ' reaches.
        slab.ThicknessBox.Text = "7.5"
        Click(Main.mnuFatigueAnalysis, "OK")
        Assert.That(DamageSum(), [Is].GreaterThanOrEqualTo(100))

        ' With no traffic every slab passes: the search stops at the least thickness, 4 in.
        Forms.frmTormetoTraffic.ADT_V.Text = "0"
        Using modal As New ModalAnswer("OK")
            Main.mnuComputeSlabThickness.PerformClick()
            Assert.That(modal.Messages, [Is].EqualTo({"The Recommended Minimum Slab Thickness is :  4.00  in."}))
        End Using
    End Sub

    <Test>
    Public Sub ComputeReservoirLayerThickness_InEnglishAndMetricUnits()
        Using modal As New ModalAnswer("OK")
            Main.mnuComputeReservoirThickness.PerformClick()
            ' The English result is 7.50 in, and the same figure appears in the report.
            Assert.That(modal.Messages(0), Does.EndWith(":  7.50  in."))
        End Using
        Assert.That(Figures("Thickness of the Subbase/Reservoir, in.").Last(), [Is].EqualTo("7.50"))

        NewProgram()
        Click(Main.mnuMetricOption, "OK")
        Using modal As New ModalAnswer("OK")
            Main.mnuComputeReservoirThickness.PerformClick()
            ' The metric result is the same thickness converted: 7.50 × 2.54 = 19.05 cm.
            Assert.That(modal.Messages(0), Does.EndWith(":  19.05  cm."))
        End Using
        Assert.That(Figures("Thickness of the Subbase/Reservoir, cm").Last(), [Is].EqualTo("19.05"))
    End Sub

    <Test>
    Public Sub About_OpensCentredAndOpensAgainAfterClosing()
        Main.mnuAbout.PerformClick()
        Dim about = Forms.frmAbout
        Assert.That(about.Visible And about.Text = "About EcoPave")
        ' Centred vertically means Top = (screen height − form height) \ 2, allowing 1 pixel for
        ' rounding.
        Assert.That(about.Top, [Is].EqualTo((Screen.PrimaryScreen.Bounds.Height - about.Height) \ 2).Within(1))
        about.Close()
        Main.mnuAbout.PerformClick()
        ' A closed default form is disposed, so opening About again has to produce a new instance.
        Assert.That(Forms.frmAbout.Visible And Forms.frmAbout IsNot about)
    End Sub
End Class
