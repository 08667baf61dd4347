''' <summary>
''' Defines fixed-width record layouts and the module-wide state the program's forms share. The
''' shared state includes the working header IvTopRec0, the customer, part, ledger and setup
''' records, and the arrays they are listed from. Many layouts' field widths add up to the
''' record-length values declared after them. Several layouts override ToString to produce a text
''' key picked by SortIndex, with numbers zero-padded so that text order follows numeric order.
''' Reset routines fill a header, line, customer or part with blanks and setup defaults, and they
''' read AllSetup0, so it must hold the setup before they run. loaddate sets the date strings that
''' cleanInvTop copies and the tax year that taxYearF and YearF depend on, while the remaining
''' helpers convert prices, launch programs or help pages, dial a modem and repeat list keystrokes.
''' </summary>
Module ordModule
    '==========================filestructure======================
    Structure InvTop
        <VBFixedString(5)> Dim recordnum0 As String
        <VBFixedString(1)> Dim IPre0 As String
        <VBFixedString(1)> Dim Stat0 As String
        <VBFixedString(1)> Dim printStat0 As String                   '0 =false 1=true
        <VBFixedString(2)> Dim PageLen0 As String
        <VBFixedString(5)> Dim Page2recnum0 As String
        <VBFixedString(5)> Dim Actnum0 As String
        <VBFixedString(5)> Dim LinkedActnum0 As String
        <VBFixedString(40)> Dim name0 As String
        <VBFixedString(15)> Dim first0 As String
        <VBFixedString(30)> Dim contact0 As String
        <VBFixedString(50)> Dim add0 As String
        <VBFixedString(40)> Dim city0 As String
        <VBFixedString(8)> Dim post0 As String
        <VBFixedString(50)> Dim Dadd0 As String
        <VBFixedString(40)> Dim Dcity0 As String
        <VBFixedString(8)> Dim Dpost0 As String
        <VBFixedString(1)> Dim add2tag0 As String
        <VBFixedString(1)> Dim sentEmail0 As String
        <VBFixedString(14)> Dim ph0 As String
        <VBFixedString(14)> Dim fax0 As String
        <VBFixedString(14)> Dim MOB0 As String
        <VBFixedString(2)> Dim term0 As String
        <VBFixedString(1)> Dim rate0 As String
        <VBFixedString(1)> Dim md0 As String
        <VBFixedString(2)> Dim IDay0 As String
        <VBFixedString(2)> Dim IMonth0 As String
        <VBFixedString(4)> Dim IYear0 As String
        <VBFixedString(16)> Dim order0 As String
        <VBFixedString(16)> Dim spare10 As String
        <VBFixedString(16)> Dim code0 As String
        <VBFixedString(16)> Dim job0 As String
        <VBFixedString(14)> Dim taxnum0 As String
        <VBFixedString(8)> Dim crdate0 As String
        <VBFixedString(11)> Dim invTotal0 As String
        <VBFixedString(10)> Dim PartPaid0 As String
        <VBFixedString(10)> Dim LabourTot0 As String
        <VBFixedString(10)> Dim invtaxtot0 As String
        <VBFixedString(10)> Dim ProfitXTaxTot0 As String
        <VBFixedString(14)> Dim pointBAL0 As String
        <VBFixedString(2)> Dim Staff0 As String
        <VBFixedString(1)> Dim contactnum0 As String
        <VBFixedString(10)> Dim PaymentType0 As String
        <VBFixedString(1)> Dim locktag0 As String
        <VBFixedString(1)> Dim doctag0 As String
        <VBFixedString(1)> Dim hiretag0 As String
        <VBFixedString(5)> Dim ArayRecNum0 As String
        <VBFixedString(5)> Dim time0 As String
        <VBFixedString(5)> Dim pda0 As String
        <VBFixedString(2)> Dim ServiceMan0 As String
        <VBFixedString(1)> Dim JobStat0 As String
        <VBFixedString(1)> Dim Jobclass0 As String
        <VBFixedString(4)> Dim JobHours0 As String
        <VBFixedString(48)> Dim emailIv0 As String
        <VBFixedString(10)> Dim spare20 As String
        <VBFixedString(30)> Dim spare0 As String
        ''' <summary>
        ''' Returns the text key picked by SortIndex. Values 1 to 14 choose one of the keys below,
        ''' and any other value, 0 included, falls to the Else branch and keys on ArayRecNum0 alone.
        ''' Several keys append IPre0 and ArayRecNum0 after the main field, so two headers with the
        ''' same account, name, status or creation moment still get different keys.
        ''' </summary>
        Overrides Function ToString() As String
            Select Case SortIndex
                Case 1 To 14
                    Select Case SortIndex
                        Case Is = 1
                            Return IPre0 + ArayRecNum0
                        Case Is = 2
                            Return Actnum0 & IPre0 & ArayRecNum0
                        Case Is = 3
                            Return name0 & IPre0 & ArayRecNum0
                        Case Is = 4
                            Return Stat0 & IPre0 & ArayRecNum0
                        Case Is = 5
                            ' Date key as year, month and day, four, two and two digits in that
                            ' order, so text order matches date order, followed by md0 and the
                            ' two-character term0.
                            Return IYear0 & IMonth0 & IDay0 & md0 & term0
                        Case Is = 6
                            ' crdate0 holds the creation date as eight digits (cleanInvTop builds
                            ' it year first), then time0, so this key orders by creation moment
                            ' with prefix and array number breaking ties.
                            Return crdate0 & time0 & IPre0 & ArayRecNum0
                        Case Is = 7
                            Return IYear0 & IMonth0 & IDay0 & ArayRecNum0
                        Case Is = 8
                            ' Adds the printed and emailed flags as numbers, so a header neither
                            ' printed nor sent gives 0, one of the two gives 1 and both give 2.
                            ' For example, printStat0 "1" with sentEmail0 "0" gives "1" followed
                            ' by ArayRecNum0; a blank flag counts as 0 under Val.
                            Return (Val(printStat0) + Val(sentEmail0)).ToString + ArayRecNum0
                        Case Is = 9
                            ' The total zero-padded, so that it sorts by amount ("00000066.00" before "00000110.00").
                            Return Format(Val(invTotal0), "00000000.00")
                        Case Is = 10
                            Return job0
                        Case Is = 11
                            Return order0
                        Case Is = 12
                            Return invtaxtot0
                        Case Is = 13
                            Return contact0
                        Case Is = 14
                            Return PartPaid0
                    End Select
                Case Else
                    Return ArayRecNum0
            End Select
        End Function
    End Structure
    ''' <summary>
    ''' One invoice or order line, 128 characters in all. ivbot1 is 2560 characters, 20 of these
    ''' lines, and ivbot2 is 7680, 60 of them, so together they give the 80 lines matching ivlist0's
    ''' upper bound of 80.
    ''' </summary>
    Structure InvLine
        <VBFixedString(5)> Dim recordNum0 As String
        <VBFixedString(8)> Dim FileName0 As String
        <VBFixedString(6)> Dim Qty0 As String
        <VBFixedString(15)> Dim partnum0 As String
        <VBFixedString(45)> Dim partname0 As String
        <VBFixedString(1)> Dim Points0 As String
        <VBFixedString(10)> Dim cost0 As String
        <VBFixedString(4)> Dim tax0 As String
        <VBFixedString(10)> Dim CurrQtyRecv0 As String
        <VBFixedString(10)> Dim TotQtyRecv0 As String
        <VBFixedString(1)> Dim TaxBeforMarkup0 As String
        <VBFixedString(6)> Dim bin0 As String
        <VBFixedString(6)> Dim linkQty0 As String
        <VBFixedString(1)> Dim spare0 As String
        ''' <summary>
        ''' Key for lines chosen by SortIndex 1 to 7. The numeric keys use a fixed count of integer
        ''' digits, so text order follows numeric order for non-negative values. For example, Qty0
        ''' "3" becomes "00003.00" and sorts before "00012.00".
        ''' </summary>
        Overrides Function ToString() As String
            Select Case SortIndex
                Case 1 To 7
                    Select Case SortIndex
                        Case Is = 1
                            Return partnum0
                        Case Is = 2
                            Return partname0
                        Case Is = 3
                            Return Format(Val(CurrQtyRecv0), "0000000.00")
                        Case Is = 4
                            Return Format(Val(Qty0), "00000.00")
                        Case Is = 5
                            ' Line value as CurrQtyRecv0 times Qty0, both read with Val and padded
                            ' to seven integer digits; for example, 2.5 times 4 gives
                            ' "0000010.00".
                            Return Format(Val(CurrQtyRecv0) * Val(Qty0), "0000000.00")
                        Case Is = 6
                            Return spare0 & linkQty0 & bin0
                        Case Is = 7
                            Return Trim(TotQtyRecv0) & bin0

                    End Select
                Case Else
                    ' Key 6 and any SortIndex outside 1 to 7 both order by the one-character
                    ' spare0 first, then linkQty0, then bin0.
                    Return spare0 & linkQty0 & bin0
            End Select
        End Function
    End Structure
    ' ==============no print file ========================================================================
    Structure cust
        <VBFixedString(5)> Dim custnum0 As String
        <VBFixedString(40)> Dim name0 As String
        <VBFixedString(15)> Dim first0 As String
        <VBFixedString(30)> Dim contact0 As String
        <VBFixedString(50)> Dim add0 As String
        <VBFixedString(40)> Dim city0 As String
        <VBFixedString(8)> Dim post0 As String
        <VBFixedString(14)> Dim ph0 As String
        <VBFixedString(14)> Dim fax0 As String
        <VBFixedString(14)> Dim MOB0 As String
        <VBFixedString(2)> Dim term0 As String
        <VBFixedString(16)> Dim spare10 As String
        <VBFixedString(16)> Dim code0 As String
        <VBFixedString(1)> Dim pointYN0 As String
        <VBFixedString(14)> Dim pointBAL0 As String
        <VBFixedString(6)> Dim lastinv0 As String
        <VBFixedString(10)> Dim lastdate0 As String
        <VBFixedString(1)> Dim rate0 As String                       'C fc
        <VBFixedString(1)> Dim md0 As String
        <VBFixedString(15)> Dim credact0 As String
        <VBFixedString(14)> Dim taxnum0 As String
        <VBFixedString(3)> Dim serday0 As String
        <VBFixedString(48)> Dim email0 As String
        <VBFixedString(5)> Dim LINK0 As String
        <VBFixedString(1)> Dim add2Tag0 As String
        <VBFixedString(50)> Dim Dadd0 As String
        <VBFixedString(40)> Dim Dcity0 As String
        <VBFixedString(8)> Dim Dpost0 As String
        <VBFixedString(1)> Dim locktag0 As String
        <VBFixedString(1)> Dim doc0 As String
        <VBFixedString(3)> Dim ccat0 As String
        <VBFixedString(1)> Dim ActToPay0 As String              'to pay ' paid to 0= to pay / 1=pay to
        <VBFixedString(1)> Dim ActType0 As String
        <VBFixedString(13)> Dim spare0 As String
        <VBFixedString(1)> Dim employTag0 As String
        <VBFixedString(1)> Dim contactNum0 As String
        <VBFixedString(1)> Dim chTag0 As String
        <VBFixedString(1)> Dim nogstTag0 As String        'charges gst tag
        <VBFixedString(1)> Dim deActive0 As String
        <VBFixedString(6)> Dim CredLimit0 As String
        <VBFixedString(10)> Dim spare20 As String
        <VBFixedString(54)> Dim free0 As String
        ''' <summary>
        ''' SortIndex 0 and any value outside 1 to 7 key on custnum0. Key 6 pads the points balance
        ''' to ten integer digits, so that larger non-negative balances sort later as text.
        ''' </summary>
        Overrides Function ToString() As String
            Select Case SortIndex
                Case Is = 0
                    Return custnum0
                Case Is = 1
                    Return name0 & first0
                Case Is = 2
                    Return contact0 & name0
                Case Is = 3
                    Return add0 & name0
                Case Is = 4
                    Return Dadd0 & name0
                Case Is = 5
                    Return email0
                Case Is = 6
                    Return Format(Val(pointBAL0), "0000000000.00")
                Case Is = 7
                    ' Term padded to two digits, then md0, then name, so a term of "7" keys as
                    ' "07" and sorts before "14"; ClearcustRecord stores the term as the single
                    ' digit "7".
                    Return Format(Val(term0), "00") & md0 & name0
                Case Else
                    Return custnum0
            End Select
        End Function
    End Structure
    ''' <summary>
    ''' Stock part record, 448 characters in all, the value of the constant partln. It holds two
    ''' groups of price fields, stock counts and flags, all as text that the code reads with Val
    ''' where a number is needed.
    ''' </summary>
    Structure Partrec
        <VBFixedString(5)> Dim recordNum0 As String
        <VBFixedString(15)> Dim groupNam0 As String
        <VBFixedString(15)> Dim partnum0 As String
        <VBFixedString(45)> Dim partname0 As String
        <VBFixedString(20)> Dim catalogNum0 As String
        <VBFixedString(15)> Dim LinkPartNum0 As String
        <VBFixedString(6)> Dim LinkPartQut0 As String
        <VBFixedString(5)> Dim LinkPartrecnum0 As String
        <VBFixedString(1)> Dim minstk0 As String
        <VBFixedString(1)> Dim Points0 As String
        <VBFixedString(1)> Dim Musthave0 As String
        <VBFixedString(1)> Dim Build0 As String
        <VBFixedString(1)> Dim AskQut0 As String
        <VBFixedString(1)> Dim AskPrice0 As String
        <VBFixedString(1)> Dim AskDiscount0 As String
        <VBFixedString(1)> Dim AskCostAt0 As String
        'pricing group1
        <VBFixedString(10)> Dim buy0 As String
        <VBFixedString(10)> Dim cost0 As String
        <VBFixedString(4)> Dim tax0 As String
        <VBFixedString(10)> Dim wholeSale0 As String
        <VBFixedString(10)> Dim Bulk0 As String            'at least 6 bulks of two
        <VBFixedString(10)> Dim Trade0 As String
        <VBFixedString(10)> Dim Retail0 As String
        <VBFixedString(3)> Dim RollBackCode0 As String
        <VBFixedString(1)> Dim RBPoints0 As String
        'pricing group2
        <VBFixedString(10)> Dim buy20 As String
        <VBFixedString(10)> Dim cost20 As String
        <VBFixedString(10)> Dim wholeSale20 As String
        <VBFixedString(10)> Dim bulk20 As String
        <VBFixedString(10)> Dim Trade20 As String
        <VBFixedString(10)> Dim Retail20 As String
        <VBFixedString(6)> Dim PerPack0 As String
        <VBFixedString(6)> Dim NormHeld0 As String
        <VBFixedString(6)> Dim ReOrderAt0 As String
        <VBFixedString(8)> Dim Stock0 As String
        <VBFixedString(6)> Dim OnOrder0 As String
        <VBFixedString(5)> Dim PartDate0 As String
        <VBFixedString(5)> Dim SuppAct0 As String
        <VBFixedString(1)> Dim AddValInStock0 As String         'add val on instock or totstock
        <VBFixedString(1)> Dim TaxBeforMarkup0 As String
        <VBFixedString(3)> Dim categoryNum0 As String
        <VBFixedString(1)> Dim TempTag0 As String
        <VBFixedString(1)> Dim NoPrint0 As String
        <VBFixedString(1)> Dim Documents0 As String               'RAF CAD
        <VBFixedString(35)> Dim partpict0 As String
        <VBFixedString(6)> Dim bin0 As String
        <VBFixedString(1)> Dim Hire0 As String
        <VBFixedString(6)> Dim backord0 As String
        <VBFixedString(6)> Dim oldStock0 As String
        <VBFixedString(50)> Dim partnote0 As String
        <VBFixedString(4)> Dim Height0 As String
        <VBFixedString(4)> Dim Width0 As String
        <VBFixedString(4)> Dim Thick0 As String
        <VBFixedString(8)> Dim Weight0 As String
        <VBFixedString(1)> Dim tagopen0 As String
        <VBFixedString(11)> Dim Spare0 As String
        ''' <summary>
        ''' Key 0 pads the record number to five digits, so record 12 ("00012") sorts before record
        ''' 100. Keys 1 to 3 join part number and catalogue number in either order, or name then
        ''' part number. Keys 4 and 5 pad the buy price and stock, so text order follows numeric
        ''' order for non-negative values, and break ties by part number. Any other SortIndex uses
        ''' the same key as 1.
        ''' </summary>
        Overrides Function ToString() As String
            Select Case SortIndex
                Case 0 To 5
                    Select Case SortIndex
                        Case Is = 0
                            Return Format(Val(recordNum0), "00000")
                        Case Is = 1
                            Return partnum0 + catalogNum0
                        Case Is = 2
                            Return partname0 + partnum0
                        Case Is = 3
                            Return catalogNum0 + partnum0
                        Case Is = 5
                            Return Format(Val(Stock0), "000000") & partnum0
                        Case Is = 4
                            Return Format(Val(buy0), "00000000.00") & partnum0
                    End Select
                Case Else
                    Return partnum0 + catalogNum0
            End Select
        End Function
    End Structure
    ''' <summary>
    ''' Row of an aged-balance list: account name, record number, phone, mobile and two
    ''' one-character fields held as text, and the aged amounts and terms held as Decimals. ToString
    ''' formats those Decimals with fixed digit counts for sorting.
    ''' </summary>
    Structure agearray
        <VBFixedString(40)> Dim actnam0 As String
        <VBFixedString(5)> Dim actrecnum0 As String
        <VBFixedString(14)> Dim phone0 As String
        <VBFixedString(14)> Dim mob0 As String
        <VBFixedString(1)> Dim md0 As String
        <VBFixedString(1)> Dim email0 As String
        Dim currAge, dueAge, OdueAge, totAge, daysAge, terms As Decimal
        Overrides Function ToString() As String
            ' SortIndex 0 and any value outside 1 to 10 reach the Else branch, so both key on the
            ' account name. Amounts use ten integer digits; for example, currAge 1234.5 gives
            ' "0000001234.50", so text order matches numeric order for non-negative amounts.
            Select Case SortIndex
                Case 1 To 10
                    Select Case SortIndex
                        Case Is = 0
                            Return actnam0
                        Case Is = 1
                            Return Format(daysAge, "00000")
                        Case Is = 2
                            Return Format(currAge, "0000000000.00")
                        Case Is = 3
                            Return Format(dueAge, "0000000000.00")
                        Case Is = 4
                            Return Format(OdueAge, "0000000000.00")
                        Case Is = 5
                            Return Format(totAge, "0000000000.00")
                        Case Is = 6
                            ' Terms padded to five digits then md0; for example, terms 30 with md0
                            ' "D" give "00030D".
                            Return Format(terms, "00000") & md0
                        Case Is = 7
                            Return phone0
                        Case Is = 8
                            Return mob0
                        Case Is = 9
                            Return email0
                        Case Is = 10
                            Return Format(Val(actrecnum0), "00000")
                    End Select
                Case Else
                    Return actnam0
            End Select
        End Function
    End Structure
    ''' <summary>
    ''' Category record of 64 characters, the value of catln; cat0 and inccat0 declared below are
    ''' arrays of it.
    ''' </summary>
    Structure catarray
        <VBFixedString(3)> Dim catrec0 As String
        <VBFixedString(25)> Dim catnam0 As String
        <VBFixedString(3)> Dim catper0 As String
        <VBFixedString(1)> Dim catgroup0 As String             'A-Asset  C-capital 
        <VBFixedString(4)> Dim Field10 As String         ' atag0 = 0 aninCome  Atag0 = 1 Expense
        <VBFixedString(4)> Dim Field20 As String         'Y = 0 debt  Atag0 = 1 credit
        <VBFixedString(4)> Dim Field30 As String
        <VBFixedString(4)> Dim Field40 As String
        <VBFixedString(1)> Dim tag0 As String
        <VBFixedString(2)> Dim defBank0 As String
        <VBFixedString(1)> Dim asktax0 As String
        <VBFixedString(1)> Dim askPersonal0 As String
        <VBFixedString(11)> Dim sparecat0 As String
        Overrides Function ToString() As String
            Select Case SortIndex
                Case Is = 0
                    ' Left-pads the category number to three digits so that numbers sort in
                    ' numeric order. For example, "7" becomes "0007" and Right keeps "007", while
                    ' a three-digit value such as "120" is unchanged.
                    Return Microsoft.VisualBasic.Right("000" + Trim(catrec0), 3)
                Case Else
                    Return catnam0
            End Select
        End Function
    End Structure
    ''' <summary>
    ''' Setup record of 1536 characters, the value of allSUln. The code in this module reads four of
    ''' its fields: taxdefault0 for a new part's tax, TaxBeforMarkup0 and PointsPerDoll0 for a new
    ''' invoice line, and startmonth0 for the first month of the tax year.
    ''' </summary>
    Structure AllSetup
        <VBFixedString(6)> Dim notUSED0 As String
        <VBFixedString(12)> Dim spare10 As String
        <VBFixedString(4)> Dim taxdefault0 As String
        <VBFixedString(1)> Dim TaxBeforMarkup0 As String
        <VBFixedString(1)> Dim gstaccrual0 As String
        ''' <summary>
        ''' TaxYearSet reads this as the first month of the tax year. Any value outside 1 to 12, a
        ''' blank included since Val gives 0, makes it use month 7.
        ''' </summary>
        <VBFixedString(2)> Dim startmonth0 As String
        <VBFixedString(1)> Dim DeposCashCk0 As String
        <VBFixedString(1)> Dim DeposChqCk0 As String
        <VBFixedString(1)> Dim DeposOtherCk0 As String
        <VBFixedString(3)> Dim remitNumber0 As String
        <VBFixedString(15)> Dim noNum0 As String
        <VBFixedString(15)> Dim InvCodeName0 As String
        <VBFixedString(15)> Dim InvSpareName0 As String
        <VBFixedString(15)> Dim InvOrderName0 As String
        <VBFixedString(15)> Dim InvjobName0 As String
        <VBFixedString(4)> Dim InvPerBook0 As String
        <VBFixedString(1)> Dim PointsPerDoll0 As String
        <VBFixedString(15)> Dim OrdCodeName0 As String
        <VBFixedString(15)> Dim OrdSpareName0 As String
        <VBFixedString(4)> Dim OrdPerBook0 As String
        <VBFixedString(14)> Dim MySTaxNum0 As String
        <VBFixedString(3)> Dim deletedays0 As String
        <VBFixedString(2)> Dim interval0 As String                ' 5 -10-15-20-30-45-60
        <VBFixedString(1)> Dim soundAlarm0 As String
        <VBFixedString(8)> Dim card1name0 As String
        <VBFixedString(8)> Dim card2name0 As String
        <VBFixedString(8)> Dim card3name0 As String
        <VBFixedString(8)> Dim card4name0 As String
        <VBFixedString(8)> Dim card5name0 As String
        <VBFixedString(3)> Dim card1cat0 As String
        <VBFixedString(3)> Dim card2cat0 As String
        <VBFixedString(3)> Dim card3cat0 As String
        <VBFixedString(3)> Dim card4cat0 As String
        <VBFixedString(3)> Dim card5cat0 As String
        <VBFixedString(3)> Dim chequecat0 As String
        <VBFixedString(3)> Dim eftposcat0 As String
        <VBFixedString(3)> Dim cashcat0 As String
        <VBFixedString(2)> Dim card1bank0 As String
        <VBFixedString(2)> Dim card2bank0 As String
        <VBFixedString(2)> Dim card3bank0 As String
        <VBFixedString(2)> Dim card4bank0 As String
        <VBFixedString(2)> Dim card5bank0 As String
        <VBFixedString(2)> Dim chequebank0 As String
        <VBFixedString(2)> Dim eftposbank0 As String
        <VBFixedString(2)> Dim cashbank0 As String
        <VBFixedString(5)> Dim custCardPre0 As String
        <VBFixedString(1)> Dim notheldList0 As String
        <VBFixedString(1)> Dim nonStockList0 As String
        <VBFixedString(1)> Dim checkA4Page0 As String
        <VBFixedString(1)> Dim payday0 As String          '0=first sunday   31=last day
        <VBFixedString(10)> Dim PayRunDate0 As String
        <VBFixedString(5)> Dim SuperCon0 As String     'actnum
        <VBFixedString(5)> Dim TaxCredAct0 As String     'actnum
        <VBFixedString(3)> Dim TaxCatNum0 As String
        <VBFixedString(2)> Dim TaxBankNum0 As String
        <VBFixedString(18)> Dim TaxPayRef0 As String
        <VBFixedString(12)> Dim leaveAccrual0 As String
        <VBFixedString(76)> Dim BizName0 As String
        <VBFixedString(76)> Dim BizAdd0 As String
        <VBFixedString(26)> Dim Bizcity0 As String
        <VBFixedString(3)> Dim BizState0 As String
        <VBFixedString(4)> Dim BizPcode0 As String
        <VBFixedString(23)> Dim Bizcontact0 As String
        <VBFixedString(12)> Dim BizPh0 As String
        <VBFixedString(11)> Dim abnWage0 As String
        <VBFixedString(3)> Dim abnWageBranch0 As String
        <VBFixedString(6)> Dim FBTGrossup0 As String
        <VBFixedString(6)> Dim FBTfreeMin0 As String
        <VBFixedString(1)> Dim recchk0 As String
        <VBFixedString(2)> Dim BKimpDays0 As String
        <VBFixedString(10)> Dim takdate0 As String
        <VBFixedString(10)> Dim clientid0 As String
        <VBFixedString(10)> Dim PaidonDate0 As String
        <VBFixedString(167)> Dim notused20 As String

        <VBFixedString(5)> Dim LeaveLoadingThreshold0 As String
        <VBFixedString(1)> Dim chDatePrice0 As String          'altarnate to last date
        <VBFixedString(1)> Dim chDateQTY0 As String            'altarnate to last date
        <VBFixedString(1)> Dim NoStock0 As String              'not using stock 
        <VBFixedString(1)> Dim SendWageTax0 As String            '1 = send as hours
        <VBFixedString(1)> Dim SendWageNet0 As String            '1 = send as hours
        <VBFixedString(1)> Dim SendWageSuper0 As String          '1 = send as hours
        <VBFixedString(1)> Dim SendWageAdj0 As String            '1 = send as hours
        <VBFixedString(4)> Dim sparew0 As String
        <VBFixedString(1)> Dim backupFold0 As String              ' 1=odd day 2= even days 3= mon-wed-fri 4=tues-thurs-sat
        <VBFixedString(1)> Dim AllDaytake0 As String
        <VBFixedString(400)> Dim bankdate0 As String
        <VBFixedString(362)> Dim spare0 As String
    End Structure
    Structure CompSetup
        <VBFixedString(3)> Dim TOPaline0 As String
        <VBFixedString(3)> Dim LEFTaline0 As String
        <VBFixedString(1)> Dim ordprefix0 As String
        <VBFixedString(26)> Dim ordprelist0 As String                 'i,sa,so,o
        <VBFixedString(1)> Dim ShowOwedTotals0 As String
        <VBFixedString(1)> Dim OGST0 As String
        <VBFixedString(1)> Dim Oautotax0 As String
        <VBFixedString(1)> Dim Oround0 As String
        <VBFixedString(1)> Dim OCalc4Dec0 As String
        <VBFixedString(1)> Dim OPrintSpare0 As String                        'print spare labels
        <VBFixedString(1)> Dim OPrintCode0 As String
        <VBFixedString(60)> Dim ordnote10 As String
        <VBFixedString(60)> Dim ordnote20 As String
        <VBFixedString(60)> Dim notfillNote0 As String
        <VBFixedString(60)> Dim FilledNote0 As String
        <VBFixedString(60)> Dim OrdOverDueNote0 As String
        <VBFixedString(3)> Dim ordcat0 As String
        <VBFixedString(2)> Dim ordbank0 As String
        <VBFixedString(1)> Dim OprintLhead0 As String             'print letterhead top
        <VBFixedString(1)> Dim OprintBox0 As String
        <VBFixedString(1)> Dim OblueBox0 As String
        <VBFixedString(1)> Dim OprintExTax0 As String
        <VBFixedString(1)> Dim OprintNoPart0 As String
        <VBFixedString(1)> Dim OColumnPart0 As String
        <VBFixedString(1)> Dim OAskAmounts0 As String
        <VBFixedString(1)> Dim ordLayout0 As String
        <VBFixedString(1)> Dim OxTwo0 As String
        <VBFixedString(1)> Dim Osoundoff0 As String
        <VBFixedString(1)> Dim OAskQut0 As String
        <VBFixedString(1)> Dim OAskPrice0 As String
        <VBFixedString(6)> Dim LastEditOrdNum0 As String
        <VBFixedString(1)> Dim OPrintTaxPrice0 As String
        <VBFixedString(1)> Dim OstockListFull0 As String
        <VBFixedString(8)> Dim PartFileName0 As String                'used for op system
        <VBFixedString(1)> Dim findName0 As String
        <VBFixedString(1)> Dim findFirstName0 As String
        <VBFixedString(1)> Dim findAddress0 As String
        <VBFixedString(1)> Dim findCity0 As String
        <VBFixedString(1)> Dim findPostCode0 As String
        <VBFixedString(1)> Dim findPhone0 As String
        <VBFixedString(1)> Dim findContact0 As String
        <VBFixedString(1)> Dim findSpare0 As String
        <VBFixedString(1)> Dim findCode0 As String
        <VBFixedString(1)> Dim findmob0 As String
        <VBFixedString(1)> Dim findemail0 As String
        <VBFixedString(1)> Dim findpartnum0 As String
        <VBFixedString(1)> Dim findpartdes0 As String
        <VBFixedString(1)> Dim findpartcatalog0 As String
        <VBFixedString(1)> Dim findpartgroup0 As String
        <VBFixedString(1)> Dim findpartnote0 As String
        <VBFixedString(1)> Dim ReselectScan0 As String
        <VBFixedString(1)> Dim wordRAP0 As String
        <VBFixedString(1)> Dim ExportShow0 As String      'show file logo before loading export file
        <VBFixedString(1)> Dim ExportView0 As String      'show file logo before loading export file
        <VBFixedString(1)> Dim DontCollate0 As String
        <VBFixedString(1)> Dim listbooktype0 As String    'list book
        <VBFixedString(1)> Dim hotkeyshow0 As String    'hotkey
        <VBFixedString(1)> Dim mailReadReceipt0 As String
        <VBFixedString(1)> Dim copyemail0 As String
        <VBFixedString(150)> Dim PDAdataPath0 As String
        <VBFixedString(20)> Dim PrintFont0 As String
        <VBFixedString(348)> Dim spare0 As String
    End Structure
    ''' <summary>
    ''' Ledger record of 320 characters, the value of lRCln and the width of SAVESTRUCT.lrec0. Up to
    ''' crdate0 it has the same widths as reccord (169 characters) and, apart from bkrec0 against
    ''' SupPay0, the same field names; after that the two layouts differ.
    ''' </summary>
    Structure LedReccord
        <VBFixedString(5)> Dim recnum0 As String
        <VBFixedString(3)> Dim cat0 As String             'category 0=spare 1=owe 2=fixed ass 3=wages
        <VBFixedString(2)> Dim mon0 As String
        <VBFixedString(4)> Dim year0 As String
        <VBFixedString(2)> Dim day0 As String
        <VBFixedString(30)> Dim nam0 As String
        <VBFixedString(30)> Dim dis0 As String
        <VBFixedString(12)> Dim inv0 As String
        <VBFixedString(10)> Dim chk0 As String
        <VBFixedString(2)> Dim BANK0 As String
        <VBFixedString(1)> Dim bkrec0 As String                   ' rec on bank
        <VBFixedString(12)> Dim RecTot0 As String
        <VBFixedString(12)> Dim RecPer0 As String
        <VBFixedString(12)> Dim order0 As String
        <VBFixedString(8)> Dim remit0 As String
        <VBFixedString(8)> Dim deposit0 As String
        <VBFixedString(10)> Dim tax0 As String
        <VBFixedString(6)> Dim crdate0 As String
        <VBFixedString(25)> Dim bankname0 As String
        <VBFixedString(28)> Dim branchdep0 As String
        <VBFixedString(28)> Dim accountdep0 As String
        <VBFixedString(1)> Dim locktag0 As String
        <VBFixedString(5)> Dim araynum0 As String
        <VBFixedString(10)> Dim reconDate0 As String
        <VBFixedString(5)> Dim AcctSuppNum0 As String
        <VBFixedString(2)> Dim ivDaydate0 As String           'invoice date
        <VBFixedString(12)> Dim bulkdep0 As String
        <VBFixedString(1)> Dim pay1tag0 As String
        <VBFixedString(5)> Dim colltotrecnum0 As String
        <VBFixedString(29)> Dim spare10 As String             'spare
    End Structure
    ''' <summary>
    ''' Memo record of 1120 characters, the value of memoLn, most of it the 1000-character
    ''' description0.
    ''' </summary>
    Structure MemoRec
        <VBFixedString(1)> Dim memotag0 As String
        <VBFixedString(4)> Dim Recnum0 As String
        <VBFixedString(2)> Dim read0 As String
        <VBFixedString(2)> Dim day0 As String
        <VBFixedString(2)> Dim Month0 As String
        <VBFixedString(4)> Dim year0 As String
        <VBFixedString(5)> Dim time0 As String
        <VBFixedString(2)> Dim From0 As String
        <VBFixedString(1)> Dim memotype0 As String
        <VBFixedString(1)> Dim urgent0 As String
        <VBFixedString(5)> Dim Account0 As String
        <VBFixedString(1000)> Dim description0 As String
        <VBFixedString(48)> Dim email0 As String
        <VBFixedString(43)> Dim spare0 As String
    End Structure
    ''' <summary>
    ''' Part-build line of 96 characters, the value of buildln.
    ''' </summary>
    Structure PartBuild
        <VBFixedString(5)> Dim recBnum0 As String
        <VBFixedString(15)> Dim partnum0 As String
        <VBFixedString(20)> Dim catalogNum0 As String
        <VBFixedString(45)> Dim partname0 As String
        <VBFixedString(6)> Dim PartQty0 As String
        <VBFixedString(5)> Dim Partfilenum0 As String
    End Structure
    Structure PriceSetup
        <VBFixedString(3)> Dim TOPaline0 As String
        <VBFixedString(3)> Dim LEFTaline0 As String
        <VBFixedString(1)> Dim hidePrices0 As String
        <VBFixedString(1)> Dim showExTax0 As String
        <VBFixedString(1)> Dim findpnum0 As String
        <VBFixedString(1)> Dim findDes0 As String
        <VBFixedString(1)> Dim findCatalog0 As String
        <VBFixedString(1)> Dim findGroup0 As String
        <VBFixedString(1)> Dim findNote0 As String
        <VBFixedString(1)> Dim notfoundlist0 As String
        <VBFixedString(1)> Dim barcodechk0 As String            ' ckeck for existing barcode
        <VBFixedString(1)> Dim soundoff0 As String
        <VBFixedString(1)> Dim NoAskQuantity0 As String
        <VBFixedString(3)> Dim pagetop0 As String
        <VBFixedString(3)> Dim pageleft0 As String
        <VBFixedString(5)> Dim Vgap0 As String
        <VBFixedString(5)> Dim stkWidth0 As String
        <VBFixedString(1)> Dim colAcross0 As String
        <VBFixedString(2)> Dim barcodeType0 As String
        <VBFixedString(1)> Dim BarWidth0 As String
        <VBFixedString(2)> Dim Barcodeheight0 As String
        <VBFixedString(1)> Dim ShowBusName0 As String
        <VBFixedString(1)> Dim showPrice0 As String
        <VBFixedString(1)> Dim showDescription0 As String
        <VBFixedString(1)> Dim priceRightJust0 As String
        <VBFixedString(4)> Dim TopBusName0 As String
        <VBFixedString(4)> Dim TopBarcode0 As String
        <VBFixedString(4)> Dim TopPrice0 As String
        <VBFixedString(4)> Dim TopDescription0 As String
        <VBFixedString(2)> Dim fontBusName0 As String
        <VBFixedString(2)> Dim fontPrice0 As String
        <VBFixedString(2)> Dim fontDescription0 As String
        <VBFixedString(1)> Dim Addchecksum0 As String
        <VBFixedString(3)> Dim LeftMargin0 As String
        <VBFixedString(3)> Dim RightMargin0 As String
        <VBFixedString(40)> Dim docketName0 As String
        <VBFixedString(3)> Dim PageLenAdj0 As String
        <VBFixedString(1)> Dim lcfmod0 As String
        <VBFixedString(1)> Dim priceextax0 As String
        <VBFixedString(1)> Dim hidenote0 As String '(0=no 1=yes)
        <VBFixedString(40)> Dim NoteOnBarcode0 As String
        <VBFixedString(4)> Dim TopBNote0 As String
        <VBFixedString(2)> Dim fontBNote0 As String
        <VBFixedString(1)> Dim AddBin0 As String
        <VBFixedString(1)> Dim showHkey0 As String
        <VBFixedString(150)> Dim PDAdataPath0 As String
        <VBFixedString(1)> Dim findbin0 As String
        <VBFixedString(1)> Dim catOnBarcode0 As String
        <VBFixedString(430)> Dim spare0 As String
    End Structure
    ''' <summary>
    ''' One 320-character string, the same width as LedReccord and lRCln, so a whole ledger record
    ''' fits into it as one block of text.
    ''' </summary>
    Structure SAVESTRUCT
        <VBFixedString(320)> Dim lrec0 As String
    End Structure
    ''' <summary>
    ''' One 256-character string, the same width as reccord and cRCln.
    ''' </summary>
    Structure SAVEcredit
        <VBFixedString(256)> Dim crec0 As String
    End Structure
    ''' <summary>
    ''' User record of 70 characters, the value of Userln.
    ''' </summary>
    Structure User
        <VBFixedString(2)> Dim userNum0 As String
        <VBFixedString(14)> Dim username0 As String
        <VBFixedString(50)> Dim userEmail0 As String
        <VBFixedString(4)> Dim userpin0 As String
    End Structure
    ''' <summary>
    ''' One record per program of the suite (Orders is 4) in pup.fil: the trial's serial prefix and
    ''' the day this program first ran as a trial. The widths add to 13 bytes, the value of pupln.
    ''' </summary>
    Structure pupfile
        <VBFixedString(3)> Dim serial0 As String
        <VBFixedString(10)> Dim startDate0 As String
    End Structure
    Structure Utilfil
        <VBFixedString(1)> Dim EmgNum0 As String
        <VBFixedString(15)> Dim serialNum0 As String
        <VBFixedString(2)> Dim ComputerNum0 As String
        <VBFixedString(1)> Dim OLDCompanyNum0 As String
        <VBFixedString(1)> Dim windowsXP0 As String
        <VBFixedString(25)> Dim Bname10 As String
        <VBFixedString(100)> Dim Bpath10 As String
        <VBFixedString(25)> Dim Bname20 As String
        <VBFixedString(100)> Dim Bpath20 As String
        <VBFixedString(25)> Dim Bname30 As String
        <VBFixedString(100)> Dim Bpath30 As String
        <VBFixedString(25)> Dim Bname40 As String
        <VBFixedString(100)> Dim Bpath40 As String
        <VBFixedString(25)> Dim Bname50 As String
        <VBFixedString(100)> Dim Bpath50 As String
        <VBFixedString(2)> Dim memoCompanyNum0 As String
        <VBFixedString(2)> Dim CompanyNum0 As String
        <VBFixedString(25)> Dim Bname60 As String
        <VBFixedString(100)> Dim Bpath60 As String
        <VBFixedString(25)> Dim Bname70 As String
        <VBFixedString(100)> Dim Bpath70 As String
        <VBFixedString(25)> Dim Bname80 As String
        <VBFixedString(100)> Dim Bpath80 As String
        <VBFixedString(25)> Dim Bname90 As String
        <VBFixedString(100)> Dim Bpath90 As String
        <VBFixedString(25)> Dim Bname100 As String
        <VBFixedString(100)> Dim Bpath100 As String
    End Structure
    ''' <summary>
    ''' Bank record of 96 characters, the value of bkln; bank0 below has indexes 0 to 40.
    ''' </summary>
    Structure bank
        <VBFixedString(20)> Dim bankname0 As String
        <VBFixedString(10)> Dim banklastchq0 As String
        <VBFixedString(16)> Dim bankactnum0 As String
        <VBFixedString(3)> Dim bankcode0 As String
        <VBFixedString(1)> Dim reconlock0 As String
        <VBFixedString(5)> Dim Expiry0 As String
        <VBFixedString(26)> Dim cardname0 As String
        <VBFixedString(6)> Dim bankuserNo0 As String
        <VBFixedString(2)> Dim bankreelNo0 As String
        <VBFixedString(7)> Dim bankBSB0 As String
    End Structure
    Structure barcode
        <VBFixedString(15)> Dim Bpartnum0 As String
        <VBFixedString(45)> Dim Bpartname0 As String
        <VBFixedString(10)> Dim BRetail0 As String
        <VBFixedString(10)> Dim Bwhole0 As String
        <VBFixedString(10)> Dim Bbulk0 As String
        <VBFixedString(10)> Dim Btrade0 As String
        <VBFixedString(40)> Dim Bnote0 As String
    End Structure
    ''' <summary>
    ''' Five contact lines: 750 characters is five 150-character contactline records, and
    ''' getInvoiceContactF scans indexes 0 to 4. The array is declared without a size, so cLine0
    ''' must be allocated before anything indexes it.
    ''' </summary>
    Structure caray
        <VBFixedString(750)> Public cLine0() As contactline
    End Structure
    Structure cbank
        <VBFixedString(25)> Dim CustBankName0 As String
        <VBFixedString(28)> Dim CustBankBranch0 As String
        <VBFixedString(28)> Dim CustBankActName0 As String
        <VBFixedString(30)> Dim description0 As String
        <VBFixedString(16)> Dim BsbAcct0 As String
        <VBFixedString(1)> Dim useAba0 As String
    End Structure
    ''' <summary>
    ''' Contact line of 150 characters. getInvoiceContactF picks the first of the five lines whose
    ''' ctag0 is "1" in place of the stored default.
    ''' </summary>
    Structure contactline
        <VBFixedString(30)> Dim contactname0 As String
        <VBFixedString(25)> Dim cposition0 As String
        <VBFixedString(14)> Dim cph0 As String

        <VBFixedString(14)> Dim cfax0 As String
        <VBFixedString(14)> Dim cMOB0 As String
        <VBFixedString(48)> Dim cemail0 As String
        <VBFixedString(1)> Dim ctag0 As String
        <VBFixedString(1)> Dim ctype0 As String  '0cust 1emp
        <VBFixedString(3)> Dim cemaillink0 As String 'tax 2-4

    End Structure

    ''' <summary>
    ''' Deposit record of 32 characters, the value of depln; deposit0 below has indexes 0 to 500.
    ''' </summary>
    Structure depositnumfile
        <VBFixedString(8)> Dim deposnum0 As String
        <VBFixedString(10)> Dim deposdate0 As String
        <VBFixedString(12)> Dim totaldep0 As String
        <VBFixedString(2)> Dim sparedep0 As String
    End Structure
    Structure fileNote
        <VBFixedString(40)> Dim Note0 As String
    End Structure
    Structure head
        <VBFixedString(100)> Dim textdata0 As String
        <VBFixedString(40)> Dim fontname0 As String
        <VBFixedString(20)> Dim colorname0 As String
        <VBFixedString(2)> Dim sizenum0 As String
        <VBFixedString(1)> Dim boldtype0 As String
        <VBFixedString(1)> Dim ittype0 As String
        <VBFixedString(1)> Dim underline0 As String
        <VBFixedString(6)> Dim toppos0 As String
        <VBFixedString(6)> Dim leftpos0 As String
        <VBFixedString(3)> Dim width0 As String
        <VBFixedString(3)> Dim height0 As String
        <VBFixedString(9)> Dim spare0 As String
    End Structure
    ''' <summary>
    ''' Hotkey record of 80 characters, the value of hotln.
    ''' </summary>
    Structure hotkey
        <VBFixedString(1)> Dim AskQut0 As String
        <VBFixedString(1)> Dim AskPrice0 As String
        <VBFixedString(1)> Dim AskDis0 As String
        <VBFixedString(1)> Dim findpartnum0 As String
        <VBFixedString(1)> Dim findpartdes0 As String
        <VBFixedString(1)> Dim findpartcatalog0 As String
        <VBFixedString(1)> Dim findpartgroup0 As String
        <VBFixedString(1)> Dim findpartnote0 As String
        <VBFixedString(30)> Dim finddata0 As String
        <VBFixedString(30)> Dim caption0 As String
        <VBFixedString(1)> Dim color0 As String
        <VBFixedString(1)> Dim hotmode0 As String
        <VBFixedString(1)> Dim fullList0 As String
        <VBFixedString(1)> Dim exstend0 As String  'expand short cut
        <VBFixedString(1)> Dim Precode0 As String  'price code
        <VBFixedString(1)> Dim discount0 As String 'discount %
        <VBFixedString(6)> Dim hSpare0 As String
    End Structure
    ''' <summary>
    ''' 2560 characters, the first 20 lines of 128 each; strivbot1 holds a block of the same width
    ''' as a single string.
    ''' </summary>
    Structure ivbot1
        <VBFixedString(2560)> Public line0() As InvLine
    End Structure
    ''' <summary>
    ''' 7680 characters, 60 more lines of 128; strivbot2 holds a block of the same width as a single
    ''' string.
    ''' </summary>
    Structure ivbot2
        <VBFixedString(7680)> Public line0() As InvLine
    End Structure
    Structure memo
        <VBFixedString(256)> Dim TextMemo0 As String
    End Structure
    ''' <summary>
    ''' Per-month totals held as Decimals; salerec holds the same four amounts, in the same order,
    ''' as 12-character strings.
    ''' </summary>
    Structure monthamt
        Dim cost As Decimal
        Dim SoldEx As Decimal
        Dim sold As Decimal
        Dim soldQut As Decimal      'actual quantity avalible at the beginning of month and at end..  this is the beginning amount
    End Structure
    Structure notes
        <VBFixedString(2000)> Dim TextNotes0 As String
    End Structure
    Structure pgroup
        <VBFixedString(20)> Dim groupname0 As String
    End Structure
    ''' <summary>
    ''' Setup record of 500 characters, the value of pinsetupln.
    ''' </summary>
    Structure pinSetup
        <VBFixedString(4)> Dim pinMaster0 As String
        <VBFixedString(4)> Dim pinBackup0 As String
        <VBFixedString(4)> Dim pinUNins0 As String
        <VBFixedString(4)> Dim pinPhone0 As String
        <VBFixedString(4)> Dim pinDiary0 As String
        <VBFixedString(4)> Dim pinPrice0 As String
        <VBFixedString(4)> Dim pinOrder0 As String
        <VBFixedString(4)> Dim pinCredit0 As String
        <VBFixedString(4)> Dim pinPoint0 As String
        <VBFixedString(4)> Dim pinLedger0 As String
        <VBFixedString(4)> Dim pinInvoice0 As String
        <VBFixedString(4)> Dim pinChangeiv0 As String
        <VBFixedString(4)> Dim pinRemote0 As String
        <VBFixedString(4)> Dim pinChangeOrd0 As String
        <VBFixedString(4)> Dim pinChangePos0 As String
        <VBFixedString(4)> Dim pinChangeSk0 As String
        <VBFixedString(4)> Dim pinArchive0 As String
        <VBFixedString(4)> Dim pinPosSetup0 As String
        <VBFixedString(4)> Dim pinwages0 As String

        <VBFixedString(1)> Dim SSL0 As String
        <VBFixedString(3)> Dim port0 As String
        <VBFixedString(12)> Dim smtpPassword0 As String
        <VBFixedString(40)> Dim EmailAdd0 As String
        <VBFixedString(1)> Dim useOutlook0 As String
        <VBFixedString(2)> Dim user0 As String
        <VBFixedString(1)> Dim catsort0 As String
        <VBFixedString(4)> Dim PhComPort0 As String
        <VBFixedString(6)> Dim PhBaudRate0 As String
        <VBFixedString(40)> Dim smtpUser0 As String
        <VBFixedString(1)> Dim GetContacts0 As String
        <VBFixedString(50)> Dim EmailSMTP0 As String
        <VBFixedString(1)> Dim AcctCk0 As String
        <VBFixedString(1)> Dim NameCk0 As String
        <VBFixedString(1)> Dim InvoiceCk0 As String
        <VBFixedString(1)> Dim chekCk0 As String
        <VBFixedString(1)> Dim DesCk0 As String
        <VBFixedString(1)> Dim OrderCk0 As String
        <VBFixedString(1)> Dim RemitCk0 As String
        <VBFixedString(1)> Dim DepositCk0 As String
        <VBFixedString(1)> Dim bknamCk0 As String
        <VBFixedString(1)> Dim AccNamCk0 As String
        <VBFixedString(1)> Dim BranchCk0 As String
        <VBFixedString(1)> Dim MaxList0 As String
        <VBFixedString(1)> Dim Maxheight0 As String
        <VBFixedString(1)> Dim scrollbut0 As String
        <VBFixedString(1)> Dim autoKeys0 As String
        <VBFixedString(1)> Dim keysOn0 As String
        <VBFixedString(1)> Dim letterheadnum0 As String  '1 = company letter head 2 = cloud drive
        <VBFixedString(1)> Dim autohideoff0 As String
        <VBFixedString(100)> Dim cloudDrive0 As String
        <VBFixedString(1)> Dim bulkdepCk0 As String
        <VBFixedString(144)> Dim spare0 As String
    End Structure
    ''' <summary>
    ''' Ledger record of 256 characters, the value of cRCln and the width of SAVEcredit.crec0.
    ''' </summary>
    Structure reccord
        <VBFixedString(5)> Dim recnum0 As String
        <VBFixedString(3)> Dim cat0 As String             'category 0=spare 1=owe 2=fixed ass 3=wages
        <VBFixedString(2)> Dim mon0 As String
        <VBFixedString(4)> Dim year0 As String
        <VBFixedString(2)> Dim day0 As String
        <VBFixedString(30)> Dim nam0 As String
        <VBFixedString(30)> Dim dis0 As String
        <VBFixedString(12)> Dim inv0 As String
        <VBFixedString(10)> Dim chk0 As String
        <VBFixedString(2)> Dim BANK0 As String
        <VBFixedString(1)> Dim SupPay0 As String                   ' supp payment
        <VBFixedString(12)> Dim RecTot0 As String
        <VBFixedString(12)> Dim RecPer0 As String
        <VBFixedString(12)> Dim order0 As String
        <VBFixedString(8)> Dim remit0 As String
        <VBFixedString(8)> Dim deposit0 As String
        <VBFixedString(10)> Dim tax0 As String
        <VBFixedString(6)> Dim crdate0 As String
        <VBFixedString(1)> Dim locktag0 As String
        <VBFixedString(3)> Dim repeat0 As String              'repeat fun
        <VBFixedString(5)> Dim supplier0 As String            ' supp 
        <VBFixedString(5)> Dim supplink0 As String          'supp linked
        <VBFixedString(1)> Dim AutoDDuct0 As String '1=done  '0 = to do
        <VBFixedString(10)> Dim Age0 As String  '0= net  '0<>= earlier recnum
        <VBFixedString(6)> Dim ArayRecNum0 As String
        <VBFixedString(18)> Dim PayReferance0 As String
        <VBFixedString(3)> Dim terms0 As String
        <VBFixedString(35)> Dim spare0 As String
    End Structure
    Structure recentcust
        <VBFixedString(35)> Dim recentcust0 As String
    End Structure
    Structure salearay
        Public salemonth0() As monthamt
    End Structure
    ''' <summary>
    ''' 624 characters: 13 salerec records of 48 characters each, the value of saleLn.
    ''' </summary>
    Structure salefile
        <VBFixedString(624)> Public salesmonth0() As salerec
    End Structure
    Structure salerec
        <VBFixedString(12)> Dim partcost0 As String
        <VBFixedString(12)> Dim partSoldEx0 As String
        <VBFixedString(12)> Dim partsold0 As String
        <VBFixedString(12)> Dim partsoldQut0 As String
    End Structure
    Structure strivbot1
        <VBFixedString(2560)> Dim str0 As String
    End Structure
    Structure strivbot2
        <VBFixedString(7680)> Dim str20 As String
    End Structure
    '=======================================================================================
    Public allSUln As Integer = 1536
    Public taxL As String = "GST"
    Public IvTopLn As Integer = 640
    Public ivlist0(80) As InvLine           'for invoice first portion
    Public IvListOrig0(80) As InvLine       'orig invoice for added edit invoice
    Public IvbotLn As Integer = 2560
    Public Ivbot2Ln As Integer = 7680
    Public CredNew As Integer = 0                 'credit note
    Public custln As Integer = 576
    Public newABA(40) As Integer
    Public csort As Integer = 1                        ' reset custsort for bank change
    Public data(1, 2) As String
    Public pageNum As Integer = 1         'page number
    Public newpage As Integer = 0
    Public memoLn As Integer = 1120      'line length data
    Public saleLn As Integer = 624
    Public pgroup0(100) As pgroup     'part group
    ''' <summary>
    ''' 20, the width of pgroup; pgroup0 above has indexes 0 to 100.
    ''' </summary>
    Public pgroupln As Integer = 20
    Public group0(5) As String
    ' Line colours, indexes 0 to 9, set from the start (the order list prints with them before any
    ' order window opens). Entry 0 is a near-black RGB value rather than a named colour.
    Public colorbut() As Color = {RGB(32, 32, 32), Color.Goldenrod, Color.RoyalBlue, Color.LimeGreen, Color.DodgerBlue, Color.Gray, Color.Red, Color.SlateBlue, Color.DarkOrange, Color.DeepPink}
    Public depln As Integer = 32
    Public deposit0(500) As depositnumfile
    Public bkln As Integer = 96
    Public bank0(40) As bank
    Public User0(50) As User
    Public Userln As Integer = 70
    Public cat0(155) As catarray
    Public inccat0(50) As catarray
    Public catln As Integer = 64
    Public compsetupln As Integer = 2048
    Public priceSetupln As Integer = 2048
    Public utln As Integer = 1275
    Public pinsetupln As Integer = 500
    Public contact As Integer
    Public buildln As Integer = 96
    Public hotln As Integer = 80
    Public HEAD0(18) As head
#Region "declarations"
    Public tagCompany As Integer
    Public caseShowMsg As Integer
    Public ordtopformloaded As Integer
    Public A, B, C, D, Rub As String
    Public I, H, J, K, P, Q, N, CNT As Integer
    Public copys As Integer
    Public cat As Integer
    Public nogst As Integer
    Public Tagshow As Integer                       ' popup trade hide display
    Public temprub, taxtot, taxxper As Decimal
    Public temptot, subtot, tot1, tot2, tot, Gtot As Decimal
    Public cost, TaxPer, tax, CurrQtyRec, qty, sell, totsell, subtax As Decimal
    Public totcost, totTax, totlabour, labourcost, totparts, Partscost, PointsTot, PartPaid As Decimal
    Public ProfitXTaxTot As Decimal
    ''' <summary>
    ''' Currency symbol of the current culture: the text before the first 0 when zero is formatted
    ''' as currency. For example, "$0.00" gives "$". Where the culture writes the symbol after the
    ''' amount, IndexOf returns 0 and CY is empty.
    ''' </summary>
    Public CY As String = Left(Format(0, "c"), Format(0, "c").IndexOf("0"))
    Public CF As String = "0.00"
    '=================================================================================
    '=================================================================================
    '=================1 ========look for key dat
    Public keysfind As String
    Public conpos As Integer
    Public ivemailto As String
    Public mailSent As Boolean = False
    Public keyrept As Integer
    '==================================================================================
    Public checkstop As Integer = 0
    Public PricesDialogshow As Integer = 0
    '==========================================================
    Public Row As Integer
    Public lastrow As Integer
    '=============================
    Public landPort As Integer
    Public partpay As Integer
    Public lastrecin As String
    '==============================================================================
    Public catnum As Integer
    Public catexit As Integer
    '==============================================================================
    Public NetPath As String
    Public computer As String
    Public pin As String
    Public bizName As String
    Public memoPath As String
    Public custlisttype As Integer
    '==============================================================================
    Public password As Integer
    '==========================================================================
    Public loadtest As Integer
    Public current() As Decimal
    Public Due() As Decimal
    Public overDue() As Decimal
    Public FILENAME As String
    ''' <summary>
    ''' Resets a header in place: blanks for text, "0" for flags, terms "07" with md0 "D", rate "R",
    ''' contact "1" and service man "00". Once loaddate has run, every value matches its field
    ''' width. recordnum0 is not assigned, so the caller's record number survives. The date fields
    ''' copy dateday0, datemonth0 and dateyear0, so loaddate must already have run; before that
    ''' those strings are Nothing.
    ''' </summary>
    Public Sub cleanInvTop(ByRef invtopclean0 As InvTop)
        invtopclean0.IPre0 = Space(1)
        invtopclean0.Stat0 = Space(1)
        invtopclean0.printStat0 = "0"
        invtopclean0.PageLen0 = " 0"
        invtopclean0.Page2recnum0 = Space(5)
        invtopclean0.Actnum0 = Space(5)
        invtopclean0.LinkedActnum0 = Space(5)
        invtopclean0.name0 = Space(40)
        invtopclean0.first0 = Space(15)
        invtopclean0.contact0 = Space(30)
        invtopclean0.add0 = Space(50)
        invtopclean0.city0 = Space(40)
        invtopclean0.post0 = Space(8)
        invtopclean0.Dadd0 = Space(50)
        invtopclean0.Dcity0 = Space(40)
        invtopclean0.Dpost0 = Space(8)
        invtopclean0.add2tag0 = "0"
        invtopclean0.sentEmail0 = "0"
        invtopclean0.ph0 = Space(14)
        invtopclean0.fax0 = Space(14)
        invtopclean0.MOB0 = Space(14)
        invtopclean0.term0 = "07"
        invtopclean0.rate0 = "R"
        invtopclean0.md0 = "D"
        invtopclean0.IDay0 = dateday0
        invtopclean0.IMonth0 = datemonth0
        invtopclean0.IYear0 = dateyear0
        invtopclean0.order0 = Space(16)
        invtopclean0.spare10 = Space(16)
        invtopclean0.code0 = Space(16)
        invtopclean0.job0 = Space(16)
        invtopclean0.taxnum0 = Space(14)
        ' Creation date as year, month and day digits with no separators, eight characters that
        ' fill crdate0. InvTop's ToString key 6 depends on this year-first order to sort by date.
        invtopclean0.crdate0 = dateyear0 + datemonth0 + dateday0
        invtopclean0.invTotal0 = Space(11)
        invtopclean0.PartPaid0 = Space(10)
        invtopclean0.LabourTot0 = Space(10)
        invtopclean0.invtaxtot0 = Space(10)
        invtopclean0.ProfitXTaxTot0 = Space(10)
        invtopclean0.pointBAL0 = Space(14)
        invtopclean0.Staff0 = Space(2)
        invtopclean0.contactnum0 = "1"
        invtopclean0.PaymentType0 = Space(10)
        invtopclean0.locktag0 = "0"
        invtopclean0.doctag0 = "0"
        invtopclean0.hiretag0 = "0"
        invtopclean0.ArayRecNum0 = Space(5)
        invtopclean0.time0 = Space(5)
        invtopclean0.pda0 = Space(5)
        invtopclean0.ServiceMan0 = "00"
        invtopclean0.JobStat0 = "0"
        invtopclean0.Jobclass0 = Space(1)
        invtopclean0.JobHours0 = Space(4)
        invtopclean0.emailIv0 = Space(48)
        invtopclean0.spare20 = Space(10)
        invtopclean0.spare0 = Space(30)
    End Sub
    ''' <summary>
    ''' Resets one line in place, clearing recordNum0 as well, unlike cleanInvTop, which leaves it.
    ''' Points0 and TaxBeforMarkup0 come from AllSetup0, so the setup must be loaded first. Val
    ''' turns a blank TaxBeforMarkup0 into "0", while Trim reduces a blank PointsPerDoll0 to an
    ''' empty string.
    ''' </summary>
    Public Sub cleanInvline(ByRef invLineClean0 As InvLine)
        invLineClean0.recordNum0 = Space(5)
        invLineClean0.FileName0 = Space(8)
        invLineClean0.Qty0 = Space(6)
        invLineClean0.partnum0 = Space(15)
        invLineClean0.partname0 = Space(45)
        invLineClean0.Points0 = Trim(AllSetup0.PointsPerDoll0)
        invLineClean0.cost0 = Space(10)
        invLineClean0.tax0 = Space(4)
        invLineClean0.CurrQtyRecv0 = Space(10)
        ' Received total starts at 0, left-aligned in its ten characters; InvLine's ToString key 7
        ' trims it before use.
        invLineClean0.TotQtyRecv0 = "0" + Space(9)
        invLineClean0.TaxBeforMarkup0 = Val(AllSetup0.TaxBeforMarkup0).ToString
        invLineClean0.bin0 = Space(6)
        invLineClean0.linkQty0 = Space(6)
        invLineClean0.spare0 = " "
    End Sub

    ''' <summary>
    ''' Resets the global custrec0 rather than a passed record, and leaves custnum0 untouched. Blank
    ''' text fields get one space (add0 two) rather than their full width; only spare0 is padded to
    ''' its 13 characters. The defaults differ from cleanInvTop: term "7" rather than "07" and rate
    ''' "C" rather than "R".
    ''' </summary>
    Public Sub ClearcustRecord()
        custrec0.name0 = " "
        custrec0.first0 = " "
        custrec0.contact0 = " "
        custrec0.add0 = "  "
        custrec0.city0 = " "
        custrec0.post0 = " "
        custrec0.ph0 = " "
        custrec0.fax0 = " "
        custrec0.MOB0 = " "
        custrec0.term0 = "7"
        custrec0.spare10 = " "
        custrec0.code0 = " "
        custrec0.pointYN0 = "0"
        custrec0.pointBAL0 = "0"
        custrec0.lastinv0 = " "
        custrec0.lastdate0 = " "
        custrec0.rate0 = "C"
        custrec0.md0 = "D"
        custrec0.credact0 = " "
        custrec0.taxnum0 = " "
        custrec0.serday0 = " "
        custrec0.email0 = " "
        custrec0.LINK0 = " "
        custrec0.add2Tag0 = "0"
        custrec0.Dadd0 = " "
        custrec0.Dcity0 = " "
        custrec0.Dpost0 = " "
        custrec0.locktag0 = "0"
        custrec0.doc0 = "0"
        custrec0.ccat0 = "0"
        custrec0.ActToPay0 = "0"
        custrec0.ActType0 = "1"
        custrec0.spare0 = Space(13)
        custrec0.employTag0 = " "
        custrec0.contactNum0 = "1"
        custrec0.chTag0 = "0"
        custrec0.nogstTag0 = "0"
        custrec0.deActive0 = " "
        custrec0.CredLimit0 = " "
        custrec0.spare20 = " "
        custrec0.free0 = " "
    End Sub
    Public partnew As Integer
    Public partrecnum As Integer
    Public setToQut As Integer
    Public DocManType As Integer
    Public pinUnlocked As Integer
    Public dialogkeytag As Integer
    Public partShowtag As Integer
    Public tagbackorder As Decimal
    Public payoptPrn As Integer
    Public printToT As Integer
    Public emailType As Integer
    Public redone As Integer
    Public eSentOkTag As Integer
    Public TaxTotal As Decimal
    Public PointsTotal As Decimal
    Public ivlin As Integer
    Public emailCleantag As Integer
    Public defPrinter As String
    Public exportboxs As Integer
    Public catlistType As Integer
    Public custnum As Integer
    Public catlistnum As Integer
    Public dataendi As Integer
    ''' <summary>
    ''' Resets a part in place for a new entry, leaving recordNum0 as the caller set it. The tax
    ''' rate comes from AllSetup0.taxdefault0, which is four characters wide like tax0. Points0 and
    ''' RBPoints0 default to "1", AddValInStock0 to "Y", and the other flags to "0".
    ''' </summary>
    Public Sub clearpart(ByRef partclear0 As Partrec)
        partclear0.groupNam0 = Space(15)
        partclear0.partnum0 = Space(15)
        partclear0.partname0 = Space(45)
        partclear0.catalogNum0 = Space(20)
        partclear0.LinkPartNum0 = Space(15)
        partclear0.LinkPartQut0 = Space(6)
        partclear0.LinkPartrecnum0 = Space(5)
        partclear0.minstk0 = "0"
        partclear0.Points0 = "1"
        partclear0.Musthave0 = "0"
        partclear0.Build0 = "0"
        partclear0.AskQut0 = "0"
        partclear0.AskPrice0 = "0"
        partclear0.AskDiscount0 = "0"
        partclear0.AskCostAt0 = "0"
        partclear0.buy0 = Space(10)
        partclear0.cost0 = Space(10)
        partclear0.tax0 = AllSetup0.taxdefault0
        partclear0.wholeSale0 = Space(10)
        partclear0.Bulk0 = Space(10)
        partclear0.Trade0 = Space(10)
        partclear0.Retail0 = Space(10)
        partclear0.RollBackCode0 = Space(3)
        partclear0.RBPoints0 = "1"
        partclear0.buy20 = Space(10)
        partclear0.cost20 = Space(10)
        partclear0.wholeSale20 = Space(10)
        partclear0.bulk20 = Space(10)
        partclear0.Trade20 = Space(10)
        partclear0.Retail20 = Space(10)
        partclear0.PerPack0 = Space(6)
        partclear0.NormHeld0 = Space(6)
        partclear0.ReOrderAt0 = Space(6)
        partclear0.Stock0 = Space(8)
        partclear0.OnOrder0 = Space(6)
        partclear0.PartDate0 = Space(5)
        partclear0.SuppAct0 = Space(5)
        partclear0.AddValInStock0 = "Y"
        partclear0.TaxBeforMarkup0 = "0"
        partclear0.categoryNum0 = Space(3)
        partclear0.TempTag0 = "0"
        partclear0.NoPrint0 = "0"
        partclear0.Documents0 = Space(1)
        partclear0.partpict0 = Space(35)
        partclear0.bin0 = Space(6)
        partclear0.Hire0 = "0"
        ' Back-order quantity starts as "0", left-aligned in its six characters.
        partclear0.backord0 = "0" + Space(5)
        partclear0.oldStock0 = Space(6)
        partclear0.partnote0 = Space(50)
        partclear0.Height0 = Space(4)
        partclear0.Width0 = Space(4)
        partclear0.Thick0 = Space(4)
        partclear0.Weight0 = Space(8)
        partclear0.tagopen0 = "0"
        partclear0.Spare0 = Space(11)
    End Sub
    '==================================== date ======================================================================
    Public todaynumber As Double
    Public todayDate0 As Object
    Public datemonth0 As String
    Public datedash0 As String
    Public dateyear0 As String
    Public dateday0 As String
    ''' <summary>
    ''' VBFixedString matters only in record file I/O; in memory this string keeps any length
    ''' assigned to it.
    ''' </summary>
    <VBFixedString(7)> Public filedate0 As String
    ''' <summary>
    ''' Sets the module's date strings from the clock, then the tax year. Str puts a leading space
    ''' before a positive number, which LTrim or Mid(…, 2, 4) removes. Prefixing "0" and keeping the
    ''' right two characters pads the day and month; for example, month 3 goes " 3" → "3" → "03".
    ''' </summary>
    Public Sub loaddate()
        ' Month and year as "MM-YYYY", seven characters, built the same way as datemonth0 and
        ' dateyear0 below.
        todayDate0 = Right("0" + LTrim(Str(Month(Now))), 2) + "-" + Mid(Str(Year(Now)), 2, 4)
        dateday0 = Right("0" + LTrim(Str(DateAndTime.Day(Now))), 2)
        datemonth0 = Right("0" + LTrim(Str(Month(Now))), 2)
        datedash0 = "-"
        dateyear0 = Mid(Str(Year(Now)), 2, 4)
        ' A day count that treats every year as 360 days and every month as 30. For example, day 5
        ' of month 2 adds 2×30+5 = 65 to year×360. Differences between two such numbers therefore
        ' only approximate the real days between calendar dates.
        todaynumber = (Val(dateyear0) * 360) + (Val(datemonth0) * 30) + Val(dateday0)
        ' Runs last because it reads the datemonth0 and dateyear0 values set just above.
        TaxYearSet()
    End Sub
    Public firstmonth As Integer
    Public lastmonth As Integer
    Public taxyear As String
    ''' <summary>
    ''' Sets firstmonth, lastmonth and taxyear, naming each tax year by the calendar year in which
    ''' it ends. For example, with startmonth0 "7", lastmonth is 6, so months 7 to 12 fall in tax
    ''' year dateyear0 + 1 and months 1 to 6 in dateyear0. With startmonth0 "1", lastmonth becomes
    ''' 12, no month exceeds it, and the tax year equals the calendar year.
    ''' </summary>
    Sub TaxYearSet()
        firstmonth = Val(AllSetup0.startmonth0)
        If firstmonth < 1 Or firstmonth > 12 Then firstmonth = 7
        lastmonth = firstmonth - 1
        If lastmonth = 0 Then lastmonth = 12
        If Val(datemonth0) > lastmonth Then
            ' Str adds a leading space before the number, which Trim removes before the year is
            ' stored.
            taxyear = Trim(Str(Val(dateyear0) + 1))
        Else
            taxyear = Trim(dateyear0)
        End If
    End Sub
    '=====================================  rate ========================================================
    Public listtype As Decimal
    Public listreturn As Integer
    Public invreturn As Integer
    Public finddata As String
    Public toptext As String         ' list
    Public listtot As Decimal
    ' The order list's tax (totTax is the order window's).
    Public listTax As Decimal
    Public sublisttot As Decimal
    Public subtotTax As Decimal
    Public listpaid As Decimal
    Public sublistpaid As Decimal
    Public listNPaid As Decimal
    Public sublistNPaid As Decimal
    Public listallnum As Integer
    Public listallindex As Integer

#Region "money "

    ''' <summary>
    ''' Gives a part of a price the same tax ratio as the whole. The ratio FullPrice / fullTaxamt,
    ''' rounded to two decimals through Format and Val, divides subPrice. For example, a full price
    ''' of 110 with tax 10 gives a ratio of 11.00, so a sub-price of 55 carries 5.00. The ratio is
    ''' stored in the module field tax, overwriting its value. A zero subPrice or zero tax amount
    ''' returns 0 before any division.
    ''' </summary>
    Public Function GettaxonsubF(ByVal subPrice As Decimal, ByVal FullPrice As Decimal, ByVal fullTaxamt As Decimal) As Decimal
        If subPrice = 0 Or fullTaxamt = 0 Then Return 0
        tax = Val(Format((FullPrice / fullTaxamt), "0.00"))
        Return Val(Format((subPrice / tax), "0.00"))
    End Function
    ''' <summary>
    ''' Tax contained in a price. With nogst 0, FullPrice already includes tax, so the tax is TaxPer
    ''' parts of 100 + TaxPer: 110 at 10% gives 110 / 110 × 10 = 10. With any other nogst, tax is
    ''' charged on costPrice instead: cost 50 at 10% gives 5. A zero costPrice with nogst 1 assigns
    ''' no value, so the function returns 0.
    ''' </summary>
    Public Function GetTaxF(ByVal costPrice As Decimal, ByVal FullPrice As Decimal, ByVal TaxPer As Decimal, ByVal nogst As Decimal) As Decimal
        If costPrice = 0 And nogst = 1 Then
        ElseIf nogst = 0 Then
            Return (FullPrice / (100 + TaxPer) * TaxPer)
        Else
            Return (costPrice * (TaxPer / 100))
        End If
    End Function
    ''' <summary>
    ''' Markup percent of the ex-tax price over cost, taking the tax out in the same two ways as
    ''' GetTaxF. For example, with cost 50, full price 110 and tax 10%, nogst 0 finds 10 of included
    ''' tax: (110 − 10 − 50) / 50 × 100 = 100. Otherwise the tax is 5 on cost: (110 − 5 − 50) / 50 ×
    ''' 100 = 110. A zero cost exits first and returns 0 rather than dividing by zero.
    ''' </summary>
    Function GetMarkupF(ByVal costPrice As Decimal, ByVal FullPrice As Decimal, ByVal Taxper As Decimal, ByVal nogst As Decimal) As Decimal
        If costPrice = 0 Then Exit Function
        If nogst = 0 Then
            Dim partTax As Decimal = (FullPrice / (100 + Taxper) * Taxper)
            Return (((FullPrice - partTax) - costPrice) / costPrice) * 100
        Else
            Dim partTax As Decimal = (costPrice * (Taxper / 100))
            Return (((FullPrice - partTax) - costPrice) / costPrice) * 100
        End If
    End Function
    ''' <summary>
    ''' Reverses GetMarkupF. With nogst 0 the markup is added to cost and tax is then charged on the
    ''' marked-up price: cost 50, markup 100 and tax 10% give 100, then 110. Otherwise tax and
    ''' markup are both taken on cost and added: 50 + 5 + 50 = 105, which GetMarkupF turns back into
    ''' 100 percent.
    ''' </summary>
    Public Function GetSellF(ByVal costPrice As Decimal, ByVal markup As Decimal, ByVal Taxper As Decimal, ByVal nogst As Decimal) As Decimal
        If nogst = 0 Then
            GetSellF = costPrice + (costPrice * (markup / 100))
            GetSellF = GetSellF + ((GetSellF * Taxper) / 100)
            Exit Function
        Else
            GetSellF = costPrice + (costPrice * (Taxper / 100))
            GetSellF = GetSellF + (costPrice * (markup / 100))
        End If
    End Function
