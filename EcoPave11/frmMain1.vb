Imports Microsoft.VisualBasic.Compatibility

Public Class frmMain1
    Public strFilePath As String
    ''' <summary>
    ''' Tested by mnuExit_Click to decide whether to offer a report save before closing. The load
    ''' handler sets it False, and so does each save routine once its file is written.
    ''' </summary>
    Public blnChange As Boolean
    ''' <summary>
    ''' True when metric units are chosen. It decides how TORMETO_calc_data converts inputs, which
    ''' unit marker the save routines write, and which unit headings and conversions the report
    ''' uses.
    ''' </summary>
    Dim si_check As Boolean
    ''' <summary>
    ''' Axle loads in kips for the current computation. The first index is the axle type (0 single,
    ''' 1 tandem, 2 tridem) and the second is the table row 0 to 9, matching the control arrays on
    ''' frmTormetoAxle.
    ''' </summary>
    Dim AxleP(2, 9) As Single
    ''' <summary>
    ''' Expected repetitions for each axle type and row: the table frequency scaled by the traffic
    ''' total. Both the fatigue and the erosion percentages divide this by their own allowable
    ''' counts.
    ''' </summary>
    Dim pre_axle(2, 9) As Single
    ''' <summary>
    ''' When set, TORMETO_calc_data computes the fatigue arrays and PrintToFile includes the fatigue
    ''' section. Both menu computations set it True before calling.
    ''' </summary>
    Dim fatigue_check As Boolean
    ''' <summary>
    ''' Equivalent stress for each axle type and row, as returned by tormeto_mdl.EqStrs. The report
    ''' prints it as psi, or multiplies it by 6.89 to show kPa.
    ''' </summary>
    Dim Answer(2, 9) As Single
    ''' <summary>
    ''' Allowable fatigue repetitions per axle type and row. A value of 1e8 or more is treated as
    ''' unlimited, both in the sum and in the report.
    ''' </summary>
    Dim fatigue_allow_axle(2, 9) As Single
    ''' <summary>
    ''' Fatigue damage per axle row, in percent. fatigue_percent_sum adds up all thirty entries.
    ''' </summary>
    Dim fatigue_percent(2, 9) As Single
    ''' <summary>
    ''' Total fatigue damage over all axle types and rows. The menu message, the report warning and
    ''' the thickness search each compare it with 100.
    ''' </summary>
    Dim fatigue_percent_sum As Single
    ''' <summary>
    ''' When set, TORMETO_calc_data fills the erosion arrays and PrintToFile prints the erosion
    ''' section.
    ''' </summary>
    Dim erosion_check As Boolean
    ''' <summary>
    ''' Only rows 0 (single) and 1 (tandem) of the erosion arrays are written by TORMETO_calc_data;
    ''' row 2 is left as it was.
    ''' </summary>
    Dim ErosionF(2, 9) As Single
    Dim power(2, 9) As Single
    ''' <summary>
    ''' Allowable erosion repetitions per row. The same 1e8 unlimited rule as fatigue applies.
    ''' </summary>
    Dim erosion_allow_axle(2, 9) As Single
    Dim erosion_percent(2, 9) As Single
    ''' <summary>
    ''' Sum of erosion percentages over the single and tandem rows. The thickness search tests it
    ''' against 100 together with the fatigue sum.
    ''' </summary>
    Dim erosion_percent_sum As Single
    ''' <summary>
    ''' Reservoir results from mnuComputeReservoirThickness, kept in English units (in, ft³, in).
    ''' They are converted only when the report prints them in metric.
    ''' </summary>
    Dim Intensity As Single
    Dim Volume1 As Single
    Dim hs As Single
    ''' <summary>
    ''' Set True only while a reservoir computation runs, so PrintToFile adds the hydrological
    ''' section to that one report.
    ''' </summary>
    Dim Hydro_check As Boolean

    ''' <summary>
    ''' The controls on this form exist only after InitializeComponent runs, so any setup that
    ''' touches them must come after this call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The designer starts with English checked, so si_check starts False.
    ''' </summary>
    Private Sub frmMain1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Me.mnuMetricOption.Checked Then
            si_check = True
        Else
            si_check = False
        End If

        ' Starts with an empty report box. The print handler prints whatever this box holds.
        txtReports.Text = ""
        blnChange = False
    End Sub

    '****************************************************************************
    '  Open Input File
    '****************************************************************************
    Private Sub mnuOpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenFile.Click

        ' Reads a .DEF file strictly by line position, in the same order mnuSaveFile writes it.
        ' Any field added or moved in one routine must be changed in the other.
        Dim openFileDialog1 As New OpenFileDialog()

        Dim sFileName As String       ' Filename
        Dim objReader As System.IO.StreamReader

        ' Both file dialogs set RestoreDirectory, so browsing does not move the working directory
        ' that the relative "..\" paths here and in ReportText resolve against.
        openFileDialog1.InitialDirectory = "..\"
        openFileDialog1.Filter = "DEF files (*.DEF)|*.DEF"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.ShowHelp = True
        openFileDialog1.ShowReadOnly = True
        openFileDialog1.RestoreDirectory = True
        openFileDialog1.Title = "Open File"
        openFileDialog1.DefaultExt = "DEF"

        ' Cancel leaves every form untouched.
        If openFileDialog1.ShowDialog() = DialogResult.OK Then
            sFileName = openFileDialog1.FileName

            'Open the file selected
            objReader = My.Computer.FileSystem.OpenTextFileReader(sFileName)
            ' Closed in Finally, so a file that ends early or breaks the parser is not left open.
            Try

                Dim input As String = ""

                ' The first line decides the units. A line matching neither marker leaves
                ' si_check, the labels and the menu checks as they were, and the values below are
                ' then taken in whatever unit is current.
                input = objReader.ReadLine
                'US or SI?
                If input = "****ENG****" Then
                    si_check = False
                    cis_load()
                    ' The menu checks are set to match the file, because the axle preset routines
                    ' test mnuMetricOption.Checked rather than si_check.
                    Me.mnuEnglishOption.Checked = True
                    Me.mnuMetricOption.Checked = False
                ElseIf input = "****SI****" Then
                    si_check = True
                    si_load()
                    Me.mnuEnglishOption.Checked = False
                    Me.mnuMetricOption.Checked = True
                End If
                ' Skips the blank line, then reads the section header.
                input = objReader.ReadLine
                ' If this header is missing, the slab and traffic boxes keep their current values.
                input = objReader.ReadLine
                ' The slab and traffic block is read only when the header matches.
                If input = "***EcoPave***" Then
                    ' Each lone ReadLine in this block skips a blank separator line written by the
                    ' save routine.
                    input = objReader.ReadLine
                    ' Thickness, support and rupture are copied as text, in the file's unit, with
                    ' no numeric check. Val reads them only when a computation runs.
                    input = objReader.ReadLine
                    frmTormetoSlab.ThicknessBox.Text = input
                    input = objReader.ReadLine
                    frmTormetoSlab.SupportBox.Text = input
                    input = objReader.ReadLine
                    frmTormetoSlab.RuptureBox.Text = input
                    input = objReader.ReadLine
                    input = objReader.ReadLine
                    ' The save routines write "Yes" or "No". Any other text, including an empty
                    ' line, selects Option2.
                    If input = "Yes" Then
                        frmTormetoSlab.Option1.Checked = True
                    Else
                        frmTormetoSlab.Option2.Checked = True
                    End If
                    input = objReader.ReadLine
                    ' The dowel pair follows the same rule: only "Yes" selects OptDowelYes.
                    If input = "Yes" Then
                        frmTormetoSlab.OptDowelYes.Checked = True
                    Else
                        frmTormetoSlab.optDowelNo.Checked = True
                    End If
                    input = objReader.ReadLine
                    input = objReader.ReadLine
                    ' Traffic boxes are filled in save order. Non-numeric text loads without error
                    ' and later reads as 0 through Val.
                    frmTormetoTraffic.ADT_V.Text = input
                    input = objReader.ReadLine
                    frmTormetoTraffic.TD_V.Text = input
                    input = objReader.ReadLine
                    frmTormetoTraffic.grow_V.Text = input
                    input = objReader.ReadLine
                    frmTormetoTraffic.DD_V.Text = input
                    input = objReader.ReadLine
                    frmTormetoTraffic.LD_V.Text = input
                    input = objReader.ReadLine
                    frmTormetoTraffic.R1_V.Text = input
                    input = objReader.ReadLine
                    frmTormetoTraffic.Years_V.Text = input
                    ' Consumes the blank line written after the years value, leaving the reader at
                    ' the first axle row.
                    input = objReader.ReadLine
                End If

                Dim i As Short
                ' Reads ten axle rows. WriteLine wrote each row as six quoted, comma-separated values,
                ' and the parser strips the quotes.
                For i = 0 To 9
                    ' At end of file ReadLine returns Nothing and the StringReader constructor
                    ' throws. Finally then closes the file, and the success message is skipped.
                    Dim myString As String = objReader.ReadLine
                    Dim MyReader As New FileIO.TextFieldParser( _
                                    New System.IO.StringReader(myString))
                    ' The parser removes the enclosing quotes, so a value saved as "30" comes back
                    ' as 30. A comma inside quotes stays part of its value.
                    MyReader.HasFieldsEnclosedInQuotes = True
                    MyReader.SetDelimiters(",")
                    Dim currentRow As String()
                    Dim currentField() As String
                    ' Holds exactly six fields. A shorter row leaves the later slots Nothing.
                    currentField = New String(5) {}
                    Dim y As Integer = 0

                    ' A single line normally yields one ReadFields call. y runs across all calls,
                    ' so a line with more than six fields overruns currentField and throws.
                    While Not MyReader.EndOfData
                        currentRow = MyReader.ReadFields()
                        For Each fieldValue As String In currentRow
                            currentField(y) = fieldValue
                            y = y + 1
                        Next
                    End While
                    ' Field order is load then frequency, for single, tandem and tridem in turn,
                    ' the same order WriteLine uses when saving.
                    frmTormetoAxle.ssingle(i).Text = currentField(0)
                    frmTormetoAxle.ssingle_V(i).Text = currentField(1)
                    frmTormetoAxle.tandem(i).Text = currentField(2)
                    frmTormetoAxle.tandem_V(i).Text = currentField(3)
                    frmTormetoAxle.tridem(i).Text = currentField(4)
                    frmTormetoAxle.tridem_V(i).Text = currentField(5)
                    ' Each row gets its own parser, which is closed before the next row is read.
                    MyReader.Close()
                Next
                ' Skips the blank line before the six hydrological values.
                input = objReader.ReadLine
                ' Read straight into the text boxes with no check, in the order the save routines
                ' write them: Ap, Ab, Precip, DetTime, Permb, GammaS.
                frmHydro.Ap_V.Text = objReader.ReadLine
                frmHydro.Ab_V.Text = objReader.ReadLine
                frmHydro.Precip_V.Text = objReader.ReadLine
                frmHydro.DetTime_V.Text = objReader.ReadLine
                frmHydro.Permb_V.Text = objReader.ReadLine
                frmHydro.GammaS_V.Text = objReader.ReadLine

                ' Reads the blank line before the end marker. The marker itself is never read or
                ' checked.
                input = objReader.ReadLine
            Finally
                objReader.Close()
            End Try
            ' Reached only when the Try block completes. An exception passes through Finally and
            ' out of the handler, so no success message appears.
            MsgBox(sFileName & "  Loaded!")
        End If
    End Sub

    '****************************************************************************
    '  Save Input Data 
    '****************************************************************************
    Private Sub mnuSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveFile.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        Dim strSavefile As String       ' Filename

        strSavefile = saveFileDialog1.FileName
        saveFileDialog1.InitialDirectory = "..\"
        saveFileDialog1.Filter = "DEF files (*.DEF)|*.DEF"
        saveFileDialog1.FilterIndex = 1
        saveFileDialog1.RestoreDirectory = True
        saveFileDialog1.Title = "Save File"
        saveFileDialog1.DefaultExt = "DEF"

        ' Cancel writes nothing and leaves blnChange as it was.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            strSavefile = saveFileDialog1.FileName

            ' All file I/O in this form uses file number 1, so none of these routines may run
            ' while another has it open.
            FileOpen(1, strSavefile, OpenMode.Output)

            ' The unit marker must be the first line, because the reader sets si_check and the
            ' labels from it.
            If si_check = False Then
                ' Opening for output emptied any existing file of this name, so nothing from an
                ' older save survives these lines.
                PrintLine(1, "****ENG****")
            ElseIf si_check = True Then
                PrintLine(1, "****SI****")
            End If

            ' Each bare PrintLine writes a blank separator that mnuOpenFile skips with a lone
            ' ReadLine. Adding or removing one shifts every later field on reading.
            PrintLine(1)
            PrintLine(1, "***EcoPave***")
            PrintLine(1)
            ' Text box values are written as they stand, one per line. A value holding a line
            ' break would add a line and shift every later field when read back.
            PrintLine(1, frmTormetoSlab.ThicknessBox.Text)
            PrintLine(1, frmTormetoSlab.SupportBox.Text)
            PrintLine(1, frmTormetoSlab.RuptureBox.Text)
            PrintLine(1)
            ' Only "Yes" or "No" is written, which the reader maps back to the two option pairs.
            If frmTormetoSlab.Option1.Checked = True Then
                PrintLine(1, "Yes")
            Else
                PrintLine(1, "No")
            End If
            If frmTormetoSlab.OptDowelYes.Checked = True Then
                PrintLine(1, "Yes")
            Else
                PrintLine(1, "No")
            End If
            PrintLine(1)
            ' Traffic values go out in the order ADT, TD, grow, DD, LD, R1, Years, and mnuOpenFile
            ' reads them back in that order.
            PrintLine(1, frmTormetoTraffic.ADT_V.Text)
            PrintLine(1, frmTormetoTraffic.TD_V.Text)
            PrintLine(1, frmTormetoTraffic.grow_V.Text)
            PrintLine(1, frmTormetoTraffic.DD_V.Text)
            PrintLine(1, frmTormetoTraffic.LD_V.Text)
            PrintLine(1, frmTormetoTraffic.R1_V.Text)
            PrintLine(1, frmTormetoTraffic.Years_V.Text)
            PrintLine(1)
            Dim i As Short
            For i = 0 To 9
                ' Uses WriteLine rather than PrintLine because it quotes each value and separates
                ' values with commas, the form the reader's TextFieldParser expects.
                WriteLine(1, frmTormetoAxle.ssingle(i).Text, frmTormetoAxle.ssingle_V(i).Text, frmTormetoAxle.tandem(i).Text, frmTormetoAxle.tandem_V(i).Text, frmTormetoAxle.tridem(i).Text, frmTormetoAxle.tridem_V(i).Text)
            Next
            PrintLine(1)
            ' The six hydrological values follow the blank line, in the order the reader expects.
            PrintLine(1, frmHydro.Ap_V.Text)
            PrintLine(1, frmHydro.Ab_V.Text)
            PrintLine(1, frmHydro.Precip_V.Text)
            PrintLine(1, frmHydro.DetTime_V.Text)
            PrintLine(1, frmHydro.Permb_V.Text)
            PrintLine(1, frmHydro.GammaS_V.Text)
            PrintLine(1)
            PrintLine(1, "EcoPave Data End")
            ' Releases file number 1 so that ReportText and PrintToFile can use it again.
            FileClose(1)
            ' Clearing the flag stops mnuExit_Click from asking about a save.
            blnChange = False
        End If

    End Sub
    '****************************************************************************
    '  Save As 
    '****************************************************************************
    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        Dim objWriter As System.IO.FileStream
        Dim strSavefile As String       ' Filename

        saveFileDialog1.InitialDirectory = "c:\"
        saveFileDialog1.Filter = "DEF files (*.DEF)|*.DEF"
        saveFileDialog1.FilterIndex = 1
        saveFileDialog1.RestoreDirectory = True
        saveFileDialog1.Title = "Save as"
        saveFileDialog1.DefaultExt = "DEF"

        strSavefile = saveFileDialog1.FileName

        If strSavefile = "" Then
            saveFileDialog1.InitialDirectory = "..\"
            saveFileDialog1.Filter = "DEF files (*.DEF)|*.DEF"
            saveFileDialog1.FilterIndex = 1
            saveFileDialog1.RestoreDirectory = True
            saveFileDialog1.Title = "Save as"
            saveFileDialog1.DefaultExt = "DEF"
            ' This branch writes the same layout as mnuSaveFile, line for line. A format change
            ' must be made here, in mnuSaveFile and in mnuOpenFile together.
            If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                strSavefile = saveFileDialog1.FileName

                FileOpen(1, strSavefile, OpenMode.Output)

                If si_check = False Then
                    PrintLine(1, "****ENG****")
                ElseIf si_check = True Then
                    PrintLine(1, "****SI****")
                End If

                PrintLine(1)
                PrintLine(1, "***EcoPave***")
                PrintLine(1)
                PrintLine(1, frmTormetoSlab.ThicknessBox.Text)
                PrintLine(1, frmTormetoSlab.SupportBox.Text)
                PrintLine(1, frmTormetoSlab.RuptureBox.Text)
                PrintLine(1)
                If frmTormetoSlab.Option1.Checked = True Then
                    PrintLine(1, "Yes")
                Else
                    PrintLine(1, "No")
                End If
                If frmTormetoSlab.OptDowelYes.Checked = True Then
                    PrintLine(1, "Yes")
                Else
                    PrintLine(1, "No")
                End If
                PrintLine(1)
                PrintLine(1, frmTormetoTraffic.ADT_V.Text)
                PrintLine(1, frmTormetoTraffic.TD_V.Text)
                PrintLine(1, frmTormetoTraffic.grow_V.Text)
                PrintLine(1, frmTormetoTraffic.DD_V.Text)
                PrintLine(1, frmTormetoTraffic.LD_V.Text)
                PrintLine(1, frmTormetoTraffic.R1_V.Text)
                PrintLine(1, frmTormetoTraffic.Years_V.Text)
                PrintLine(1)
                Dim i As Short
                For i = 0 To 9
                    WriteLine(1, frmTormetoAxle.ssingle(i).Text, frmTormetoAxle.ssingle_V(i).Text, frmTormetoAxle.tandem(i).Text, frmTormetoAxle.tandem_V(i).Text, frmTormetoAxle.tridem(i).Text, frmTormetoAxle.tridem_V(i).Text)
                Next
                PrintLine(1)
                PrintLine(1, frmHydro.Ap_V.Text)
                PrintLine(1, frmHydro.Ab_V.Text)
                PrintLine(1, frmHydro.Precip_V.Text)
                PrintLine(1, frmHydro.DetTime_V.Text)
                PrintLine(1, frmHydro.Permb_V.Text)
                PrintLine(1, frmHydro.GammaS_V.Text)
                PrintLine(1)
                PrintLine(1, "EcoPave Data End")
                FileClose(1)
                ' Unlike mnuSaveFile, this path confirms the save with a message.
                MsgBox(saveFileDialog1.FileName & " Saved!")
                blnChange = False
            End If
        Else
            objWriter = New System.IO.FileStream(strSavefile, IO.FileMode.Open, IO.FileAccess.Write)
            Dim sw1 As New System.IO.StreamWriter(objWriter)

            FileOpen(1, strSavefile, OpenMode.Output)

            If si_check = False Then
                PrintLine(1, "****ENG****")
            ElseIf si_check = True Then
                PrintLine(1, "****SI****")
            End If

            PrintLine(1)
            PrintLine(1, "***EcoPave***")
            PrintLine(1)
            PrintLine(1, frmTormetoSlab.ThicknessBox.Text)
            PrintLine(1, frmTormetoSlab.SupportBox.Text)
            PrintLine(1, frmTormetoSlab.RuptureBox.Text)
            PrintLine(1)
            If frmTormetoSlab.Option1.Checked = True Then
                PrintLine(1, "Yes")
            Else
                PrintLine(1, "No")
            End If
            If frmTormetoSlab.OptDowelYes.Checked = True Then
                PrintLine(1, "Yes")
            Else
                PrintLine(1, "No")
            End If
            PrintLine(1)
            PrintLine(1, frmTormetoTraffic.ADT_V.Text)
            PrintLine(1, frmTormetoTraffic.TD_V.Text)
            PrintLine(1, frmTormetoTraffic.grow_V.Text)
            PrintLine(1, frmTormetoTraffic.DD_V.Text)
            PrintLine(1, frmTormetoTraffic.LD_V.Text)
            PrintLine(1, frmTormetoTraffic.R1_V.Text)
            PrintLine(1, frmTormetoTraffic.Years_V.Text)
            PrintLine(1)
            Dim i As Short
            For i = 0 To 9
                WriteLine(1, frmTormetoAxle.ssingle(i).Text, frmTormetoAxle.ssingle_V(i).Text, frmTormetoAxle.tandem(i).Text, frmTormetoAxle.tandem_V(i).Text, frmTormetoAxle.tridem(i).Text, frmTormetoAxle.tridem_V(i).Text)
            Next
            PrintLine(1)
            PrintLine(1, frmHydro.Ap_V.Text)
            PrintLine(1, frmHydro.Ab_V.Text)
            PrintLine(1, frmHydro.Precip_V.Text)
            PrintLine(1, frmHydro.DetTime_V.Text)
            PrintLine(1, frmHydro.Permb_V.Text)
            PrintLine(1, frmHydro.GammaS_V.Text)
            PrintLine(1)
            PrintLine(1, "EcoPave Data End")
            FileClose(1)
            Me.Text = strSavefile & " - File2 Saved."
            blnChange = False
        End If


    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        If blnChange Then
            ' The message box has only an OK button, so the report save dialog follows whenever
            ' blnChange is set.
            If MessageBox.Show("Save Outputs before closing?") = DialogResult.OK Then
                ' PerformClick runs mnuSaveReport_Click, which saves the report built from the
                ' current results, not the input data.
                mnuSaveReport.PerformClick()
            End If
        End If

        ' Closes the main form whether or not a report was saved.
        Me.Close()
    End Sub
    Private Sub frmMain1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If blnChange Then
        End If
    End Sub

    ''' <summary>
    ''' Fatigue only. With erosion_check off, the erosion section is neither computed nor printed.
    ''' </summary>
    Private Sub mnuFatigueAnalysis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFatigueAnalysis.Click
        Dim str1 As String = ""
        Cursor.Current = Cursors.WaitCursor
        ' Both flags are set before the computation because TORMETO_calc_data and PrintToFile read
        ' them at call time.
        fatigue_check = True
        erosion_check = False
        ' Val reads the leading number of the text, so "8.5 in" gives 8.5 and text starting with a
        ' letter gives 0. The thickness stays in the current unit; TORMETO_calc_data converts it.
        TORMETO_calc_data(Val(frmTormetoSlab.ThicknessBox.Text))
        ' Runs after the computation so the report shows the arrays just filled.
        ReportText()
        If fatigue_percent_sum > 100 Then
            str1 = "The fatigue damage exceeds 100%."
            MsgBox(str1, MsgBoxStyle.Information, "TORMETO Thickness Design: Fatigue Analysis")
        End If
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub mnuHeavy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHeavy.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Short
        ' Centres the form on the primary screen. The twips round trip ends in pixels, the unit
        ' Left and Top expect.
        frmTormetoAxle.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmTormetoAxle.Width)) / 2)
        frmTormetoAxle.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmTormetoAxle.Height)) / 2)
        frmTormetoAxle.Show()
        ' Tests the menu check, not si_check. The option handlers, the load handler and the file
        ' reader keep the two in step.
        If Me.mnuMetricOption.Checked = False Then
            ' Label9 holds one load heading for each of the three axle type columns.
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kips)"
            Next i
            For i = 0 To 9
                ' Loads fall by 2, 4 and 6 kips per row: single 30 to 12, tandem 52 to 16, tridem
                ' 76 to 22.
                frmTormetoAxle.ssingle(i).Text = 30 - i * 2
                frmTormetoAxle.tandem(i).Text = 52 - i * 4
                frmTormetoAxle.tridem(i).Text = 76 - i * 6
            Next i
        Else
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kN)"
            Next i
            For i = 0 To 9
                ' Uses 4.45 kN per kip, so 30 kips shows as 133.5 kN. TORMETO_calc_data divides by the
                ' same factor.
                frmTormetoAxle.ssingle(i).Text = VB6.Format((30 - i * 2) * 4.45, "0.0")
                frmTormetoAxle.tandem(i).Text = VB6.Format((52 - i * 4) * 4.45, "0.0")
                frmTormetoAxle.tridem(i).Text = VB6.Format((76 - i * 6) * 4.45, "0.0")
            Next i
        End If
        ' All four load and frequency columns are made visible so every row filled below shows.
        For i = 0 To 9
            frmTormetoAxle.tandem(i).Visible = True
            frmTormetoAxle.tandem_V(i).Visible = True
            frmTormetoAxle.tridem(i).Visible = True
            frmTormetoAxle.tridem_V(i).Visible = True
        Next i
        ' Frequencies per 1000 trucks, matched by index to the load rows above. All tridem
        ' frequencies are zero, so tridems add no damage.
        frmTormetoAxle.ssingle_V(0).Text = VB6.Format(0.45, "0.00")
        frmTormetoAxle.ssingle_V(1).Text = VB6.Format(0.85, "0.00")
        frmTormetoAxle.ssingle_V(2).Text = VB6.Format(1.78, "0.00")
        frmTormetoAxle.ssingle_V(3).Text = VB6.Format(5.21, "0.00")
        frmTormetoAxle.ssingle_V(4).Text = VB6.Format(7.85, "0.00")
        frmTormetoAxle.ssingle_V(5).Text = VB6.Format(16.33, "0.00")
        frmTormetoAxle.ssingle_V(6).Text = VB6.Format(25.15, "0.00")
        frmTormetoAxle.ssingle_V(7).Text = VB6.Format(31.82, "0.00")
        frmTormetoAxle.ssingle_V(8).Text = VB6.Format(47.73, "0.00")
        frmTormetoAxle.ssingle_V(9).Text = VB6.Format(182.02, "0.00")
        frmTormetoAxle.tandem_V(0).Text = VB6.Format(1.19, "0.00")
        frmTormetoAxle.tandem_V(1).Text = VB6.Format(2.91, "0.00")
        frmTormetoAxle.tandem_V(2).Text = VB6.Format(8.01, "0.00")
        frmTormetoAxle.tandem_V(3).Text = VB6.Format(21.31, "0.00")
        frmTormetoAxle.tandem_V(4).Text = VB6.Format(56.25, "0.00")
        frmTormetoAxle.tandem_V(5).Text = VB6.Format(103.63, "0.00")
        frmTormetoAxle.tandem_V(6).Text = VB6.Format(121.22, "0.00")
        frmTormetoAxle.tandem_V(7).Text = VB6.Format(72.54, "0.00")
        frmTormetoAxle.tandem_V(8).Text = VB6.Format(85.94, "0.00")
        frmTormetoAxle.tandem_V(9).Text = VB6.Format(99.34, "0.00")
        For i = 0 To 9
            frmTormetoAxle.tridem_V(i).Text = VB6.Format(0, "0.00")
        Next i

        ' Both unit options lock once a table is filled. The table's load text is in the current
        ' unit, and TORMETO_calc_data converts it according to si_check at compute time.
        Me.mnuMetricOption.Enabled = False
        Me.mnuEnglishOption.Enabled = False
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmAbout.Width)) / 2)
        frmAbout.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmAbout.Height)) / 2)
        ' Show opens the form modeless, so the main form stays usable while it is open.
        frmAbout.Show()
    End Sub
    Private Sub mnuLight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLight.Click
        Cursor.Current = Cursors.WaitCursor

        Dim i As Short
        frmTormetoAxle.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmTormetoAxle.Width)) / 2)
        frmTormetoAxle.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmTormetoAxle.Height)) / 2)
        frmTormetoAxle.Show()
        ' Unlike the heavy and medium routines, this one leaves the visibility of the tandem and
        ' tridem columns as it is.
        If Me.mnuMetricOption.Checked = False Then
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kips)"
            Next i
            ' Single loads run from 22 down to 4 kips; tandem and tridem start at 36 and 58.
            For i = 0 To 9
                frmTormetoAxle.ssingle(i).Text = 22 - i * 2
                frmTormetoAxle.tandem(i).Text = 36 - i * 4
                frmTormetoAxle.tridem(i).Text = 58 - i * 6
            Next i
            ' The formula gives 0 for the last tandem row and 4 for the last tridem row. These
            ' overrides set 4 and 6 kips instead.
            frmTormetoAxle.tandem(9).Text = 4
            frmTormetoAxle.tridem(9).Text = 6
        Else
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kN)"
            Next i
            For i = 0 To 9
                frmTormetoAxle.ssingle(i).Text = VB6.Format((22 - i * 2) * 4.45, "0.0")
                frmTormetoAxle.tandem(i).Text = VB6.Format((36 - i * 4) * 4.45, "0.0")
                frmTormetoAxle.tridem(i).Text = VB6.Format((58 - i * 6) * 4.45, "0.0")
            Next i
            ' 17.8 kN is 4 kips × 4.45, matching the English override.
            frmTormetoAxle.tandem(9).Text = 17.8
            frmTormetoAxle.tridem(9).Text = 6 * 4.45
        End If
        frmTormetoAxle.ssingle_V(0).Text = VB6.Format(0.96, "0.00")
        frmTormetoAxle.ssingle_V(1).Text = VB6.Format(4.23, "0.00")
        frmTormetoAxle.ssingle_V(2).Text = VB6.Format(15.81, "0.00")
        frmTormetoAxle.ssingle_V(3).Text = VB6.Format(38.02, "0.00")
        frmTormetoAxle.ssingle_V(4).Text = VB6.Format(56.11, "0.00")
        frmTormetoAxle.ssingle_V(5).Text = VB6.Format(124.0#, "0.00")
        frmTormetoAxle.ssingle_V(6).Text = VB6.Format(204.96, "0.00")
        frmTormetoAxle.ssingle_V(7).Text = VB6.Format(483.1, "0.00")
        frmTormetoAxle.ssingle_V(8).Text = VB6.Format(732.28, "0.00")
        frmTormetoAxle.ssingle_V(9).Text = VB6.Format(1693.31, "0.00")
        frmTormetoAxle.tandem_V(0).Text = VB6.Format(4.19, "0.00")
        frmTormetoAxle.tandem_V(1).Text = VB6.Format(69.59, "0.00")
        frmTormetoAxle.tandem_V(2).Text = VB6.Format(68.48, "0.00")
        frmTormetoAxle.tandem_V(3).Text = VB6.Format(39.18, "0.00")
        frmTormetoAxle.tandem_V(4).Text = VB6.Format(57.1, "0.00")
        frmTormetoAxle.tandem_V(5).Text = VB6.Format(75.02, "0.00")
        frmTormetoAxle.tandem_V(6).Text = VB6.Format(139.3, "0.00")
        frmTormetoAxle.tandem_V(7).Text = VB6.Format(85.59, "0.00")
        frmTormetoAxle.tandem_V(8).Text = VB6.Format(31.9, "0.00")
        ' With the last tandem frequency at zero, that row's expected repetitions are zero and it
        ' adds no damage.
        frmTormetoAxle.tandem_V(9).Text = VB6.Format(0, "0.00")
        For i = 0 To 9
            frmTormetoAxle.tridem_V(i).Text = VB6.Format(0, "0.00")
        Next i

        ' Locks both unit options, as the other preset tables do.
        Me.mnuMetricOption.Enabled = False
        Me.mnuEnglishOption.Enabled = False
        Cursor.Current = Cursors.Default
    End Sub
    Private Sub mnuMedium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMedium.Click
        Dim i As Short

        frmTormetoAxle.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmTormetoAxle.Width)) / 2)
        frmTormetoAxle.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmTormetoAxle.Height)) / 2)
        frmTormetoAxle.Show()
        If Me.mnuMetricOption.Checked = False Then
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kips)"
            Next i
            ' This table runs single from 26 to 8, tandem from 44 to 8 and tridem from 64 to 10
            ' kips.
            For i = 0 To 9
                frmTormetoAxle.ssingle(i).Text = 26 - i * 2
                frmTormetoAxle.tandem(i).Text = 44 - i * 4
                frmTormetoAxle.tridem(i).Text = 64 - i * 6
            Next i
        Else
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kN)"
            Next i
            For i = 0 To 9
                frmTormetoAxle.ssingle(i).Text = VB6.Format((26 - i * 2) * 4.45, "0.0")
                frmTormetoAxle.tandem(i).Text = VB6.Format((44 - i * 4) * 4.45, "0.0")
                frmTormetoAxle.tridem(i).Text = VB6.Format((64 - i * 6) * 4.45, "0.0")
            Next i
        End If
        For i = 0 To 9
            frmTormetoAxle.tandem(i).Visible = True
            frmTormetoAxle.tandem_V(i).Visible = True
            frmTormetoAxle.tridem(i).Visible = True
            frmTormetoAxle.tridem_V(i).Visible = True
        Next i
        ' Frequencies per 1000 trucks, matched by index to the load rows above.
        frmTormetoAxle.ssingle_V(0).Text = VB6.Format(0.07, "0.00")
        frmTormetoAxle.ssingle_V(1).Text = VB6.Format(1.6, "0.00")
        frmTormetoAxle.ssingle_V(2).Text = VB6.Format(2.6, "0.00")
        frmTormetoAxle.ssingle_V(3).Text = VB6.Format(6.63, "0.00")
        frmTormetoAxle.ssingle_V(4).Text = VB6.Format(16.61, "0.00")
        frmTormetoAxle.ssingle_V(5).Text = VB6.Format(23.88, "0.00")
        frmTormetoAxle.ssingle_V(6).Text = VB6.Format(47.76, "0.00")
        frmTormetoAxle.ssingle_V(7).Text = VB6.Format(116.76, "0.00")
        frmTormetoAxle.ssingle_V(8).Text = VB6.Format(142.7, "0.00")
        frmTormetoAxle.ssingle_V(9).Text = VB6.Format(233.6, "0.00")
        frmTormetoAxle.tandem_V(0).Text = VB6.Format(1.16, "0.00")
        frmTormetoAxle.tandem_V(1).Text = VB6.Format(7.76, "0.00")
        frmTormetoAxle.tandem_V(2).Text = VB6.Format(38.79, "0.00")
        frmTormetoAxle.tandem_V(3).Text = VB6.Format(54.76, "0.00")
        frmTormetoAxle.tandem_V(4).Text = VB6.Format(44.43, "0.00")
        frmTormetoAxle.tandem_V(5).Text = VB6.Format(30.74, "0.00")
        frmTormetoAxle.tandem_V(6).Text = VB6.Format(45, "0.00")
        frmTormetoAxle.tandem_V(7).Text = VB6.Format(59.25, "0.00")
        frmTormetoAxle.tandem_V(8).Text = VB6.Format(91.15, "0.00")
        frmTormetoAxle.tandem_V(9).Text = VB6.Format(47.01, "0.00")
        For i = 0 To 9
            frmTormetoAxle.tridem_V(i).Text = VB6.Format(0, "0.00")
        Next i

        ' No wait cursor is set here; like the other preset tables, the routine ends by locking
        ' the unit options.
        Me.mnuMetricOption.Enabled = False
        Me.mnuEnglishOption.Enabled = False
    End Sub
    Private Sub mnuPavementData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPavementData.Click

        frmTormetoSlab.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmTormetoSlab.Width)) / 2)
        frmTormetoSlab.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmTormetoSlab.Height)) / 2)
        ' Opens the slab input form, centred like the axle table. The computation, save and report
        ' routines read its boxes directly.
        frmTormetoSlab.Show()
    End Sub

    Private Sub mnuTrafficData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTrafficData.Click
        frmTormetoTraffic.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmTormetoTraffic.Width)) / 2)
        frmTormetoTraffic.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmTormetoTraffic.Height)) / 2)
        ' Traffic inputs feed the growth factor and truck totals in TORMETO_calc_data.
        frmTormetoTraffic.Show()
    End Sub

    ''' <summary>
    ''' Searches for the thinnest slab whose damage sums stay below 100%. It starts from the trial
    ''' thickness in ThicknessBox and steps 0.25 in or 0.5 cm at a time. Only fatigue is recomputed
    ''' here, so erosion_percent_sum enters the tests with whatever value it last held.
    ''' </summary>
    Private Sub mnuComputeSlabThickness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuComputeSlabThickness.Click
        Dim MyString1 As String
        Dim trial_h2 As Single
        Dim trial_h3 As Single

        fatigue_check = True
        erosion_check = False
        ' The search steps in the unit currently shown, so each trial stays in cm or in;
        ' TORMETO_calc_data converts each trial itself.
        trial_h3 = Val(frmTormetoSlab.ThicknessBox.Text)
        ' One computation at the start decides which way the search moves.
        TORMETO_calc_data(trial_h3)

        ' Exactly 100% counts as failing here. The fatigue warnings elsewhere fire only above 100.
        If fatigue_percent_sum >= 100 Or erosion_percent_sum >= 100 Then
            ' The start fails, so the slab is thickened until both sums pass. The last thickness
            ' tried is the answer.
            Do
                If si_check = False Then
                    ' For example, a failing 8 in start tries 8.25, 8.5 and so on, stopping at the
                    ' first thickness where both sums fall below 100.
                    trial_h3 = trial_h3 + 0.25
                ElseIf si_check = True Then
                    trial_h3 = trial_h3 + 0.5
                End If
                TORMETO_calc_data(trial_h3)
            Loop Until (fatigue_percent_sum < 100 And erosion_percent_sum < 100)
        Else
            ' The start passes, so the slab is thinned until a sum fails or the slab falls below
            ' the least thickness that Pavement Data takes (4 in, 10.16 cm). trial_h2 keeps the last
            ' passing thickness.
            Do
                ' For example, from a passing 10 in, 9.75 passes and 9.5 fails, so the loop ends
                ' with trial_h2 at 9.75.
                trial_h2 = trial_h3
                If si_check = False Then
                    trial_h3 = trial_h3 - 0.25
                ElseIf si_check = True Then
                    trial_h3 = trial_h3 - 0.5
                End If
                ' At the floor, a start of 4.5 in that keeps passing tries 4.25, 4.0 and 3.75.
                ' Since 3.75 is below 4, trial_h2 ends at 4.0.
                TORMETO_calc_data(trial_h3)
            Loop Until (fatigue_percent_sum >= 100 Or erosion_percent_sum >= 100 Or trial_h3 < If(si_check, 10.16, 4))
            ' Steps back to the last passing thickness and recomputes, so the arrays the report
            ' prints belong to the recommended thickness rather than the failing one.
            trial_h3 = trial_h2
            TORMETO_calc_data(trial_h3)

        End If


        ' Writing the result back puts the recommended thickness in the report header and makes
        ' the next search start from it.
        frmTormetoSlab.ThicknessBox.Text = trial_h3
        ' ReportText runs after ThicknessBox is updated, because the report header reads the
        ' thickness from that box.
        ReportText()
        ' Format "0.00" shows two decimals, for example 9.75 or 20.50.
        MyString1 = "The Recommended Minimum Slab Thickness is :  " & VB6.Format(trial_h3, "0.00")
        If si_check = False Then
            MyString1 = MyString1 & "  in."
        Else
            MyString1 = MyString1 & "  cm."
        End If

        MsgBox(MyString1, MsgBoxStyle.Information, "Recommended Design Thickness")
    End Sub
    Private Sub mnuPrintReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintReport.Click
        ' The dialog edits the document's own printer settings, so the user's choice carries into
        ' the Print call.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings

        PrintDialog1.AllowSomePages = True

        ' Cancel returns without printing.
        If PrintDialog1.ShowDialog <> Windows.Forms.DialogResult.OK Then Return

        PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
        ' Print raises PrintPage once per page until HasMorePages is False.
        PrintDocument1.Print()
    End Sub
    Private Sub mnuSaveReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveReport.Click
        Dim saveFileDialog1 As New SaveFileDialog()
        ' Kept as Object because PrintToFile takes an untyped ByRef parameter.
        Dim sFilename As Object

        sFilename = saveFileDialog1.FileName
        saveFileDialog1.InitialDirectory = "..\"
        saveFileDialog1.Filter = "PRN files (*.PRN)|*.PRN"
        saveFileDialog1.FilterIndex = 1
        saveFileDialog1.RestoreDirectory = True
        saveFileDialog1.Title = "Save Report"
        saveFileDialog1.DefaultExt = "PRN"

        ' Cancel writes nothing.
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            sFilename = saveFileDialog1.FileName
            ' PrintToFile rebuilds the report from the current arrays and flags rather than
            ' copying txtReports.
            PrintToFile(sFilename)
            MsgBox(sFilename & " saved!")
        End If
    End Sub


    Private Sub mnuVeryHeavy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVeryHeavy.Click
        Dim i As Short
        frmTormetoAxle.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmTormetoAxle.Width)) / 2)
        frmTormetoAxle.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmTormetoAxle.Height)) / 2)
        frmTormetoAxle.Show()
        If Me.mnuMetricOption.Checked = False Then
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kips)"
            Next i
            ' This table runs single from 34 to 16, tandem from 60 to 24 and tridem from 76 to 22
            ' kips.
            For i = 0 To 9
                ' Format "0" here, so metric loads round to whole kN. For example, 34 × 4.45 =
                ' 151.3 shows as 151.
                frmTormetoAxle.ssingle(i).Text = VB6.Format(34 - 2 * i, "0")
                frmTormetoAxle.tandem(i).Text = VB6.Format(60 - 4 * i, "0")
                frmTormetoAxle.tridem(i).Text = VB6.Format(76 - 6 * i, "0")
            Next i
        Else
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kN)"
            Next i
            For i = 0 To 9
                frmTormetoAxle.ssingle(i).Text = VB6.Format((34 - 2 * i) * 4.45, "0")
                frmTormetoAxle.tandem(i).Text = VB6.Format((60 - 4 * i) * 4.45, "0")
                frmTormetoAxle.tridem(i).Text = VB6.Format((76 - 6 * i) * 4.45, "0")
            Next i
        End If
        For i = 0 To 9
            frmTormetoAxle.tandem(i).Visible = True
            frmTormetoAxle.tandem_V(i).Visible = True
            frmTormetoAxle.tridem(i).Visible = True
            frmTormetoAxle.tridem_V(i).Visible = True
        Next i
        ' Frequencies per 1000 trucks by row index. The tridem frequencies below are all zero, so
        ' tridem rows add no damage.
        frmTormetoAxle.ssingle_V(0).Text = VB6.Format(0.19, "0.00")
        frmTormetoAxle.ssingle_V(1).Text = VB6.Format(0.54, "0.00")
        frmTormetoAxle.ssingle_V(2).Text = VB6.Format(0.63, "0.00")
        frmTormetoAxle.ssingle_V(3).Text = VB6.Format(1.78, "0.00")
        frmTormetoAxle.ssingle_V(4).Text = VB6.Format(3.52, "0.00")
        frmTormetoAxle.ssingle_V(5).Text = VB6.Format(4.16, "0.00")
        frmTormetoAxle.ssingle_V(6).Text = VB6.Format(9.69, "0.00")
        frmTormetoAxle.ssingle_V(7).Text = VB6.Format(41.82, "0.00")
        frmTormetoAxle.ssingle_V(8).Text = VB6.Format(68.27, "0.00")
        frmTormetoAxle.ssingle_V(9).Text = VB6.Format(57.07, "0.00")
        frmTormetoAxle.tandem_V(0).Text = VB6.Format(0.57, "0.00")
        frmTormetoAxle.tandem_V(1).Text = VB6.Format(1.07, "0.00")
        frmTormetoAxle.tandem_V(2).Text = VB6.Format(1.79, "0.00")
        frmTormetoAxle.tandem_V(3).Text = VB6.Format(3.03, "0.00")
        frmTormetoAxle.tandem_V(4).Text = VB6.Format(3.52, "0.00")
        frmTormetoAxle.tandem_V(5).Text = VB6.Format(20.31, "0.00")
        frmTormetoAxle.tandem_V(6).Text = VB6.Format(78.19, "0.00")
        frmTormetoAxle.tandem_V(7).Text = VB6.Format(109.54, "0.00")
        frmTormetoAxle.tandem_V(8).Text = VB6.Format(95.79, "0.00")
        frmTormetoAxle.tandem_V(9).Text = VB6.Format(71.16, "0.00")
        For i = 0 To 9
            frmTormetoAxle.tridem_V(i).Text = VB6.Format(0, "0.00")
        Next i

        Me.mnuMetricOption.Enabled = False
        Me.mnuEnglishOption.Enabled = False
    End Sub

    Private Sub mnuInputAxles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInputAxles.Click
        Dim i As Short
        frmTormetoAxle.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmTormetoAxle.Width)) / 2)
        frmTormetoAxle.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmTormetoAxle.Height)) / 2)
        frmTormetoAxle.Show()
        ' The loads match the heavy table (30, 52 and 76 kips, falling by 2, 4 and 6); only the
        ' frequencies set below differ.
        If Me.mnuMetricOption.Checked = False Then
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kips)"
            Next i
            For i = 0 To 9
                frmTormetoAxle.ssingle(i).Text = 30 - i * 2
                frmTormetoAxle.tandem(i).Text = 52 - i * 4
                frmTormetoAxle.tridem(i).Text = 76 - i * 6
            Next i
        Else
            For i = 0 To 2
                frmTormetoAxle.Label9(i).Text = "Axle Load (kN)"
            Next i
            For i = 0 To 9
                frmTormetoAxle.ssingle(i).Text = VB6.Format((30 - i * 2) * 4.45, "0.0")
                frmTormetoAxle.tandem(i).Text = VB6.Format((52 - i * 4) * 4.45, "0.0")
                frmTormetoAxle.tridem(i).Text = VB6.Format((76 - i * 6) * 4.45, "0.0")
            Next i
        End If
        ' Only the tandem columns are made visible here; tridem visibility is left as it was.
        For i = 0 To 9
            frmTormetoAxle.tandem(i).Visible = True
            frmTormetoAxle.tandem_V(i).Visible = True
        Next i
        ' Default frequencies per 1000 trucks for this table. They can all be edited on
        ' frmTormetoAxle before computing.
        frmTormetoAxle.ssingle_V(0).Text = VB6.Format(0.58, "0.00")
        frmTormetoAxle.ssingle_V(1).Text = VB6.Format(1.35, "0.00")
        frmTormetoAxle.ssingle_V(2).Text = VB6.Format(2.77, "0.00")
        frmTormetoAxle.ssingle_V(3).Text = VB6.Format(5.92, "0.00")
        frmTormetoAxle.ssingle_V(4).Text = VB6.Format(9.83, "0.00")
        frmTormetoAxle.ssingle_V(5).Text = VB6.Format(21.67, "0.00")
        frmTormetoAxle.ssingle_V(6).Text = VB6.Format(28.24, "0.00")
        frmTormetoAxle.ssingle_V(7).Text = VB6.Format(38.83, "0.00")
        frmTormetoAxle.ssingle_V(8).Text = VB6.Format(53.94, "0.00")
        frmTormetoAxle.ssingle_V(9).Text = VB6.Format(168.84, "0.00")
        frmTormetoAxle.tandem_V(0).Text = VB6.Format(1.96, "0.00")
        frmTormetoAxle.tandem_V(1).Text = VB6.Format(3.94, "0.00")
        frmTormetoAxle.tandem_V(2).Text = VB6.Format(11.48, "0.00")
        frmTormetoAxle.tandem_V(3).Text = VB6.Format(34.27, "0.00")
        frmTormetoAxle.tandem_V(4).Text = VB6.Format(81.42, "0.00")
        frmTormetoAxle.tandem_V(5).Text = VB6.Format(85.5, "0.00")
        frmTormetoAxle.tandem_V(6).Text = VB6.Format(152.21, "0.00")
        frmTormetoAxle.tandem_V(7).Text = VB6.Format(90.52, "0.00")
        frmTormetoAxle.tandem_V(8).Text = VB6.Format(112.78, "0.00")
        frmTormetoAxle.tandem_V(9).Text = VB6.Format(124.63, "0.00")
        For i = 0 To 9
            frmTormetoAxle.tridem_V(i).Text = VB6.Format(0, "0.00")
        Next i
        Me.mnuMetricOption.Enabled = False
        Me.mnuEnglishOption.Enabled = False
    End Sub

    ''' <summary>
    ''' These labels are printed in the report, so they carry the units shown there.
    ''' </summary>
    Private Sub cis_load()
        Dim i As Short
        With frmTormetoSlab
            .ThicknessLabel.Text = "Trial Thickness, h (in)"
            .SupportLabel.Text = "Subgrade Modulus, K (psi/in)"
            .RuptureLabel.Text = "Modulus of Rupture, Sc (psi)"
        End With
        With frmTormetoAxle
            For i = 0 To 2
                .Label9(i).Text = "Axle Load (kips)"
            Next i
        End With
        With frmHydro
            ' The report also prints these hydro labels beside their values in the hydrological
            ' section.
            .Ap.Text = "Pervious Concrete Area, ft^2"
            .Ab.Text = "Non-Pervious Area to be Drained, ft^2"
            .Precip.Text = "Design Storm Precipitation, in."
            .Permb.Text = "Permeability/Infiltration Rate Of Soil, in./hr"
        End With
    End Sub

    ''' <summary>
    ''' Metric counterpart of cis_load. Neither routine changes the DetTime or GammaS labels.
    ''' </summary>
    Private Sub si_load()
        Dim i As Short
        With frmTormetoAxle
            For i = 0 To 2
                .Label9(i).Text = "Axle Load (kN)"
            Next i
        End With
        With frmTormetoSlab
            .ThicknessLabel.Text = "Trial Thickness, h (cm)"
            .SupportLabel.Text = "Subgrade Modulus, K (kPa/mm)"
            .RuptureLabel.Text = "Modulus of Rupture, Sc (kPa)"
        End With
        With frmHydro
            .Ap.Text = "Pervious Concrete Area, m^2"
            .Ab.Text = "Non-Pervious Area to be Drained, m^2"
            .Precip.Text = "Design Storm Precipitation, mm"
            .Permb.Text = "Permeability/Infiltration Rate Of Soil, mm/hr"
        End With
    End Sub
    ''' <summary>
    ''' Fills the shared result arrays for one trial thickness. Each call reads every input from the
    ''' forms and converts metric input to English units. It then turns the traffic data into
    ''' expected repetitions per axle row and computes fatigue and erosion damage as the flags ask.
    ''' The caller's trial_h is never changed; only its copy slab_h is converted.
    ''' </summary>
    Private Sub TORMETO_calc_data(ByRef trial_h As Single)
        Dim total_ESAL As Single
        Dim passfuture_f As Single
        Dim ratio_f As Single
        Dim percent_DD, percent_LD As Single
        Dim i, j As Short
        ' Empty or non-numeric boxes read as 0 through Val, here and for every input below.
        Dim elastic_mod As Single = Val(frmTormetoSlab.ElasticityBox.Text)
        Dim years_n As Single
        Dim SealJT As String
        Dim history_effect, trial_k, trial_sc As Single
        Dim treatment_B As String
        Dim total_ADT As Single
        Dim slab_h As Single

        ' Percent inputs become fractions: 50 in LD_V gives 0.5.
        percent_LD = Val(frmTormetoTraffic.LD_V.Text) / 100
        percent_DD = Val(frmTormetoTraffic.DD_V.Text) / 100
        ratio_f = Val(frmTormetoTraffic.grow_V.Text) / 100
        ' Works on a copy so the caller's thickness keeps its entered unit. The search loop relies
        ' on adding 0.25 or 0.5 to that unconverted value.
        slab_h = trial_h
        trial_k = Val(frmTormetoSlab.SupportBox.Text)
        trial_sc = Val(frmTormetoSlab.RuptureBox.Text)
        ' The design routines below are fed English units, so SI input is converted first.
        ' Thickness goes from cm to in (20 cm → 7.87 in), K from kPa/mm to psi/in (/0.271), and Sc
        ' from kPa to psi (/6.89).
        If si_check = True Then
            slab_h = slab_h / 2.54
            trial_k = trial_k / 0.271
            trial_sc = trial_sc / 6.89
        End If
        ' Passed unchanged to tormeto_mdl.AllowNeq for every fatigue row.
        passfuture_f = Val(frmTormetoTraffic.R1_V.Text)
        years_n = Val(frmTormetoTraffic.Years_V.Text)
        ' Daily trucks are ADT times the truck percentage, for example 1000 × 10 / 100 = 100.
        total_ADT = Val(frmTormetoTraffic.ADT_V.Text) * Val(frmTormetoTraffic.TD_V.Text) / 100

        ' Compound growth factor over the design period. At 4% growth for 20 years, (1.04^20 - 1)
        ' / 0.04 = (2.191 - 1) / 0.04 ≈ 29.78. A rate of zero or less skips the formula, which
        ' avoids dividing by zero, and uses the years entered, the formula's limit at zero growth.
        If ratio_f > 0 Then
            history_effect = ((1 + ratio_f) ^ years_n - 1) / ratio_f
        Else
            history_effect = years_n
        End If

        ' Truck traffic over the period, in thousands. With ADT 1000 at 10% trucks, total_ADT is
        ' 100, and 100 × 365 × 1.0 × 0.5 × 29.78 / 1000 ≈ 543.5.
        total_ESAL = total_ADT * 365 * percent_LD * percent_DD * history_effect / 1000
        'Single Axle
        For j = 0 To 9
            ' Loads are read from the table text on every call, so edits on frmTormetoAxle take
            ' effect at the next computation.
            AxleP(0, j) = Val(frmTormetoAxle.ssingle(j).Text)
            AxleP(1, j) = Val(frmTormetoAxle.tandem(j).Text)
            AxleP(2, j) = Val(frmTormetoAxle.tridem(j).Text)
            ' Converts kN to kips using the same 4.45 factor the preset tables use to produce kN,
            ' so a preset load comes back to its kip value (133.5 kN → 30 kips).
            If si_check = True Then
                AxleP(0, j) = AxleP(0, j) / 4.45
                AxleP(1, j) = AxleP(1, j) / 4.45
                AxleP(2, j) = AxleP(2, j) / 4.45
            End If
            ' Because of the division by 1000 above, the axle table values act as counts per 1000
            ' trucks. For example, 5.21 × 543.5 ≈ 2832 expected repetitions.
            pre_axle(0, j) = Val(frmTormetoAxle.ssingle_V(j).Text) * total_ESAL
            pre_axle(1, j) = Val(frmTormetoAxle.tandem_V(j).Text) * total_ESAL
            pre_axle(2, j) = Val(frmTormetoAxle.tridem_V(j).Text) * total_ESAL
        Next j

        ' This block runs only when fatigue_check is set. Otherwise the fatigue arrays and
        ' fatigue_percent_sum keep the values from the last run.
        If (fatigue_check) Then
            ' Option2 gives "NS". Any other state, including neither button checked, gives "WS".
            If frmTormetoSlab.Option2.Checked = True Then
                SealJT = "NS"
            Else
                SealJT = "WS"
            End If
            'Fatigue Analysis Equivalent Stress
            For j = 0 To 9
                ' Each axle type is passed with its own code string, "SA", "TA" or "TriA", along
                ' with the joint code chosen above.
                Answer(0, j) = tormeto_mdl.EqStrs(slab_h, trial_k, elastic_mod, AxleP(0, j), "SA", SealJT)
                Answer(1, j) = tormeto_mdl.EqStrs(slab_h, trial_k, elastic_mod, AxleP(1, j), "TA", SealJT)
                Answer(2, j) = tormeto_mdl.EqStrs(slab_h, trial_k, elastic_mod, AxleP(2, j), "TriA", SealJT)
            Next j
            'Allowable Axle for Fatigue and Fatigue Percentages
            fatigue_percent_sum = 0
            For i = 0 To 2
                For j = 0 To 9

                    ' Allowable repetitions come from the equivalent stress and the rupture
                    ' modulus, both in English units after conversion, plus the R1 value.
                    fatigue_allow_axle(i, j) = tormeto_mdl.AllowNeq(Answer(i, j), trial_sc, passfuture_f)
                    ' Allowable repetitions of 1e8 or more count as unlimited and add nothing to
                    ' the sum. The report prints "Unlimited" on the same threshold, so the two
                    ' tests must stay equal.
                    If fatigue_allow_axle(i, j) >= 100000000.0# Then
                        fatigue_percent(i, j) = 0
                    Else
                        ' Damage percent for one axle row. For example, 2832 expected over 100,000
                        ' allowed gives 2.8%.
                        fatigue_percent(i, j) = pre_axle(i, j) / fatigue_allow_axle(i, j) * 100
                    End If
                    'Fatigue Total
                    fatigue_percent_sum = fatigue_percent_sum + fatigue_percent(i, j)
                Next j
            Next i
        End If
        ' This block runs only when erosion_check is set; otherwise erosion_percent_sum keeps its
        ' last value. Erosion covers single and tandem axles only, so tridem rows never enter
        ' erosion_percent_sum.
        If (erosion_check) Then
            ' The joint code is chosen the same way as for fatigue, so both analyses see the same
            ' seal setting.
            If frmTormetoSlab.Option2.Checked = True Then
                SealJT = "NS"
            Else
                SealJT = "WS"
            End If
            ' Dowels checked gives "DOW". Any other state gives "AGG".
            If frmTormetoSlab.OptDowelYes.Checked = True Then
                treatment_B = "DOW"
            Else
                treatment_B = "AGG"
            End If
            ' The erosion factor, the allowable count and the power come from three separate calls
            ' with identical arguments, each filling its own array.
            For j = 0 To 9
                ErosionF(0, j) = tormeto_mdl.ErosionFactor(slab_h, trial_k, elastic_mod, AxleP(0, j), "SA", SealJT, treatment_B)
                ErosionF(1, j) = tormeto_mdl.ErosionFactor(slab_h, trial_k, elastic_mod, AxleP(1, j), "TA", SealJT, treatment_B)
                erosion_allow_axle(0, j) = tormeto_mdl.EF_AllowNeq(slab_h, trial_k, elastic_mod, AxleP(0, j), "SA", SealJT, treatment_B)
                erosion_allow_axle(1, j) = tormeto_mdl.EF_AllowNeq(slab_h, trial_k, elastic_mod, AxleP(1, j), "TA", SealJT, treatment_B)
                power(0, j) = tormeto_mdl.EF_Power(slab_h, trial_k, elastic_mod, AxleP(0, j), "SA", SealJT, treatment_B)
                power(1, j) = tormeto_mdl.EF_Power(slab_h, trial_k, elastic_mod, AxleP(1, j), "TA", SealJT, treatment_B)
            Next j
            ' Reset before summing, as for fatigue.
            erosion_percent_sum = 0
            'Erosion Total
            For i = 0 To 1
                For j = 0 To 9
                    ' Uses the same 1e8 unlimited threshold as fatigue and as the report's
                    ' Unlimited test, so the printed rows and the sum agree.
                    If erosion_allow_axle(i, j) >= 100000000.0# Then
                        erosion_percent(i, j) = 0
                    Else
                        ' For example, 2832 expected against 50,000 allowed gives about 5.7%.
                        erosion_percent(i, j) = pre_axle(i, j) / erosion_allow_axle(i, j) * 100
                    End If
                    erosion_percent_sum = erosion_percent_sum + erosion_percent(i, j)
                Next j
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Builds the report with PrintToFile into a temporary file one folder up, loads it into
    ''' txtReports, then deletes the file. The screen, saved and printed reports therefore share one
    ''' layout.
    ''' </summary>
    Private Sub ReportText()
        Dim strReports, sLine, Filename

        strReports = ""
        ' Seeds Rnd from the system timer so consecutive runs produce different names.
        Randomize()
        ' Random name from 0 to 9,999,999, so a run rarely reuses a leftover file name.
        Filename = "..\" & LTrim(Str(Int(10000000 * Rnd()))) & ".tmp"

        ' Print to temporary disk file
        PrintToFile(Filename)

        ' Read text data from temporary disk file
        FileOpen(1, Filename, OpenMode.Input)

        ' PrintToFile has already closed file number 1, so it can be reopened here for input.
        ' LineInput drops each line ending, so vbCrLf is added back to keep the report's line
        ' breaks.
        Do While Not EOF(1)
            sLine = LineInput(1)
            strReports = strReports & sLine & vbCrLf
        Loop
        FileClose(1)

        ' Replaces the box contents, which is the text PrintPage prints.
        txtReports.Text = strReports
        ' Deletes the temporary file once its text is in the box.
        Kill(Filename)
    End Sub
    ''' <summary>
    ''' The content depends on fatigue_check, erosion_check and Hydro_check as they stand at the
    ''' call. It also depends on the arrays left by the last TORMETO_calc_data run.
    ''' </summary>
    Private Sub PrintToFile(ByRef filename)
        ' Print report to disk file by using PRINT # command.
        FileOpen(1, filename, OpenMode.Output)
        ' Output mode has already emptied any existing file; two blank lines then start the
        ' report.
        PrintLine(1)
        PrintLine(1)
        ' SPC(10) indents the line ten columns, and the column widths below are set against this
        ' indent.
        PrintLine(1, SPC(10), "********************************************************************")
        PrintLine(1, SPC(10), "                    EcoPave Thickness Design")
        PrintLine(1, SPC(10), "                  Original Data & Design Report")
        PrintLine(1, SPC(10), "********************************************************************")
        PrintLine(1)
        ' Each input line prints the form's own label, which carries the unit set by cis_load or
        ' si_load. Thickness shows two decimals; K and Sc are rounded to whole numbers.
        PrintLine(1, SPC(10), frmTormetoSlab.ThicknessLabel.Text & " = " & VB6.Format(Val(frmTormetoSlab.ThicknessBox.Text), "0.00"))
        PrintLine(1, SPC(10), frmTormetoSlab.SupportLabel.Text & " = " & VB6.Format(Val(frmTormetoSlab.SupportBox.Text), "0"))
        PrintLine(1, SPC(10), frmTormetoSlab.RuptureLabel.Text & " = " & VB6.Format(Val(frmTormetoSlab.RuptureBox.Text), "0"))
        PrintLine(1)
        ' Print leaves the line open, so the checked option's caption lands after the frame
        ' caption on the same line.
        Print(1, SPC(10), frmTormetoSlab.Frame3.Text & " : ")
        If frmTormetoSlab.Option1.Checked = True Then
            PrintLine(1, frmTormetoSlab.Option1.Text)
        Else
            PrintLine(1, frmTormetoSlab.Option2.Text)
        End If
        ' The dowel frame caption and its chosen option follow the same pattern.
        Print(1, SPC(10), frmTormetoSlab.Frame1.Text & " : ")
        If frmTormetoSlab.OptDowelYes.Checked = True Then
            PrintLine(1, frmTormetoSlab.OptDowelYes.Text)
        Else
            PrintLine(1, frmTormetoSlab.optDowelNo.Text)
        End If
        PrintLine(1)
        ' Traffic values are rounded to whole numbers by "0", so a growth rate of 3.5 prints as 4.
        PrintLine(1, SPC(10), frmTormetoTraffic.ADT.Text & " = " & VB6.Format(Val(frmTormetoTraffic.ADT_V.Text), "0"))
        PrintLine(1, SPC(10), frmTormetoTraffic.track.Text & " = " & VB6.Format(Val(frmTormetoTraffic.TD_V.Text), "0"))
        PrintLine(1, SPC(10), frmTormetoTraffic.grow.Text & " = " & VB6.Format(Val(frmTormetoTraffic.grow_V.Text), "0"))
        PrintLine(1, SPC(10), frmTormetoTraffic.DD.Text & " = " & VB6.Format(Val(frmTormetoTraffic.DD_V.Text), "0"))
        PrintLine(1, SPC(10), frmTormetoTraffic.LD.Text & " = " & VB6.Format(Val(frmTormetoTraffic.LD_V.Text), "0"))
        PrintLine(1, SPC(10), frmTormetoTraffic.Years.Text & " = " & VB6.Format(Val(frmTormetoTraffic.Years_V.Text), "0"))
        ' Years is printed before R1, the reverse of the save order; the report order has no
        ' bearing on the file format.
        PrintLine(1, SPC(10), frmTormetoTraffic.R1.Text & " = " & VB6.Format(Val(frmTormetoTraffic.R1_V.Text), "0"))
        PrintLine(1)
        ' Column headings come from the axle form labels, so the report follows their unit text.
        PrintLine(1, SPC(12), frmTormetoAxle.Label9(0).Text, SPC(6), frmTormetoAxle.Label9(1).Text, SPC(6), frmTormetoAxle.Label9(2).Text)
        Print(1, SPC(12), frmTormetoAxle.Label8(0).Text, SPC(3), frmTormetoAxle.Label5(0).Text)
        Print(1, SPC(4), frmTormetoAxle.Label8(1).Text, SPC(3), frmTormetoAxle.Label5(1).Text)
        PrintLine(1, SPC(4), frmTormetoAxle.Label8(2).Text, SPC(3), frmTormetoAxle.Label5(2).Text)
        Dim i As Short
        ' One report line per axle row: load and frequency for each of the three types. Print
        ' builds the line and PrintLine ends it at the tridem frequency.
        For i = 0 To 9
            ' The inner Format fixes the decimals. The "@" pattern then right-aligns the text in
            ' that many columns so the table lines up; longer text is not cut.
            Print(1, SPC(10), VB6.Format(VB6.Format(frmTormetoAxle.ssingle(i).Text, "0.0"), "@@@@@@"))
            Print(1, SPC(3), VB6.Format(VB6.Format(frmTormetoAxle.ssingle_V(i).Text, "0.00"), "@@@@@@@@"))
            Print(1, SPC(5), VB6.Format(VB6.Format(frmTormetoAxle.tandem(i).Text, "0.0"), "@@@@@@"))
            Print(1, SPC(3), VB6.Format(VB6.Format(frmTormetoAxle.tandem_V(i).Text, "0.00"), "@@@@@@@@"))
            Print(1, SPC(5), VB6.Format(VB6.Format(frmTormetoAxle.tridem(i).Text, "0.0"), "@@@@@@"))
            PrintLine(1, SPC(3), VB6.Format(VB6.Format(frmTormetoAxle.tridem_V(i).Text, "0.00"), "@@@@@@@@"))
        Next i
        PrintLine(1, SPC(10), "********************************************************************")
        ' Printed only when fatigue_check is set. The arrays shown are whatever the last
        ' TORMETO_calc_data call left.
        If fatigue_check Then
            PrintLine(1)
            PrintLine(1)
            PrintLine(1, SPC(10), "                       Fatigue Analysis Solutions")
            PrintLine(1, SPC(10), "********************************************************************")
            PrintLine(1, SPC(10), "    Axle      Expected    Equivalent  Stress   Allowable   Fatigue")
            ' Only the unit heading changes with si_check; the loads come from the axle table
            ' text, which is already in the chosen unit.
            If si_check = False Then
                PrintLine(1, SPC(10), "Load, kips  Repetitions  Stress, psi  Ratio   Repetitions     %")
            Else
                PrintLine(1, SPC(10), "Load, kN    Repetitions  Stress, kPa  Ratio   Repetitions     %")
            End If
            PrintLine(1, SPC(10), "********************************************************************")
            For i = 0 To 2
                PrintLine(1)
                If (i = 0) Then
                    PrintLine(1, SPC(10), "Single Axle")
                ElseIf (i = 1) Then
                    PrintLine(1, SPC(10), "Tandem Axle")
                Else
                    PrintLine(1, SPC(10), "Tridem Axle")
                End If
                Dim j As Short
                For j = 0 To 9
                    If (i = 0) Then
                        Print(1, SPC(10), VB6.Format(VB6.Format(frmTormetoAxle.ssingle(j).Text, "0.0"), "@@@@@@"))
                    ElseIf (i = 1) Then
                        Print(1, SPC(10), VB6.Format(VB6.Format(frmTormetoAxle.tandem(j).Text, "0.0"), "@@@@@@"))
                    Else
                        Print(1, SPC(10), VB6.Format(VB6.Format(frmTormetoAxle.tridem(j).Text, "0.0"), "@@@@@@"))
                    End If
                    ' Expected repetitions are rounded to whole numbers.
                    Print(1, SPC(5), VB6.Format(VB6.Format(pre_axle(i, j), "0"), "@@@@@@@@@@@@"))
                    If si_check = False Then
                        Print(1, SPC(5), VB6.Format(VB6.Format(Answer(i, j), "0.0"), "@@@@@@@"))
                    Else
                        ' Equivalent stress is held in psi; multiplying by 6.89 shows it in kPa.
                        Print(1, SPC(5), VB6.Format(VB6.Format(Answer(i, j) * 6.89, "0.0"), "@@@@@@@"))
                    End If
                    ' Metric rupture modulus is in kPa, so the psi stress is converted to kPa first.
                    Print(1, SPC(4), VB6.Format(VB6.Format(Answer(i, j) * If(si_check, 6.89, 1) / Val(frmTormetoSlab.RuptureBox.Text), "0.000"), "@@"))
                    If (fatigue_allow_axle(i, j) >= 100000000.0#) Then
                        Print(1, SPC(2), VB6.Format("Unlimited", "@@@@@@@@@@@@"))
                    Else
                        Print(1, SPC(2), VB6.Format(VB6.Format(fatigue_allow_axle(i, j), "0"), "@@@@@@@@@@@@"))
                    End If
                    ' Damage percent to one decimal; rows counted as unlimited show 0.0.
                    PrintLine(1, SPC(1), VB6.Format(VB6.Format(fatigue_percent(i, j), "0.0"), "@@@@@@"))
                Next j
            Next i
            PrintLine(1)
            PrintLine(1, SPC(10), "********************************************************************")
            PrintLine(1)
            ' Prints the sum TORMETO_calc_data built, not a re-addition of the rounded values
            ' printed above.
            PrintLine(1, SPC(50), "         Sum =  " & VB6.Format(VB6.Format(fatigue_percent_sum, "0.0"), "@@@@@@@@@") & "%")
            ' Uses the same strict test as the fatigue menu message, so exactly 100 prints no
            ' warning.
            If (fatigue_percent_sum > 100) Then
                PrintLine(1)
                PrintLine(1, SPC(40), "The fatigue damage exceeds 100%.")
            End If
        End If
        ' Printed only when erosion_check is set at the call, and covers the single and tandem
        ' rows only.
        If (erosion_check) Then
            PrintLine(1)
            PrintLine(1)
            PrintLine(1, SPC(10), "                       Erosion Analysis Solutions")
            PrintLine(1, SPC(10), "********************************************************************")
            PrintLine(1, SPC(10), "    Axle      Expected    Erosion      Power    Allowable   Erosion")
            If si_check = False Then
                PrintLine(1, SPC(10), "Load, kips  Repetitions   Factor   ", _
                          SPC(10), "  Repetitions     %")
            Else
                PrintLine(1, SPC(10), "Load, kN    Repetitions   Factor   ", _
                        SPC(10), "  Repetitions     %")
            End If
            PrintLine(1, SPC(10), "********************************************************************")
            For i = 0 To 1
                PrintLine(1)
                If (i = 0) Then
                    PrintLine(1, SPC(10), "Single Axle")
                Else
                    PrintLine(1, SPC(10), "Tandem Axle")
                End If
                Dim j As Short
                For j = 0 To 9
                    If (i = 0) Then
                        Print(1, SPC(10), VB6.Format(VB6.Format(frmTormetoAxle.ssingle(j).Text, "0.0"), "@@@@@@"))
                    Else
                        Print(1, SPC(10), VB6.Format(VB6.Format(frmTormetoAxle.tandem(j).Text, "0.0"), "@@@@@@"))
                    End If
                    Print(1, SPC(5), VB6.Format(VB6.Format(pre_axle(i, j), "0"), "@@@@@@@@@@@@"))
                    ' Erosion factor to two decimals, power to three.
                    Print(1, SPC(4), VB6.Format(VB6.Format(ErosionF(i, j), "0.00"), "@@@@@@"))
                    Print(1, SPC(4), VB6.Format(VB6.Format(power(i, j), "0.000"), "@@@@@@@"))
                    If erosion_allow_axle(i, j) >= 100000000.0# Then
                        Print(1, SPC(2), VB6.Format("Unlimited", "@@@@@@@@@@@@"))
                    Else
                        Print(1, SPC(2), VB6.Format(VB6.Format(erosion_allow_axle(i, j), "0"), "@@@@@@@@@@@@"))
                    End If
                    PrintLine(1, SPC(1), VB6.Format(VB6.Format(erosion_percent(i, j), "0.0"), "@@@@@@"))
                Next j
            Next i
            PrintLine(1)
            PrintLine(1, SPC(10), "********************************************************************")
            PrintLine(1)
            PrintLine(1, SPC(50), "         Sum =  " & VB6.Format(VB6.Format(erosion_percent_sum, "0.0"), "@@@@@@@@@"))
            If (erosion_percent_sum > 100) Then
                PrintLine(1)
                PrintLine(1, SPC(40), SPC(14), "The erosion damage exceeds 100%.")
            End If
        End If
        ' The input lines echo the hydro text boxes, reformatted. The results use the English
        ' values held in Intensity, Volume1 and hs.
        If Hydro_check = True Then
            PrintLine(1)
            PrintLine(1)
            PrintLine(1, SPC(10), "                  Hydrological Design Results")
            PrintLine(1, SPC(10), "********************************************************************")
            PrintLine(1, SPC(10), frmHydro.Ap.Text & " = " & VB6.Format(VB6.Format(frmHydro.Ap_V.Text, "0.0"), "@@@@@@@@@@@@"))
            PrintLine(1, SPC(10), frmHydro.Ab.Text & " = " & VB6.Format(VB6.Format(frmHydro.Ab_V.Text, "0.0"), "@@@@@@@@@@@@"))
            PrintLine(1, SPC(10), frmHydro.Precip.Text & " = " & VB6.Format(VB6.Format(frmHydro.Precip_V.Text, "0.0"), "@@@@@@@@@@@@"))
            PrintLine(1, SPC(10), frmHydro.DetTime.Text & " = " & VB6.Format(VB6.Format(frmHydro.DetTime_V.Text, "0.0"), "@@@@@@@@@@@@"))
            PrintLine(1, SPC(10), frmHydro.Permb.Text & " = " & VB6.Format(VB6.Format(frmHydro.Permb_V.Text, "0.0"), "@@@@@@@@@@@@"))
            ' GammaS is shown as a whole number; the other hydro inputs keep one decimal.
            PrintLine(1, SPC(10), frmHydro.GammaS.Text & " = " & VB6.Format(VB6.Format(frmHydro.GammaS_V.Text, "0"), "@@@@@@@@@@@@"))
            PrintLine(1)
            If si_check = False Then
                PrintLine(1, SPC(10), "Storm Intensity (or Design Storm Precipitation), in. = " & VB6.Format(VB6.Format(Intensity, "0.0"), "@@@@@@@@@@@@"))
                PrintLine(1, SPC(10), "Volume of Water to be Processed, ft^3 = " & VB6.Format(VB6.Format(Volume1, "0.0"), "@@@@@@@@@@@@"))
                PrintLine(1, SPC(10), "Thickness of the Subbase/Reservoir, in. = " & VB6.Format(VB6.Format(hs, "0.00"), "@@@@@@@@@@@@"))
            Else
                ' For example, 2 in prints as 50.8 mm.
                PrintLine(1, SPC(10), "Storm Intensity (or Design Storm Precipitation), mm = " & VB6.Format(VB6.Format(Intensity * 25.4, "0.0"), "@@@@@@@@@@@@"))
                ' 0.0283168 m³ per ft³. Thickness below uses 2.54 cm per in.
                PrintLine(1, SPC(10), "Volume of Water to be Processed, m^3 = " & VB6.Format(VB6.Format(Volume1 * 0.028316846592, "0.0"), "@@@@@@@@@@@@"))
                ' For example, 30 in prints as 76.20 cm.
                PrintLine(1, SPC(10), "Thickness of the Subbase/Reservoir, cm = " & VB6.Format(VB6.Format(hs * 2.54, "0.00"), "@@@@@@@@@@@@"))
            End If

            PrintLine(1, SPC(10), "********************************************************************")
        End If
        ' Closing frees file number 1 so ReportText can reopen the same file for reading.
        FileClose(1)
    End Sub


    ''' <summary>
    ''' si_check drives every unit conversion. The chosen option is disabled so it cannot be picked
    ''' twice.
    ''' </summary>
    Private Sub mnuMetricOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMetricOption.Click
        mnuEnglishOption.Checked = False
        mnuMetricOption.Checked = True
        ' Re-enabling the other option lets the user switch back; the preset tables disable both.
        mnuEnglishOption.Enabled = True
        mnuMetricOption.Enabled = False
        ' Entries already typed are not converted. They are read in the new unit at the next
        ' computation.
        si_check = True
        MsgBox("Metric System Selected", MsgBoxStyle.DefaultButton2, "EcoPave Thickness Design")
    End Sub

    Private Sub mnuFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFile.Click

    End Sub

    Private Sub mnuEnglishOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEnglishOption.Click
        mnuEnglishOption.Checked = True
        mnuMetricOption.Checked = False
        mnuEnglishOption.Enabled = False
        mnuMetricOption.Enabled = True
        ' As with the metric option, values already entered are not converted.
        si_check = False
        MsgBox("English System Selected", MsgBoxStyle.DefaultButton2, "EcoPave Thickness Design")
    End Sub

    ''' <summary>
    ''' Prints the text in txtReports, not a freshly built report. Each call prints one page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' Static, so the position carries across PrintPage calls for one job. It is reset to 1
        ' after the last page so the next job starts at the top.
        Static intCurrentChar As Integer = 1
        Dim strFullText As String
        Dim strPageText As String
        Dim prntFont As New Font("Arial", 10)
        Dim intPrintableLeft, intPrintableTop, intPrintableWidth, intPrintableHeight, intCharsFitted, intLinesFilled As Integer

        ' Page sizes and margins are in hundredths of an inch. With Letter paper (850 × 1100) and
        ' default one-inch margins of 100, the printable area is 650 × 900.
        With PrintDocument1.DefaultPageSettings
            intPrintableLeft = .Margins.Left
            intPrintableTop = .Margins.Top
            intPrintableWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
            intPrintableHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
        End With

        Dim prntRect As New RectangleF(intPrintableLeft, intPrintableTop, intPrintableWidth, intPrintableHeight)
        ' LineLimit makes MeasureString count only whole lines, so no line is split across two
        ' pages.
        Dim strFormat As New StringFormat(StringFormatFlags.LineLimit)

        strFullText = txtReports.Text
        ' Mid is 1-based, which is why the position starts at 1; it returns the text from the
        ' current position to the end.
        strPageText = Mid(strFullText, intCurrentChar)

        ' MeasureString reports how many characters fit in the printable area, which is how far
        ' the next page moves forward.
        e.Graphics.MeasureString(strPageText, prntFont, New SizeF(intPrintableWidth, intPrintableHeight), strFormat, intCharsFitted, intLinesFilled)
        ' Drawing uses the same rectangle and format as the measurement, so what appears on the
        ' page matches what was counted.
        e.Graphics.DrawString(strPageText, prntFont, New SolidBrush(Color.Black), prntRect, strFormat)

        intCurrentChar = intCurrentChar + intCharsFitted
        ' For example, a 5000-character report fitting 3000 on page one moves the position to
        ' 3001. Page two fits 2000, reaches 5001 and ends the job.
        If intCurrentChar >= strFullText.Length Then
            e.HasMorePages = False
            intCurrentChar = 1
        Else
            e.HasMorePages = True
        End If
    End Sub

    ''' <summary>
    ''' Reservoir sizing in English units. The storm volume over both areas is held in the subbase
    ''' under the pervious area.
    ''' </summary>
    Private Sub mnuComputeReservoirThickness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuComputeReservoirThickness.Click
        Dim ap, ab, Permb, gammas, precip, DetTime As Single
        Dim MyString1 As String

        ' Inputs are read through Val, so an empty box counts as 0.
        ap = Val(frmHydro.Ap_V.Text)
        ab = Val(frmHydro.Ab_V.Text)
        precip = Val(frmHydro.Precip_V.Text)
        DetTime = Val(frmHydro.DetTime_V.Text)
        Permb = Val(frmHydro.Permb_V.Text)
        gammas = Val(frmHydro.GammaS_V.Text) / 100
        ' Hydro_check is on only for this ReportText call, so the hydrological section appears
        ' only in the report built here and drops out of the next one.
        Hydro_check = True
        ' Converts m² to ft² at 0.09290304 and mm to in at 25.4.
        If si_check = True Then
            ' For example, 100 m² becomes about 1076.4 ft², and 50 mm becomes about 1.97 in.
            ap = ap / 0.09290304
            ab = ab / 0.09290304
            precip = precip / 25.4
            Permb = Permb / 25.4
        End If

        ' Intensity is the design precipitation depth in inches, used as it stands.
        Intensity = precip
        ' Example: (1000 + 2000) ft² × 2 in / 12 = 500 ft³.
        Volume1 = (ap + ab) * Intensity / 12
        ' Example: with GammaS_V at 20, 12 × 500 / (1000 × 0.20) = 30 in. A zero or empty area or
        ' GammaS divides by zero, which for Single yields infinity or NaN rather than an error.
        hs = 12 * Volume1 / (ap * gammas)

        ' ReportText rebuilds the whole report, so the fatigue and erosion sections also appear
        ' according to their current flags and last results.
        ReportText()

        MyString1 = "The Recommended Minimum Subbase/Reservoir Thickness is :  "
        If si_check = False Then
            MyString1 = MyString1 & VB6.Format(hs, "0.00") & "  in."
        Else
            ' The value is converted to cm only for the message; hs itself stays in inches.
            MyString1 = MyString1 & VB6.Format(hs * 2.54, "0.00") & "  cm."
        End If
        MsgBox(MyString1, MsgBoxStyle.Information, "Recommended Design Thickness")
        Hydro_check = False
    End Sub

    Private Sub mnuHydroDesignInputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHydroDesignInputs.Click
        ' Opens the hydrological input form centred on the primary screen. The reservoir
        ' computation and the save routines read its boxes.
        frmHydro.Left = VB6.TwipsToPixelsX((VB6.PixelsToTwipsX(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width) - VB6.PixelsToTwipsX(frmHydro.Width)) / 2)
        frmHydro.Top = VB6.TwipsToPixelsY((VB6.PixelsToTwipsY(System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height) - VB6.PixelsToTwipsY(frmHydro.Height)) / 2)
        frmHydro.Show()
    End Sub
End Class
