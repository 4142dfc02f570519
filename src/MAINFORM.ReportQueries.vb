Partial Public Class MAINFORM
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region " Report definitions of the Report_ItemClick items "

    ' What each report item hands MASTER_REPORT2 (through LoadReport):
    '   Tag                   the report's SELECT; it may use @FromDate, @ToDate (the period, To up to the
    '                         end of that day) and @ID (the filter's ID, 0 = all).
    '   AccessibleName        the filter kind the user may pick: "" (none), STUDENT, SECTION, USER, ACCOUNT,
    '                         CASH, BANK, GROUP, BOOK, LOCATION, SUPPLIER.
    '   AccessibleDescription the amount columns to total, comma separated ("" = no totals row).
    '   Description           the period kind: PERIOD (from/to), DATE (one day), ASON (up to a date), NONE.
    '   Name                  the item name, which ReportDefinition is keyed on.
    ' Ledger amounts are read from S_B_AccountLedger: Debit/Credit in the account's own terms (cash and bank
    ' receipts are debits), Balance = debit - credit. Library: Lib_BookIssue.Returnedon is the date a book came
    ' back, NULL while it is out (Returndate is when it is due). Store: Sales_Header/Purchase_Header (VNo, Date, Account, Mode 'CASH'/'CREDIT',
    ' VehicleNo, Amount) and Sales_Body/Purchase_Body (VNo, Product = Master_Book.ID, UnitQty, FreeProductQty,
    ' Rate, Amount).

    ''' <summary>Gives each report item of Report_ItemClick its query, filter, totals and period kind.</summary>
    Public Sub ReportQueries()
        ' Every listed item gets its report settings from ReportDefinition, looked up by the
        ' item's Name. An item whose name has no Case is skipped and keeps whatever Tag and texts
        ' it had before.
        For Each Item As DevExpress.XtraBars.BarItem In New DevExpress.XtraBars.BarItem() {ST_STUDENT_PERSONAL,
                FE_FEESRECEIPT_SUMMARY, FE_FEESRECEIPT_DETAILED, FE_FEESRECEIPT_DAYSUMMARY, FE_FEES_CUM_BALANCE,
                LI_BOOKS_DETAILS, LI_BOOKS_STATISTICS, LI_BOOKS_LOCATION_WISE, LI_BOOKS_ISSUE_INFO, LI_BOOKS_RETURN_INFO, LI_NOT_RETURN_BOOKS,
                AC_ENTRY_SUMMARY, AC_ENTRY_DETAILED, AC_ACCOUNTLEDGER, AC_GROUP_LEDGER, AC_BANK_BOOK, AC_CASH_BOOK, AC_DAY_BOOK,
                AC_CONSOLIDATE_DAY_REPORT, AC_USER_DAY_BOOK, AC_CREDITSUMMARY, AC_DEBITSUMMARY, C, AC_TRIAL_BALANCE, AC_PROFIT_LOSS, AC_BALANCE_SHEET,
                SI_SALES_BILL_SUMMARY, SI_SALES_BILL_DETAILED, SI_PRODUCT_SALES, SI_CREDIT_SALES, SI_VEHICLE_LEDGER, SI_SALES_ANALISIS,
                PI_PURCHASE_BILL_SUMMARY, PI_PURCHASE_BILL_DETAILED, PI_PRODUCT_PURCHASE}
            ' The lookup uses the designer name at run time. If an item is renamed without
            ' renaming its Case string, its definition is silently lost.
            Dim D() As String = ReportDefinition(Item.Name)
            If D Is Nothing Then Continue For
            ' D(0) to D(3) follow the order ReportDefinition returns: SQL, filter kind, total
            ' columns, period kind.
            Item.Tag = D(0)
            Item.AccessibleName = D(1)
            Item.AccessibleDescription = D(2)
            Item.Description = D(3)
        Next
    End Sub

    Private Const Period As String = " Between @FromDate And @ToDate "
    ''' <summary>
    ''' An account counts as income by its Root or by its Accounttype. IsNull turns a NULL into ''
    ''' or 0 so it never matches. This fragment and the next need the account table aliased as A.
    ''' </summary>
    Private Const IncomeAc As String = "(IsNull(A.Root,'')='INCOME' Or IsNull(A.Accounttype,0) In (101,9,10))"
    Private Const ExpenseAc As String = "(IsNull(A.Root,'')='EXPENSE' Or IsNull(A.Accounttype,0) In (11,12))"
    ''' <summary>
    ''' A book's copies come from Stock when it is numeric and count as 1 otherwise. For example,
    ''' '3' gives 3, while 'abc' or NULL gives 1. The enclosing query must alias Master_Book as B.
    ''' </summary>
    Private Const Copies As String = "Convert(decimal(18,0),Case When IsNumeric(B.Stock)=1 Then B.Stock Else '1' End)"
    Private Const OnLoan As String = "IsNull((Select Sum(IsNull(I.Qty,1)) From Lib_BookIssue I Where I.BookName=B.ID And I.Returnedon Is Null),0)"
    ''' <summary>
    ''' For a ledger line L, this gives the alphabetically first other account in the same VNo, used
    ''' as the counter-account. A voucher with a single line gets NULL.
    ''' </summary>
    Private Const Other As String = "(Select Min(A2.Name) From S_B_AccountLedger L2 Inner Join Master_Account A2 On A2.ID=L2.AccountID Where L2.VNo=L.VNo And L2.AccountID<>L.AccountID)"

    ''' <summary>A ledger with an opening-balance row and a running balance per account, for the accounts in AcWhere.</summary>
    Private Shared Function LedgerSql(AcWhere As String, DebitName As String, CreditName As String) As String
        ' The result is a union of one opening row per account (Sort 0, dated @FromDate) and the
        ' period's lines (Sort 1). The window sums Debit-Credit per account in Sort, Date, ID
        ' order, so the opening row always comes first. For example, an opening of -500 becomes
        ' Credit 500, and a later debit of 200 gives a Balance of -300. Accounts with a zero
        ' opening are left out unless a single account is picked (@ID<>0). AcWhere is spliced in
        ' twice and must only refer to A.
        Return "Select Account,Date,VNo,Particulars,Narration,Debit As " & DebitName & ",Credit As " & CreditName &
            ",Sum(Debit-Credit) Over (Partition By AccountID Order By Sort,Date,ID) As Balance From (" &
            "Select 0 As Sort,AccountID,Account,@FromDate As Date,'' As VNo,'Opening Balance' As Particulars,'' As Narration," &
            "Case When OB>0 Then OB Else 0 End As Debit,Case When OB<0 Then -OB Else 0 End As Credit,0 As ID From (" &
            "Select A.ID As AccountID,A.Name As Account,IsNull((Select Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) From S_B_AccountLedger L Where L.AccountID=A.ID And L.Date<@FromDate),0) As OB" &
            " From Master_Account A Where IsNull(A.IsGroup,0)=0 And " & AcWhere & ") O Where OB<>0 Or @ID<>0" &
            " Union All Select 1,L.AccountID,A.Name,L.Date,L.VNo," & Other & ",L.Narration,IsNull(L.Debit,0),IsNull(L.Credit,0),L.ID" &
            " From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID Where L.Date" & Period & "And " & AcWhere &
            ") T Order By Account,Sort,Date,ID"
    End Function

    ''' <summary>Per account: credit or debit before, in and up to the end of the period (as the user statement sums them).</summary>
    Private Shared Function SideSummarySql(Side As String) As String
        ' Side names the column summed: Credit or Debit. The three sums cover before @FromDate,
        ' within the period, and up to @ToDate, each made positive with Abs. For example, 100
        ' before and 50 within gives Opening 100, Amount 50 and Balance 150. Rows with a zero
        ' Balance are dropped, as are the excluded Accounttype values.
        Return "Select Name As Account,Groupname As [Group],Openingbalance As Opening,Amount,Balance From (Select Name,Parent As Groupname," &
            "(Select Abs(IsNull(Sum(" & Side & "),0)) From S_B_AccountLedger Where Date<@FromDate And Mp.ID=AccountID) As Openingbalance," &
            "(Select Abs(IsNull(Sum(" & Side & "),0)) From S_B_AccountLedger Where Date" & Period & "And Mp.ID=AccountID) As Amount," &
            "(Select Abs(IsNull(Sum(" & Side & "),0)) From S_B_AccountLedger Where Date<=@ToDate And Mp.ID=AccountID) As Balance" &
            " From Master_Account Mp Where IsNull(IsGroup,0)=0 And IsNull(Accounttype,0) Not Between 401 And 411 And IsNull(Accounttype,0) Not In (1,5)) T" &
            " Where Balance<>0 Order By Groupname,Name"
    End Function

    ''' <summary>Bills, bill lines and product totals of the sales (Sales) or purchase (Purchase) tables.</summary>
    Private Shared Function StoreSql(Kind As String, Store As String, PartyName As String) As String
        ' Store is the table prefix, "Sales" or "Purchase". Kind picks bills, bill lines, or
        ' anything else for product totals. In the BILLS and LINES queries @ID filters the party
        ' account, while in product totals it filters the product. This matches the ACCOUNT or
        ' SUPPLIER and BOOK filter kinds given below.
        Dim H As String = Store & "_Header", B As String = Store & "_Body"
        Select Case Kind
            Case "BILLS"
                ' Items counts the body lines of each bill. The left join keeps bills whose
                ' account is missing, showing a NULL name.
                Return "Select H.Date,H.VNo,A.Name As " & PartyName & ",H.Mode,(Select Count(*) From " & B & " B Where B.VNo=H.VNo) As Items,IsNull(H.Amount,0) As Amount" &
                    " From " & H & " H Left Join Master_Account A On A.ID=H.Account Where H.Date" & Period & "And (@ID=0 Or H.Account=@ID) Order By H.Date,H.VNo"
            Case "LINES"
                Return "Select H.Date,H.VNo,A.Name As " & PartyName & ",P.Name As Product,IsNull(B.UnitQty,0) As Qty,IsNull(B.FreeProductQty,0) As Free,IsNull(B.Rate,0) As Rate,IsNull(B.Amount,0) As Amount" &
                    " From " & B & " B Inner Join " & H & " H On H.VNo=B.VNo Left Join Master_Account A On A.ID=H.Account Left Join Master_Book P On P.ID=B.Product" &
                    " Where H.Date" & Period & "And (@ID=0 Or H.Account=@ID) Order By H.Date,H.VNo,B.ID"
            Case Else
                ' The inner join to Master_Book drops lines whose Product has no book row, so
                ' these totals can come out lower than the bill totals.
                Return "Select P.Barcode,P.Name As Product,Sum(IsNull(B.UnitQty,0)) As Qty,Sum(IsNull(B.FreeProductQty,0)) As Free,Sum(IsNull(B.Amount,0)) As Amount" &
                    " From " & B & " B Inner Join " & H & " H On H.VNo=B.VNo Inner Join Master_Book P On P.ID=B.Product" &
                    " Where H.Date" & Period & "And (@ID=0 Or B.Product=@ID) Group By P.Barcode,P.Name Order By P.Name"
        End Select
    End Function

    ''' <summary>{Tag (SQL), AccessibleName (filter), AccessibleDescription (totals), Description (period)} of a report item; Nothing for another name.</summary>
    Public Shared Function ReportDefinition(ItemName As String) As String()
        ' The function is Shared and reads no form state. It returns the four strings in the order
        ' ReportQueries assigns them.
        Select Case ItemName
            ' Students
            Case "ST_STUDENT_PERSONAL"
                ' Only students with TCAdmitted 0 or NULL are listed. @ID is a section.
                Return {"Select S.AdmissionNo As AdmNo,S.Name,S.RollNo,C.Name As Class,SE.Name As Section,S.Gender,S.DOB,S.Father,S.Mother,S.Phone,S.Religion,S.Caste,S.Blood,S.Presentaddress As Address" &
                    " From Master_Student S Left Join Master_Class C On C.ID=S.Class Left Join Master_Section SE On SE.ID=S.Section" &
                    " Where IsNull(S.TCAdmitted,0)=0 And (@ID=0 Or S.Section=@ID) Order By SE.Name,S.RollNo,S.Name", "SECTION", "", "NONE"}

            ' Fees receipts (Feesreceipt_Header/Body against Master_StudentClassfees)
            Case "FE_FEESRECEIPT_SUMMARY"
                Return {"Select H.Date,H.VNo,S.AdmissionNo As AdmNo,S.Name As Student,SE.Name As Section,H.Mode,(Select Count(*) From Feesreceipt_Body B Where B.VNo=H.VNo) As Items," &
                    "(Select UserName From Master_User Where ID=H.Username) As [User],IsNull(H.Amount,0) As Amount" &
                    " From Feesreceipt_Header H Left Join Master_Student S On S.ID=H.Student Left Join Master_Section SE On SE.ID=S.Section" &
                    " Where H.Date" & Period & "And (@ID=0 Or H.Student=@ID) Order By H.Date,H.VNo", "STUDENT", "Amount", "PERIOD"}
            Case "FE_FEESRECEIPT_DETAILED"
                ' The student comes from the fee row, falling back to the body's own Student when
                ' the fee row is missing or has none.
                Return {"Select B.Date,B.VNo,S.AdmissionNo As AdmNo,S.Name As Student,F.Feestype,F.FeesTerm,F.Description,IsNull(B.Amount,0) As Amount" &
                    " From Feesreceipt_Body B Left Join Master_StudentClassfees F On F.ID=B.Studentfees Left Join Master_Student S On S.ID=IsNull(F.Student,B.Student)" &
                    " Where B.Date" & Period & "And (@ID=0 Or S.ID=@ID) Order By B.Date,B.VNo,B.ID", "STUDENT", "Amount", "PERIOD"}
            Case "FE_FEESRECEIPT_DAYSUMMARY"
                ' Cash is the cash received minus refunds. The USER filter compares H.Username, a
                ' user ID, with @ID.
                Return {"Select H.Date,Count(*) As Receipts,Sum(IsNull(H.Cashreceipt,0)-IsNull(H.Cashrefund,0)) As Cash,Sum(IsNull(H.Cheque,0)) As Cheque,Sum(IsNull(H.UPI,0)) As UPI," &
                    "Sum(IsNull(H.Card,0)) As Card,Sum(IsNull(H.Amount,0)) As Amount From Feesreceipt_Header H" &
                    " Where H.Date" & Period & "And (@ID=0 Or H.Username=@ID) Group By H.Date Order By H.Date", "USER", "Receipts,Cash,Cheque,UPI,Card,Amount", "PERIOD"}
            Case "FE_FEES_CUM_BALANCE"
                ' Each fee row yields Opening (opening balance plus carried amount), Fees (amount
                ' plus penalty), Discount and Paid. Paid counts fees and opening receipts up to
                ' @ToDate. The rows are then summed per student. For example, 0 + 1000 - 100 - 600
                ' gives a Balance of 300. Fee rows starting after @ToDate are left out.
                Return {"Select AdmNo,Student,Section,Sum(Opening) As Opening,Sum(Fees) As Fees,Sum(Discount) As Discount,Sum(Paid) As Paid,Sum(Opening+Fees-Discount-Paid) As Balance From (" &
                    "Select S.AdmissionNo As AdmNo,S.Name As Student,SE.Name As Section,IsNull(F.Openingbalance,0)+IsNull(F.Carriedby,0) As Opening," &
                    "IsNull(F.Amount,0)+IsNull(F.Penaltyamount,0) As Fees,IsNull(F.Discount,0) As Discount," &
                    "IsNull((Select Sum(R.Amount) From Feesreceipt_Body R Where R.Studentfees=F.ID And R.Date<=@ToDate),0)+IsNull((Select Sum(O.Amount) From Openingreceipt_Body O Where O.Studentfees=F.ID And O.Date<=@ToDate),0) As Paid" &
                    " From Master_StudentClassfees F Inner Join Master_Student S On S.ID=F.Student Left Join Master_Section SE On SE.ID=S.Section" &
                    " Where IsNull(S.TCAdmitted,0)=0 And (F.Startdate Is Null Or F.Startdate<=@ToDate) And (@ID=0 Or S.Section=@ID)) T" &
                    " Group By AdmNo,Student,Section Order By Section,Student", "SECTION", "Opening,Fees,Discount,Paid,Balance", "ASON"}

            ' Library (Master_Book, Lib_BookIssue)
            Case "LI_BOOKS_DETAILS"
                Return {"Select B.Barcode,B.Name,B.Authorname As Author,B.PublisherName As Publisher,B.Edition,B.ISBN,L.Name As Location,B.Pages,B.Cost," & Copies & " As Copies" &
                    " From Master_Book B Left Join Master_Location L On L.ID=B.Location Where (@ID=0 Or B.Location=@ID) Order By B.Name", "LOCATION", "Copies", "NONE"}
            Case "LI_BOOKS_STATISTICS"
                ' Issued and Returned count within the period, while OnLoan is the current count.
                ' Available is Copies minus OnLoan; for example, 3 copies with 1 out gives 2.
                Return {"Select Barcode,Name,Copies,Issued,Returned,OnLoan,Copies-OnLoan As Available From (Select B.Barcode,B.Name," & Copies & " As Copies," &
                    "IsNull((Select Sum(IsNull(I.Qty,1)) From Lib_BookIssue I Where I.BookName=B.ID And I.Date" & Period & "),0) As Issued," &
                    "IsNull((Select Sum(IsNull(I.Qty,1)) From Lib_BookIssue I Where I.BookName=B.ID And I.Returnedon" & Period & "),0) As Returned," &
                    OnLoan & " As OnLoan From Master_Book B Where (@ID=0 Or B.ID=@ID)) T Order By Name", "BOOK", "Copies,Issued,Returned,OnLoan,Available", "PERIOD"}
            Case "LI_BOOKS_LOCATION_WISE"
                ' Books without a location are grouped together under an empty name.
                Return {"Select Location,Count(*) As Titles,Sum(Copies) As Copies,Sum(OnLoan) As OnLoan,Sum(Copies-OnLoan) As Available From (" &
                    "Select IsNull(L.Name,'') As Location," & Copies & " As Copies," & OnLoan & " As OnLoan From Master_Book B Left Join Master_Location L On L.ID=B.Location" &
                    " Where (@ID=0 Or B.Location=@ID)) T Group By Location Order By Location", "LOCATION", "Titles,Copies,OnLoan,Available", "NONE"}
            Case "LI_BOOKS_ISSUE_INFO"
                Return {"Select I.Date,I.VNo,S.AdmissionNo As AdmNo,S.Name As Student,SE.Name As Section,B.Name As Book,IsNull(I.Qty,1) As Qty,I.Returndate" &
                    " From Lib_BookIssue I Left Join Master_Student S On S.ID=I.Student Left Join Master_Section SE On SE.ID=S.Section Left Join Master_Book B On B.ID=I.BookName" &
                    " Where I.Date" & Period & "And (@ID=0 Or I.Student=@ID) Order By I.Date,I.VNo,I.Id", "STUDENT", "Qty", "PERIOD"}
            Case "LI_BOOKS_RETURN_INFO"
                ' Days is the number of day boundaries between issue and return, so the time part
                ' of either date does not matter.
                Return {"Select I.Returnedon As Returndate,I.Date As Issuedate,I.VNo,S.AdmissionNo As AdmNo,S.Name As Student,B.Name As Book,IsNull(I.Qty,1) As Qty,DateDiff(day,I.Date,I.Returnedon) As Days" &
                    " From Lib_BookIssue I Left Join Master_Student S On S.ID=I.Student Left Join Master_Book B On B.ID=I.BookName" &
                    " Where I.Returnedon" & Period & "And (@ID=0 Or I.Student=@ID) Order By I.Returnedon,I.VNo,I.Id", "STUDENT", "Qty", "PERIOD"}
            Case "LI_NOT_RETURN_BOOKS"
                ' A book counts as not returned on @ToDate if it was issued by then and either has
                ' no Returnedon or came back later. For example, a book issued on the 1st with
                ' @ToDate on the 11th gives Days 10.
                Return {"Select I.Date,I.VNo,S.AdmissionNo As AdmNo,S.Name As Student,SE.Name As Section,B.Name As Book,IsNull(I.Qty,1) As Qty,DateDiff(day,I.Date,@ToDate) As Days" &
                    " From Lib_BookIssue I Left Join Master_Student S On S.ID=I.Student Left Join Master_Section SE On SE.ID=S.Section Left Join Master_Book B On B.ID=I.BookName" &
                    " Where I.Date<=@ToDate And (I.Returnedon Is Null Or I.Returnedon>@ToDate) And (@ID=0 Or I.Student=@ID) Order By I.Date,I.VNo,I.Id", "STUDENT", "Qty", "ASON"}

            ' Accounts (S_B_AccountLedger with Master_Account)
            Case "AC_ENTRY_SUMMARY"
                ' One row per voucher: its earliest date, one narration and one user, its line
                ' count and its totals. This report has no filter.
                Return {"Select Min(L.Date) As Date,L.VNo,Max(L.Narration) As Narration,Count(*) As Lines,Sum(IsNull(L.Debit,0)) As Debit,Sum(IsNull(L.Credit,0)) As Credit,Max(L.Usertype) As [User]" &
                    " From S_B_AccountLedger L Where L.Date" & Period & "Group By L.VNo Order By Min(L.Date),L.VNo", "", "Debit,Credit", "PERIOD"}
            Case "AC_ENTRY_DETAILED"
                Return {"Select L.Date,L.VNo,A.Name As Account,A.Parent As [Group],L.Narration,IsNull(L.Debit,0) As Debit,IsNull(L.Credit,0) As Credit,L.Usertype As [User]" &
                    " From S_B_AccountLedger L Left Join Master_Account A On A.ID=L.AccountID Where L.Date" & Period & "And (@ID=0 Or L.AccountID=@ID) Order By L.Date,L.VNo,L.ID", "ACCOUNT", "Debit,Credit", "PERIOD"}
            Case "AC_ACCOUNTLEDGER"
                ' The account, bank and cash ledgers share LedgerSql. Bank and cash are limited to
                ' Accounttype 5 and 1, and their debit and credit columns are renamed Receipt and
                ' Payment.
                Return {LedgerSql("(@ID=0 Or A.ID=@ID)", "Debit", "Credit"), "ACCOUNT", "Debit,Credit", "PERIOD"}
            Case "AC_BANK_BOOK"
                Return {LedgerSql("A.Accounttype=5 And (@ID=0 Or A.ID=@ID)", "Receipt", "Payment"), "BANK", "Receipt,Payment", "PERIOD"}
            Case "AC_CASH_BOOK"
                Return {LedgerSql("A.Accounttype=1 And (@ID=0 Or A.ID=@ID)", "Receipt", "Payment"), "CASH", "Receipt,Payment", "PERIOD"}
            Case "AC_GROUP_LEDGER"
                ' The GROUP filter matches A.Parent against the name of the account whose ID is
                ' @ID. Closing is OB+Dr-Cr; for example, 200 + 50 - 100 gives 150. Accounts with
                ' no opening and no movement are dropped.
                Return {"Select Groupname As [Group],Account,OB As Opening,Dr As Debit,Cr As Credit,OB+Dr-Cr As Closing From (Select A.Parent As Groupname,A.Name As Account," &
                    "IsNull((Select Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) From S_B_AccountLedger L Where L.AccountID=A.ID And L.Date<@FromDate),0) As OB," &
                    "IsNull((Select Sum(L.Debit) From S_B_AccountLedger L Where L.AccountID=A.ID And L.Date" & Period & "),0) As Dr," &
                    "IsNull((Select Sum(L.Credit) From S_B_AccountLedger L Where L.AccountID=A.ID And L.Date" & Period & "),0) As Cr" &
                    " From Master_Account A Where IsNull(A.IsGroup,0)=0 And (@ID=0 Or A.Parent=(Select G.Name From Master_Account G Where G.ID=@ID))) T" &
                    " Where OB<>0 Or Dr<>0 Or Cr<>0 Order By Groupname,Account", "GROUP", "Opening,Debit,Credit,Closing", "PERIOD"}
            Case "AC_DAY_BOOK"
                ' The period kind is DATE, so @FromDate and @ToDate cover a single day.
                Return {"Select L.VNo,A.Name As Account," & Other & " As Particulars,L.Narration,IsNull(L.Debit,0) As Debit,IsNull(L.Credit,0) As Credit,L.Usertype As [User]" &
                    " From S_B_AccountLedger L Left Join Master_Account A On A.ID=L.AccountID Where L.Date" & Period & "Order By L.VNo,L.ID", "", "Debit,Credit", "DATE"}
            Case "AC_USER_DAY_BOOK"
                ' A ledger line's Usertype is matched against either the picked user's UserType or
                ' their UserName.
                Return {"Select L.Usertype As [User],L.VNo,A.Name As Account,L.Narration,IsNull(L.Debit,0) As Debit,IsNull(L.Credit,0) As Credit" &
                    " From S_B_AccountLedger L Left Join Master_Account A On A.ID=L.AccountID Where L.Date" & Period &
                    "And (@ID=0 Or Exists (Select 1 From Master_User U Where U.ID=@ID And (U.UserType=L.Usertype Or U.UserName=L.Usertype))) Order By L.Usertype,L.VNo,L.ID", "USER", "Debit,Credit", "DATE"}
            Case "AC_CONSOLIDATE_DAY_REPORT"
                ' Fees come from receipt headers, and receipts and payments from cash and bank
                ' ledger lines, all summed per date. Net is Receipts minus Payments and leaves
                ' Fees out.
                Return {"Select Date,Sum(Fees) As Fees,Sum(Receipts) As Receipts,Sum(Payments) As Payments,Sum(Receipts-Payments) As Net From (" &
                    "Select H.Date,IsNull(H.Amount,0) As Fees,0 As Receipts,0 As Payments From Feesreceipt_Header H Where H.Date" & Period &
                    "Union All Select L.Date,0,IsNull(L.Debit,0),IsNull(L.Credit,0) From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID" &
                    " Where A.Accounttype In (1,5) And L.Date" & Period & ") T Group By Date Order By Date", "", "Fees,Receipts,Payments,Net", "PERIOD"}
            Case "AC_CREDITSUMMARY"
                Return {SideSummarySql("Credit"), "", "Opening,Amount,Balance", "PERIOD"}
            Case "AC_DEBITSUMMARY"
                Return {SideSummarySql("Debit"), "", "Opening,Amount,Balance", "PERIOD"}
            Case "C"
                ' The amount is debit minus credit within the period, per account matching
                ' ExpenseAc. Accounts netting to zero are dropped, and @ID filters by group as in
                ' the group ledger.
                Return {"Select A.Parent As [Group],A.Name As Account,Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) As Amount From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID" &
                    " Where " & ExpenseAc & " And L.Date" & Period & "And (@ID=0 Or A.Parent=(Select G.Name From Master_Account G Where G.ID=@ID))" &
                    " Group By A.Parent,A.Name Having Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0))<>0 Order By A.Parent,A.Name", "GROUP", "Amount", "PERIOD"}
            Case "AC_TRIAL_BALANCE"
                ' The balance is taken up to @ToDate. A positive value goes to Debit and a
                ' negative one to Credit; for example, -250 becomes Credit 250.
                Return {"Select Groupname As [Group],Account,Case When Bal>0 Then Bal Else 0 End As Debit,Case When Bal<0 Then -Bal Else 0 End As Credit From (" &
                    "Select A.Parent As Groupname,A.Name As Account,Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) As Bal From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID" &
                    " Where L.Date<=@ToDate Group By A.Parent,A.Name) T Where Bal<>0 Order By Groupname,Account", "", "Debit,Credit", "ASON"}
            Case "AC_PROFIT_LOSS"
                ' Income amounts are credit minus debit, and expense amounts debit minus credit.
                ' Net is +Amt for income and -Amt for expense, so the Net total is the profit:
                ' income 1000 and expense 600 give 400. An account matching both fragments counts
                ' as income, because IncomeAc is tested first. Side Desc lists INCOME before
                ' EXPENSE.
                Return {"Select Side,Groupname As [Group],Account,Case When Side='INCOME' Then Amt Else 0 End As Income,Case When Side='EXPENSE' Then Amt Else 0 End As Expense," &
                    "Case When Side='INCOME' Then Amt Else -Amt End As Net From (Select Case When " & IncomeAc & " Then 'INCOME' Else 'EXPENSE' End As Side,A.Parent As Groupname,A.Name As Account," &
                    "Sum(Case When " & IncomeAc & " Then IsNull(L.Credit,0)-IsNull(L.Debit,0) Else IsNull(L.Debit,0)-IsNull(L.Credit,0) End) As Amt" &
                    " From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID Where L.Date" & Period & "And (" & IncomeAc & " Or " & ExpenseAc & ")" &
                    " Group By A.Parent,A.Name,A.Root,A.Accounttype) T Where Amt<>0 Order By Side Desc,Groupname,Account", "", "Income,Expense,Net", "PERIOD"}
            Case "AC_BALANCE_SHEET"
                ' All other accounts give their balances up to @ToDate. One extra row (Sort 1,
                ' listed last) holds the income and expense balance in debit-minus-credit terms,
                ' so a profit is negative and lands under Liabilities. For example, income credits
                ' of 1000 and expense debits of 600 give Liabilities 400.
                Return {"Select Groupname As [Group],Account,Case When Bal>0 Then Bal Else 0 End As Assets,Case When Bal<0 Then -Bal Else 0 End As Liabilities From (" &
                    "Select 0 As Sort,A.Parent As Groupname,A.Name As Account,Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) As Bal From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID" &
                    " Where L.Date<=@ToDate And Not " & IncomeAc & " And Not " & ExpenseAc & " Group By A.Parent,A.Name" &
                    " Union All Select 1,'PROFIT & LOSS','Net profit (loss)',Sum(IsNull(L.Debit,0)-IsNull(L.Credit,0)) From S_B_AccountLedger L Inner Join Master_Account A On A.ID=L.AccountID" &
                    " Where L.Date<=@ToDate And (" & IncomeAc & " Or " & ExpenseAc & ")) T Where IsNull(Bal,0)<>0 Order By Sort,Groupname,Account", "", "Assets,Liabilities", "ASON"}

            ' Store (sales and purchase bills of the Master_Book items)
            Case "SI_SALES_BILL_SUMMARY" : Return {StoreSql("BILLS", "Sales", "Customer"), "ACCOUNT", "Amount", "PERIOD"}
            ' Bill lines are totalled on quantity, free quantity and amount.
            Case "SI_SALES_BILL_DETAILED" : Return {StoreSql("LINES", "Sales", "Customer"), "ACCOUNT", "Qty,Free,Amount", "PERIOD"}
            Case "SI_PRODUCT_SALES" : Return {StoreSql("PRODUCTS", "Sales", "Customer"), "BOOK", "Qty,Free,Amount", "PERIOD"}
            Case "PI_PURCHASE_BILL_SUMMARY" : Return {StoreSql("BILLS", "Purchase", "Supplier"), "SUPPLIER", "Amount", "PERIOD"}
            Case "PI_PURCHASE_BILL_DETAILED" : Return {StoreSql("LINES", "Purchase", "Supplier"), "SUPPLIER", "Qty,Free,Amount", "PERIOD"}
            Case "PI_PRODUCT_PURCHASE" : Return {StoreSql("PRODUCTS", "Purchase", "Supplier"), "BOOK", "Qty,Free,Amount", "PERIOD"}
            Case "SI_CREDIT_SALES"
                ' Only bills with Mode 'CREDIT' are listed, grouped by customer name.
                Return {"Select A.Name As Customer,H.Date,H.VNo,IsNull(H.Amount,0) As Amount From Sales_Header H Left Join Master_Account A On A.ID=H.Account" &
                    " Where H.Mode='CREDIT' And H.Date" & Period & "And (@ID=0 Or H.Account=@ID) Order By A.Name,H.Date,H.VNo", "ACCOUNT", "Amount", "PERIOD"}
            Case "SI_VEHICLE_LEDGER"
                ' Bills with a NULL or empty VehicleNo are left out.
                Return {"Select H.VehicleNo As Vehicle,H.Date,H.VNo,A.Name As Customer,IsNull(H.Amount,0) As Amount From Sales_Header H Left Join Master_Account A On A.ID=H.Account" &
                    " Where IsNull(H.VehicleNo,'')<>'' And H.Date" & Period & "And (@ID=0 Or H.Account=@ID) Order By H.VehicleNo,H.Date,H.VNo", "ACCOUNT", "Amount", "PERIOD"}
            Case "SI_SALES_ANALISIS"
                ' Bills are grouped by year and month. Qty sums UnitQty only, without free
                ' quantity, and a bill with no lines counts 0.
                Return {"Select Year(Date) As [Year],Month(Date) As [Month],Count(*) As Bills,Sum(Qty) As Qty,Sum(Amount) As Amount From (Select H.Date,IsNull(H.Amount,0) As Amount," &
                    "IsNull((Select Sum(B.UnitQty) From Sales_Body B Where B.VNo=H.VNo),0) As Qty From Sales_Header H Where H.Date" & Period & "And (@ID=0 Or H.Account=@ID)) T" &
                    " Group By Year(Date),Month(Date) Order By Year(Date),Month(Date)", "ACCOUNT", "Bills,Qty,Amount", "PERIOD"}
        End Select
        ' Any name without a Case returns Nothing, which ReportQueries skips.
        Return Nothing
    End Function

#End Region

End Class