#End Region

    ''' <summary>
    ''' Tax year that a calendar month belongs to, by the same rule as TaxYearSet. For example, with
    ''' firstmonth 7, month 8 of year Y gives Y + 1 and month 6 gives Y. It reads firstmonth as
    ''' TaxYearSet left it, so loaddate must have run, and it rewrites the module's lastmonth as it
    ''' goes.
    ''' </summary>
    Public Function taxYearF(ByVal monthin As Integer, ByVal yearin As Integer) As Integer
        lastmonth = firstmonth - 1
        If lastmonth = 0 Then lastmonth = 12
        If monthin > lastmonth Then Return yearin + 1 Else Return yearin
    End Function
    ''' <summary>
    ''' Inverse of taxYearF: the calendar year of a month within tax year taxyearin. For example,
    ''' with firstmonth 7, month 9 of tax year Y lies in Y − 1 and month 3 in Y. A taxyearin of 0
    ''' means the current tax year taken from taxyear.
    ''' </summary>
    Public Function YearF(ByVal monthin As Integer, ByVal taxyearin As Integer) As Integer
        lastmonth = firstmonth - 1
        If lastmonth = 0 Then lastmonth = 12
        If taxyearin = 0 Then taxyearin = Val(taxyear)
        If monthin > lastmonth Then Return taxyearin - 1 Else Return taxyearin
    End Function
    ''' <summary>
    ''' Builds an opaque Color from three components; colorbut and panborder in this module call it
    ''' rather than the Integer-returning RGB of Microsoft.VisualBasic. CByte raises an
    ''' OverflowException for any component outside 0 to 255.
    ''' </summary>
    Public Function RGB(ByVal redn As Integer, ByVal greenn As Integer, ByVal bluen As Integer) As Color
        Return Color.FromArgb(CByte(redn), CByte(greenn), CByte(bluen))
    End Function
    '============================== be careful #cap lock ==============================
    Public Function CapsLock() As Boolean
        Return My.Computer.Keyboard.CapsLock
    End Function
    ''' <summary>
    ''' Capitalises the first character and, unless notAllwords is nonzero, every character after a
    ''' space, full stop or comma; for example, "smith,jones st" gives "Smith,Jones St". With
    ''' lcaseAll 1 the text is lowered first, so "MCDONALD" becomes "Mcdonald"; otherwise existing
    ''' capitals stay. Text with fewer than two non-blank characters is returned without any
    ''' capitalising.
    ''' </summary>
    Function BCaseF(ByVal textdata As String, Optional ByVal lcaseAll As Integer = 0, Optional ByVal notAllwords As Integer = 0) As String
        If lcaseAll = 1 Then textdata = LCase(textdata)
        If Trim(textdata).Length < 2 Then
            UCase(textdata + " ")
            Return textdata
        End If                               'check dataname length
        ' The Mid$ statement overwrites characters in place and never changes the string's length.
        Mid$(textdata, 1, 1) = UCase(Mid$(textdata, 1, 1))                             'first letter
        If notAllwords = 0 Then
            Dim i As Integer
            Dim k As Integer = Len(textdata)
            For i = 2 To k
                If Mid$(textdata, i - 1, 1) = " " Or Mid$(textdata, i - 1, 1) = "." Or
                Mid$(textdata, i - 1, 1) = "," Then
                    Mid$(textdata, i, 1) = UCase(Mid$(textdata, i, 1))
                End If
            Next
        End If
        Return textdata
    End Function
    ''' <summary>
    ''' Copies one of the customer's five contact lines into IvTopRec0's contact, phone, fax, mobile
    ''' and email fields and sets ivemailto. The starting choice is def, or custrec0.contactNum0
    ''' when def is 0, both counted from 1. The first line whose ctag0 is "1" overrides that choice.
    ''' For example, def 0 with contactNum0 "3" picks index 2, but a tag on index 1 makes
    ''' contactnum0 "2".
    ''' </summary>
    Public Function getInvoiceContactF(ByVal def As Integer) As Boolean
        ' A blank or zero contact number is rewritten as "1" in custrec0 itself, so the change
        ' lasts beyond this call.
        If Val(custrec0.contactNum0) = 0 Then custrec0.contactNum0 = "1"
        Dim Deflt As Integer
        If def = 0 Then Deflt = Val(custrec0.contactNum0) - 1 Else Deflt = def - 1
        For i As Integer = 0 To 4
            If contactaray0.cLine0(i).ctag0 = "1" Then
                Deflt = i
                Exit For
            End If
        Next
        ' Stored back counted from 1, matching the default "1" that cleanInvTop gives contactnum0.
        IvTopRec0.contactnum0 = (Deflt + 1).ToString
        IvTopRec0.contact0 = contactaray0.cLine0(Deflt).contactname0
        IvTopRec0.ph0 = contactaray0.cLine0(Deflt).cph0
        IvTopRec0.fax0 = contactaray0.cLine0(Deflt).cfax0
        IvTopRec0.MOB0 = contactaray0.cLine0(Deflt).cMOB0
        IvTopRec0.emailIv0 = contactaray0.cLine0(Deflt).cemail0
        ivemailto = Trim(contactaray0.cLine0(Deflt).cemail0)
    End Function
    ''' <summary>
    ''' Repeats a list movement while a key stays down. It makes one step at once, waits up to half
    ''' a second, then makes one step per loop until keyrept is 0. Nothing here clears keyrept, so
    ''' both loops end only when code run during DoEvents sets it to 0. A given timer is disabled
    ''' for the whole repeat, so its Tick cannot fire in between, and is re-enabled afterwards.
    ''' </summary>
    Sub keyRepeat(ByVal keystr As String, ByRef list As ListView, ByRef timer1 As Timer)
        If timer1 IsNot Nothing Then timer1.Enabled = False              'set ex do event
        keyrept = 1
        list.Focus()
        listKey(keystr, list)
        Dim sw As New Stopwatch                         'delay 1/2 sec
        sw.Start()
        ' Elapsed.Milliseconds is the millisecond part of the elapsed time, and it reaches 500
        ' after half a second. Releasing the key sooner ends this wait and also skips the repeat
        ' loop below.
        While sw.Elapsed.Milliseconds < 500
            Application.DoEvents()
            If keyrept = 0 Then Exit While
        End While
        sw.Reset()
        Application.DoEvents()
        While keyrept
            listKey(keystr, list)
            ' An empty counting loop used as a pause between steps; how long it lasts depends on
            ' the machine's speed.
            For i As Integer = 1 To 20000000 : Next
            Application.DoEvents()
            list.Focus()
        End While
        If timer1 IsNot Nothing Then timer1.Enabled = True              'set ex do event

    End Sub
    ' Moves the list's focused row as the key would: Up/Down one row, PgUp/PgDn one page
    ' (keys sent with SendKeys reach no window under Mono).
    Private Sub listKey(ByVal keystr As String, ByVal list As ListView)
        If list.Items.Count = 0 Then Exit Sub
        Dim I As Integer = 0
        If list.FocusedItem IsNot Nothing Then I = list.FocusedItem.Index
        ' Rows per page: the whole rows that fit the client height, less one, but at least 1. For
        ' example, a 200-pixel list of 17-pixel rows gives 200 \ 17 − 1 = 10. The inner Max keeps
        ' a zero row height from dividing by zero.
        Dim page As Integer = Math.Max(1, list.ClientSize.Height \ Math.Max(1, list.Items(0).Bounds.Height) - 1)
        If keystr = "{UP}" Then I = I - 1
        If keystr = "{DOWN}" Then I = I + 1
        If keystr = "{PGUP}" Then I = I - page
        If keystr = "{PGDN}" Then I = I + page
        ' Clamps to the first and last rows; for example, PgUp from row 3 with a page of 10 lands
        ' on row 0, not −7.
        I = Math.Max(0, Math.Min(list.Items.Count - 1, I))
        ' Leaves the single target row selected and focused, so the next call measures its move
        ' from that row.
        list.SelectedIndices.Clear()
        list.SelectedIndices.Add(I)
        list.Items(I).Focused = True
        list.EnsureVisible(I)
    End Sub
    ''' <summary>
    ''' Draws a one-pixel border in the given colour around the sender's DisplayRectangle during a
    ''' Paint event. sender is used late-bound, so it must be an object exposing DisplayRectangle.
    ''' </summary>
    Public Sub panborder(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal redn As Integer, ByVal Greenn As Integer, ByVal Bluen As Integer)
        Dim myPen As System.Drawing.Pen
        myPen = New System.Drawing.Pen(RGB(redn, Greenn, Bluen))
        Dim rect As Rectangle = sender.DisplayRectangle
        ' DrawRectangle covers Width + 1 by Height + 1 pixels, so shrinking both by one keeps the
        ' right and bottom edges inside the control.
        rect.Height = rect.Height - 1
        rect.Width = rect.Width - 1
        e.Graphics.DrawRectangle(myPen, rect)
        ' The pen is made on each paint and disposed here because a Pen holds a GDI+ resource.
        myPen.Dispose()
    End Sub

