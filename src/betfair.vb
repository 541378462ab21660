Imports BettingAssistantCom
''' <summary>
''' The program's side of the link with the betting application: the connection, the market in
''' view, the selection list, the bet life cycle and the session counters.
''' </summary>
Module betfair

    Public ba As New BettingAssistantCom.Application.ComClass
    Public con As Boolean
    Public comrefresh As Integer = 2000
    Public sessionstarttime As Date
    Public testversion, testversion35, testversionstring, testversionno, testversionno2, testversionno3, testversionno4, testversionno5, testversionno6, testversionno7, testversionno8, testversionno9, testversionno10, testversionno11, testversionno12, testversionno13, testversionno14, testversionno15, testversionno16, testversionno17, testversionno18, testversionno19, testversionno20, testversionno21, testversionno22, testversionno23, testversionno24, testversionno25, testversionno26, testversionno27, testversionno28, testversionno29, testversionno30, testversionno31, testversionno32, testversionno33, testversionno34, testversionno35 As String

    Public tsmmarketid, bamarketid As Integer
    Public markettext As String
    Public markettimeoff As Date
    Public marketexchangeid As Integer
    Public marketinplay, marketsuspended As Boolean
    Public markettotalmatched As Double
    Public secondstilloff As Integer
    Public selectarray() As String
    Public backoddsarray(), layoddsarray() As Single
    Public quickbackup() As String
    Public wait As Integer
    Public spec As Integer = 120

    Public finalselectlist() As String
    Public hasupdatedtoday As Boolean
    Public selectstring As String
    Public excelrow As Integer
    Public initialodds As Double
    Public autorunmin, autorunmax As Integer
    Public inplayc As Boolean

    Public betinprogress, hasupdated1, hasupdated2, betplaced As Boolean
    Public betref As String
    Public lastbetexchangeid, betlength As Integer
    Public session1temp, session2temp, session3temp As Integer
    Public sessionprofit As Single
    Public autosavefilename As String

    Public oExcelApp, oWorkbook, osheet, linkbook, linksheet As Object
    Public isexcellinked As Boolean

    Sub setselectionstable()
    End Sub

    Sub setautosystem()
    End Sub

    Sub betsystemfav()
    End Sub

    Sub betsystemsearchforstring()
    End Sub

    Sub betsystemoddsbased()
    End Sub

    Sub rungreytrap()
    End Sub

    Sub runbuildfav()
    End Sub

    Sub getexcelselection()
    End Sub

    Sub multiplebets()
    End Sub

    Sub placebets()
    End Sub

    Sub deletelastentry()
    End Sub

    Sub resetbetdets()
    End Sub

    Sub copyglobal()
    End Sub

    Sub autosavingsub()
    End Sub

    Sub updatemastertablestage1(ByVal selection As String, ByVal odds As Double, ByVal unfin As String)
    End Sub

    Sub updatemastertablestage2(ByVal result As String)
    End Sub

    Sub updatemastertablestage3(ByVal result As String)
    End Sub

    Sub savelog(ByVal text As String)
    End Sub

    Function removecountry(ByVal name As String) As String
        Return name
    End Function

    Function checkirish(ByVal eventname As String, ByVal start As Integer) As Integer
        Return 0
    End Function

    Function checkrunners(ByVal result As Boolean) As Boolean
        Return result
    End Function

    Function checkifmatch(ByVal result As Boolean) As Boolean
        Return result
    End Function

    Function checkregistered(ByVal level As Integer, ByVal result As Boolean) As Boolean
        Return True
    End Function

End Module
