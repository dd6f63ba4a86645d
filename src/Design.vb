''' <summary>
''' Recomputes a set of shared module-level values from W, D, G, N and P, and lets one input or
''' result at a time be changed through UserInput. Each Modify routine stores UserInput into its
''' target and clears UserInput. It then either rederives the dependent values itself or runs
''' SubShared, and closes and reshows frmDesignResults. Most routines first require D to be between
''' 4 and 16 times W, otherwise setting Massage and showing frmError; ModifyF checks F against 2*W
''' instead, and ModifyR and ModifyM apply no check.
''' </summary>
Module Design
    Public Sub SubShared()
        C = D / W
        ID = D - W
        OD = D + W
        R = (G * (W ^ 4)) / (8 * N * D ^ 3)
        T = N + 2
        H = T * W
        ' R1 is the same expression as R without N, so R equals R1 / N.
        R1 = (G * (W ^ 4)) / (8 * D ^ 3)
        ' X and P2 depend on R1, so R1 must be assigned first; P2 also feeds the angle H1 below.
        X = P / R1
        P2 = X + W
        M = (8 * P * N * D ^ 3) / (G * W ^ 4)
        F = H + M
        ' Depends on C from the first line; for example C = 10 gives 39/36 + 0.0615, about 1.1448.
        K = (4 * C - 1) / (4 * C - 4) + 0.615 / C
        S = K * ((8 * P * D) / (3.1415927 * W ^ 3))
        ' Dividing K back out makes UCS equal to STRESSUNC.
        UCS = S / K
        C1 = 3.1415927 * D
        H1 = System.Math.Atan(P2 / C1)
        ' Converts the Atan result from radians to degrees.
        H1 = H1 * 57.29578
        STRESSUNC = (8 * P * D) / (3.1415927 * W ^ 3)
    End Sub

    Public Sub SpringDesign()

    End Sub

    Public Sub ModifyW()
        ' UserInput is cleared so a later Modify call cannot pick up the same value.
        W = UserInput
        UserInput = 0
        ' With W = 1, D = 3 fails (ratio 3) and D = 10 passes.
        If D < (4 * W) Or D > (16 * W) Then
            Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
            frmError.Show()
        Else
            SubShared()
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyD()
        D = UserInput
        UserInput = 0
        If D < (4 * W) Or D > (16 * W) Then
            Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
            frmError.Show()
        Else
            SubShared()
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyG()
        G = UserInput
        UserInput = 0
        ' The check uses only the current D and W, so a new G cannot make it fail.
        If D < (4 * W) Or D > (16 * W) Then
            Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
            frmError.Show()
        Else
            SubShared()
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyP()
        P = UserInput
        UserInput = 0
        If D < (4 * W) Or D > (16 * W) Then
            Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
            frmError.Show()
        Else
            SubShared()
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyID()
        ID = UserInput
        UserInput = 0
        ' Inverts ID = D - W; ID = 9 with W = 1 gives D = 10.
        D = ID + W
        If D < (4 * W) Or D > (16 * W) Then
            Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
            frmError.Show()
        Else
            SubShared()
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyOD()
        OD = UserInput
        UserInput = 0
        ' Inverts OD = D + W; OD = 12 with W = 1 gives D = 11.
        D = OD - W
        If D < (4 * W) Or D > (16 * W) Then
            Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
            frmError.Show()
        Else
            SubShared()
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyN()
        N = UserInput
        UserInput = 0
        If D < (4 * W) Or D > (16 * W) Then
            Massage = "Spring index must be > = 4 and < = 16" & vbLf & "Current value = " & D / W
            frmError.Show()
        Else
            SubShared()
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyF()
        F = UserInput
        UserInput = 0
        ' SubShared is not called here; N is solved from F using F = P2 * N + 2 * W.
        R1 = (G * (W ^ 4)) / (8 * D ^ 3)
        X = P / R1
        P2 = X + W
        A = F - W * 2
        N = A / P2
        T = N + 2
        H = T * W
        M = F - H
        R = P / M
        ' All values above are already overwritten when this check fails.
        If F < (2 * W) Then
            Massage = "Free length must be greater than 2 times wire diameter"
            frmError.Show()
        Else
            frmDesignResults.Close()
            frmDesignResults.Show()
        End If
    End Sub

    Public Sub ModifyR()
        R = UserInput
        UserInput = 0
        ' Solves the R formula of SubShared for N; no range check follows.
        N = (G * W ^ 4) / R / (8 * D ^ 3)
        T = N + 2
        H = T * W
        R1 = (G * (W ^ 4)) / (8 * D ^ 3)
        X = P / R1
        P2 = X + W
        ' The same relation that ModifyF inverts.
        F = (P2 * N) + (2 * W)
        M = F - H
        frmDesignResults.Close()
        frmDesignResults.Show()
    End Sub

    Public Sub ModifyM()
        M = UserInput
        UserInput = 0
        ' Solves the M formula of SubShared for N before R and the lengths are rebuilt.
        N = (M * G * W ^ 4) / (8 * P * D ^ 3)
        R = (G * W ^ 4) / (8 * N * D ^ 3)
        T = N + 2
        H = T * W
        R1 = (G * (W ^ 4)) / (8 * D ^ 3)
        X = P / R1
        P2 = X + W
        F = H + M
        frmDesignResults.Close()
        frmDesignResults.Show()
    End Sub
End Module
