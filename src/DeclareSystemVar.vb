Imports System.Reflection
Imports System.Windows.Forms

'==================================================================================================== 
'==              -= SPC REORTs  
'====================================================================================================

Public Module DeclareSystemVar
    Public v_CompNo As String = "000"

    Public v_UserIDlicense As String = "001,1234567890-Work Station Name"

    Public v_UserIDlicCnt As Short = 0

    Public v_UsersOptions As String = ""
    Public v_UserDefaults As String = ""

    Public v_HasLogOn As Boolean = False

    Public v_UserSelName As String = ""
    Public v_cUserName As String = ""
    Public v_StrToDayDate As String

    Public v_ProductVersion As String = ""

    Public v_ProGressStep As Integer = 1
    ''' <summary>
    ''' One form instance is created when the module first initialises and is shared by every
    ''' caller; its Cancel button is the only shown code that sets v_CancelLoadDataSet.
    ''' </summary>
    Public v_WorkProGressBar As New ProGressBar

    Public v_eNULL As String = "ZNULL"

    ''' <summary>
    ''' No shown code sets this back to False, so after one cancel it stays True until some caller
    ''' resets it.
    ''' </summary>
    Public v_CancelLoadDataSet As Boolean = False

    ''' <summary>
    ''' Read once, in bytes, when the module initialises; later changes to installed memory are not
    ''' seen.
    ''' </summary>
    Public v_TotalPhyMemory As ULong = My.Computer.Info.TotalPhysicalMemory

    Public v_IsMemoryOverLimit As Boolean = False
    Public v_MemUsagePrecentLimit As Decimal = 90

    Public v_cCurtAppPath As String = ""

    Public v_cCurtPrd As String = "01"

    Public v_cExpireDays As Short = 0
    Public v_cCtTax As Single = 0, v_cCyTax As Single = 0

    Public v_cCountry As String = "United States"

    ''' <summary>
    ''' VB array bounds are upper indexes, so (5) gives six flags, indexes 0 to 5; the same holds
    ''' for every array below.
    ''' </summary>
    Public v_cThreadRunning(5) As Boolean

    Public v_cTypeHeaders(35) As String

    '-- order parameter 
    Public v_cWareHouseOpt(12) As Boolean


    Public v_Msg As String = "Message"
    Public v_ans As String = "Yes"

    ''' <summary>
    ''' Stored as a plain Integer, so it needs a cast back to MsgBoxStyle before use under Option
    ''' Strict.
    ''' </summary>
    Public v_MsgIcon As Integer = MsgBoxStyle.OkCancel
    Public v_SaveMessage As String = ""
    Public v_ExitMessage As String = ""
    Public v_RefreshMessage As String = ""
    Public v_AfterOpenMessage As String = ""
    Public v_DataGridMessage As String = ""
    Public v_ThreadRunMessage As String = ""

    Public v_PassVarC(50) As String
    Public v_PassVarN(25) As Decimal
    Public v_PassVarI(25) As Integer
    Public v_PassVarL(10) As Boolean

    Public v_SendToAry(50) As String
    Public v_OpenFormsL(20) As Boolean
    Public v_SalesCallH(40) As String

    Public v_OrderPrice(10) As Decimal
    Public v_OrderDisc(12) As Single
    Public v_OrderQty(12) As Short

    ''' <summary>
    ''' Allocates 601 by 11, that is 6611 string slots, as soon as the module initialises.
    ''' </summary>
    Public v_GLjournalAry(600, 10) As String
    Public v_cCalCustBalance(300) As String

End Module
