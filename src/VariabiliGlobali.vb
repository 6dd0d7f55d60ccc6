''' <summary>
''' The program-wide values: the language, the Word session and the results of the last checks,
''' which the Dettagli forms and the report read. Forces in kN, moments in kNm (per metre for the
''' overturning check), yn in mm.
''' </summary>
Module VariabiliGlobali
    Public lang As String = "it-IT"
    Public openWord As Boolean
    Public oWord As Object
    Public oDoc As Object
    ' True for a rectangular column section, False for a circular one.
    Public oRettSez As Boolean = True

    ' Shear and in-plane bending.
    Public Vt_Global, Vtf_Global, Vtc_Global, Vtr_Global, Ved_Global As Double
    Public yn0_Global, Mrd0_Global, Med_Global, yn_Global, Mrd_Global As Double

    ' Overturning.
    Public Msdtop_Global, Msdbase_Global, M0dtop_Global, M0dbase_Global As Double
    Public Mrdtop_Global, Mrdbase_Global, VsdRib_Global, Vrdmtop_Global, Vrdmbase_Global As Double

    ' Column confinement: ...Col for the rectangular section, ...CCol for the circular one.
    Public NsdCol_Global, NrmdCol_Global, NrmcdCol_Global, NRmdCCol_Global, NrmcdCCol_Global As Double
End Module
