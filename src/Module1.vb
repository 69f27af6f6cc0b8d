' Holds a Windows shell declaration, a helper that builds a mailto address and hands it to the
' shell so the default mail handler opens it, and a large pool of public variables. Because the
' variables sit in a Module, every part of the project reads and writes the same single copies.
' Nothing here initialises, resets or guards them, so their values depend on the order in which
' other code assigns them.
Option Strict Off
Option Explicit On
Module Module1

    ''' <summary>
    ''' The ANSI entry point is bound, and every string is marshalled as a single-byte LPStr to
    ''' match it.
    ''' </summary>
    Public Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, <MarshalAs(UnmanagedType.LPStr)> ByVal lpOperation As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpFile As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpParameters As String, <MarshalAs(UnmanagedType.LPStr)> ByVal lpDirectory As String, ByVal nShowCmd As Integer) As Integer

    ''' <summary>
    ''' The parameters are inserted verbatim and never changed, so ByRef has no effect on the
    ''' caller; callers must pass text that is already valid inside a URL.
    ''' </summary>
    Sub OpenEmailProgram(ByRef sDest As String, Optional ByRef sSubject As String = "", Optional ByRef sBody As String = "", Optional ByRef sCC As String = "", Optional ByRef sBCC As String = "")
        Dim sAdd As String
        sAdd = "mailto:" & sDest & "?subject=" & sSubject & "&body=" & sBody & "&CC=" & sCC & "&BCC=" & sBCC
        ' A null operation selects the default verb for the mailto scheme. The return code is
        ' discarded, so the caller gets no sign of whether any handler opened.
        ShellExecute(0, vbNullString, sAdd, vbNullString, vbNullString, vbNormalFocus)
    End Sub

    ''' <summary>
    ''' In VB.NET the trailing As String applies to every name in this list, so all eleven are
    ''' strings.
    ''' </summary>
    Public IntRiga0, IntRiga1, IntRiga2, IntRiga3, IntRiga4, IntRiga5, IntRiga6, PiediPagina, SysDir, SystemDir, Temp As String
    Public Serial As Double, SerialChk As String, Attivazione As Boolean, Nome As String, Eta As Short, Pas As Short, Pad As Short, COL As Short, COLmmol As Single, HDL As Short, Ldl As Short, Trig As Short, cVita As Short, Placche As Short, IVS As Short, Alb As Short, Fumo As Short, Terapia As Short, Gli As Short, Diab As Short, Metab As Short, MGli As Short, MTrig As Short, MVita As Short, MPA As Short, MHDL As Short
    Public Sesso As String, RF As Single, RFbase As Single, RF50 As Single, RF60 As Single, RF70 As Single, RFrel As Single, RS As Single, RSbase As Single, RS50 As Single, RS60 As Single, RS70 As Single, SfondoRS As Double, TestoRS As Double, RC As Single, RCbase As Single, RC50 As Single, RC60 As Single, RC70 As Single, RCrel As Single, SfondoRC As Double, TestoRC As Double, ValRiskFR_0 As String, RSrel As Single, Anni As Short, Fu10 As Single, Fa As Single, Fm As Single, Fo As Single, Fmi As Single
    Public ErroreDati As String, controllo As Short
    Public S0CHD As Single, S0NoCHD As Single, S0CHD10 As Single, S0NoCHD10 As Single, aCHD As Single, aNoCHD As Single, pCHD As Single, pNoCHD As Single, fumoCHD As Single, fumoNoCHD As Single, colCHD As Single, colNoCHD As Single, paCHD As Single, paNoCHD As Single, S10CHD As Single, S10NoCHD As Single
    Public Risk10CHD As Single, Risk10NoCHD As Single, CVDRisk_Renamed As Single, wCHD As Single, wNoCHD As Single, sCHD As Single, sNoCHD As Single, s1CHD As Single, s1NoCHD As Single, Sopravvivenza10CHD As Single, Sopravvivenza10NoCHD As Single
    Public ValRiskRS As String, ValRiskRS_Base As String, ValRiskRS_0 As String, ValRiskRS_1 As String, ValRiskRS_PA As String, ValRiskRS_COL As String, ValRiskRS_LDL As String, ValRiskRS_GLI As String, ValRiskRS_Met As String, ValRiskRS_Danno As String, txtVal As String, txtVal_0 As String, txtOb As String
    Public GradoPA As Short, Danno As Short, GradoCOL As Short, GradoLDL As Short
    Public txtOT As String, txtOT_PA As String, txtOT_PA1 As String, txtOT_PA2 As String, txtOT_PA3 As String, txtOT_PA4 As String, txtOT_PA5 As String, txtOT_COL As String, txtOT_COL1 As String, txtOT_COL2 As String, txtOT_COL3 As String, txtOT_COL4 As String, txtOT_COL5 As String, txtOT_LDL As String, txtOT_GLI As String, txtOT_GLI1 As String, txtOT_GLI2 As String, txtOT_Met As String, txtOT_Met1 As String, txtOT_Met2 As String, txtOT_0 As String, txtOT_ASP As String, txtOT_ASP1 As String, txtOT_ASP2 As String
    Public Nota13 As Short, txtNota13 As String
    Public DannoPreg As Short
    Public Codice As String, Risultato As String, NomeUtente As String
    ''' <summary>
    ''' Because i and r are public module fields, any procedures using them as counters share one
    ''' storage slot.
    ''' </summary>
    Public Passo As Short, NewLett As String, Lett As String, Esa As String, Lung As Short, i As Short, r As Short
    Public NewTxt As String
    Public Stampa_A4 As Boolean, Stampa_A5 As Boolean

    ''' <summary>
    ''' The bound is inclusive, so key holds 41 elements, indices 0 through 40.
    ''' </summary>
    Public key(40) As Short

End Module
