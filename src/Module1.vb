' Holds program-wide state as public module fields, so any form or class in the project can read
' and write them by bare name. The module has no methods, so every array must be sized and filled
' by other code before it is read.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient

''' <summary>
''' Module members are implicitly Shared, so each field has one instance that lasts for the whole
''' run and is seen by all callers.
''' </summary>
Module Module1
    ''' <summary>
    ''' Arrays declared without bounds are Nothing until ReDim sizes them, so indexing them earlier
    ''' throws. A ReDim without Preserve discards their contents.
    ''' </summary>
    Public UpArray(,) As Integer
    Public Chart(,) As Integer
    ''' <summary>
    ''' SByte holds only -128 to 127, so storing a larger count throws an overflow exception.
    ''' </summary>
    Public LmpArr() As SByte         'Laminating Array
    Public XtCmpArr() As SByte       'Exa Cut Completing Array
    Public ExtCompA1(,) As Integer     'Exta Cut Completing Array
    Public ExaCutting() As Short
    Public XtCmpArr2(,,) As SByte
    Public ExaCutting2(,,) As Short
    Public CmpArr(,,) As SByte
    Public CmpArrData(,,) As Integer
    Public CmpArrDta1(,,) As Integer
    Public Sarr(,,) As SByte
    Public rptarr(,,) As SByte
    Public StockArr() As Integer
    Public StockArr2(,) As Integer
    Public Session() As Byte
    Public Accesstime() As String
    Public RevUsers() As Byte
    Public inUse() As Byte
    Public WIPDept() As Byte
    Public WIP() As Short
    Public PrevWIP() As Short
    Public pWIP(,) As Short
    ''' <summary>
    ''' A jagged array, so the outer two-dimensional array and each inner Short array must be
    ''' allocated separately.
    ''' </summary>
    Public prevWIP2(,)() As Short
    Public RejProfile(,,) As Byte
    Public RejReason() As Byte
    ''' <summary>
    ''' Each cell holds its own Byte array, which stays Nothing until it is assigned.
    ''' </summary>
    Public RejRsn(,,)() As Byte
    Public RejInv(,)() As Byte
    Public RejInvData(,)() As Integer
    Public BckupLoc() As String
    Public UID() As Byte
    ''' <summary>
    ''' DateTime elements default to DateTime.MinValue after ReDim.
    ''' </summary>
    Public OpTime(,) As DateTime
    Public OpTime2(,,) As DateTime
    Public HKrsnTime() As DateTime
    Public HK() As SByte
    Public StockName() As String
    Public OrderNum() As String
    Public Count() As Integer
    Public RejPerday() As Integer
    Public RejRsn3() As Integer
    Public Buyer() As String
    Public StyleNo() As String
    Public ln() As Byte
    Public RcB() As Short
    Public RcE() As Byte
    Public Line() As String
    ''' <summary>
    ''' Scalar fields start at zero or False.
    ''' </summary>
    Public Plant As Integer
    Public Replaced As Boolean
    Public OpCode() As Byte
    Public PMaxLen() As Integer
    Public IPNightOut() As Integer
    Public OPNightOut() As Integer
    Public IPNightOut2(,) As Integer
    Public OPNightOut2(,) As Integer
    Public data3 As Integer
    Public Chart2(,) As Integer
    Public Chart3(,) As Integer
    Public Chart4(,) As Integer
    Public Chart5(,) As Integer
    Public TotalQty As Integer
    Public Ordernumber() As String
    Public PlanningCNo As Integer
    Public HKrsnScl As String
    Public HKRsnSch As String
    Public oStockGiven() As Integer
    Public SF() As SByte
    Public SFOR() As SByte
    Public TT As Integer
    Public PrnArr() As SByte
    Public StockenArr() As Integer
    Public StockenArr1() As Integer
    ''' <summary>
    ''' A single shared Crystal Reports document, so assigning a new report replaces it for all
    ''' users of the field.
    ''' </summary>
    Public Reports As ReportDocument
    Public RcOprtr2(,) As Byte
    Public dblCheck As Integer
    Public Locked As Integer
    Public RevRsnArr() As Byte
    Public HksPCMpl() As Byte
    Public RevRsn As Integer
    Public MPLine() As String
    Public MAXPLID As Integer
    Public IPNO() As Integer
    Public MPHMOP(,,) As Integer
    Public pHMOPvr(,,) As Integer
    Public HMOP(,,) As Integer
    Public MPLmMOP(,,) As Integer
    ''' <summary>
    ''' With ReDim Preserve, only the last of the four dimensions can change size.
    ''' </summary>
    Public MPLmMOPData(,,,) As Integer
    Public MPHMIPData(,,,) As Integer
    Public MPLmOP(,,) As Integer
    Public MPLmIP(,,) As Integer
    Public MPLmMIP(,,) As Integer
    Public MPLmTMIP() As Integer
    Public MPHMIP2(,,,) As Integer

End Module
