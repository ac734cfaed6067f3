''' <summary>
''' Holds program-wide public state that forms read and write directly, because Module members are
''' shared without an instance. Six groups, led by J, C, L, A, M and E, repeat one field layout. The
''' trailing lists have one entry per group, plus a total entry. No field here guards its own
''' values.
''' </summary>
Module Module1
    ''' <summary>
    ''' Fields with no initializer also start at 0 (Integer, Long, Single) or Nothing (String), so
    ''' "= 0" changes nothing.
    ''' </summary>
    Public Jls As Integer = 0 '잔여 작
    Public Jgs As Integer = 0 '총목표 작
    Public Jts As Integer = 0 '1주기 총 수
    ''' <summary>
    ''' The single As Integer clause types all four names.
    ''' </summary>
    Public ja, jag, jday, jrd As Integer
    ''' <summary>
    ''' Long rather than Integer, so it can pass Integer's limit of about 2.1 billion.
    ''' </summary>
    Public jm As Long = 0
    Public J_arc As Integer = 0
    Public jaf As Integer
    Public J_arc_L As Integer
    ''' <summary>
    ''' Single, unlike its Integer neighbours, so it can hold fractions.
    ''' </summary>
    Public J_arc_G As Single
    Public J_arc_T As Integer
    Public J_arc_Goal As Integer
    Public jdetail As String
    Public jtd As String

    Public Cls As Integer = 0 '잔여 작
    Public Cgs As Integer = 0 '총목표 작
    Public Cts As Integer = 0
    Public ca, cag, cday, crd As Integer
    Public cm As Long = 0
    Public C_arc As Integer = 0
    Public caf As Integer
    Public C_arc_L As Integer
    Public C_arc_G As Single
    Public C_arc_T As Integer
    Public C_arc_Goal As Integer
    Public cdetail As String
    Public ctd As String

    Public Lls As Integer = 0
    Public Lgs As Integer = 0
    Public Lts As Integer = 0
    Public la, lag, lday, lrd As Integer
    Public lm As Long = 0
    Public L_arc As Integer = 0
    Public laf As Integer
    Public L_arc_L As Integer
    Public L_arc_G As Single
    Public L_arc_T As Integer
    Public L_arc_Goal As Integer
    Public ldetail As String
    Public ltd As String

    Public Als As Integer = 0
    Public Ags As Integer = 0
    Public Ats As Integer = 0
    Public aa, aag, aday, ard As Integer
    Public am As Long = 0
    Public A_arc As Integer = 0
    Public aaf As Integer
    Public A_arc_L As Integer
    Public A_arc_G As Single
    Public A_arc_T As Integer
    Public A_arc_Goal As Integer
    Public adetail As String
    Public atd As String

    Public Mls As Integer = 0
    Public Mgs As Integer = 0
    Public Mts As Integer = 0
    Public ma, mag, mday, mrd As Integer
    Public mm As Long = 0
    Public M_arc As Integer = 0
    Public maf As Integer
    Public M_arc_L As Integer
    Public M_arc_G As Single
    Public M_arc_T As Integer
    Public M_arc_Goal As Integer
    Public mdetail As String
    Public mtd As String

    Public Els As Integer = 0
    Public Egs As Integer = 0
    Public Ets As Integer = 0
    Public ea, eag, eday, erd As Integer
    Public em As Long = 0
    Public E_arc As Integer = 0
    Public eaf As Integer
    Public E_arc_L As Integer
    Public E_arc_G As Single
    Public E_arc_T As Integer
    Public E_arc_Goal As Integer
    Public edetail As String
    Public etd As String


    Public af As Integer

    Public arc_day As Integer

    Public arc_total As Integer
    Public arc_goal As Integer

    Public tad, jad, cad, lad, aad, mad, ead As Integer

    ''' <summary>
    ''' Form3 prepends a newline; if this is still Nothing, concatenation treats it as empty and
    ''' only a blank line shows.
    ''' </summary>
    Public total_detail As String
    Public jc, cc, lc, ac, mc, ec, tc As Integer

    Public arc_jtm, arc_ctm, arc_ltm, arc_atm, arc_mtm, arc_etm, arc_tm As Long

    ''' <summary>
    ''' Dates start at Date's minimum value until assigned.
    ''' </summary>
    Public nDate, jDate, c_Date, lDate, aDate, mDate, eDate As Date

    Public arc_jm, arc_cm, arc_lm, arc_am, arc_mm, arc_em, tm As Long
End Module
