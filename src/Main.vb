' Shared helper routines that pass most of their results through module-level variables declared
' elsewhere rather than return values. The date helpers write a date string in the user's country
' layout (v_cCountry) into v_StrToDayDate, or build boundary times used as filters. The message
' helpers show v_Msg with an icon chosen by v_MsgIcon and leave the answer in v_ans, and many
' routines here report a problem by setting those two variables and then calling p_GetOkOnly. The
' card checker and the card encoder hand their output back through string slots 20 and 21 of the
' pass-value arrays. The journal and balance routines fill fixed index ranges of shared arrays,
' and a program code picks the range.
Imports System.Text.RegularExpressions

Module Main


    ''**************************************************************************
    '' Return Date in String - User settting (Long)
    ''**************************************************************************
    Public Sub f_GetStrDate(ByVal vIsLong As Boolean)
        ' Writes the current date, and optionally the time, into the shared v_StrToDayDate instead
        ' of returning it: month first for the two North American countries, day first for the
        ' other two. Any other v_cCountry value leaves v_StrToDayDate as it was. In these custom
        ' formats '/' and ':' become the current culture's separators and 'tt' its AM/PM
        ' designator, so the output also depends on the machine's culture.
        Select Case v_cCountry
            Case "United States"
                If vIsLong Then
                    ' The long form adds a 12-hour time, so half past two in the afternoon shows
                    ' as 02:30 PM.
                    v_StrToDayDate = Now.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = Now.ToString("MM/dd/yyyy")
                End If
            Case "Canada"
                If vIsLong Then
                    v_StrToDayDate = Now.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = Now.ToString("MM/dd/yyyy")
                End If
            Case "Australia"
                If vIsLong Then
                    v_StrToDayDate = Now.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = Now.ToString("dd/MM/yyyy")
                End If
            Case "United Kingdom"
                If vIsLong Then
                    v_StrToDayDate = Now.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = Now.ToString("dd/MM/yyyy")
                End If
        End Select
    End Sub
    ''**************************************************************************
    '' Return Date in String - User settting (Long)
    ''**************************************************************************
    Public Sub f_ReturnStrDate(ByVal vIsLong As Boolean, ByRef vDate As Date)
        ' Same country rules as f_GetStrDate, but applied to the supplied date instead of Now. The
        ' result again lands in v_StrToDayDate, overwriting whatever an earlier call left there.
        ' vDate is passed ByRef but is only read.
        Select Case v_cCountry
            Case "United States"
                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy")
                End If
            Case "Canada"
                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy")
                End If
            Case "Australia"
                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy")
                End If
            Case "United Kingdom"
                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy")
                End If
        End Select
    End Sub
    ''**************************************************************************
    '' Create 12:01 am or 11:59 pm for Report Filters
    ''**************************************************************************
    Public Function f_ReturnFilterDateTimes(ByRef vBeginDate As Boolean, ByVal vDate As Date) As Date
        ' The date part is turned into short-date text in the current culture and parsed back with
        ' a fixed time appended, which discards any time vDate carried. Parsing uses the same
        ' culture, so the round trip holds as long as the culture stays the same between the two
        ' steps.
        Dim vStrToDayDate As String = vDate.ToShortDateString
        Dim vBeginDateStr As Date
        Dim vEndDateStr As Date
        If vBeginDate Then
            ' The begin boundary is one minute past midnight, so a record stamped exactly 00:00
            ' falls before it.
            vBeginDateStr = Date.Parse(vStrToDayDate & " 12:01 AM")
            Return vBeginDateStr
        Else
            ' The end boundary is one minute before the next midnight, so a time of 23:59:30 on
            ' that day lies after it.
            vEndDateStr = Date.Parse(vStrToDayDate & " 11:59 PM")
            Return vEndDateStr
        End If
    End Function

    Public Function f_ReturnMidNightOrDay(ByRef v_MidNight As Boolean, ByVal vDate As Date) As Date
        ' Same text round trip as f_ReturnFilterDateTimes. True gives 00:05 on vDate's day and
        ' False gives 12:05, five minutes after noon.
        Dim vStrToDayDate As String = vDate.ToShortDateString
        Dim vBeginDateStr As Date
        Dim vEndDateStr As Date
        If v_MidNight Then
            vBeginDateStr = Date.Parse(vStrToDayDate & " 12:05 AM")
            Return vBeginDateStr
        Else
            vEndDateStr = Date.Parse(vStrToDayDate & " 12:05 PM")
            Return vEndDateStr
        End If
    End Function
    ''**************************************************************************
    '' Return the period in MM - US version
    ''**************************************************************************
    Public Function f_ReturnDaysOld(ByRef vDate1 As Date, ByRef vDate2 As Date) As String
        Dim vLastDate As Date
        Dim vTodDate As Date
        ' Both dates are cut to their date part: each is converted to short-date text and the text
        ' is assigned back to a Date by implicit conversion, so only whole calendar days count.
        ' Example: vDate1 at 01:00 and vDate2 at 23:00 the day before give "1", not a fraction.
        ' The result is positive when vDate1 is the later date.
        Dim vStrLastDate As String = vDate1.ToShortDateString
        Dim vStrTodDate As String = vDate2.ToShortDateString
        vLastDate = vStrLastDate
        vTodDate = vStrTodDate
        Dim vIntNoDays As String = (vLastDate - vTodDate).TotalDays.ToString
        Return vIntNoDays
    End Function
    ''' <summary>
    ''' Returns a two-character period for vDate: its month read from the user's country layout, or
    ''' "13" in the year-end case below.
    ''' </summary>
    Public Function f_ReturnPeriod(ByRef vDate As Date) As String
        Dim vHisPeriod As Boolean = False
        Dim vStrNoDays As String
        Dim vStrTodDate As String
        Dim vDateToStr As String
        '' Declare Universal Today Date
        Call Main.f_ReturnStrDate(vHisPeriod, Now) '' Get today date
        vStrNoDays = v_StrToDayDate
        vDateToStr = vDate.ToString("MM/dd/yyyy")
        ' "01" is what a country outside the four cases gets.
        vStrTodDate = "01"
        '' Use User Country Format to get Month Period
        Select Case v_cCountry
            Case "United States"
                vDateToStr = vDate.ToString("MM/dd/yyyy")
                ' Month-first layout, so the month is characters 1-2; the day-first cases below
                ' read characters 4-5 instead.
                vStrTodDate = Mid$(vDateToStr, 1, 2)
            Case "Canada"
                vDateToStr = vDate.ToString("MM/dd/yyyy")
                vStrTodDate = Mid$(vDateToStr, 1, 2)
            Case "Australia"
                vDateToStr = vDate.ToString("dd/MM/yyyy")
                vStrTodDate = Mid$(vDateToStr, 4, 2)
            Case "United Kingdom"
                vDateToStr = vDate.ToString("dd/MM/yyyy")
                vStrTodDate = Mid$(vDateToStr, 4, 2)
        End Select
        '' If current Period is 12 then it changes to 13
        If v_cCurtPrd = "12" Then
            ' When the current period setting v_cCurtPrd is "12", a date whose year differs from
            ' today's year is reported as "13" instead of its month. Example: with period 12, a
            ' January date of the following year gives "13", while a December date of the current
            ' year stays "12".
            If Mid$(vStrNoDays, 7, 4) = Mid$(vDateToStr, 7, 4) Then   '' if Year 2009 = Year 2009 then
                '' No need to change period
            Else
                vStrTodDate = "13"    '' New date bigger than period 12
            End If
        End If
        Return vStrTodDate
    End Function

    Public Sub p_GetYesNo()
        ' v_ans is the only output. It starts as "No", so any button other than Yes leaves "No".
        v_ans = "No"
        Dim vMgsBox As MsgBoxResult
        Dim vCaption As String = "Notice"
        Dim vBoxStyle As String = "nothing"
        ' v_MsgIcon picks the icon and default button: 2 and 3 show the question icon with No or
        ' Yes as default, while 1 and any other value show the critical icon with No as default.
        ' The summed flags are held in a String and converted back to MsgBoxStyle when MsgBox is
        ' called, through implicit conversion.
        Select Case v_MsgIcon
            Case 1 ' Yes/No and Critical Icon
                vBoxStyle = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
            Case 2 ' Yes/No and Question Icon
                vBoxStyle = MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2
            Case 3 ' Yes/No and Question Icon
                vBoxStyle = MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton1
            Case Else
                vBoxStyle = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
        End Select
        vMgsBox = MsgBox(v_Msg, vBoxStyle, vCaption)
        If vMgsBox = MsgBoxResult.Yes Then
            v_ans = "Yes"
        End If
    End Sub

    Public Sub p_GetOkOnly()
        ' Shows v_Msg with a single OK button, and v_ans is set to "No" before the box opens.
        ' v_MsgIcon values 1-4 pick the critical, question, exclamation or information icon, and
        ' any other value falls back to critical.
        v_ans = "No"
        Dim vMgsBox As MsgBoxResult
        Dim vCaption As String = "Notice"
        Dim vBoxStyle As String = "nothing"
        Select Case v_MsgIcon
            Case 1 ' Ok and Critical
                vBoxStyle = MsgBoxStyle.OkOnly + MsgBoxStyle.Critical
            Case 2 ' Ok and Question
                vBoxStyle = MsgBoxStyle.OkOnly + MsgBoxStyle.Question
            Case 3 ' Ok and Exclamation
                vBoxStyle = MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation
            Case 4 ' Ok and info
                vBoxStyle = MsgBoxStyle.OkOnly + MsgBoxStyle.Information
            Case Else
                vBoxStyle = MsgBoxStyle.OkOnly + MsgBoxStyle.Critical
        End Select
        vMgsBox = MsgBox(v_Msg, vBoxStyle, vCaption)
        If vMgsBox = MsgBoxResult.Yes Then
            v_ans = "Yes"
        End If
    End Sub
    ''**************************************************************************
    '' Monitor System Memory
    ''**************************************************************************
    Public Sub p_SysMemoryTest()
        ' Cleared first so callers can test v_IsMemoryOverLimit after the call to decide whether
        ' to go on.
        v_IsMemoryOverLimit = False
        Dim vSysMemAvail As ULong
        Dim vGCusage As Long
        Dim vMemUsage As Decimal
        Dim vFinalUsage As Decimal
        Dim vStatStr As String
        Dim vGcMaxGen As Short
        vSysMemAvail = My.Computer.Info.AvailablePhysicalMemory
        vMemUsage = New Decimal
        ' Percentage of physical memory in use across the whole machine, based on the total held
        ' in v_TotalPhyMemory. That total must be non-zero, because Decimal division by zero
        ' throws. Example: a total of 8,000,000,000 bytes with 2,000,000,000 available gives 75.
        vMemUsage = (v_TotalPhyMemory - vSysMemAvail)
        vMemUsage = (vMemUsage / v_TotalPhyMemory) * 100

        vGcMaxGen = GC.MaxGeneration
        ' Managed heap size of this process only, read without forcing a collection. It is shown
        ' for information and takes no part in the limit test.
        vGCusage = GC.GetTotalMemory(False)
        EULA.MainTotalMemory.Text = v_TotalPhyMemory.ToString("N0")
        EULA.MainMemoryAvail.Text = vSysMemAvail.ToString("N0")
        ' Keeps the first two or three characters of the rounded percentage: "75" stays "75" and
        ' "100" stays "100". A one-digit value such as "7" is unchanged, because Mid$ stops at the
        ' end of the string.
        vStatStr = Mid$(vMemUsage.ToString("N0"), 1, 2)
        If vMemUsage.ToString("N0").Length > 2 Then
            vStatStr = Mid$(vMemUsage.ToString("N0"), 1, 3)
        End If
        EULA.MainMemoryUsage.Text = vStatStr & "%"
        EULA.MainMemoryLimit.Text = v_MemUsagePrecentLimit.ToString("N0") + "%"
        EULA.MainMemoryGCusage.Text = vGCusage.ToString("N0")
        ' Over the limit, a garbage collection is forced first and the figures are measured and
        ' shown again. Only if usage is still above v_MemUsagePrecentLimit is the flag set and the
        ' warning shown. The collection frees only this process's managed memory, so the second
        ' reading may change little.
        If vMemUsage > v_MemUsagePrecentLimit Then
            GC.Collect()
            vGCusage = GC.GetTotalMemory(False)
            vSysMemAvail = My.Computer.Info.AvailablePhysicalMemory
            vMemUsage = New Decimal
            vMemUsage = (v_TotalPhyMemory - vSysMemAvail)
            vMemUsage = (vMemUsage / v_TotalPhyMemory) * 100
            EULA.MainMemoryAvail.Text = vSysMemAvail.ToString("N0")
            vStatStr = Mid$(vMemUsage.ToString("N0"), 1, 2)
            If vMemUsage.ToString("N0").Length > 2 Then
                vStatStr = Mid$(vMemUsage.ToString("N0"), 1, 3)
            End If
            EULA.MainMemoryUsage.Text = vStatStr & "%"
            EULA.MainMemoryGCusage.Text = vGCusage.ToString("N0")
            If vMemUsage > v_MemUsagePrecentLimit Then
                v_IsMemoryOverLimit = True
                Dim vString As String = v_MemUsagePrecentLimit.ToString("N0")
                Dim vMsg_A As String = "Memory Management Warning - Memory usage is higher than " & vString & "% This process (menu option) cannot be loaded until other running processes are closed to free up memory.."
                Dim vMsg_B As String = "Try closing one or more of the larger processes (those that take longest to load)..."
                v_Msg = vMsg_A & vbCr & vMsg_B
                ' Icon 3 gives the exclamation icon in p_GetOkOnly.
                v_MsgIcon = 3
                Call p_GetOkOnly()
            End If
        End If
    End Sub
    ''************************************************************************************************
    ''   Pass Values between Screens
    ''************************************************************************************************
    Public Sub p_PassValuesC(ByVal p_VarNumber, ByVal p_VarValue)
        ' Stores a value for another screen in slot p_VarNumber of the shared v_PassVarC array.
        ' Both parameters are untyped, so values are converted on assignment.
        v_PassVarC(p_VarNumber) = p_VarValue
    End Sub
    Public Function f_ReturnValuesC(ByVal ParamArray p_Params() As String) As String
        ' The ParamArray serves as slot number plus scratch space: element 0 is the slot, and
        ' element 1 is overwritten with the stored value and returned. Callers must therefore pass
        ' at least two arguments, or indexing element 1 fails.
        p_Params(1) = v_PassVarC(p_Params(0))
        Return p_Params(1)
    End Function
    Public Sub p_PassValuesI(ByVal p_VarNumber, ByVal p_VarValue)
        v_PassVarI(p_VarNumber) = p_VarValue
    End Sub
    Public Function f_ReturnValuesI(ByVal ParamArray p_Params() As Integer) As Integer
        ' Same two-argument convention as f_ReturnValuesC, but reading the integer slots of
        ' v_PassVarI.
        p_Params(1) = v_PassVarI(p_Params(0))
        Return p_Params(1)
    End Function

    Public Sub p_PassValuesN(ByVal p_VarNumber, ByVal p_VarValue)
        v_PassVarN(p_VarNumber) = p_VarValue
    End Sub
    Public Function f_ReturnValuesN(ByVal ParamArray p_Params() As Integer) As Single
        ' Unlike the other readers, this one needs only the slot number, and it returns the stored
        ' value as Single.
        Return v_PassVarN(p_Params(0))
    End Function

    Public Sub p_PassValuesL(ByVal p_VarNumber, ByVal p_VarValue)
        v_PassVarL(p_VarNumber) = p_VarValue
    End Sub
    Public Function f_ReturnValuesL(ByVal ParamArray p_Params() As Integer) As Boolean
        ' The stored value passes through an Integer element before being returned as Boolean:
        ' True becomes -1 and converts back to True. As with f_ReturnValuesC, two arguments are
        ' required.
        p_Params(1) = v_PassVarL(p_Params(0))
        Return p_Params(1)
    End Function
    ''**************************************************************************
    '' Look for more than one rep per record
    ''**************************************************************************
    Public Function f_IsThisCharPresent(ByVal strIn As String, ByRef strIn2 As String) As Boolean
        Dim cSearch As String
        Dim cStringTo As String
        Dim pWordPos1 As Short
        Dim pWordLen1 As Short
        Dim vi As Integer
        Dim vL1 As Short
        ' Substring test on trimmed text: returns True when strIn2 occurs anywhere in strIn.
        cSearch = Trim(strIn)
        pWordPos1 = CInt(Len(cSearch))
        cStringTo = Trim(strIn2)
        pWordLen1 = CInt(Len(cStringTo))
        f_IsThisCharPresent = False
        For vi = 1 To pWordPos1
            ' vL1 is the last start position that still leaves room for the whole search text.
            ' Example: "ABCDE" and "CD" have lengths 5 and 2, so vL1 = 4 and the match is found at
            ' position 3. A search text longer than strIn makes vL1 less than 1, so the result is
            ' False. An empty search text matches at position 1 of any non-empty strIn.
            vL1 = CInt(pWordPos1 - (pWordLen1 - 1))
            If vi <= vL1 Then
                If cStringTo = Mid$(cSearch, vi, pWordLen1) Then
                    f_IsThisCharPresent = True
                    Exit For
                End If
            End If
        Next
    End Function
    ''**************************************************************************
    '' Progress Bar
    ''**************************************************************************
    Public Sub p_ProGressBar(ByVal pFirstIn As Boolean, ByVal pTitle As String, ByVal pStep As Integer)
        ' The first call sets up and shows the shared progress window v_WorkProGressBar, and each
        ' later call with pFirstIn False advances it one step. pStep is the number of steps
        ' expected: 20 steps give 5 percent per call, stored in v_ProGressStep. The bar starts at
        ' value 5 and the percent label at 0.
        If pFirstIn = True Then
            ' Resets the shared cancel flag at the start of each run.
            v_CancelLoadDataSet = False
            v_ProGressStep = 100 / pStep
            v_WorkProGressBar.Show()
            v_WorkProGressBar.m_CmdCancel.Enabled = True
            v_WorkProGressBar.m_CancelText.Text = ""
            v_WorkProGressBar.ProgressBar1.Style = ProgressBarStyle.Blocks
            v_WorkProGressBar.ProgressBar1.Increment(0)
            v_WorkProGressBar.ProgressBar1.Step = v_ProGressStep
            v_WorkProGressBar.ProgressBar1.Value = 5
            v_WorkProGressBar.mProCessPreCent.Text = 0
        Else
            ' String + number converts the label text to a number under implicit conversion, so
            ' with a step of 5 the label reads 0, 5, 10 and so on.
            v_WorkProGressBar.mProCessPreCent.Text = v_WorkProGressBar.mProCessPreCent.Text + v_ProGressStep
            v_WorkProGressBar.ProgressBar1.PerformStep()
        End If
        v_WorkProGressBar.mProCessTitle.Text = pTitle
        ' Explicit refreshes repaint the title, the percentage and the window immediately, while
        ' the calling code is still busy.
        v_WorkProGressBar.mProCessTitle.Refresh()
        v_WorkProGressBar.mProCessPreCent.Refresh()
        v_WorkProGressBar.Refresh()
    End Sub
    Public Sub p_LoadEmailArray(ByVal StrAddr As String)
        Dim vSendToStr As String
        Dim vStrChr As Short = 0
        Dim vStrCount As Short
        ' Splits a semicolon-separated list into the shared v_SendToAry, one entry per slot 0-49.
        ' All 50 slots are written on every call, with empty strings once the list runs out, and
        ' entries beyond the 50th are ignored. Spaces are dropped character by character, so "a@x;
        ' b@y" puts "a@x" in slot 0, "b@y" in slot 1 and empty strings in slots 2-49.
        Dim vStrTo As String = Trim(StrAddr)
        Dim vStringLen As Short = Len(vStrTo)
        Dim i As Integer = 0
        Do
            vSendToStr = ""
            ' Scans the remaining text; at the first ';' it keeps only the text after it in vStrTo
            ' for the next pass and stops scanning.
            For vStrCount = 1 To vStringLen
                vStrChr = vStrCount
                If Mid$(vStrTo, vStrCount, 1) = ";" Then
                    If vStrCount + 1 < vStringLen Then
                        vStrTo = Mid$(vStrTo, vStrCount + 1, vStringLen - vStrCount)
                    Else
                        vStrTo = ""
                    End If
                    vStringLen = Len(vStrTo)
                    ' Marker value so that, for lists shorter than 12345 characters, the
                    ' end-of-text test below fails and the remaining text is kept for the next
                    ' slot.
                    vStrChr = 12345
                    Exit For
                End If
                If Len(Trim(Mid$(vStrTo, vStrCount, 1))) = 1 Then
                    vSendToStr = vSendToStr & Mid$(vStrTo, vStrCount, 1)
                End If
            Next vStrCount
            ' Reaching the end without a ';' means the last entry has been read, so the remaining
            ' text is emptied and later passes store empty strings.
            If vStrChr = vStringLen Then
                vStrTo = ""
                vStringLen = Len(vStrTo)
            End If
            v_SendToAry(i) = Trim(vSendToStr)
            i = i + 1
        Loop Until i > 49
    End Sub

    Public Sub p_FormIsOpenMsg(ByVal IntIndex As Short)
        Dim vMsg1 As String
        Dim vMsg2 As String
        Dim vFormName As String = ""
        ' Indexes 0-17 name a window. Any other index leaves the name empty, so the message starts
        ' with " window session". Icon 3 shows the box with the exclamation icon.
        Select Case IntIndex
            Case Is = 0
                vFormName = "Customer File Maintenance"
            Case Is = 1
                vFormName = "Inventory File Maintenance"
            Case Is = 2
                vFormName = "Order Entry"
            Case Is = 3
                vFormName = "Post Payments"
            Case Is = 4
                vFormName = "Apply Open Credits"
            Case Is = 5
                vFormName = "Host-WIP Work-In-Process"
            Case Is = 6
                vFormName = "Remote-WIP Work-In-Process"
            Case Is = 7
                vFormName = "PO-Order Entry"
            Case Is = 8
                vFormName = "Open Items"
            Case Is = 9
                vFormName = "Transfers"
            Case Is = 10
                vFormName = "Transfers IN"
            Case Is = 11
                vFormName = "Transfers OUT"
            Case Is = 12
                vFormName = "Internal eMail"
            Case Is = 13
                vFormName = "OnHand Inquiry"
            Case Is = 14
                vFormName = "Journal (History)"
            Case Is = 15
                vFormName = "General Ledger"
            Case Is = 16
                vFormName = "Payables"
            Case Is = 17
                vFormName = "System Status"
        End Select
        vMsg1 = vFormName & " window session is already open..."
        vMsg2 = "If this is not the case, then Close ProFrame 2015 and reload..."
        v_Msg = vMsg1 & vbCr & vMsg2
        v_MsgIcon = 3
        Call Main.p_GetOkOnly()
    End Sub
    ''' <summary>
    ''' Checks a card number for the length and leading digits its type requires, then runs the
    ''' check-digit test. Each failure shows its own message through p_GetOkOnly and returns False.
    ''' Success returns True and leaves the number, regrouped with dashes, in string slot 20. The
    ''' first three characters of pCardType pick the type, and an unrecognised code skips the length
    ''' and prefix checks and goes straight to the check-digit test.
    ''' </summary>
    Public Function f_IsCardNumberGood(ByVal pCardType As String, ByVal pCardNo As String) As Boolean
        pCardNo = Trim(pCardNo) '' vCardNumber: cCardNo input here
        ' ********************************************************************************************
        ' Taken from the Luhn Formula: Bank Card Algorithm or Formula
        '
        ' Many credit cards are checked using this algorithm. However, checking the number doesn't
        ' guarantee that the card exists or is billed to a particular individual.
        ' To use the bank card algorithm:
        '
        ' 1	From the rightmost digit, which is the check digit, moving left, double the value of every second digit;
        '   known as S1
        ' 2	Sum the digits of any products that are above 9; this gives the result below
        ' 3	Sum all the other digits not included in step 2; this gives to result below
        ' 4	Total the results of the two sums above
        ' 5	If the last digit of the total result is zero (equivalent to the total modulo 10 being congruent to zero),
        '   the number is valid, else it is invalid.
        ' 	2-6 = 4, 10 = 1 + 0 = 1, 12 = 1 + 2 = 3, 18 = 1 + 8 = 9
        ' 	1 + 4 + 1 + 3 + 3 + 9 = 21
        ' 	The validation calculation is 21 + 34 = 55, which shows that the number is valid.
        '
        ' A worked example of a bank card number using the algorithm is shown here:
        '   80 	1	5	3	6	4	7	7	9	8	2	3	8	4	3
        '   , with the check digit shown in bold.
        '   Doubling the value of every second digit,  reading from the right gives
        '   	18 (, 1, 5, 3, 3, 4, 14, (16:) 1 & 4, (18:)1 & 8, (16:)1 & 6, (14:) 1 & 2, 4, 4, 8, 6, 3;
        '   then adding the digits of the products over 9 , and adding the rest of the digits gives:
        '   	9 + 1 + 5 + 3 + 3 + 4 + 5 + 9 + 6 + 7 + 2 + 4 + 4 + 8 + 6 + 3
        '   	= 9 + 1 + 5 + 3 + 3 + 4 + 5 + 9 + 6 + 7 + 2 + 4 + 4 + 8 + 6 + 3 = 80.
        '   80/10 = 8, with no remainder, confirming that the number is valid.
        ' ********************************************************************************************
        Dim v_i As Short
        Dim v_total As Short
        Dim v_odd As Boolean
        Dim v_Ndx As Short
        Dim v_Div As Short
        Dim v_CharPos As Integer
        Dim v_DigitPos As Integer
        Dim v_Msg_A As String
        Dim v_Msg_B As String
        Dim v_Msg_C As String
        Dim v_NewCardNo As String
        Dim v_OriginalNumber As String
        Dim vCardLastLen As Short = Len(Trim(pCardNo))
        v_NewCardNo = ""
        v_OriginalNumber = ""
        v_Msg_C = Trim(pCardType) & " Card Number input is invalid..."
        v_Div = 4
        For v_CharPos = 1 To vCardLastLen
            ' Keeps only the characters that f_IsValidID1d accepts. v_NewCardNo keeps the original
            ' order, while v_OriginalNumber is built reversed so the check-digit loop can start
            ' from the last digit.
            If ValidationUtilities.f_IsValidID1d(Mid$(pCardNo, v_CharPos, 1)) Then
                v_NewCardNo = v_NewCardNo & Mid$(pCardNo, v_CharPos, 1)
                v_OriginalNumber = Mid$(pCardNo, v_CharPos, 1) & v_OriginalNumber
            End If
        Next v_CharPos
        Select Case Mid$(pCardType, 1, 3)
            Case Is = "001" ''Master Card
                v_Div = 4
                If (Len(v_NewCardNo) <> 16) Then
                    v_Msg_A = "You must enter 16 numeric numbers using 0-9..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
                If Mid$(v_NewCardNo, 1, 2) <> "51" And Mid$(v_NewCardNo, 1, 2) <> "52" And Mid$(v_NewCardNo, 1, 2) <> "53" And Mid$(v_NewCardNo, 1, 2) <> "54" And Mid$(v_NewCardNo, 1, 2) <> "55" Then
                    v_Msg_A = "The 1st two digits must be 51,52,53,54 or 55..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
            Case "002" ''Visa
                v_Div = 4
                ' Type 002 accepts exactly 13 or 16 characters: fewer than 13, more than 16, and
                ' 14 or 15 are all rejected.
                If ((Len(v_NewCardNo) < 13) Or (Len(v_NewCardNo) > 16)) Or Len(v_NewCardNo) = 14 Or Len(v_NewCardNo) = 15 Then
                    v_Msg_A = "You must enter 13 or 16 numeric numbers using 0-9..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
                If Mid$(v_NewCardNo, 1, 1) <> "4" Then
                    v_Msg_A = "The 1st digit must be a 4..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
            Case "003" ''Discover
                v_Div = 4
                If (Len(v_NewCardNo) <> 16) Then
                    v_Msg_A = "You must enter 16 numeric numbers using 0-9..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
                If Mid$(v_NewCardNo, 1, 4) <> "6011" Then
                    v_Msg_A = "The 1st four digits must be 6011..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
            Case "004" ''Amex
                v_Div = 4
                If (Len(v_NewCardNo) <> 15) Then
                    v_Msg_A = "You must enter 15 numeric numbers using 0-9..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
                If Mid$(v_NewCardNo, 1, 2) <> "34" And Mid$(v_NewCardNo, 1, 2) <> "37" Then
                    v_Msg_A = "The 1st two digits must be 34 or 37..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
            Case "005" ''diners Club
                v_Div = 4
                If (Len(v_NewCardNo) <> 14) Then
                    v_Msg_A = "You must enter 14 numeric numbers using 0-9..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
                If Mid$(v_NewCardNo, 1, 2) <> "36" And Mid$(v_NewCardNo, 1, 2) <> "38" And Mid$(v_NewCardNo, 1, 2) <> "30" Then
                    v_Msg_A = "The 1st two digits must be 36 or 38 or 30..."
                    v_Msg = v_Msg_C & vbCr & v_Msg_A
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Return False
                End If
        End Select
        Dim v_NewString As String = ""
        ' v_odd starts False, so the first digit of the reversed copy is added as it is and every
        ' second digit after it is doubled. Subtracting 9 from a doubled value above 9 gives the
        ' same result as adding its two digits (16 gives 7, as does 1 + 6). Example: "59" reversed
        ' is 9,5, and 9 + (10 - 9) = 10, a multiple of 10, so it passes.
        v_odd = False
        v_total = 0
        v_i = 0
        v_Ndx = 0
        vCardLastLen = Len(v_NewCardNo)
        For v_DigitPos = 1 To vCardLastLen
            v_Ndx = v_Ndx + 1
            Short.TryParse(Mid$(v_OriginalNumber, v_DigitPos, 1), v_i)
            If v_odd = True Then
                v_i = v_i * 2
                If v_i > 9 Then
                    v_i = v_i - 9
                End If
            End If
            v_total = v_total + v_i
            ' The display copy is built in forward order in the same loop. A dash goes before each
            ' digit that starts a new group, but never before the final digit. Groups are 4 wide,
            ' so 16 digits read 4-4-4-4 and 13 read 4-4-5. For types 004 and 005 the width becomes
            ' 6 after the first dash, giving 4-6-5 for 15 digits and 4-6-4 for 14.
            If (v_Ndx = v_Div + 1) And v_DigitPos < vCardLastLen Then
                v_NewString = v_NewString & "-" & Mid$(v_NewCardNo, v_DigitPos, 1)  ''spaces between support desk
                v_Ndx = 1
                If Mid$(pCardType, 1, 3) = "004" Or Mid$(pCardType, 1, 3) = "005" Then
                    v_Div = 6
                End If
            Else
                v_NewString = v_NewString & Mid$(v_NewCardNo, v_DigitPos, 1)
            End If
            If v_odd = True Then
                v_odd = False
            Else
                v_odd = True
            End If
        Next
        If v_total Mod 10 <> 0 Then
            v_Msg_B = "The Luhn Algorithm failed.. " & v_total & " Please check the number and re-enter..."
            v_Msg = v_Msg_C & vbCr & v_Msg_B
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Return False
        Else
            ' Hands the dashed form back through string slot 20, for the caller to read with
            ' f_ReturnValuesC.
            Call p_PassValuesC(20, v_NewString) '=> vCardNumber
            Return True
        End If
    End Function
    ''**************************************************************************
    '' Encrypt & Decrypt on Credit Card Info
    ''**************************************************************************
    Public Sub p_Encryption(ByVal pOnOff As Boolean, ByVal pCardNo As String)
        ' Turns a card number into letters (pOnOff True) or back into digits (False), and always
        ' puts the result in string slot 21. The trimmed input is stored there first, so every
        ' early exit leaves the number unchanged in that slot. The last four characters (three
        ' when the number is 8 long) are kept as they are, and dashes are never replaced.
        pCardNo = Trim(pCardNo)
        Dim vCardLastLen As Short = Len(Trim(pCardNo))
        Dim vCharSwapUse As Short = 4 'Last 4 digits only no symbols 1234-1234-1234
        If vCardLastLen = 8 Then vCharSwapUse = 3
        Dim charSet() As String
        ' Entries 0-26 are filled from the table string; entry 26 reads past its end and gets an
        ' empty string. Only entries 0-25 are reached below.
        charSet = New String(26) {}
        Dim vSetOne As String = "GETKBZCASHXVFLOWQRIDUMPJNY"
        Dim v_Inverses As String = ""
        Dim vCardNumber As String
        vCardNumber = pCardNo
        Call p_PassValuesC(21, vCardNumber) '=> vCardNo  returned as is or encrypted or decrypted
        If Len(pCardNo) = 0 Then Exit Sub
        Dim vDigOneFoundAt As Short
        Dim v_Begin As Short
        Dim v_Last As Short
        Dim v_D1 As Short
        Dim v_D3 As Short
        'first get an array of the full-A-Z set
        Dim v_x As Short = 0
        Do
            charSet(v_x) = Mid$(vSetOne, v_x + 1, 1)
            v_x = v_x + 1
        Loop Until v_x > 26
        For v_j As Integer = 1 To vCardLastLen
            v_Inverses = Mid$(pCardNo, v_j, 1) & v_Inverses
        Next
        ' The key is the last digit plus the third from last. Both lie inside the kept tail, so
        ' decoding recomputes the same key from the encoded form. Sums of 17 or 18 drop by 6,
        ' which keeps the key between 0 and 16 and means key plus digit never passes 25. Example:
        ' "1234-5678-9012-3456" reversed starts "6543", so the key is 6 + 4 = 10.
        Short.TryParse(Mid$(v_Inverses, 1, 1), v_D1)
        Short.TryParse(Mid$(v_Inverses, 3, 1), v_D3)
        v_D1 = v_D1 + v_D3
        If v_D1 > 16 Then v_D1 = v_D1 - 6
        vDigOneFoundAt = 0
        Dim v_EachDigit As String = ""
        If pOnOff Then
            'use v_D1 as offset. so if value is 5, ‘A’ becomes 6th letter from the beginning
            If v_cWareHouseOpt(10) = False Then Exit Sub  ''System Setting Encrypt on Card
            If ValidationUtilities.f_IsValidID1d(Mid$(v_Inverses, vCardLastLen, 1)) = False Then Exit Sub
            vCardNumber = ""
            For v_Last = 1 To vCardLastLen
                v_EachDigit = Mid$(v_Inverses, v_Last, 1)
                ' do not touch the first 4 digits and do not turn the “-“ signs
                If v_Last > vCharSwapUse And Not v_EachDigit = "-" Then
                    Short.TryParse(v_EachDigit, v_D3)
                    ' Each digit beyond the kept tail becomes the table entry at key + digit, so
                    ' with key 10 the digit 7 becomes entry 17. Walking the reversed copy and
                    ' prepending each character restores the original order.
                    vDigOneFoundAt = v_D1 + v_D3
                    v_EachDigit = Trim(charSet(vDigOneFoundAt))
                End If
                vCardNumber = v_EachDigit & vCardNumber
            Next v_Last
        End If
        If pOnOff = False Then
            ' Decoding needs the opposite result for the first character, and it does not check
            ' the v_cWareHouseOpt(10) setting.
            If ValidationUtilities.f_IsValidID1d(Mid$(v_Inverses, vCardLastLen, 1)) Then Exit Sub
            'use v_D1 as offset. so if value is 5, ‘F’ is flipped to the 6th letter from the beginning (‘F’=graphically 6th letter)
            Dim v_FoundAt As Short = 0
            Dim v_shiftOne As Short
            Dim v_DoOnce As Short
            vCardNumber = ""
            For v_DoOnce = 1 To vCardLastLen
                v_EachDigit = Mid$(v_Inverses, v_DoOnce, 1)
                If v_DoOnce > vCharSwapUse And Not v_EachDigit = "-" Then
                    For v_shiftOne = 0 To 25
                        If v_EachDigit = charSet(v_shiftOne) Then
                            v_FoundAt = v_shiftOne
                            Exit For
                        End If
                    Next
                    ' The letter's table index minus the key gives back the digit: entry 17 with
                    ' key 10 returns 7. The number is converted to text on assignment.
                    v_EachDigit = v_FoundAt - v_D1 ' shows a number ..not a letter
                End If
                vCardNumber = v_EachDigit & vCardNumber
            Next
        End If
        Call p_PassValuesC(21, vCardNumber)
    End Sub
    Public Function f_IsValidFraction(ByVal v_Top As String, ByVal v_Bottom As String) As Boolean
        Dim v_TopValue As Short
        Dim v_BottomValue As Short
        ' Accepts a fraction given as numerator and denominator text: either 0/0, or an odd
        ' numerator smaller than a denominator of 2, 4, 8, 16 or 32, so every accepted fraction is
        ' in lowest terms. Text that does not parse counts as 0 in the numeric tests, but the text
        ' comparisons still apply, so a denominator of "08" fails because it must match "8"
        ' exactly.
        f_IsValidFraction = True
        v_TopValue = 0
        v_BottomValue = 0
        v_Top = Trim(v_Top)
        v_Bottom = Trim(v_Bottom)
        If Short.TryParse(v_Bottom, v_BottomValue) = False Then
        End If
        If Short.TryParse(v_Top, v_TopValue) = False Then
        End If
        'Top number cannot be less than bottom number 8/8 = not valid and  0.5   16/16 = not valid.. .5
        If v_TopValue > v_BottomValue Then
            f_IsValidFraction = False
        End If
        If v_Top = v_Bottom And Not v_Top = "0" Then
            f_IsValidFraction = False
        End If
        'because cannot compare the same numbers. cannot divide by zero.
        If v_Top = v_Bottom And Not v_Bottom = "0" Then
            f_IsValidFraction = False
        End If
        If v_BottomValue > 32 Then
            f_IsValidFraction = False
        End If
        If v_TopValue > 31 Then
            f_IsValidFraction = False
        End If
        ' A zero on only one side is rejected, so 3/0 and 0/8 both fail.
        If v_BottomValue = 0 And Not v_TopValue = 0 Then
            f_IsValidFraction = False
        End If
        If Not v_BottomValue = 0 And v_TopValue = 0 Then
            f_IsValidFraction = False
        End If
        If Not v_Bottom = "0" And Not v_Bottom = "2" And Not v_Bottom = "4" And Not v_Bottom = "8" And Not v_Bottom = "16" And Not v_Bottom = "32" Then
            f_IsValidFraction = False
        End If
        ' Skips the numerator lists once an earlier rule has failed. The lists accept only odd
        ' numerators below the denominator, so 3/8 passes while 4/8 and 6/16 fail.
        If f_IsValidFraction = False Then
            GoTo Exit_This
        End If
        Select Case v_Bottom
            Case "2"
                If Not v_Top = "1" Then
                    f_IsValidFraction = False
                End If
            Case "4"
                If Not v_Top = "1" And Not v_Top = "3" Then
                    f_IsValidFraction = False
                End If
            Case "8"
                If Not v_Top = "1" And Not v_Top = "3" And Not v_Top = "5" And Not v_Top = "7" Then
                    f_IsValidFraction = False
                End If
            Case "16"
                If Not v_Top = "1" And Not v_Top = "3" And Not v_Top = "5" And Not v_Top = "7" And Not v_Top = "9" And Not v_Top = "11" And Not v_Top = "13" And Not v_Top = "15" Then
                    f_IsValidFraction = False
                End If
            Case "32"
                If Not v_Top = "1" And Not v_Top = "3" And Not v_Top = "5" And Not v_Top = "7" And Not v_Top = "9" And Not v_Top = "11" And Not v_Top = "13" And Not v_Top = "15" And Not v_Top = "17" And Not v_Top = "19" And Not v_Top = "21" And Not v_Top = "23" And Not v_Top = "25" And Not v_Top = "27" And Not v_Top = "29" And Not v_Top = "31" Then
                    f_IsValidFraction = False
                End If
        End Select
Exit_This:
    End Function
    ''**************************************************************************
    '' Validate a Integer Number
    ''**************************************************************************
    Public Function f_IsValidInterger(ByVal strIn As String) As Boolean
        ' True only for one to four characters, all digits, after trimming: "0420" passes, while
        ' "-5" and "12345" fail. Empty text and lengths above four match no case and return the
        ' Boolean default, False.
        strIn = Trim(strIn)
        Select Case Len(strIn)
            Case 1
                Return (Regex.IsMatch(strIn, "^(\d{1})$"))
            Case 2
                Return (Regex.IsMatch(strIn, "^(\d{2})$"))
            Case 3
                Return (Regex.IsMatch(strIn, "^(\d{3})$"))
            Case 4
                Return (Regex.IsMatch(strIn, "^(\d{4})$"))
        End Select
    End Function
    ''**************************************************************************
    '' Build the GL Entry Array
    ''**************************************************************************
    Public Sub f_SetJournalEntry(ByVal cLinkType As String, ByVal cProgCode As String, ByVal cTranType As String, ByVal cSubType As String, _
                                 ByVal cRefNo As String, ByVal cAmount As String, ByVal cPostDate As String, _
                                 ByVal cNotes As String, ByVal cPostType As String)
        ''********************************************************************************
        '' The cProgCode looks for one of 13 Possible Posting Programs. cProgCode = A-P
        '' the cLinkType looks for 1 "single" part.  It must be one of 3 input sources.
        '' cLinkType = "S" is the GL InternalPosting called from different GL programs
        '' cLinkType = "H" Header information from an Invoice
        '' cLinkType = "D" Detail information from an Invoice Detail
        ''********************************************************************************
        Dim v_Ndx As Short
        ' Each program code owns a fixed row range of the shared v_GLjournalAry, and "P" spans all
        ' rows 0-599. An unknown code leaves both bounds at 0, so only row 0 is used. Rows 345-349
        ' belong to no other code and are reached only through "P".
        Dim v_ProgID As String = Trim(cProgCode)
        Dim v_StartNdx As Short = 0
        Dim v_EndNdx As Short = 0
        '' cProgCode 0-P on SerialNo LookUp
        Select Case v_ProgID
            '' cLinkType = "S"
            Case Is = "P"
                v_StartNdx = 0
                v_EndNdx = 599
            Case Is = "1"
                v_StartNdx = 0
                v_EndNdx = 199
            Case Is = "2"
                v_StartNdx = 200
                v_EndNdx = 249
            Case Is = "3"
                v_StartNdx = 250
                v_EndNdx = 299
            Case Is = "4"
                v_StartNdx = 300
                v_EndNdx = 344
            Case Is = "5"
                v_StartNdx = 350
                v_EndNdx = 399
            Case Is = "6"
                v_StartNdx = 400
                v_EndNdx = 424
            Case Is = "7"
                v_StartNdx = 425
                v_EndNdx = 449
            Case Is = "8"
                v_StartNdx = 450
                v_EndNdx = 499
            Case Is = "9"
                v_StartNdx = 500
                v_EndNdx = 549
            Case Is = "A"
                v_StartNdx = 550
                v_EndNdx = 599
        End Select
        ' Link type "E" clears all ten columns of every row in the range, ready for a new set of
        ' entries.
        If cLinkType = "E" Then
            For v_Ndx = v_StartNdx To v_EndNdx
                v_GLjournalAry(v_Ndx, 0) = ""
                v_GLjournalAry(v_Ndx, 1) = ""
                v_GLjournalAry(v_Ndx, 2) = ""
                v_GLjournalAry(v_Ndx, 3) = ""
                v_GLjournalAry(v_Ndx, 4) = ""
                v_GLjournalAry(v_Ndx, 5) = ""
                v_GLjournalAry(v_Ndx, 6) = ""
                v_GLjournalAry(v_Ndx, 7) = ""
                v_GLjournalAry(v_Ndx, 8) = ""
                v_GLjournalAry(v_Ndx, 9) = ""
            Next
        Else
            For v_Ndx = v_StartNdx To v_EndNdx
                ' Any other link type goes into the first row whose column 0 is empty, filling
                ' columns 0-7 and leaving columns 8 and 9 as they are. When the range has no empty
                ' row, the entry is dropped without notice. Example: code "6" with rows 400 and
                ' 401 in use writes to row 402.
                If ValidationUtilities.f_IsStringEmpty(v_GLjournalAry(v_Ndx, 0)) Then
                    v_GLjournalAry(v_Ndx, 0) = cLinkType
                    v_GLjournalAry(v_Ndx, 1) = cTranType
                    v_GLjournalAry(v_Ndx, 2) = cSubType
                    v_GLjournalAry(v_Ndx, 3) = cRefNo
                    v_GLjournalAry(v_Ndx, 4) = cAmount
                    v_GLjournalAry(v_Ndx, 5) = cPostDate
                    v_GLjournalAry(v_Ndx, 6) = cNotes
                    v_GLjournalAry(v_Ndx, 7) = cPostType
                    Exit For
                End If
            Next
        End If
    End Sub

    ''*************************************************************************************************************
    '' Build the Array for Calling programs that build Aging Balance etc.
    ''*************************************************************************************************************
    Public Sub f_SetUpCalBalance(ByVal v_SetID As String, ByVal v_CustNo As String, ByVal v_ProgID As String)
        Dim v_Ndx As Short
        ' Same range scheme as f_SetJournalEntry, applied to the shared list v_cCalCustBalance:
        ' "P" covers 0-299, codes 1-4 cover smaller blocks, and an unknown code uses slot 0 only.
        Dim v_ProgSlot As String = Trim(v_ProgID)
        Dim v_StartNdx As Short = 0
        Dim v_EndNdx As Short = 0
        Dim v_AddIt As Boolean
        Dim v_CustLoop As Integer
        '' cProgCode 0-P on SerialNo LookUp
        Select Case v_ProgSlot
            '' cLinkType = "S"
            Case Is = "P"
                v_StartNdx = 0
                v_EndNdx = 299
            Case Is = "1"
                v_StartNdx = 0
                v_EndNdx = 49
            Case Is = "2"
                v_StartNdx = 50
                v_EndNdx = 99
            Case Is = "3"
                v_StartNdx = 100
                v_EndNdx = 149
            Case Is = "4"
                v_StartNdx = 150
                v_EndNdx = 174
        End Select
        ' "Empty" is compared after trimming and clears the range; "AddCode" is compared exactly
        ' and adds a customer. Any other v_SetID changes nothing.
        If Trim(v_SetID) = "Empty" Then
            For v_Ndx = v_StartNdx To v_EndNdx
                v_cCalCustBalance(v_Ndx) = ""
            Next
            Exit Sub
        End If
        If v_SetID = "AddCode" Then
            v_AddIt = True
            ' A stored entry counts as already present when its first six characters equal the
            ' trimmed customer number, and then nothing is added. Otherwise the number goes into
            ' the first empty slot, or is dropped when the range is full. Example: with "123456"
            ' in slot 50, adding "123456" under code "2" does nothing.
            For v_Ndx = v_StartNdx To v_EndNdx
                If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(v_Ndx)) Then
                    If Mid$(v_cCalCustBalance(v_Ndx), 1, 6) = Trim(v_CustNo) Then
                        v_AddIt = False
                        Exit For
                    End If
                End If
            Next v_Ndx
            If v_AddIt Then
                For v_CustLoop = v_StartNdx To v_EndNdx
                    If ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(v_CustLoop)) Then
                        v_cCalCustBalance(v_CustLoop) = Trim(v_CustNo)
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

End Module
