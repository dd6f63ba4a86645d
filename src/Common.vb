Module Common

    ' Spring values shared by the design forms and Design.vb: W wire diameter, D mean coil
    ' diameter, G torsional modulus, P load at solid height, N active coils and the values that
    ' SubShared computes from them. UserInput carries a new value into the Modify subs.
    Public W, D, G, P, N, C, ID, OD, R, T, H, R1, X, P2, M, F, K, S, UCS, C1, H1, STRESSUNC, A As Single
    Public UserInput As Single

    ' Massage is the text that frmError shows. The Temp values keep the input boxes as text.
    Public Massage, TempW, TempD, TempG, TempP As String

End Module
