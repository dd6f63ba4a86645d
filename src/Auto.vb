''' <summary>
''' Builds a spring-design table in a new Excel workbook, with one row for each spring index from 4
''' to 16 in steps of 0.1. AutoGenerate reads the load PAuto and allowable stress SAuto, which must
''' be set before the call, and overwrites them and the other shared fields on every pass. The
''' columns run from A to H, and a merged note follows the table.
''' </summary>
Module [Auto]

    Public PAuto, SAuto, KAuto, WAuto, CAuto, DAuto As Single
    Public DIAuto, DOAuto, USAuto As Single

    Public Sub AutoGenerate()
        Dim XLapp As Object = CreateObject("Excel.Application")
        Dim n As Short

        XLapp.Workbooks.Add()

        CAuto = 4.0

        n = 5

        Do While CAuto <= 16.1

            XLapp.Range("A" & n).Value = CAuto

            ' Wahl curvature factor; at C = 4 it is 15/12 + 0.615/4 = 1.40375.
            KAuto = ((4 * CAuto - 1) / (4 * CAuto - 4)) + (0.615 / CAuto)
            ' Solves the stress formula for wire size, substituting D = W·C.
            WAuto = Math.Sqrt(8 * KAuto * PAuto * CAuto / (SAuto * 3.1415927))
            DAuto = WAuto * CAuto
            DIAuto = DAuto - WAuto
            DOAuto = DAuto + WAuto

            XLapp.Range("B" & n).Value = DIAuto
            XLapp.Range("C" & n).Value = DAuto
            XLapp.Range("D" & n).Value = DOAuto
            XLapp.Range("E" & n).Value = WAuto

            SAuto = 8 * KAuto * PAuto * DAuto / (3.1415927 * WAuto ^ 3)
            PAuto = SAuto * 3.1415927 * WAuto ^ 3 / (KAuto * 8 * DAuto)
            ' Stress without K, so it equals SAuto / KAuto.
            USAuto = 8 * PAuto * DAuto / (3.1415927 * WAuto ^ 3)

            XLapp.Range("F" & n).Value = PAuto
            XLapp.Range("G" & n).Value = SAuto
            XLapp.Range("H" & n).Value = USAuto

            n = n + 1
            ' Tenths add up in Single and run just past 16 (16.00003), hence the bound of 16.1.
            CAuto = CAuto + 0.1

        Loop

        ' The note spans six rows, starting three below the last table row.
        XLapp.Range("A" & n + 3 & ":" & "H" & n + 8).MergeCells = True

        Dim wrtng0 As String = "The spring index is the ratio of the mean coil diameter to the wire diameter."
        Dim wrtng As String = " Indexes of 4 through 16 are sometimes used, however the optimum "
        Dim wrtng1 As String = "Index range is 7-9, and indexes ranging from 5-12 are generally."
        Dim wrtng2 As String = " recommended. A small index results in higher stress. A large index"
        Dim wrtng3 As String = " requires large manufacturing tolerances. (For tolerances see Machinery's Handbook Rev. 23 P. 344-345.)"

        XLapp.Range("A" & n + 3).Value = wrtng0 & wrtng & wrtng1 & wrtng2 & wrtng3

    End Sub

End Module
