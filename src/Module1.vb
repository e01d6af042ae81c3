''' <summary>
''' The program-wide variables that every form shares. Each value kept in a record of the project
''' file (savefile, 128-byte records) is Double, strings at records 1, 2 and 800.
''' </summary>
Module Module1

    ' The project file and its state
    Public savefile As String = ""
    Public filenum As Integer
    Public NEWF As Integer = 999
    Public NEW2 As Integer = 999, NEW3 As Integer = 999, NEW4 As Integer = 999
    Public NEW5 As Integer = 999, NEW6 As Integer = 999, NEW7 As Integer = 999
    Public Msg As Integer
    Public frm10 As Boolean

    ' Data kept in the project file
    Public TITLE, PONP, ComName As String
    Public D(22), C(34), U(39), T(51), SE(55), Z(2) As Double
    Public X(2, 39), Y(2, 39) As Double
    Public F(11, 3), H(11, 3) As Double
    Public W(1, 39), L(1, 39), SX(1, 39) As Double
    Public K(39, 4), G(39, 4) As Double
    Public DT(9, 1), HK(9), HS(9), HDW(10) As Double
    Public WRS(20), WRT(20), DW(40, 10) As Double
    Public SANTEI, EIKYO As Double
    Public PR(1200) As String

    ' Scratch shared by the forms
    Public I, J, I1, I2, I3, I5, J1 As Integer
    Public A, T1, T2, D1, D2, D3, D4, C1, GX, GY, SANTEIF4 As Double
    Public L11, L22, S, Q, Q11, U1 As Double
    Public Tx, Ty As String
    Public LINE19, LINE20 As Integer
    Public drawflag As Boolean

    ' Drawing
    Public X1, Y1, X2, Y2, X6, Y6 As Single
    Public GSCALE As Single = 1, SSCALE, XSCALE, YSCALE As Single
    Public XMAX, YMAX, XMAX2, YMAX2 As Double
    Public TBNO As String

End Module