#Region "Dial Out"
    ''' <summary>
    ''' Dials a number through a modem on a serial port, leaves the call to the handset, and hangs
    ''' up once the user closes the message box. Input is checked first: a number whose Val is 0
    ''' (one starting with "(" included), a port name not starting with "COM", or a zero baud rate
    ''' shows a message and returns before any port is opened.
    ''' </summary>
    Public Sub DialComPort(ByVal Portnum As String, ByVal BaudRate As String, ByVal number As String)
        On Error GoTo L0
        If Val(number) = 0 Then
            MsgBox("No Phone Number was found", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If Mid(Portnum, 1, 3) <> "COM" Or Val(BaudRate) = 0 Then
            MsgBox("No Phone Dialing Setups found" & vbCr & "Check Setups in Phone Book", MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' 8 data bits, no parity and one stop bit, with XOn/XOff flow control set on the next
        ' lines.
        Dim port0 As New IO.Ports.SerialPort(Portnum, Val(BaudRate), IO.Ports.Parity.None, 8, IO.Ports.StopBits.One)
        port0.NewLine = Environment.NewLine          ' send data ending with vbcrlf
        port0.DiscardNull = False
        port0.Handshake = IO.Ports.Handshake.XOnXOff        ' On Off Handshake causes toggling with previous
        port0.Open()                                  ' always opens
        ' Hayes command: &C1 and &D2 set the carrier-detect and DTR handling, DT tone-dials the
        ' number, and the trailing semicolon returns the modem to command mode after dialling.
        ' WriteLine adds NewLine after the explicit vbCrLf, so the command ends with two line
        ' breaks.
        port0.WriteLine("AT&C1&D2Dt " & number & ";" & vbCrLf)
        ' The modal message box keeps the line up until the user answers; ATH then hangs up.
        MsgBox("Dialing " & number & " Please Pick Up Hand set and click Ok" & vbCr & "OR Press OK to Hang Up", MsgBoxStyle.Information)
        port0.WriteLine("ATH" & vbCrLf)
' Reached after an error and also after a normal hang-up. Err.Number is 0 on the normal path, so
' only errors show a message, and both paths then close the port.
L0:
        If Err.Number <> 0 Then MsgBox("Phone Dialing could not use " & Portnum & vbCr & Err.Description, MsgBoxStyle.Critical)
        port0.Close()
    End Sub
#End Region

    ''' <summary>
    ''' Opens a help page from the help folder under the current working directory with the system's
    ''' default handler, in a maximised window. The path is kept in the module field Rub so the
    ''' failure message can show it. Any error while starting shows that path and returns.
    ''' </summary>
    Sub loadhelp(ByVal helpfile As String)
        Rub = CurDir() + "\help" + "\" + helpfile
        On Error GoTo L0
        Dim Process1 As New Process()
        Process1.StartInfo.FileName = Rub
        ' Mono opens no document with its default program: there the page goes to xdg-open.
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process1.StartInfo.FileName = "xdg-open" : Process1.StartInfo.Arguments = Replace(Rub, "\", "/")
        Process1.StartInfo.WindowStyle = ProcessWindowStyle.Maximized
        Process1.Start()
        Process1.Dispose()
        Exit Sub
L0:
        On Error Resume Next
        MsgBox("HELP FILES COULD NOT LOAD " + Rub)
    End Sub
    ''' <summary>
    ''' Starts another program with an optional argument string and returns without waiting for it.
    ''' With pathInName 0, the name is prefixed with the current directory; any other value uses it
    ''' as given. ordform shows the wait cursor during the start and gets the default cursor back on
    ''' both the success and error paths. Disposing the Process object frees only this handle, and
    ''' the started program keeps running.
    ''' </summary>
    Public Sub loadprogram(ByVal program As String, Optional ByVal pathInName As Integer = 0, Optional ByVal Argument As String = " ")
        ordform.Cursor = Cursors.WaitCursor
        If pathInName = 0 Then program = CurDir() & "\" & program
        On Error GoTo L0
        Dim Process1 As New Process()
        Process1.StartInfo.FileName = program
        Process1.StartInfo.Arguments = Argument
        Process1.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        Process1.Start()
        Process1.Dispose()
        ordform.Cursor = Cursors.Default
        Exit Sub
L0:
        On Error Resume Next
        MsgBox("PROGRAM FILE COULD NOT LOAD " + program)
        ordform.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Starts the given path as it stands, with no arguments and no cursor change; like loadhelp,
    ''' it keeps the path in Rub for the failure message.
    ''' </summary>
    Public Sub loadprogramNoDir(ByVal program As String)
        Rub = program
        On Error GoTo L0
        Dim Process1 As New Process()
        Process1.StartInfo.FileName = Rub
        Process1.StartInfo.WindowStyle = ProcessWindowStyle.Normal
        Process1.Start()
        Process1.Dispose()
        Exit Sub
L0:
        On Error Resume Next
        MsgBox("PROGRAM FILE COULD NOT LOAD " + Rub)
    End Sub

    '==========================================================
    Public listnum As Integer
    Public viewtype As Integer
    Public doctype As Integer
    Public nopt As Integer


    Public SlistTot As Decimal
    Public subSlistTot As Decimal
    Public SlistProf As Decimal
    Public subSlistProf As Decimal
    Public SlistGP As Decimal
    Public subSlistGP As Decimal


    Public Slistnum As Integer
    Public Slistindex As Integer

    ' label stickers
    Public stkHeight As Integer
    Public stkWidth As Integer
    Public stkPageTop As Integer
    Public stkPageLeft As Integer
    Public NumColumns As Integer
    Public notetop As Integer
    Public BusNameTop As Integer
    Public BarcodeTop As Integer
    Public PriceLeft As Integer
    Public PriceTop As Integer
    Public DescriptionTop As Integer
    Public settingsLoaded As Integer
    Public startrow As Integer       'where see hot key
    Public LeftMargin As Integer
    Public rightMargin As Integer
    Public bprint As Integer
    Public stkShow As Integer
    Public stickercount As Integer
    '======================================================================
    Public stkPageLenAdj As Integer
    ''' <summary>
    ''' Single setup record for the program. clearpart, cleanInvline and TaxYearSet read it, so it
    ''' must hold its values before any of them runs.
    ''' </summary>
    Public AllSetup0 As AllSetup
    Public barcode0() As barcode     'for barcode stickers

    ''' <summary>
    ''' Header currently being worked on; getInvoiceContactF writes its contact, phone, fax, mobile
    ''' and email fields.
    ''' </summary>
    Public IvTopRec0 As InvTop
    Public IvAray0() As InvTop
    Public IvArayEndi As Integer

    Public IvArayRecNum As Integer
    'invoice / order
    Public Paycount As Integer
    Public InvEndi, InvNumber As Integer
    Public Pre As String
    Public newinvtag As Integer
    Public statName As String
    '=============================================================================
    '===============================================================
    '===============================================================================
    Public plist0() As InvLine
    Public plistnum As Integer
    Public saleslistendi As Integer
    Public temp0() As InvLine
    Public tempENDI As Integer
    Public IvBot10 As ivbot1
    Public strivbot10 As strivbot1
    Public IvBot20 As ivbot2
    Public strivbot20 As strivbot2
    ' ledger =================================================================
    Public recENDI As Integer
    Public temprec0 As reccord
    Public UNDELETE0 As reccord
    Public CHECK0 As reccord
    Public rec0() As reccord
    Public Const cRCln As Integer = 256
    '===========================================
    Public paynum() As Integer   ' index pay number by deletenum
    Public payendi As Integer
    Public BSBnum As String
    Public chequetype As String
    Public recnum As Integer
    Public delnum As Integer
    Public chknum As String
    '=================================== notes=========================
    Public SAVEcredit0 As SAVEcredit
    ''' <summary>
    ''' Contact lines that getInvoiceContactF reads; cLine0 must be allocated with at least five
    ''' entries before that call.
    ''' </summary>
    Public contactaray0 As caray
    Public memo0 As memo
    Public custbank0 As cbank
    Public abafile As String
    Public notes0 As notes
    '================== cust ===============================
    Public CUSTNEW As Integer
    Public CUSTfindList As Integer     ' find find list
    Public custlistnum As Integer     ' num listed
    Public custlistindex As Integer                 ' index first listed

    Public FindText As String         ' text for find
    Public FindLett As String          'first letter in list
    Public subfind As Integer           'true data added to left side
    Public findaray0() As cust
    ''' <summary>
    ''' Customer record that ClearcustRecord resets and getInvoiceContactF reads, and whose contact
    ''' number it may rewrite.
    ''' </summary>
    Public custrec0 As cust
    Public CHECKcust0 As cust
    Public custDEL0 As cust
    Public custdelnum As Integer
    Public custaray0() As cust
    Public custendi As Integer
    Public custrecnum As Integer
    Public custtemparay0() As cust
    Public custtempendi As Integer
    Public CustServAray0() As cust
    Public custservendi As Integer

    Public servListnum As Integer     ' num listed
    Public servListindex As Integer                 ' index first listed

    Public rcb0 As recentcust
    '=========================================================
    Public memoendi As Integer
    Public memorec0 As MemoRec
    Public mtemprec0 As MemoRec
    Public memoaray0() As MemoRec
    '============================================================

    Public partrec0 As Partrec
    Public linkpartrec0 As Partrec
    Public part0() As Partrec
    Public CHECKPart0 As Partrec
    Public parttemp0() As Partrec
    Public bartemp0() As Partrec
    Public barENDI As Integer
    Public Buildrec0 As Partrec
    Public partarayENDI As Integer
    Public temparayENDI As Integer
    Public Const partln As Integer = 448
    '=================================================================
    Public fileNote0 As fileNote
    Public salefileRec0 As salefile
    Public salearay0() As salearay
    Public salearay10() As salearay
    Public salearay20() As salearay
    '=============================================================
    Public LEDrec0 As LedReccord
    Public ledrecnum As Integer
    Public remitNum As String
    Public numAray As String()
    Public Const lRCln As Integer = 320
    '==================================ledger save========================================
    Public savestruct0 As SAVESTRUCT
    Public deposENDI As Integer
    Public deposrec As Integer
    ' aged age 
    Public age0() As agearray
    Public agetemp0() As agearray
    Public ageEndi As Integer
    Public agelistnum As Integer     ' num listed
    Public agelistindex As Integer                      ' start of limited list
    Public asort As Integer          ' sort tag
    Public agebooks As String
    '==============================================================================

    Public CATREC0 As catarray
    Public CompSetup0 As CompSetup
    Public priceSetup0 As PriceSetup
    Public Utilfile0 As Utilfil
    Public pupfile0 As pupfile
    Public pupln As Integer = 13
    Public pinSetup0 As pinSetup
    Public PartBuild0() As PartBuild
    Public buildendi As Integer
    Public buildFileNum As Integer
    Public buildtag As Integer
    Public buildpart As String
    Public BUILDamt As Decimal
    Public bldfile As String                     ' index of part build
    Public hotkey0() As hotkey
    Public hotmenu As Integer
    'main menu image========================================
    Public LogoImage As Bitmap
    Public payImage1 As Bitmap
    Public payImage2 As Bitmap
    Public payImage3 As Bitmap
    Public payImage4 As Bitmap
    '============================================================================
    Public banknum As Integer
    Public banklistindex As Integer
    '=========================================
#End Region
End Module
