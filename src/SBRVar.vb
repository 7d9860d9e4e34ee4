''' <summary>
''' Holds the program's shared values as public module fields, so any code can set or read them, and
''' each value lasts until it is overwritten.
''' </summary>
Module SBRVar
    Public PESVol, ATStrmVol, SBRTotVol, SBRPlanA As Object
    ''' <summary>
    ''' In each comma list the trailing As applies to every name, so all of these are Object, with
    ''' arithmetic on them resolved at run time.
    ''' </summary>
    Public PSize, PEDN, PENIT, ENO3, ENH3, PEALK, AlkDem, AlkReq, POP, PEDWF, PWWF As Object 'User Inputs
    Public PST, PEBOD, PECOD, PESS, PETKN, PETP As Object
    Public RBOD, RCOD, RSS, RTKN, RTP, DWRR, WWRR As Object 'Reactor Variables
    Public PSTBOD, PSTCOD, PSTSS, PSTTKN, PSTTP As Object 'Post Selector Tank
    Public BioPU, ChemP, MP, MPrecip, PEFeDose, PEAlDose, EP As Object 'Nutrients
    Public OUC, OUN, PFC, PFN As Object
    Public OUPeakC, OUPeakN, OUPeak, OUAve As Object
    ''' <summary>
    ''' Double fields read as zero until assigned.
    ''' </summary>
    Public DSV, FTRPeak, FTRAve, QA, QSV, BlwrCap, DifSub, afactor As Double
    Public DOX, SOTR, AST, PRIMS, SECS, CT As Double 'Aeration
    Public KFactor As Double
    Public Depth, D As Double
    Public PSTT, RSTT, Q, XSTR, SIS, SWH, SSH, LDMin As Double
    Public ProcSel, CellNum, NPST As Integer
    Public CellPlanA, CellVol, MaxSV, PerSV As Double
    ''' <summary>
    ''' String fields start as Nothing.
    ''' </summary>
    Public EPNS, ASCat As String
    Public SAge, ASage, ASYield, MLSS, MaxMLSS, DSVI, TEMP, OTEMP As Double
End Module
