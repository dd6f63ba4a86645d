' Collects a desired load and a desired stress, validates them, and builds a helical spring design
' table in a new Excel workbook driven through late-bound COM. The OK handler owns the whole flow:
' validation, folder selection, saving the empty workbook under a timestamped name, filling and
' formatting the sheet, saving again, then either handing Excel to the user or quitting it. The
' Excel application, workbook and first worksheet are kept in form fields so the cancel, error and
' decline paths can quit the same Excel instance. The remaining handlers return to frmChoice, end
' the program, or preselect text in the input boxes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices.Marshal
Friend Class frmAutoInput
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared as Object and called late-bound, which Option Strict Off permits; Result holds the
    ''' first worksheet of MyBook, the sheet every Range call writes to.
    ''' </summary>
    Dim MyExcel, MyBook, Result As Object
    ''' <summary>
    ''' Holds the MsgBox answer that decides whether Excel is shown or quit.
    ''' </summary>
    Dim Response As Short

    ''' <summary>
    ''' Closes this form before making frmChoice visible again, returning the user to the previous
    ''' screen.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBack.Click
        Me.Close()
        frmChoice.Visible = True
    End Sub

    ''' <summary>
    ''' End terminates the whole application immediately rather than just closing this form.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        End
    End Sub

    ''' <summary>
    ''' Checks run in nested order: both boxes non-empty, then both numeric, then both positive;
    ''' each failure sets the shared Massage text and shows frmError instead of starting Excel.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click

        If txtPDesired.Text <> "" And txtSDesired.Text <> "" Then
            If IsNumeric(txtPDesired.Text) = True And IsNumeric(txtSDesired.Text) = True Then
                ' With Option Strict Off the Text > 0 comparison converts the string to a number,
                ' which is why it sits inside the numeric check.
                If txtPDesired.Text > 0 And txtSDesired.Text > 0 Then

                    ' Excel is started only after all checks pass; from here each exit path either
                    ' quits MyExcel or leaves it visible to the user.
                    MyExcel = CreateObject("Excel.Application")
                    MyBook = MyExcel.Workbooks.Add
                    Result = MyBook.Worksheets(1)
                    Dim ExcelRow As Short

                    Dim FolderName As String = "C:\"

                    FolderBrowserDialog1.ShowNewFolderButton = True
                    ' Proposes a per-product folder under the common application data folder,
                    ' creating it first so the dialog can open on an existing path.
                    FolderBrowserDialog1.SelectedPath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonApplicationData) + "\" + Application.ProductName
                    If System.IO.Directory.Exists(FolderBrowserDialog1.SelectedPath) = False Then
                        System.IO.Directory.CreateDirectory(FolderBrowserDialog1.SelectedPath)
                    End If
                    ' The answer is stored in the form's own DialogResult property; anything other
                    ' than OK quits the just-started Excel and abandons the run.
                    DialogResult = FolderBrowserDialog1.ShowDialog()

                    If DialogResult = Windows.Forms.DialogResult.OK Then
                        FolderName = FolderBrowserDialog1.SelectedPath
                    Else
                        MyExcel.Quit()
                        MyExcel = Nothing
                        Exit Sub
                    End If

                    ' Name is HelicalSpring_ plus four-digit year, two-digit month and day, an
                    ' underscore, then two-digit hour, minute and second, so runs in different
                    ' seconds get distinct files.
                    Dim xlfile As String = "HelicalSpring_" & Format(Date.Now.Year, "0000") & Format(Date.Now.Month, "00") & Format(Date.Now.Day, "00") & "_" & Format(Date.Now.Hour, "00") & Format(Date.Now.Minute, "00") & Format(Date.Now.Second, "00") & ".xlsx"

                    'Assign the default file name to the common dialog control
                    CommonDialog1Save.FileName = FolderName & xlfile

                    ' Full path with an explicit separator; this is the path SaveAs uses.
                    Dim OpenedFile As String = FolderName & "\" & xlfile

                    'Start to save file
                    Try
                        'Save file in Excel 
                        MyBook.SaveAs(OpenedFile)

                        'Show the wait message
                        frmWait.Show()

                        ' The header occupies rows 1 to 3 (titles, units, sub-columns); row 4
                        ' stays blank and data starts at row 5.
                        Result.Range("A1").Select()
                        Result.Range("A1").value = "Spring Index"
                        Result.Range("B1").value = "Coil Dia."
                        Result.Range("B2").value = "Inch"
                        Result.Range("B3").value = "Inside"
                        Result.Range("C3").value = "Mean"
                        Result.Range("D3").value = "Outside"
                        Result.Range("E1").value = "Wire Dia."
                        Result.Range("E2").value = "Inch"
                        Result.Range("F1").value = "Solid Load"
                        Result.Range("F2").value = "Pounds"
                        Result.Range("G1").value = "Stress"
                        Result.Range("G2").value = "PSI"
                        Result.Range("G3").value = "Corrected"
                        Result.Range("H3").value = "Uncorrected"
                        Result.Range("A1:H1").Font.Bold = True
                        Result.Range("A2:H2").Font.Bold = True
                        Result.Range("A3:H3").Font.Bold = True
                        ' Merges stretch the Coil Dia. and Stress titles and their unit labels
                        ' across their sub-columns.
                        Result.Range("B1:D1").MergeCells = True
                        Result.Range("B2:D2").MergeCells = True
                        Result.Range("G1:H1").MergeCells = True
                        Result.Range("G2:H2").MergeCells = True
                        Result.Range("A1:H1").HorizontalAlignment = Microsoft.Office.Interop.Word.XlConstants.xlCenter
                        Result.Range("A2:H2").HorizontalAlignment = Microsoft.Office.Interop.Word.XlConstants.xlCenter
                        Result.Range("A3:H3").HorizontalAlignment = Microsoft.Office.Interop.Word.XlConstants.xlCenter
                        ' ExcelRow is the next row to write; CAuto is the spring index, stepped
                        ' from 4 by 0.1 while it stays at or below 16.1.
                        ExcelRow = 5
                        CAuto = 4
                        ' SAuto and PAuto start from the typed stress and load.
                        SAuto = CSng(txtSDesired.Text)
                        PAuto = CSng(txtPDesired.Text)
                        Do While CAuto <= 16.1
                            Result.Range("A" & ExcelRow).Value = CAuto
                            ' K is the Wahl stress correction factor; for C = 4 it is 15/12 +
                            ' 0.615/4 = 1.40375.
                            KAuto = (4 * CAuto - 1) / (4 * CAuto - 4) + (0.615 / CAuto)
                            ' Wire diameter from stress = 8KPD/(πd³) with D = C·d, solved for d.
                            ' Example: P = 100, S = 100000, C = 4 gives d ≈ 0.1196, so D ≈ 0.4783,
                            ' inside ≈ 0.3587 and outside ≈ 0.5979.
                            WAuto = Math.Sqrt(8 * KAuto * PAuto * CAuto / (SAuto * 3.1415927))
                            DAuto = WAuto * CAuto
                            DIAuto = DAuto - WAuto
                            DOAuto = DAuto + WAuto
                            Result.Range("B" & ExcelRow).Value = DIAuto
                            Result.Range("C" & ExcelRow).Value = DAuto
                            Result.Range("D" & ExcelRow).Value = DOAuto
                            Result.Range("E" & ExcelRow).Value = WAuto
                            ' Substituting the just-computed d and D back yields S and P again
                            ' apart from rounding, so the corrected stress and solid load columns
                            ' repeat the inputs, and these values carry into the next row's
                            ' calculation.
                            SAuto = 8 * KAuto * PAuto * DAuto / (3.1415927 * WAuto ^ 3)
                            PAuto = SAuto * 3.1415927 * WAuto ^ 3 / (KAuto * 8 * DAuto)
                            ' Uncorrected stress omits K, so it equals corrected stress divided by
                            ' K; in the example 100000 / 1.40375 ≈ 71238.
                            USAuto = 8 * PAuto * DAuto / (3.1415927 * WAuto ^ 3)
                            Result.Range("F" & ExcelRow).Value = PAuto
                            Result.Range("G" & ExcelRow).Value = SAuto
                            Result.Range("H" & ExcelRow).Value = USAuto
                            ExcelRow = ExcelRow + 1
                            CAuto = CAuto + 0.1
                        Loop
                        ' After the loop ExcelRow points one past the last data row, so these
                        ' ranges also include that empty row. The index shows one decimal,
                        ' diameters three, loads and stresses none.
                        Result.Range("A5:A" & ExcelRow).NumberFormat = "0.0"
                        Result.Range("B5:E" & ExcelRow).NumberFormat = "0.000"
                        Result.Range("F5:H" & ExcelRow).NumberFormat = "0"
                        ' The explanatory note sits three rows below that, merged over columns A
                        ' to H for six rows, wrapped and top-aligned so the long text fits.
                        Result.Range("A" & ExcelRow + 3 & ":H" & ExcelRow + 8).MergeCells = True
                        Result.Range("A" & ExcelRow + 3).WrapText = True
                        Result.Range("A" & ExcelRow + 3).VerticalAlignment = Microsoft.Office.Interop.Word.XlConstants.xlTop
                        Dim line1 As String = "The spring index is the ratio of the mean coil diameter to the wire diameter."
                        Dim line2 As String = " Indexes of 4 through 16 are sometimes used, however the optimum "
                        Dim line3 As String = "index range is 7-9, and indexes ranging from 5-12 are generally"
                        Dim line4 As String = " recommended. A small index results in higher stress. A large index"
                        Dim line5 As String = " requires large manufacturing tolerances. (For tolerances see Machinery's Handbook Rev. 23 P. 344-345.)"
                        Result.Range("A" & ExcelRow + 3).Value = line1 & line2 & line3 & line4 & line5
                        Result.Range("A1:H" & ExcelRow).Select()
                        ' Clears diagonal lines, then draws thin automatic-colour outer edges and
                        ' inner grid lines over the header and data block.
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlDiagonalDown).LineStyle = Microsoft.Office.Interop.Word.XlConstants.xlNone
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlDiagonalUp).LineStyle = Microsoft.Office.Interop.Word.XlConstants.xlNone
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Microsoft.Office.Interop.Word.XlLineStyle.xlContinuous
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft).Weight = Microsoft.Office.Interop.Word.XlBorderWeight.xlThin
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft).ColorIndex = Microsoft.Office.Interop.Word.XlConstants.xlAutomatic
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop).LineStyle = Microsoft.Office.Interop.Word.XlLineStyle.xlContinuous
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop).Weight = Microsoft.Office.Interop.Word.XlBorderWeight.xlThin
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop).ColorIndex = Microsoft.Office.Interop.Word.XlConstants.xlAutomatic
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Microsoft.Office.Interop.Word.XlLineStyle.xlContinuous
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).Weight = Microsoft.Office.Interop.Word.XlBorderWeight.xlThin
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).ColorIndex = Microsoft.Office.Interop.Word.XlConstants.xlAutomatic
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight).LineStyle = Microsoft.Office.Interop.Word.XlLineStyle.xlContinuous
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight).Weight = Microsoft.Office.Interop.Word.XlBorderWeight.xlThin
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight).ColorIndex = Microsoft.Office.Interop.Word.XlConstants.xlAutomatic
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideVertical).LineStyle = Microsoft.Office.Interop.Word.XlLineStyle.xlContinuous
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideVertical).Weight = Microsoft.Office.Interop.Word.XlBorderWeight.xlThin
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideVertical).ColorIndex = Microsoft.Office.Interop.Word.XlConstants.xlAutomatic
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideHorizontal).LineStyle = Microsoft.Office.Interop.Word.XlLineStyle.xlContinuous
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideHorizontal).Weight = Microsoft.Office.Interop.Word.XlBorderWeight.xlThin
                        Result.Range("A1:H" & ExcelRow).Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlInsideHorizontal).ColorIndex = Microsoft.Office.Interop.Word.XlConstants.xlAutomatic
                        ' Column widths are fitted after all values and number formats are set, so
                        ' they reflect the final text.
                        Result.Columns._Default("A:A").EntireColumn.AutoFit()
                        Result.Columns._Default("B:B").EntireColumn.AutoFit()
                        Result.Columns._Default("C:C").EntireColumn.AutoFit()
                        Result.Columns._Default("D:D").EntireColumn.AutoFit()
                        Result.Columns._Default("E:E").EntireColumn.AutoFit()
                        Result.Columns._Default("F:F").EntireColumn.AutoFit()
                        Result.Columns._Default("G:G").EntireColumn.AutoFit()
                        Result.Columns._Default("H:H").EntireColumn.AutoFit()

                        'Close the wait message
                        frmWait.Close()

                        'Save the file in Excel
                        MyBook.Save()

                        'Ask a user to open file in Excel
                        Response = MsgBox("Do you want to open generated results in Excel?", MsgBoxStyle.YesNo)

                        'if a user click OK than open Excel wordbook with results.
                        If Response = vbYes Then
                            ' With Yes, Excel is left running and visible with the saved workbook
                            ' open, and closing it is up to the user.
                            MyExcel.Visible = True
                            'Otherwise close the WorkBook
                        Else
                            ' Otherwise the Excel instance is quit here.
                            MyExcel.Quit()
                            MyExcel = Nothing
                        End If

                    Catch ex As Exception
                        ' Any failure from SaveAs onward lands here: the wait form is closed,
                        ' Excel is quit and the exception text is shown. If the failure came after
                        ' SaveAs, the file already exists on disk with the content saved at that
                        ' point.
                        frmWait.Close()
                        MyExcel.Quit()
                        MyExcel = Nothing
                        MsgBox("Error during generation of the result file. " & ex.Message)
                    End Try
                Else
                    ' Reached when either value is zero or negative.
                    Massage = "ENTER VALUES GREATER THAN 0"
                    frmError.Show()
                End If
            Else
                ' Reached when either box holds non-numeric text.
                Massage = "ENTER NUMERIC VALUES ONLY"
                frmError.Show()
            End If
        Else
            ' Reached when either box is empty; it shows the same message as for non-positive
            ' values.
            Massage = "ENTER VALUES GREATER THAN 0"
            frmError.Show()
        End If

    End Sub

    Private Sub frmAutoInput_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Focus starts on the stress box rather than the load box.
        txtSDesired.Select()
    End Sub

    Private Sub txtPDesired_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtPDesired.Enter
        ' Selecting all existing text on entry lets a new value replace it by simply typing.
        txtPDesired.SelectionStart = 0
        txtPDesired.SelectionLength = Len(txtPDesired.Text)
    End Sub

    Private Sub txtSDesired_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtSDesired.Enter
        ' Same select-all behaviour for the stress box.
        txtSDesired.SelectionStart = 0
        txtSDesired.SelectionLength = Len(txtSDesired.Text)
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Private Sub FolderBrowserDialog1_HelpRequest(ByVal sender As Object, ByVal e As System.EventArgs) Handles FolderBrowserDialog1.HelpRequest

    End Sub

    Private Sub frmAutoInput_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed

    End Sub

    Private Sub frmAutoInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub
End Class
