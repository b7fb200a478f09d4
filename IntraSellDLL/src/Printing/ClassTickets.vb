' Builds fixed-width receipt and report texts from the local database and sends them to the
' printer. Each print method starts with printTicketHead and appends divider lines and rows filled
' by SqlToText queries keyed by ticket ID, working session or balance ID. It ends the text with
' TEAR, writes it to a print file and passes that same file to PrintFile. Ticket-type prints also
' call OpenKassa, while the cash close appends OPEN_CASSA only to a final report. Values from
' callers pass through SqlText, SqlNumber or SqlName before being joined into query text.
Imports System.Globalization
Imports System.Linq
Imports IntraSell_EF

Namespace Printing
Public Class ClassTickets
    Inherits ClassPrinter

    ''' <summary>
    ''' Each print kind has its own file under PRINTFOLDER; the cash and balance names are shared
    ''' and public.
    ''' </summary>
    Public Shared PRINT_FILENAME_CASH As String = PRINTFOLDER & "RD2CH.POS"
    Public PRINT_FILENAME_CANCEL As String = PRINTFOLDER & "RD2C.POS"
    Private PRINT_FILENAME_PAYMENT As String = PRINTFOLDER & "RD2P.POS"
    Private PRINT_FILENAME_DBWIN As String = PRINTFOLDER & "RD2DBW.POS"
    Public Shared PRINT_FILENAME_BAL As String = PRINTFOLDER & "RD2B.POS"

    ''' <summary>
    ''' Doubles each apostrophe so the value fits inside a quoted SQL literal, e.g. O'Neil becomes
    ''' O''Neil; Nothing becomes an empty string.
    ''' </summary>
    Private Shared Function SqlText(value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Only text that parses as a Long passes, rewritten in invariant form, e.g. "42" stays 42 and
    ''' "4a" becomes NULL. In a comparison such as Id=NULL, no row matches, so the report lines come
    ''' out empty.
    ''' </summary>
    Private Shared Function SqlNumber(value As String) As String
        Dim number As Long
        If Long.TryParse(value, number) Then Return number.ToString(CultureInfo.InvariantCulture)
        Return "NULL"
    End Function

    ''' <summary>
    ''' Keeps letters, digits and underscores only, e.g. "client;x" becomes "clientx", so the result
    ''' can be appended to a column name.
    ''' </summary>
    Private Shared Function SqlName(value As String) As String
        If value Is Nothing Then Return ""
        Return New String(value.Where(Function(c) Char.IsLetterOrDigit(c) OrElse c = "_"c).ToArray())
    End Function

    Public Function printTicketHead(tid As String) As String

        Dim retVal As String = ""

        'print logo if needed
        If HW_CONFIG = 1 Or HW_CONFIG = 3 Then
            LoadImageToPOSPrinter(logoImage, True, "Logo.POS")
        End If

        If Not HIDE_ADDRESS Then
            ' Address lines come from the newest locClient row, ordered by createdt descending.
            retVal = retVal & Center(SqlToText("select location from locClient order by createdt desc", 1))
            retVal = retVal & Center(SqlToText("select Street & ', ' & ZIP & ' ' & City  from locClient order by createdt desc", 1))
            retVal = retVal & Center(t("Terminal: ", 0) & SqlToText("select ID from locTerminal", 1)) & LF
        Else
            retVal = retVal & Center("-") & LF
        End If


        Return retVal
    End Function

    Public Sub printTicket(TID As String)

        Dim a As String = ""
        a = printTicketHead(TID)
        a = a & PrintBC(TID) & LF
        ' Puts the game ID and TicketEnd of the ticket's game on one line.
        a = a & SqlToText("select 'R/R: ' & locGame.GID &  ' ' & TicketEnd from locTicket, locGame where locTicket.GID = locGame.GID and TID='" & SqlText(TID) & "'", 50)

        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Nr. Tip    Quote      Stake      DB    SDB", 0) & LF
        a = a & "------------------------------------------" & vbCrLf

        ' Each tip becomes one row of columns left-padded to fixed widths by right(' '...,n), e.g.
        ' Quote 12.5 becomes "   12.5". The '*' prefix leaves a lone star when a bonus code is
        ' empty.
        Dim TmpSt As String = SqlToText("select right(' ' & TIDTip,2) &  '  ' & Dog1 & '-' & Dog2 & '  ' & right('       ' & format(round(Quote,1),'0.0'),7) & '    ' & right('       ' & Format(round(Stake,2),'0.00'),7)  & '  ' & right('      *' & DBTicketCode,6) & ' ' & right('     *' & DBTicketCode_Super,6) from locTip where TID='" & SqlText(TID) & "' order by TIDTip", 50)

        ' Replaces every "-0" in the tip rows with two spaces, e.g. a pair "3-0" prints as "3  ".
        a = a & TmpSt.Replace("-0", "  ")

        a = a & "------------------------------------------" & vbCrLf

        Dim TmpTax As String = SqlToText("select format(sum(TaxAmount),'0.00')  from locTip where TID='" & SqlText(TID) & "'", 50)

        ' Tax is printed only when the sum is non-empty and non-zero. Both "0.00" and "0,00" are
        ' checked because the decimal separator follows the format in use.
        If Not TmpTax = "" And Not TmpTax = "0" And Not Left(TmpTax, 4) = "0.00" And Not Left(TmpTax, 4) = "0,00" Then
            a = a & t("Tax:", 0) & " " & TmpTax
        End If

        ' The total adds each tip's stake and tax, e.g. stake 10 with tax 0.50 gives 10.50.
        a = a & t("Total:", 0) & " " & SqlToText("select format(sum(Stake+TaxAmount),'0.00')   from locTip where TID='" & SqlText(TID) & "'", 50)

        a = a & "------------------------------------------" & vbCrLf
        ' Shows the largest single tip return, not a sum, e.g. tips 10×2.0 and 5×6.0 give 30.00.
        a = a & t("Maximal Win: ", 0) & " " & SqlToText("select format(max(Stake*Quote),'0.00')   from locTip where TID='" & SqlText(TID) & "'", 50)

        a = a & "------------------------------------------" & vbCrLf

        Dim isVisual As Boolean = False

        ' now() gives the current time; the locTicket row only limits the output to an existing
        ' ticket.
        a = a & t("Printed at", 0) & " " & SqlToText("select now() from locTicket where TID='" & SqlText(TID) & "'", 1) & " "
        a = a & t("from", 0) & " " & SqlToText("select Firstname & ' ' & Lastname from locTicket, locOperator where  locTicket.Operator_Id=locOperator.Id and TID='" & SqlText(TID) & "'", 50) & LF
        a = a & SqlToText("select varValue from locVars where VarName='TICKET_MESSAGE'", 1) & " " & vbCrLf

        a = a & vbCrLf & vbCrLf

        a = a & TEAR

        Debug.Write(a)

        ' PrintFile prints the same file that WriteFile has just filled, so the order of these two
        ' calls matters.
        WriteFile(PRINT_FILENAME, a)
        PrintFile(PRINT_FILENAME, Nothing)

        OpenKassa()

    End Sub
    ''' <summary>
    ''' Lists only the ticket's rows in locWinningTip with their win amounts. The total comes from
    ''' locWinningTicket.
    ''' </summary>
    Public Sub printPymentTicket(TID As String)

        Dim a As String = ""
        a = printTicketHead(TID)
        a = a & PrintBC(TID)

        a = a & "------------------------------------------" & vbCrLf
        a = a & Center(t("PAYMENT TICKET", 0)) & LF
        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Nr. Tip      Quote    Stake     Win Amt.  ", 0) & LF
        a = a & "------------------------------------------" & vbCrLf

        ' The replacement runs over the tip rows only, as in printTicket.
        a = a & SqlToText("select right(' ' & TIDTip,2) &  '  ' & Dog1 & '-' & Dog2 & ' ' & right('     ' & format(Quote,'0.0') ,7) & ' ' & right('     ' & format(Stake,'0.00') ,7)  & ' ' & right('     ' & format(AmountIfWins,'0.00') ,7) from locWinningTip where TID='" & SqlText(TID) & "'", 50).Replace("-0", "  ")

        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Total payment: ", 0) & " " & SqlToText("select format(sum(AmountIfWins),'0.00')  from locWinningTicket where TID='" & SqlText(TID) & "'", 50)
        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Printed:     ", 0) & SqlToText("select now() from locTicket where TID='" & SqlText(TID) & "'", 1)
        a = a & t("Operator:    ", 0) & SqlToText("select Firstname & ' ' & Lastname from locTicket, locOperator where  locTicket.Operator_Id=locOperator.Id and TID='" & SqlText(TID) & "'", 50)
        a = a & "------------------------------------------" & vbCrLf
        a = a & vbCrLf & vbCrLf

        a = a & TEAR


        Debug.Write(a)

        WriteFile(PRINT_FILENAME_PAYMENT, a)
        PrintFile(PRINT_FILENAME_PAYMENT, Nothing)

        OpenKassa()

    End Sub
    Public Sub printCancelTicket(TID As String)

        Dim a As String = ""
        a = printTicketHead(TID)
        a = a & PrintBC(TID)

        a = a & "------------------------------------------" & vbCrLf
        a = a & Center(t("CANCEL TICKET", 0)) & LF
        a = a & "------------------------------------------" & vbCrLf
        ' The cancel amount is the sum of AmountToCancel over the ticket's rows marked for
        ' cancellation.
        a = a & t("Total cancel amount: ", 0) & " " & SqlToText("select format(sum(AmountToCancel),'0.00')   from locTicketsForCancellation where TID='" & SqlText(TID) & "'", 50)
        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Printed:     ", 0) & SqlToText("select now() from locTicket where TID='" & SqlText(TID) & "'", 1)
        a = a & t("Operator:    ", 0) & SqlToText("select Firstname & ' ' & Lastname from locTicket, locOperator where  locTicket.Operator_Id=locOperator.Id and TID='" & SqlText(TID) & "'", 50)
        a = a & "------------------------------------------" & vbCrLf
        a = a & vbCrLf & vbCrLf

        a = a & TEAR


        Debug.Write(a)

        WriteFile(PRINT_FILENAME_CANCEL, a)
        PrintFile(PRINT_FILENAME_CANCEL, Nothing)

        OpenKassa()

    End Sub

    ''' <summary>
    ''' amount and DBCode are supplied by the caller, while the game line, time and operator come
    ''' from the ticket.
    ''' </summary>
    Public Sub printDBWinTicket(TID As String, DBCode As String, amount As Double)

        Dim a As String = ""
        a = printTicketHead(TID)
        a = a & PrintBC(TID)

        a = a & "------------------------------------------" & vbCrLf
        a = a & Center(t("DOG BONUS WIN TICKET", 0)) & LF
        a = a & "------------------------------------------" & vbCrLf
        a = a & t("R/R:", 0) & " " & SqlToText("select locGame.GID &  ' ' & TicketEnd from locTicket, locGame where locTicket.GID = locGame.GID and TID='" & SqlText(TID) & "'", 50)
        a = a & t("DB Code: ", 0) & " " & DBCode & LF
        ' amount.ToString follows the current culture, so a comma is swapped for a point to form a
        ' SQL number. For example 12,5 becomes 12.5 and is printed as 12.50; the locTicket row
        ' only limits the output to an existing ticket.
        a = a & t("Win amount: ", 0) & " " & SqlToText("select format(" & Replace(amount.ToString(), ",", ".") & ",'0.00')as amt from locTicket where TID='" & SqlText(TID) & "'", 1) & LF
        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Printed:     ", 0) & SqlToText("select now() from locTicket where TID='" & SqlText(TID) & "'", 1)
        a = a & t("Operator:    ", 0) & SqlToText("select Firstname & ' ' & Lastname from locTicket, locOperator where  locTicket.Operator_Id=locOperator.Id and TID='" & SqlText(TID) & "'", 50)
        a = a & "------------------------------------------" & vbCrLf
        a = a & vbCrLf & vbCrLf

        a = a & TEAR


        Debug.Write(a)

        WriteFile(PRINT_FILENAME_DBWIN, a)
        PrintFile(PRINT_FILENAME_DBWIN, Nothing)

        OpenKassa()

    End Sub

    Public Sub printGameHistory(countOfRows As Integer, today As Boolean)


        Dim a As String = ""


        ' "*" is passed where reports have no ticket ID.
        a = printTicketHead("*")
        a = a & "------------------------------------------" & vbCrLf
        a = a & Center(t("GAME HISTORY", 0)) & LF
        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Game/Round       Time  Result      DB/SDB ", 0) & LF
        a = a & "------------------------------------------" & vbCrLf

        If today Then
            ' date() is midnight today, so only games started today are listed, newest first.
            ' Minutes are padded to two digits, e.g. 9:05, and hours are not.
            a = a & SqlToText("select GID & ' '  &  Hour(GameStart) & ':' & right('0' & Minute(GameStart),2) & '  ' & result & ' ' & right('         ' & DogBonus,13) from locGameHistory where GameStart>=date() order by GameStart desc", countOfRows)
        Else
            ' Otherwise the list looks back 1000 days, up to the end of today.
            a = a & SqlToText("select GID & ' '  &  Hour(GameStart) & ':' & right('0' & Minute(GameStart),2) & '  ' & result & ' ' & right('         ' & DogBonus,13) from locGameHistory where GameStart>=date()-1000 and GameStart<date()+1 order by GameStart desc", countOfRows)
        End If

        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Printed:     ", 0) & SqlToText("select now() from locClient  order by createdt desc", 1)
        a = a & "------------------------------------------" & vbCrLf
        a = a & vbCrLf & vbCrLf

        a = a & TEAR
        Debug.Write(a)
        WriteFile(PRINT_FILENAME, a)
        PrintFile(PRINT_FILENAME, Nothing)

    End Sub
    Public Sub printCashClose(workingSession_Id As String, preview As Boolean, ID As String)

        ' The session ID is reduced to a number or NULL before it is joined into the queries
        ' below.
        Dim ws As String = SqlNumber(workingSession_Id)
        Dim a As String = ""


        a = printTicketHead("*")
        a = a & "------------------------------------------" & vbCrLf

        ' A preview differs from the final report only in its title, the absence of signature
        ' lines, and the absence of OPEN_CASSA.
        If Not preview Then
            a = a & Center(t("CASH CLOSE REPORT", 0)) & LF
        Else
            a = a & Center(t("CASH CLOSE PREVIEW", 0)) & LF
        End If

        a = a & Center(t("ID: ", 0) & ID) & LF & "------------------------------------------" & vbCrLf
        a = a & t("A) Stake       :   ", 30) & SqlToText("select right('        ' & format(round(StakeAmount,2),'0.00') ,9) from locWorkingSession where Id=" & ws, 50)
        ' Each sum runs over the single session row, so it equals that row's count.
        a = a & t("   Tickets     :   ", 30) & SqlToText("select right('        ' & sum(TicketsSold),9) from locWorkingSession where Id=" & ws, 50)
        a = a & t("   Tips        :   ", 30) & SqlToText("select right('        ' & sum(TipsSold),9) from locWorkingSession where Id=" & ws, 50)
        a = a & t("B) Cancel      :   ", 30) & SqlToText("select right('        ' & format(round(CancelAmount,2),'0.00') ,9) from locWorkingSession where Id=" & ws, 50)
        a = a & t("C) Payment     :   ", 30) & SqlToText("select right('        ' & format(round(PayOutAmount,2),'0.00') ,9) from locWorkingSession where Id=" & ws, 50)
        a = a & t("   Open        :   ", 30) & SqlToText("select right('        ' & format(round(OpenAmount,2),'0.00') ,9) from locWorkingSession where Id=" & ws, 50)
        a = a & t("   Win         :   ", 30) & SqlToText("select right('        ' & format(round(WinAmount,2),'0.00') ,9) from locWorkingSession where Id=" & ws, 50)
        a = a & t("F) Tax         :   ", 30) & SqlToText("select right('        ' & format(round(TaxAmount,2),'0.00') ,9) from locWorkingSession where Id=" & ws, 50)
        ' The cash balance is read from locCashRegister and is not limited to the session.
        a = a & t("I) Cassa       :   ", 30) & SqlToText("select right('        ' & format(round(Saldo,2),'0.00') ,9) from locCashRegister", 50)
        a = a & "------------------------------------------" & vbCrLf
        a = a & t("Printed:         ", 0) & SqlToText("select now() from locVars", 1)
        If Not preview Then
            a = a & "------------------------------------------" & vbCrLf
            a = a & t("Operator:        ", 0) & SqlToText("select Firstname & ' ' & Lastname from locOperator, locWorkingSession where locWorkingSession.Operator_Id=locOperator.Id and locWorkingSession.ID=" & ws, 50) & LF
            a = a & t("Closing Operator:___________________", 0) & vbCrLf & vbCrLf
            a = a & "------------------------------------------" & vbCrLf & vbCrLf
            a = a & t("Receiving Operator:_________________", 0) & vbCrLf & vbCrLf
        End If
        a = a & "------------------------------------------" & vbCrLf


        a = a & vbCrLf & vbCrLf
        a = a & vbCrLf & vbCrLf

        a = a & TEAR
        If Not preview Then
            ' OPEN_CASSA is appended after TEAR, so it reaches the printer as part of the same
            ' file.
            a = a & OPEN_CASSA
        End If


        Debug.Write(a)
        WriteFile(PRINT_FILENAME_CASH, a)
        PrintFile(PRINT_FILENAME_CASH, Nothing)

    End Sub
    Public Sub printAccountBalance(AccountBalance_Id As String, rolename As String, ID As String)

        Dim ws As String = AccountBalance_Id
        Dim a As String = ""
        ' Builds the filter shared by the queries below, e.g. rolename client and ID 7 give "where
        ' BalanceId_client=7 group by BalanceId_client".
        Dim wh As String = "where BalanceId_" & SqlName(rolename) & "=" & SqlNumber(AccountBalance_Id) & " group by BalanceId_" & SqlName(rolename)

        a = printTicketHead("*")
        a = a & "------------------------------------------" & vbCrLf

        ' The string ID is compared with 0 as a number, so "0" gives the interim title and any
        ' other value gives the close title.
        If Not AccountBalance_Id = 0 Then
            a = a & Center(t(UCase(rolename) & " CLOSE REPORT", 0)) & LF
        Else
            a = a & Center(t(UCase(rolename) & "  INTERIM REPORT", 0)) & LF
        End If
        a = a & Center(t("ID: ", 0) & ID) & LF & "------------------------------------------" & vbCrLf

        a = a & t("Organizer:   ", 0) & SqlToText("select Firstname & ' ' & Lastname from locOrganizer", 1)
        a = a & t("Period from: ", 0) & SqlToText("select min(StartDT) from locWorkingSession " & wh, 50)
        a = a & t("Period to:   ", 0) & SqlToText("select max(BalanceDT) from locWorkingSession " & wh, 50)

        a = a & "------------------------------------------" & vbCrLf
        a = a & t("A) Total Stake :   ", 30) & SqlToText("select right('        ' & format(round(sum(StakeAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        a = a & t("B) Taxes       :   ", 30) & SqlToText("select right('        ' & format(round(sum(TaxAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        a = a & t("D) Cancel      :   ", 30) & SqlToText("select right('        ' & format(round(sum(CancelAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        ' Net stake, e.g. 1000 staked and 50 cancelled gives 950.00.
        a = a & t("E) Stake (A-D) :   ", 30) & SqlToText("select right('        ' & format(round(sum(StakeAmount)-sum(CancelAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        ' Shows the bonus share of stake as a whole percent, e.g. DB 15 of stake 300 gives 5. A
        ' period without stake gives 0.
        a = a & t("F) Dog Bonus%  :   ", 30) & SqlToText("select right('        ' & iif(sum(StakeAmount)=0,0,round(100*sum(DBAmount)/sum(StakeAmount),0)),9) from locWorkingSession " & wh, 50)
        a = a & t("G) DB Contrib. :   ", 30) & SqlToText("select right('        ' & format(round(sum(DBAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        ' Stake less cancellations, bonus contributions and taxes, e.g. 1000-50-30-20 gives
        ' 900.00.
        a = a & t("H) Real Stake  :   ", 30) & SqlToText("select right('        ' & format(round(sum(StakeAmount)-sum(CancelAmount)-sum(DBAmount)-sum(TaxAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        a = a & t("I) Payment     :   ", 30) & SqlToText("select right('        ' & format(round(sum(PayOutAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        ' Shows OpenAmount of the session whose BalanceDT is the latest in the group, not a sum
        ' over the group.
        a = a & t("   Open        :   ", 30) & SqlToText("select right('        ' & format(OpenAmount,'0.00') ,9) from locWorkingSession where  BalanceDT = (select max(BalanceDT) from locWorkingSession " & wh & ")", 50)

        ' Computed from the sessions' BalanceAmount less their bonus contributions.
        a = a & t("J) Profit (H-I):   ", 30) & SqlToText("select right('        ' & format(round(sum(BalanceAmount)-sum(DBAmount),2),'0.00') ,9) from locWorkingSession " & wh, 50)
        ' Each session's share is rounded to cents before summing, then bonus contributions are
        ' subtracted. For example, balance 200 with share 40 gives 80.00, and DB 15 leaves 65.00.
        a = a & t("M) Client Hold :   ", 30) & SqlToText("select right('        ' & format(sum(round(BalanceAmount*client_share/100,2))-sum(DBAmount),'0.00'),9) from locWorkingSession " & wh, 50)


        a = a & "------------------------------------------" & vbCrLf
        a = a & "------------------------------------------" & vbCrLf

        a = a & t("Printed: ", 0) & SqlToText("select now() from locVars", 1)
        a = a & "------------------------------------------" & vbCrLf & vbCrLf
        ' Signature lines are added only when rolename equals "organizer".
        If rolename = "organizer" Then
            a = a & t("Closing Client:___________________", 0) & vbCrLf & vbCrLf
            a = a & "------------------------------------------" & vbCrLf & vbCrLf
            a = a & t("Receiving Organizer:_________________", 0) & vbCrLf & vbCrLf
            a = a & "------------------------------------------" & vbCrLf & vbCrLf
        End If

        a = a & vbCrLf & vbCrLf
        a = a & vbCrLf & vbCrLf

        a = a & TEAR

        Debug.Write(a)
        WriteFile(PRINT_FILENAME_BAL, a)
        PrintFile(PRINT_FILENAME_BAL, Nothing)
    End Sub
End Class
End Namespace
