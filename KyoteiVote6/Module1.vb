''' <summary>
''' Gathers what many parts of the program share: two process-wide settings fields, Win32
''' declarations for reading and writing INI files, a wait helper that keeps the message loop
''' running, and a set of structures laid out as fixed-width records. As members of a Module, all of
''' these can be reached from any other code in the project without qualification, and each field
''' holds one value for the whole process. The structures only carry data; they have no methods, so
''' filling, saving and loading them is up to their callers. Their VBFixedString and VBFixedArray
''' attributes matter to the Visual Basic file functions such as FilePut and FileGet, which use them
''' to give every record of a type the same width.
''' </summary>
Module Module1
    ' The settings file BetToroku2 and BetToroku3 keep their options in (Drv\Vote6\KyoteiVote6.ini).
    Public iniFileName As String
    ' The file type last chosen in BetToroku2's import dialog.
    Public sFilterIndex As Integer = 1

    ''' <summary>
    ''' Reads one key from section lpAppName of the INI file lpFileName into lpReturnedString. The
    ''' StringBuilder needs a capacity of at least nSize characters, and nSize counts the
    ''' terminating null, so at most nSize - 1 characters come back: with nSize = 256, a
    ''' 300-character value returns 255 characters and the call returns 255. The return value is the
    ''' number of characters copied, without the null. When the section or key is missing, lpDefault
    ''' is copied instead. With no Unicode or Auto modifier on the Declare, strings are marshalled
    ''' as ANSI, so text passes through the system code page.
    ''' </summary>
    Public Declare Function GetPrivateProfileString Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Writes lpString as the value of lpKeyName in section lpAppName of lpFileName, creating the
    ''' key, section or file when they are absent. Passing Nothing as lpString deletes the key, and
    ''' passing Nothing as lpKeyName deletes the whole section, so an unset variable in either
    ''' argument removes data rather than writing an empty value. A return of zero means the write
    ''' failed. The same ANSI marshalling as the read call applies, so a value round-trips only if
    ''' the system code page can represent its characters.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "kernel32" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' One record that groups identity text (number, venue, race, two times), a total, 41 numbered
    ''' pairs of a String and a Long, further totals and conditions, and spare fields. VBFixedString
    ''' only shapes a String when the record is written with the Visual Basic file functions; in
    ''' memory a field keeps whatever length it was given. A value shorter than its width comes back
    ''' from FileGet padded to the full width, so compare after trimming. String members start as
    ''' Nothing and numeric members as 0 in a new instance.
    ''' </summary>
    Structure Bangmi2Class
        <VBFixedString(10)> Public sNo As String
        <VBFixedString(20)> Public sSeiseki As String

        <VBFixedString(10)> Public sBaj As String

        ''' <summary>
        ''' Three characters hold a race number up to 999, or any text of that length; anything
        ''' longer is cut when the record is written.
        ''' </summary>
        <VBFixedString(3)> Public sRace As String

        ''' <summary>
        ''' Five characters fit a time written as HH:mm (2 + 1 + 2 = 5); a format with seconds would
        ''' be cut on write.
        ''' </summary>
        <VBFixedString(5)> Public sTime As String
        <VBFixedString(5)> Public sTime2 As String
        <VBFixedString(10)> Public sKen As String

        ''' <summary>
        ''' Declared Long, so it starts at 0 and holds whole numbers only. Assigning text to it
        ''' needs a conversion, and converting an empty or non-numeric string to Long throws
        ''' InvalidCastException.
        ''' </summary>
        <VBFixedString(5)> Public sBetTotal As Long


        ''' <summary>
        ''' Twenty characters of text, the widest scalar field in this record alongside sSeiseki.
        ''' </summary>
        <VBFixedString(20)> Public sSeiritu As String
        <VBFixedString(10)> Public sHito As Long
        <VBFixedString(12)> Public sHrimodo As Long

        ''' <summary>
        ''' sKime1 to sKime41 pair by number with sMais1 to sMais41, one String and one Long per
        ''' pair. Because they are separate named fields rather than arrays, code that visits every
        ''' pair has to name each field, and adding a 42nd pair means two new fields and a wider
        ''' record, which no longer lines up with records written before the change.
        ''' </summary>
        <VBFixedString(5)> Public sKime1 As String
        <VBFixedString(5)> Public sMais1 As Long
        <VBFixedString(5)> Public sKime2 As String
        <VBFixedString(5)> Public sMais2 As Long

        <VBFixedString(5)> Public sKime3 As String

        <VBFixedString(5)> Public sMais3 As Long
        <VBFixedString(5)> Public sKime4 As String

        <VBFixedString(5)> Public sMais4 As Long
        <VBFixedString(5)> Public sKime5 As String
        <VBFixedString(5)> Public sMais5 As Long
        <VBFixedString(5)> Public sKime6 As String
        <VBFixedString(5)> Public sMais6 As Long
        <VBFixedString(5)> Public sKime7 As String
        <VBFixedString(5)> Public sMais7 As Long
        <VBFixedString(5)> Public sKime8 As String
        <VBFixedString(5)> Public sMais8 As Long
        <VBFixedString(5)> Public sKime9 As String
        <VBFixedString(5)> Public sMais9 As Long
        <VBFixedString(5)> Public sKime10 As String
        <VBFixedString(5)> Public sMais10 As Long
        <VBFixedString(5)> Public sKime11 As String
        <VBFixedString(5)> Public sMais11 As Long
        <VBFixedString(5)> Public sKime12 As String
        <VBFixedString(5)> Public sMais12 As Long
        <VBFixedString(5)> Public sKime13 As String
        <VBFixedString(5)> Public sMais13 As Long
        <VBFixedString(5)> Public sKime14 As String
        <VBFixedString(5)> Public sMais14 As Long
        <VBFixedString(5)> Public sKime15 As String
        <VBFixedString(5)> Public sMais15 As Long
        <VBFixedString(5)> Public sKime16 As String
        <VBFixedString(5)> Public sMais16 As Long
        <VBFixedString(5)> Public sKime17 As String
        <VBFixedString(5)> Public sMais17 As Long
        <VBFixedString(5)> Public sKime18 As String
        <VBFixedString(5)> Public sMais18 As Long
        <VBFixedString(5)> Public sKime19 As String
        <VBFixedString(5)> Public sMais19 As Long
        <VBFixedString(5)> Public sKime20 As String
        <VBFixedString(5)> Public sMais20 As Long
        <VBFixedString(5)> Public sKime21 As String
        <VBFixedString(5)> Public sMais21 As Long
        <VBFixedString(5)> Public sKime22 As String
        <VBFixedString(5)> Public sMais22 As Long
        <VBFixedString(5)> Public sKime23 As String
        <VBFixedString(5)> Public sMais23 As Long
        <VBFixedString(5)> Public sKime24 As String
        <VBFixedString(5)> Public sMais24 As Long
        <VBFixedString(5)> Public sKime25 As String
        <VBFixedString(5)> Public sMais25 As Long
        <VBFixedString(5)> Public sKime26 As String
        <VBFixedString(5)> Public sMais26 As Long
        <VBFixedString(5)> Public sKime27 As String
        <VBFixedString(5)> Public sMais27 As Long
        <VBFixedString(5)> Public sKime28 As String
        <VBFixedString(5)> Public sMais28 As Long
        <VBFixedString(5)> Public sKime29 As String
        <VBFixedString(5)> Public sMais29 As Long
        <VBFixedString(5)> Public sKime30 As String
        <VBFixedString(5)> Public sMais30 As Long
        <VBFixedString(5)> Public sKime31 As String
        <VBFixedString(5)> Public sMais31 As Long
        <VBFixedString(5)> Public sKime32 As String
        <VBFixedString(5)> Public sMais32 As Long
        <VBFixedString(5)> Public sKime33 As String
        <VBFixedString(5)> Public sMais33 As Long
        <VBFixedString(5)> Public sKime34 As String
        <VBFixedString(5)> Public sMais34 As Long
        <VBFixedString(5)> Public sKime35 As String
        <VBFixedString(5)> Public sMais35 As Long
        <VBFixedString(5)> Public sKime36 As String
        <VBFixedString(5)> Public sMais36 As Long
        <VBFixedString(5)> Public sKime37 As String
        <VBFixedString(5)> Public sMais37 As Long
        <VBFixedString(5)> Public sKime38 As String
        <VBFixedString(5)> Public sMais38 As Long

        <VBFixedString(5)> Public sKime39 As String
        <VBFixedString(5)> Public sMais39 As Long

        <VBFixedString(5)> Public sKime40 As String
        <VBFixedString(5)> Public sMais40 As Long
        <VBFixedString(5)> Public sKime41 As String
        <VBFixedString(5)> Public sMais41 As Long

        ''' <summary>
        ''' sRieki and sSFriwake are Long like the pair counters, so the same conversion rule
        ''' applies; sHaiHosiki next to them is text up to 8 characters.
        ''' </summary>
        <VBFixedString(5)> Public sRieki As Long
        <VBFixedString(5)> Public sSFriwake As Long
        <VBFixedString(8)> Public sHaiHosiki As String

        ''' <summary>
        ''' Ten characters fit a date in the form yyyy/MM/dd (4 + 1 + 2 + 1 + 2 = 10); a longer date
        ''' format is cut on write.
        ''' </summary>
        <VBFixedString(10)> Public sDate As String

        <VBFixedString(10)> Public Gr As String
        <VBFixedString(6)> Public Tnnji As String
        ''' <summary>
        ''' Nami and Kaze take only 2 characters each, so a value of three or more characters loses
        ''' its tail when written.
        ''' </summary>
        <VBFixedString(2)> Public Nami As String
        <VBFixedString(2)> Public Kaze As String

        <VBFixedString(5)> Public Sisekitime As String
        ''' <summary>
        ''' SeiCount is a Long, not text, even though the fields around it are strings.
        ''' </summary>
        <VBFixedString(2)> Public SeiCount As Long
        <VBFixedString(8)> Public sOzu As String
        <VBFixedString(8)> Public Rogintime As String
        <VBFixedString(8)> Public Pejitime As String
        <VBFixedString(8)> Public Routtime As String
        <VBFixedString(8)> Public Haibn As String
        <VBFixedString(5)> Public THtime As String
        ''' <summary>
        ''' KaiSyuR is a 32-bit Integer, unlike the 64-bit Long fields elsewhere in this record;
        ''' assigning a Long above 2,147,483,647 to it raises OverflowException.
        ''' </summary>
        <VBFixedString(3)> Public KaiSyuR As Integer
        <VBFixedString(2)> Public Log As String

        ''' <summary>
        ''' Yobi1 to Yobi5 are 5 characters wide and Yobi6 to Yobi10 are 8, so the ten spares add 5
        ''' × 5 + 5 × 8 = 65 characters to each written record. Putting one of them to use keeps the
        ''' layout, but resizing or reordering any of them shifts every field after it.
        ''' </summary>
        <VBFixedString(5)> Public Yobi1 As String

        <VBFixedString(5)> Public Yobi2 As String
        <VBFixedString(5)> Public Yobi3 As String
        <VBFixedString(5)> Public Yobi4 As String
        <VBFixedString(5)> Public Yobi5 As String
        <VBFixedString(8)> Public Yobi6 As String
        <VBFixedString(8)> Public Yobi7 As String
        <VBFixedString(8)> Public Yobi8 As String
        <VBFixedString(8)> Public Yobi9 As String
        <VBFixedString(8)> Public Yobi10 As String

        ''' <summary>
        ''' VBFixedArray(20) sets an upper bound of 20, so the array has 21 elements, indices 0 to
        ''' 20, each written 10 characters wide: 210 characters in all. The attribute does not
        ''' create the array; in a new Bangmi2Class sYobi is Nothing and must be allocated, for
        ''' example with ReDim sYobi(20), before an element is set, or the assignment throws
        ''' NullReferenceException.
        ''' </summary>
        <VBFixedArray(20)> <VBFixedString(10)> Public sYobi() As String
    End Structure
    ''' <summary>
    ''' Holds two text arrays of fixed shape and six open-ended ones. Only cMaisOdds and cMaisOdds2
    ''' carry attributes; the other six arrays have neither a bound nor a width, so their length is
    ''' whatever the code that allocates them chooses. Every array is Nothing in a new instance.
    ''' Because arrays are reference types, copying this structure copies only the references, so
    ''' two copies share and change the same arrays.
    ''' </summary>
    Structure BanOdssClass
        ''' <summary>
        ''' Bound 50 gives 51 elements, indices 0 to 50, each written 15 characters wide, 765
        ''' characters per array; cMaisOdds2 has the same shape so one index can walk both.
        ''' </summary>
        <VBFixedArray(50)> <VBFixedString(15)> Public cMaisOdds() As String
        <VBFixedArray(50)> <VBFixedString(15)> Public cMaisOdds2() As String
        Public Online() As String
        Public Online2() As String
        Public SKaime() As String
        Public PlayerName() As String
        Public PlayerNo() As String
        Public HitWeight() As String
    End Structure
    ''' <summary>
    ''' Fourteen text fields: sTitol is 30 characters and the other thirteen are 10, so a written
    ''' record is 13 × 10 + 30 = 160 characters. Every field is Nothing until assigned.
    ''' </summary>
    Structure BangmiClass
        <VBFixedString(10)> Public sNo As String

        <VBFixedString(10)> Public sCode As String

        <VBFixedString(10)> Public sBaj As String
        <VBFixedString(30)> Public sTitol As String

        <VBFixedString(10)> Public sRace As String

        <VBFixedString(10)> Public sTime As String
        <VBFixedString(10)> Public sSyori As String
        <VBFixedString(10)> Public sDate As String

        ''' <summary>
        ''' The spare fields here start at sYobi2; there is no sYobi1 in this structure.
        ''' </summary>
        <VBFixedString(10)> Public sYobi2 As String
        <VBFixedString(10)> Public sYobi3 As String
        <VBFixedString(10)> Public sYobi4 As String
        <VBFixedString(10)> Public sYobi5 As String
        <VBFixedString(10)> Public sYobi6 As String
        <VBFixedString(10)> Public sYobi7 As String

    End Structure
    ''' <summary>
    ''' Holds one race in a single record: scalar text for venue, titles, race and time, then a long
    ''' run of parallel arrays, then weather text, a list of seven text lines and result arrays.
    ''' Every array is Nothing in a new instance and must be allocated to its declared bound before
    ''' use. Copying a BangmiClass2 shares its arrays with the copy rather than duplicating them, so
    ''' changing an element through one copy shows through the other.
    ''' </summary>
    Structure BangmiClass2
        ''' <summary>
        ''' sCode is an Integer here, while BangmiClass keeps its sCode as a 10-character String, so
        ''' moving a code between the two records needs a conversion, which throws on non-numeric
        ''' text.
        ''' </summary>
        <VBFixedString(10)> Public sCode As Integer

        <VBFixedString(10)> Public sBaj As String
        <VBFixedString(50)> Public sTitol As String
        <VBFixedString(20)> Public sReceTitol As String

        <VBFixedString(10)> Public sRace As String

        <VBFixedString(10)> Public sTime As String

        <VBFixedString(8)> Public sSinkotei As String

        <VBFixedString(10)> Public sDate As String

        ''' <summary>
        ''' The arrays from here down to sHayami all have bound 6, so each has 7 elements, indices 0
        ''' to 6, and one index can walk them together. They mix String, Single and Integer element
        ''' types: unfilled Single and Integer slots read as 0 and unfilled String slots as Nothing
        ''' once the arrays are allocated.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(2)> Public sSirusi() As String '順位
        ''' <summary>
        ''' Single carries about seven significant digits, so a value such as 12.34 is held only
        ''' approximately and may print with extra digits unless formatted.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(5)> Public sPwer() As Single 'ﾊﾟﾜｰ
        <VBFixedArray(6)> <VBFixedString(4)> Public sTban() As Integer '選手登番号
        <VBFixedArray(6)> <VBFixedString(8)> Public sName() As String '選手名
        <VBFixedArray(6)> <VBFixedString(2)> Public sAge() As Integer '選手年齢
        <VBFixedArray(6)> <VBFixedString(4)> Public sHome() As String '選手出身
        <VBFixedArray(6)> <VBFixedString(2)> Public sWait() As Integer '選手体重
        <VBFixedArray(6)> <VBFixedString(4)> Public sKyu() As String '級別
        <VBFixedArray(6)> <VBFixedString(4)> Public sZshoritu() As Single '全国勝率
        <VBFixedArray(6)> <VBFixedString(4)> Public sZfukuritu() As Single '全国２連対
        <VBFixedArray(6)> <VBFixedString(4)> Public sTshoritu() As Single '当地勝率
        <VBFixedArray(6)> <VBFixedString(4)> Public sTfukuritu() As Single '当地2連対
        <VBFixedArray(6)> <VBFixedString(2)> Public sMtNo() As Integer 'モーター№
        <VBFixedArray(6)> <VBFixedString(4)> Public sMtFkuritu() As Single 'モーター率
        <VBFixedArray(6)> <VBFixedString(2)> Public sBtNo() As Integer 'ボート№
        <VBFixedArray(6)> <VBFixedString(4)> Public sBtFkuritu() As Single 'ボート率

        ''' <summary>
        ''' Six arrays of 2-character text with the same 7 slots; a value longer than 2 characters
        ''' is cut when the record is written.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(2)> Public sNowNo1() As String '前1走
        <VBFixedArray(6)> <VBFixedString(2)> Public sNowNo2() As String '前2走
        <VBFixedArray(6)> <VBFixedString(2)> Public sNowNo3() As String '前3走
        <VBFixedArray(6)> <VBFixedString(2)> Public sNowNo4() As String '前4走
        <VBFixedArray(6)> <VBFixedString(2)> Public sNowNo5() As String '前5走
        <VBFixedArray(6)> <VBFixedString(2)> Public sNowNo6() As String '前6走

        <VBFixedArray(6)> <VBFixedString(3)> Public sTkuten() As Integer '得点

        <VBFixedArray(6)> <VBFixedString(4)> Public sHekin() As Single '平均距離
        <VBFixedArray(6)> <VBFixedString(2)> Public sHayami() As Integer '早見

        <VBFixedArray(6)> <VBFixedString(4)> Public Pwers() As Single

        ''' <summary>
        ''' Yobi10 has bound 7 and so 8 elements, one more than Yobi1 to Yobi9 with their bound 6; a
        ''' loop from 0 To 6 over all the spares leaves Yobi10(7) untouched.
        ''' </summary>
        <VBFixedArray(7)> <VBFixedString(10)> Public Yobi10() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi1() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi2() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi3() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi4() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi5() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi6() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi7() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi8() As String
        <VBFixedArray(6)> <VBFixedString(10)> Public Yobi9() As String

        ''' <summary>
        ''' sTenki, sKase and sNami are 4 characters wide and sKimarite 6, as single values rather
        ''' than arrays.
        ''' </summary>
        <VBFixedString(4)> Public sTenki As String '天気
        <VBFixedString(4)> Public sKase As String
        <VBFixedString(4)> Public sNami As String
        <VBFixedString(6)> Public sKimarite As String '決まり手

        <VBFixedString(6)> Public sSinNew As String ' 新コース進入
        ''' <summary>
        ''' Seven text lines, indices 0 to 6, of up to 80 characters each: 560 characters when
        ''' written, the widest text in this record.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(80)> Public sIchiRan() As String

        ''' <summary>
        ''' These result arrays have bound 4, five slots each at indices 0 to 4. sTan, sFku1, sFku2
        ''' and sSanfku are 6 characters wide and the other six are 8, so a longer entry is cut on
        ''' write.
        ''' </summary>
        <VBFixedArray(4)> <VBFixedString(6)> Public sTan() As String '単勝
        <VBFixedArray(4)> <VBFixedString(6)> Public sFku1() As String '複勝
        <VBFixedArray(4)> <VBFixedString(6)> Public sFku2() As String '複勝
        <VBFixedArray(4)> <VBFixedString(8)> Public sNiTan() As String '２連単
        <VBFixedArray(4)> <VBFixedString(8)> Public sNifku() As String '２連複
        <VBFixedArray(4)> <VBFixedString(8)> Public sKakuren1() As String '拡連複
        <VBFixedArray(4)> <VBFixedString(8)> Public sKakuren2() As String '拡連複
        <VBFixedArray(4)> <VBFixedString(8)> Public sKakuren3() As String '拡連複
        <VBFixedArray(4)> <VBFixedString(8)> Public sSanTan() As String '３連単
        <VBFixedArray(4)> <VBFixedString(6)> Public sSanfku() As String '３連複
        ''' <summary>
        ''' sFrain alone has bound 5, six slots at indices 0 to 5, each only 2 characters wide.
        ''' </summary>
        <VBFixedArray(5)> <VBFixedString(2)> Public sFrain() As String

    End Structure


    ''' <summary>
    ''' Waits about mSec milliseconds in 100 ms slices, servicing the calling thread's message queue
    ''' after each slice so the window keeps repainting and responding. The wait rounds up to the
    ''' next multiple of 100: mSec = 250 gives loop values 0, 100 and 200, three sleeps and about
    ''' 300 ms. An mSec of 0 or less skips the loop and returns at once. Because DoEvents dispatches
    ''' pending events during the wait, clicks, timers and closing the form can run other handlers,
    ''' including the caller's own, before this returns.
    ''' </summary>
    Public Sub SleepDoEvents(ByVal mSec As Long)
        Dim i As Long

        ' i only counts; the step of 100 must match the 100 ms sleep below, since changing one
        ' without the other changes how long the wait lasts.
        For i = 0 To mSec - 1 Step 100
            System.Threading.Thread.Sleep(100)
            ' DoEvents processes messages for the calling thread only, so the repainting and
            ' responsiveness apply when this runs on the thread that owns the forms.
            Application.DoEvents()
        Next
    End Sub
    ''' <summary>
    ''' Seven text fields: sNo and sDate are 10 wide and the five fields between them 14 wide, 10 +
    ''' 5 × 14 + 10 = 90 characters per written record. All amounts are Strings, so arithmetic on
    ''' them needs a conversion first, and text sorts differently from numbers: "10" orders before
    ''' "9".
    ''' </summary>
    Structure SyusiClass
        <VBFixedString(10)> Public sNo As String
        <VBFixedString(14)> Public sTHKing As String
        <VBFixedString(14)> Public sHarai As String
        <VBFixedString(14)> Public sRieki As String
        <VBFixedString(14)> Public sSonkin As String
        <VBFixedString(14)> Public sRuikei As String
        <VBFixedString(10)> Public sDate As String

    End Structure
    ''' <summary>
    ''' Pairs seven String arrays with seven Single arrays, then holds many fixed text fields
    ''' grouped by result type, plus conditions and five 2-character spares. Each sKaimeN shares its
    ''' bound with sOddsN, so one index walks both: bound 6 gives 7 slots, 15 gives 16, 30 gives 31,
    ''' 20 gives 21 and 120 gives 121. All fourteen arrays start as Nothing and must each be
    ''' allocated to their bound before use.
    ''' </summary>
    Structure OzuiClass

        <VBFixedString(10)> Public sBaj As String '場名
        <VBFixedString(3)> Public sRace As String 'レース№
        <VBFixedString(5)> Public sTime As String ''時刻
        <VBFixedString(10)> Public sGr As String '()発売グループ

        <VBFixedArray(6)> <VBFixedString(5)> Public sKaime1() As String '賭け目1
        ''' <summary>
        ''' Single holds about seven significant digits, so a value such as 123.4 is stored
        ''' approximately; format it before showing or comparing as text.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(5)> Public sOdds1() As Single 'オッズ1
        <VBFixedArray(6)> <VBFixedString(5)> Public sKaime2() As String '賭け目２
        <VBFixedArray(6)> <VBFixedString(5)> Public sOdds2() As Single 'オッズ2
        <VBFixedArray(15)> <VBFixedString(5)> Public sKaime3() As String '賭け目３
        <VBFixedArray(15)> <VBFixedString(5)> Public sOdds3() As Single 'オッズ3
        <VBFixedArray(15)> <VBFixedString(5)> Public sKaime4() As String '賭け目4
        <VBFixedArray(15)> <VBFixedString(5)> Public sOdds4() As Single 'オッズ4
        <VBFixedArray(30)> <VBFixedString(5)> Public sKaime5() As String '賭け目5
        <VBFixedArray(30)> <VBFixedString(5)> Public sOdds5() As Single 'オッズ5
        <VBFixedArray(20)> <VBFixedString(5)> Public sKaime6() As String '賭け目6
        <VBFixedArray(20)> <VBFixedString(5)> Public sOdds6() As Single 'オッズ6
        ''' <summary>
        ''' The largest pair, 121 slots each at indices 0 to 120; a loop from 1 To 120 leaves index
        ''' 0 unused, while 0 To 120 covers every slot.
        ''' </summary>
        <VBFixedArray(120)> <VBFixedString(5)> Public sKaime7() As String '賭け目7
        <VBFixedArray(120)> <VBFixedString(5)> Public sOdds7() As Single 'オッズ7

        ''' <summary>
        ''' The first letter of the ｓTan… and ｓFuk… names below, like ｓRieki in HaibunClass, is a
        ''' full-width character, not the ASCII s used by the other fields.
        ''' </summary>
        <VBFixedString(5)> Public ｓTanSBan1 As String
        <VBFixedString(5)> Public ｓTanSBan2 As String
        <VBFixedString(5)> Public ｓTanSBan3 As String
        <VBFixedString(6)> Public ｓTTanSHari1 As String
        <VBFixedString(6)> Public ｓTTanSHari2 As String
        <VBFixedString(6)> Public ｓTTanSHari3 As String
        <VBFixedString(6)> Public ｓTTanNinki1 As String
        <VBFixedString(6)> Public ｓTTanNinki2 As String
        <VBFixedString(6)> Public ｓTTanNinki3 As String

        ''' <summary>
        ''' The ｓFuk block has four numbered entries in each of its three field kinds, where most
        ''' blocks here have three and the sKRen block has six.
        ''' </summary>
        <VBFixedString(5)> Public ｓFukSBan1 As String
        <VBFixedString(5)> Public ｓFukSBan2 As String
        <VBFixedString(5)> Public ｓFukSBan3 As String
        <VBFixedString(5)> Public ｓFukSBan4 As String
        <VBFixedString(6)> Public ｓFukSHari1 As String
        <VBFixedString(6)> Public ｓFukSHari2 As String
        <VBFixedString(6)> Public ｓFukSHari3 As String
        <VBFixedString(6)> Public ｓFukSHari4 As String
        <VBFixedString(6)> Public ｓFukNinki1 As String
        <VBFixedString(6)> Public ｓFukNinki2 As String
        <VBFixedString(6)> Public ｓFukNinki3 As String
        <VBFixedString(6)> Public ｓFukNinki4 As String

        <VBFixedString(5)> Public sNtanSBan1 As String
        <VBFixedString(5)> Public sNtanSBan2 As String
        <VBFixedString(5)> Public sNtanSBan3 As String
        <VBFixedString(10)> Public sNtanSHari1 As String
        <VBFixedString(10)> Public sNtanSHari2 As String
        <VBFixedString(10)> Public sNtanSHari3 As String
        <VBFixedString(6)> Public sNtanNinki1 As String
        <VBFixedString(6)> Public sNtanNinki2 As String
        <VBFixedString(6)> Public sNtanNinki3 As String
        ''' <summary>
        ''' These number fields are named sNfukuSBanAs1 to sNfukuSBanAs3, with an extra As that the
        ''' matching fields of the other blocks do not have; searches by the common pattern will
        ''' miss them.
        ''' </summary>
        <VBFixedString(5)> Public sNfukuSBanAs1 As String
        <VBFixedString(5)> Public sNfukuSBanAs2 As String
        <VBFixedString(5)> Public sNfukuSBanAs3 As String

        <VBFixedString(10)> Public sNfukuSHari1 As String
        <VBFixedString(10)> Public sNfukuSHari2 As String
        <VBFixedString(10)> Public sNfukuSHari3 As String
        <VBFixedString(6)> Public sNfukuNinki1 As String
        <VBFixedString(6)> Public sNfukuNinki2 As String
        <VBFixedString(6)> Public sNfukuNinki3 As String

        <VBFixedString(5)> Public sKRenSBan1 As String
        <VBFixedString(5)> Public sKRenSBan2 As String
        <VBFixedString(5)> Public sKRenSBan3 As String
        <VBFixedString(5)> Public sKRenSBan4 As String
        <VBFixedString(5)> Public sKRenSBan5 As String
        <VBFixedString(5)> Public sKRenSBan6 As String

        <VBFixedString(8)> Public sKRenSHari1 As String
        <VBFixedString(8)> Public sKRenSHari2 As String
        <VBFixedString(8)> Public sKRenSHari3 As String
        <VBFixedString(8)> Public sKRenSHari4 As String
        <VBFixedString(8)> Public sKRenSHari5 As String
        <VBFixedString(8)> Public sKRenSHari6 As String
        <VBFixedString(6)> Public sKRenNinki1 As String
        <VBFixedString(6)> Public sKRenNinki2 As String
        <VBFixedString(6)> Public sKRenNinki3 As String
        <VBFixedString(6)> Public sKRenNinki4 As String
        <VBFixedString(6)> Public sKRenNinki5 As String
        <VBFixedString(6)> Public sKRenNinki6 As String

        <VBFixedString(5)> Public sStanSBan1 As String
        <VBFixedString(5)> Public sStanSBan2 As String
        <VBFixedString(5)> Public sStanSBan3 As String
        ''' <summary>
        ''' The sStanSHari fields are 12 characters wide, the widest of the SHari fields; the others
        ''' are 6, 8 or 10.
        ''' </summary>
        <VBFixedString(12)> Public sStanSHari1 As String
        <VBFixedString(12)> Public sStanSHari2 As String
        <VBFixedString(12)> Public sStanSHari3 As String
        <VBFixedString(6)> Public sStanNinki1 As String
        <VBFixedString(6)> Public sStanNinki2 As String
        <VBFixedString(6)> Public sStanNinki3 As String

        <VBFixedString(5)> Public sSfukuSBan1 As String

        <VBFixedString(5)> Public sSfukuSBan2 As String

        <VBFixedString(5)> Public sSfukuSBan3 As String

        <VBFixedString(10)> Public sSfukuSHari1 As String
        <VBFixedString(10)> Public sSfukuSHari2 As String
        <VBFixedString(10)> Public sSfukuSHari3 As String
        <VBFixedString(6)> Public sSfukuNinki1 As String
        <VBFixedString(6)> Public sSfukuNinki2 As String
        <VBFixedString(6)> Public sSfukuNinki3 As String

        ''' <summary>
        ''' sTenji is 12 characters; sNami, sKaze and sBhi are 6 each, 30 characters together.
        ''' </summary>
        <VBFixedString(12)> Public sTenji As String
        <VBFixedString(6)> Public sNami As String
        <VBFixedString(6)> Public sKaze As String
        <VBFixedString(6)> Public sBhi As String

        ''' <summary>
        ''' Five 2-character spares, 10 characters in all when written.
        ''' </summary>
        <VBFixedString(2)> Public sHenkan1 As String
        <VBFixedString(2)> Public sHenkan2 As String
        <VBFixedString(2)> Public sHenkan3 As String
        <VBFixedString(2)> Public sHenkan4 As String
        <VBFixedString(2)> Public sHenkan5 As String

    End Structure

    ''' <summary>
    ''' One record of a race header, 40 numbered four-field groups, six summary fields and ten
    ''' spares, all text. The header is 10 + 3 + 5 + 10 = 28 characters, the groups 40 × 21 = 840,
    ''' the summary 48 and the spares 65, so a written record is 28 + 840 + 48 + 65 = 981
    ''' characters.
    ''' </summary>
    Structure HaibunClass
        <VBFixedString(10)> Public sBaj As String '場名
        <VBFixedString(3)> Public sRace As String 'レース№
        <VBFixedString(5)> Public sTime As String ''時刻
        <VBFixedString(10)> Public sGr As String '()発売グループ

        ''' <summary>
        ''' Each group is sKaimeN, sOzuN and sMaisuN at 5 characters each and sFnkenN at 6, 21
        ''' characters a group. Every value, including numbers, is text, so sums and comparisons
        ''' need a conversion first; a figure longer than its width is cut on write, which for a
        ''' number silently drops its last digits.
        ''' </summary>
        <VBFixedString(5)> Public sKaime1 As String
        <VBFixedString(5)> Public sOzu1 As String
        <VBFixedString(5)> Public sMaisu1 As String
        <VBFixedString(6)> Public sFnken1 As String

        <VBFixedString(5)> Public sKaime2 As String
        <VBFixedString(5)> Public sOzu2 As String
        <VBFixedString(5)> Public sMaisu2 As String
        <VBFixedString(6)> Public sFnken2 As String

        <VBFixedString(5)> Public sKaime3 As String
        <VBFixedString(5)> Public sOzu3 As String
        <VBFixedString(5)> Public sMaisu3 As String
        <VBFixedString(6)> Public sFnken3 As String

        <VBFixedString(5)> Public sKaime4 As String
        <VBFixedString(5)> Public sOzu4 As String
        <VBFixedString(5)> Public sMaisu4 As String
        <VBFixedString(6)> Public sFnken4 As String

        <VBFixedString(5)> Public sKaime5 As String
        <VBFixedString(5)> Public sOzu5 As String
        <VBFixedString(5)> Public sMaisu5 As String
        <VBFixedString(6)> Public sFnken5 As String

        <VBFixedString(5)> Public sKaime6 As String
        <VBFixedString(5)> Public sOzu6 As String
        <VBFixedString(5)> Public sMaisu6 As String
        <VBFixedString(6)> Public sFnken6 As String

        <VBFixedString(5)> Public sKaime7 As String
        <VBFixedString(5)> Public sOzu7 As String
        <VBFixedString(5)> Public sMaisu7 As String
        <VBFixedString(6)> Public sFnken7 As String

        <VBFixedString(5)> Public sKaime8 As String
        <VBFixedString(5)> Public sOzu8 As String
        <VBFixedString(5)> Public sMaisu8 As String
        <VBFixedString(6)> Public sFnken8 As String

        <VBFixedString(5)> Public sKaime9 As String
        <VBFixedString(5)> Public sOzu9 As String
        <VBFixedString(5)> Public sMaisu9 As String
        <VBFixedString(6)> Public sFnken9 As String

        <VBFixedString(5)> Public sKaime10 As String
        <VBFixedString(5)> Public sOzu10 As String
        <VBFixedString(5)> Public sMaisu10 As String
        <VBFixedString(6)> Public sFnken10 As String

        <VBFixedString(5)> Public sKaime11 As String
        <VBFixedString(5)> Public sOzu11 As String
        <VBFixedString(5)> Public sMaisu11 As String
        <VBFixedString(6)> Public sFnken11 As String

        <VBFixedString(5)> Public sKaime12 As String
        <VBFixedString(5)> Public sOzu12 As String
        <VBFixedString(5)> Public sMaisu12 As String
        <VBFixedString(6)> Public sFnken12 As String

        <VBFixedString(5)> Public sKaime13 As String
        <VBFixedString(5)> Public sOzu13 As String
        <VBFixedString(5)> Public sMaisu13 As String
        <VBFixedString(6)> Public sFnken13 As String

        <VBFixedString(5)> Public sKaime14 As String
        <VBFixedString(5)> Public sOzu14 As String
        <VBFixedString(5)> Public sMaisu14 As String
        <VBFixedString(6)> Public sFnken14 As String

        <VBFixedString(5)> Public sKaime15 As String
        <VBFixedString(5)> Public sOzu15 As String
        <VBFixedString(5)> Public sMaisu15 As String
        <VBFixedString(6)> Public sFnken15 As String

        <VBFixedString(5)> Public sKaime16 As String
        <VBFixedString(5)> Public sOzu16 As String
        <VBFixedString(5)> Public sMaisu16 As String
        <VBFixedString(6)> Public sFnken16 As String

        <VBFixedString(5)> Public sKaime17 As String
        <VBFixedString(5)> Public sOzu17 As String
        <VBFixedString(5)> Public sMaisu17 As String
        <VBFixedString(6)> Public sFnken17 As String

        <VBFixedString(5)> Public sKaime18 As String
        <VBFixedString(5)> Public sOzu18 As String
        <VBFixedString(5)> Public sMaisu18 As String
        <VBFixedString(6)> Public sFnken18 As String

        <VBFixedString(5)> Public sKaime19 As String
        <VBFixedString(5)> Public sOzu19 As String
        <VBFixedString(5)> Public sMaisu19 As String
        <VBFixedString(6)> Public sFnken19 As String

        <VBFixedString(5)> Public sKaime20 As String
        <VBFixedString(5)> Public sOzu20 As String
        <VBFixedString(5)> Public sMaisu20 As String
        <VBFixedString(6)> Public sFnken20 As String

        <VBFixedString(5)> Public sKaime21 As String
        <VBFixedString(5)> Public sOzu21 As String
        <VBFixedString(5)> Public sMaisu21 As String
        <VBFixedString(6)> Public sFnken21 As String

        <VBFixedString(5)> Public sKaime22 As String
        <VBFixedString(5)> Public sOzu22 As String
        <VBFixedString(5)> Public sMaisu22 As String
        <VBFixedString(6)> Public sFnken22 As String

        <VBFixedString(5)> Public sKaime23 As String
        <VBFixedString(5)> Public sOzu23 As String
        <VBFixedString(5)> Public sMaisu23 As String
        <VBFixedString(6)> Public sFnken23 As String

        <VBFixedString(5)> Public sKaime24 As String
        <VBFixedString(5)> Public sOzu24 As String
        <VBFixedString(5)> Public sMaisu24 As String
        <VBFixedString(6)> Public sFnken24 As String

        <VBFixedString(5)> Public sKaime25 As String
        <VBFixedString(5)> Public sOzu25 As String
        <VBFixedString(5)> Public sMaisu25 As String
        <VBFixedString(6)> Public sFnken25 As String

        <VBFixedString(5)> Public sKaime26 As String
        <VBFixedString(5)> Public sOzu26 As String
        <VBFixedString(5)> Public sMaisu26 As String
        <VBFixedString(6)> Public sFnken26 As String

        <VBFixedString(5)> Public sKaime27 As String
        <VBFixedString(5)> Public sOzu27 As String
        <VBFixedString(5)> Public sMaisu27 As String
        <VBFixedString(6)> Public sFnken27 As String

        <VBFixedString(5)> Public sKaime28 As String
        <VBFixedString(5)> Public sOzu28 As String
        <VBFixedString(5)> Public sMaisu28 As String
        <VBFixedString(6)> Public sFnken28 As String

        <VBFixedString(5)> Public sKaime29 As String
        <VBFixedString(5)> Public sOzu29 As String
        <VBFixedString(5)> Public sMaisu29 As String
        <VBFixedString(6)> Public sFnken29 As String

        <VBFixedString(5)> Public sKaime30 As String
        <VBFixedString(5)> Public sOzu30 As String
        <VBFixedString(5)> Public sMaisu30 As String
        <VBFixedString(6)> Public sFnken30 As String

        <VBFixedString(5)> Public sKaime31 As String
        <VBFixedString(5)> Public sOzu31 As String
        <VBFixedString(5)> Public sMaisu31 As String
        <VBFixedString(6)> Public sFnken31 As String

        <VBFixedString(5)> Public sKaime32 As String
        <VBFixedString(5)> Public sOzu32 As String
        <VBFixedString(5)> Public sMaisu32 As String
        <VBFixedString(6)> Public sFnken32 As String

        <VBFixedString(5)> Public sKaime33 As String
        <VBFixedString(5)> Public sOzu33 As String
        <VBFixedString(5)> Public sMaisu33 As String
        <VBFixedString(6)> Public sFnken33 As String

        <VBFixedString(5)> Public sKaime34 As String
        <VBFixedString(5)> Public sOzu34 As String
        <VBFixedString(5)> Public sMaisu34 As String
        <VBFixedString(6)> Public sFnken34 As String

        <VBFixedString(5)> Public sKaime35 As String
        <VBFixedString(5)> Public sOzu35 As String
        <VBFixedString(5)> Public sMaisu35 As String
        <VBFixedString(6)> Public sFnken35 As String

        <VBFixedString(5)> Public sKaime36 As String
        <VBFixedString(5)> Public sOzu36 As String
        <VBFixedString(5)> Public sMaisu36 As String
        <VBFixedString(6)> Public sFnken36 As String

        <VBFixedString(5)> Public sKaime37 As String
        <VBFixedString(5)> Public sOzu37 As String
        <VBFixedString(5)> Public sMaisu37 As String
        <VBFixedString(6)> Public sFnken37 As String

        <VBFixedString(5)> Public sKaime38 As String
        <VBFixedString(5)> Public sOzu38 As String
        <VBFixedString(5)> Public sMaisu38 As String
        <VBFixedString(6)> Public sFnken38 As String

        <VBFixedString(5)> Public sKaime39 As String
        <VBFixedString(5)> Public sOzu39 As String
        <VBFixedString(5)> Public sMaisu39 As String
        <VBFixedString(6)> Public sFnken39 As String

        <VBFixedString(5)> Public sKaime40 As String
        <VBFixedString(5)> Public sOzu40 As String
        <VBFixedString(5)> Public sMaisu40 As String
        <VBFixedString(6)> Public sFnken40 As String
        ''' <summary>
        ''' The summary fields are ｓRieki (first letter full-width) 10, sSisu 3, sOikin 10, sKisyu
        ''' 5, sTotal 10 and sFriwak 10, 48 characters together.
        ''' </summary>
        <VBFixedString(10)> Public ｓRieki As String
        <VBFixedString(3)> Public sSisu As String
        <VBFixedString(10)> Public sOikin As String
        <VBFixedString(5)> Public sKisyu As String
        <VBFixedString(10)> Public sTotal As String
        <VBFixedString(10)> Public sFriwak As String
        ''' <summary>
        ''' Spares again split 5 × 5 and 5 × 8 characters, 65 in all, matching the spare block in
        ''' Bangmi2Class.
        ''' </summary>
        <VBFixedString(5)> Public Yobi1 As String
        <VBFixedString(5)> Public Yobi2 As String
        <VBFixedString(5)> Public Yobi3 As String
        <VBFixedString(5)> Public Yobi4 As String
        <VBFixedString(5)> Public Yobi5 As String
        <VBFixedString(8)> Public Yobi6 As String
        <VBFixedString(8)> Public Yobi7 As String
        <VBFixedString(8)> Public Yobi8 As String
        <VBFixedString(8)> Public Yobi9 As String
        <VBFixedString(8)> Public Yobi10 As String
    End Structure


    ''' <summary>
    ''' One fixed-width record of profile text and statistics: scalar fields, arrays with bound 6 (7
    ''' slots each), period information and counts. Every member is a String, numbers included, so
    ''' any figure needs a conversion before arithmetic and a range check on the result. The
    ''' VBFixedString widths, not the position notes written beside some fields, decide where each
    ''' field lands in a written record.
    ''' </summary>
    Structure FanB
        ''' <summary>
        ''' Four characters, so a value such as "4321" fills it exactly; a five-character value
        ''' keeps only its first four when written.
        ''' </summary>
        <VBFixedString(4)> Public Number As String '登録番号

        ''' <summary>
        ''' Namekg is 16 characters and Namekn 15, so a longer name is cut on write.
        ''' </summary>
        <VBFixedString(16)> Public Namekg As String
        <VBFixedString(15)> Public Namekn As String 'フリハン
        '氏名 1-11
        'カナ 12-26
        <VBFixedString(4)> Public Hometown As String '出身地   27-30
        <VBFixedString(2)> Public sClass As String '級別   31-32
        <VBFixedString(1)> Public Nengj As String '年号  33
        <VBFixedString(6)> Public Birthdate As String '誕生日 34-39
        <VBFixedString(1)> Public Sex As String '性別  40
        <VBFixedString(2)> Public Age As String '年令  41-42
        <VBFixedString(3)> Public Sincho As String '身長  43-45
        <VBFixedString(2)> Public Weight As String '体重  46-47
        <VBFixedString(2)> Public Ketueki As String '血液型  48-49
        <VBFixedString(4)> Public Shoritu As String
        <VBFixedString(4)> Public FkuShouritu As String
        '最近4クールの1着率 5-8      2連対率   8-12
        <VBFixedString(3)> Public Place1 As String '1着回数
        <VBFixedString(3)> Public Place2 As String '2着回数  13-21
        <VBFixedString(3)> Public Entry As String '出場回数  22-24
        <VBFixedString(2)> Public YouShutu As String '優出回数  25-26
        <VBFixedString(2)> Public YouShou As String '優勝回数  27-28
        <VBFixedString(4)> Public AverageST As String '平均ST
        ''' <summary>
        ''' Course is 3 characters wide and CourseF, CourseT and CourseR 4 wide; each has 7 slots at
        ''' indices 0 to 6 and is Nothing until allocated.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(3)> Public Course() As String '枠    29-43
        <VBFixedArray(6)> <VBFixedString(4)> Public CourseF() As String
        <VBFixedArray(6)> <VBFixedString(4)> Public CourseT() As String
        <VBFixedArray(6)> <VBFixedString(4)> Public CourseR() As String
        <VBFixedString(2)> Public ZenkiQuT As String '前期戦出走回数
        <VBFixedString(2)> Public ZenkiQu2 As String '前期戦I出走回数
        <VBFixedString(2)> Public ZenkiQu3 As String '前期戦II出走回数
        <VBFixedString(5)> Public ZenNoRyoku As String '前期能力分平均タイム  104-132
        <VBFixedString(5)> Public KouNoRyoku As String '直前検査能力指数    133-137

        ''' <summary>
        ''' Nen is 4 characters and Ki 2, while KikanFrom and KikanTo are 11 each.
        ''' </summary>
        <VBFixedString(4)> Public Nen As String '年号
        <VBFixedString(2)> Public Ki As String '期
        <VBFixedString(11)> Public KikanFrom As String '期間
        <VBFixedString(11)> Public KikanTo As String '期間
        <VBFixedString(3)> Public Yoseki As String
        ''' <summary>
        ''' Course1 to Course6 are six arrays of 7 three-character slots, 21 characters each and 126
        ''' together when written.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(3)> Public Course1() As String
        <VBFixedArray(6)> <VBFixedString(3)> Public Course2() As String
        <VBFixedArray(6)> <VBFixedString(3)> Public Course3() As String
        <VBFixedArray(6)> <VBFixedString(3)> Public Course4() As String
        <VBFixedArray(6)> <VBFixedString(3)> Public Course5() As String
        <VBFixedArray(6)> <VBFixedString(3)> Public Course6() As String

        ''' <summary>
        ''' Eight arrays of 7 two-character slots, 14 characters each and 112 together; a value
        ''' above 99 does not fit in 2 characters and is cut.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseFr() As String
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseL0() As String
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseL1() As String
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseK0() As String
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseK1() As String
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseS0() As String
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseS1() As String
        <VBFixedArray(6)> <VBFixedString(2)> Public CourseS2() As String
        '前期測定行程 167-179
        <VBFixedString(2)> Public NoCourseL0 As String 'コースなしL
        <VBFixedString(2)> Public NoCourseL1 As String 'コースなしL
        <VBFixedString(2)> Public NoCourseK0 As String 'コースなしK
        <VBFixedString(2)> Public NoCourseK1 As String 'コースなしK
        ''' <summary>
        ''' Birthplace is 6 characters, while Hometown above is only 4.
        ''' </summary>
        <VBFixedString(6)> Public Birthplace As String
    End Structure

    ''' <summary>
    ''' Fifteen parallel text arrays, each with bound 6 (7 slots at indices 0 to 6). All are 6
    ''' characters wide except sNo6 at 20, so a written record is 14 × 7 × 6 + 7 × 20 = 588 + 140 =
    ''' 728 characters. Every array starts as Nothing and must be allocated before use, and copies
    ''' of the structure share the arrays.
    ''' </summary>
    Structure Lastinfo1
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo1() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo2() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo3() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo4() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo5() As String
        ''' <summary>
        ''' sNo6 is the only 20-character array here; text up to 20 characters survives a write,
        ''' while the other arrays keep 6.
        ''' </summary>
        <VBFixedArray(6)> <VBFixedString(20)> Public sNo6() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo7() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo8() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo9() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo10() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo11() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo12() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo13() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo14() As String
        <VBFixedArray(6)> <VBFixedString(6)> Public sNo15() As String

    End Structure

    ''' <summary>
    ''' Sixty numbered pairs of Checked and Text fields, 120 strings of 10 characters, 1200
    ''' characters per written record. With numbered fields instead of arrays, code that visits
    ''' every pair has to name each field.
    ''' </summary>
    Structure ChecKClass
        ''' <summary>
        ''' Checked fields are Strings. A Boolean stored here becomes "True" or "False", 4 or 5
        ''' characters and within the width of 10, and needs converting back, for example with
        ''' CBool, which throws on empty or other non-Boolean text.
        ''' </summary>
        <VBFixedString(10)> Public Checked1 As String
        ''' <summary>
        ''' Text fields keep only their first 10 characters once written; longer input is cut, and
        ''' widening a field changes the record width.
        ''' </summary>
        <VBFixedString(10)> Public Text1 As String
        <VBFixedString(10)> Public Checked2 As String
        <VBFixedString(10)> Public Text2 As String
        <VBFixedString(10)> Public Checked3 As String
        <VBFixedString(10)> Public Text3 As String
        <VBFixedString(10)> Public Checked4 As String
        <VBFixedString(10)> Public Text4 As String
        <VBFixedString(10)> Public Checked5 As String
        <VBFixedString(10)> Public Text5 As String
        <VBFixedString(10)> Public Checked6 As String
        <VBFixedString(10)> Public Text6 As String
        <VBFixedString(10)> Public Checked7 As String
        <VBFixedString(10)> Public Text7 As String
        <VBFixedString(10)> Public Checked8 As String
        <VBFixedString(10)> Public Text8 As String
        <VBFixedString(10)> Public Checked9 As String
        <VBFixedString(10)> Public Text9 As String
        <VBFixedString(10)> Public Checked10 As String
        <VBFixedString(10)> Public Text10 As String
        <VBFixedString(10)> Public Checked11 As String
        <VBFixedString(10)> Public Text11 As String
        <VBFixedString(10)> Public Checked12 As String
        <VBFixedString(10)> Public Text12 As String
        <VBFixedString(10)> Public Checked13 As String
        <VBFixedString(10)> Public Text13 As String
        <VBFixedString(10)> Public Checked14 As String
        <VBFixedString(10)> Public Text14 As String
        <VBFixedString(10)> Public Checked15 As String
        <VBFixedString(10)> Public Text15 As String
        <VBFixedString(10)> Public Checked16 As String
        <VBFixedString(10)> Public Text16 As String
        <VBFixedString(10)> Public Checked17 As String
        <VBFixedString(10)> Public Text17 As String
        <VBFixedString(10)> Public Checked18 As String
        <VBFixedString(10)> Public Text18 As String
        <VBFixedString(10)> Public Checked19 As String
        <VBFixedString(10)> Public Text19 As String
        <VBFixedString(10)> Public Checked20 As String
        <VBFixedString(10)> Public Text20 As String
        <VBFixedString(10)> Public Checked21 As String
        <VBFixedString(10)> Public Text21 As String
        <VBFixedString(10)> Public Checked22 As String
        <VBFixedString(10)> Public Text22 As String
        <VBFixedString(10)> Public Checked23 As String
        <VBFixedString(10)> Public Text23 As String
        <VBFixedString(10)> Public Checked24 As String
        <VBFixedString(10)> Public Text24 As String
        <VBFixedString(10)> Public Checked25 As String
        <VBFixedString(10)> Public Text25 As String
        <VBFixedString(10)> Public Checked26 As String
        <VBFixedString(10)> Public Text26 As String
        <VBFixedString(10)> Public Checked27 As String
        <VBFixedString(10)> Public Text27 As String
        <VBFixedString(10)> Public Checked28 As String
        <VBFixedString(10)> Public Text28 As String
        <VBFixedString(10)> Public Checked29 As String
        <VBFixedString(10)> Public Text29 As String
        <VBFixedString(10)> Public Checked30 As String
        <VBFixedString(10)> Public Text30 As String
        <VBFixedString(10)> Public Checked31 As String
        <VBFixedString(10)> Public Text31 As String
        <VBFixedString(10)> Public Checked32 As String
        <VBFixedString(10)> Public Text32 As String
        <VBFixedString(10)> Public Checked33 As String
        <VBFixedString(10)> Public Text33 As String
        <VBFixedString(10)> Public Checked34 As String
        <VBFixedString(10)> Public Text34 As String
        <VBFixedString(10)> Public Checked35 As String
        <VBFixedString(10)> Public Text35 As String
        <VBFixedString(10)> Public Checked36 As String
        <VBFixedString(10)> Public Text36 As String
        <VBFixedString(10)> Public Checked37 As String
        <VBFixedString(10)> Public Text37 As String
        <VBFixedString(10)> Public Checked38 As String
        <VBFixedString(10)> Public Text38 As String
        <VBFixedString(10)> Public Checked39 As String
        <VBFixedString(10)> Public Text39 As String
        <VBFixedString(10)> Public Checked40 As String
        <VBFixedString(10)> Public Text40 As String
        <VBFixedString(10)> Public Checked41 As String
        <VBFixedString(10)> Public Text41 As String
        <VBFixedString(10)> Public Checked42 As String
        <VBFixedString(10)> Public Text42 As String
        <VBFixedString(10)> Public Checked43 As String
        <VBFixedString(10)> Public Text43 As String
        <VBFixedString(10)> Public Checked44 As String
        <VBFixedString(10)> Public Text44 As String
        <VBFixedString(10)> Public Checked45 As String
        <VBFixedString(10)> Public Text45 As String
        <VBFixedString(10)> Public Checked46 As String
        <VBFixedString(10)> Public Text46 As String
        <VBFixedString(10)> Public Checked47 As String
        <VBFixedString(10)> Public Text47 As String
        <VBFixedString(10)> Public Checked48 As String
        <VBFixedString(10)> Public Text48 As String
        <VBFixedString(10)> Public Checked49 As String
        <VBFixedString(10)> Public Text49 As String
        <VBFixedString(10)> Public Checked50 As String
        <VBFixedString(10)> Public Text50 As String
        <VBFixedString(10)> Public Checked51 As String
        <VBFixedString(10)> Public Text51 As String
        <VBFixedString(10)> Public Checked52 As String
        <VBFixedString(10)> Public Text52 As String
        <VBFixedString(10)> Public Checked53 As String
        <VBFixedString(10)> Public Text53 As String
        <VBFixedString(10)> Public Checked54 As String
        <VBFixedString(10)> Public Text54 As String
        <VBFixedString(10)> Public Checked55 As String
        <VBFixedString(10)> Public Text55 As String
        <VBFixedString(10)> Public Checked56 As String
        <VBFixedString(10)> Public Text56 As String
        <VBFixedString(10)> Public Checked57 As String
        <VBFixedString(10)> Public Text57 As String
        <VBFixedString(10)> Public Checked58 As String
        <VBFixedString(10)> Public Text58 As String
        <VBFixedString(10)> Public Checked59 As String
        <VBFixedString(10)> Public Text59 As String
        <VBFixedString(10)> Public Checked60 As String
        <VBFixedString(10)> Public Text60 As String

    End Structure
    ''' <summary>
    ''' Its first 60 pairs match ChecKClass name for name, but with 99 pairs a written record is 198
    ''' × 10 = 1980 characters rather than 1200, so records of the two types do not line up in the
    ''' same file.
    ''' </summary>
    Structure ChecKClass3
        <VBFixedString(10)> Public Checked1 As String
        <VBFixedString(10)> Public Text1 As String
        <VBFixedString(10)> Public Checked2 As String
        <VBFixedString(10)> Public Text2 As String
        <VBFixedString(10)> Public Checked3 As String
        <VBFixedString(10)> Public Text3 As String
        <VBFixedString(10)> Public Checked4 As String
        <VBFixedString(10)> Public Text4 As String
        <VBFixedString(10)> Public Checked5 As String
        <VBFixedString(10)> Public Text5 As String
        <VBFixedString(10)> Public Checked6 As String
        <VBFixedString(10)> Public Text6 As String
        <VBFixedString(10)> Public Checked7 As String
        <VBFixedString(10)> Public Text7 As String
        <VBFixedString(10)> Public Checked8 As String
        <VBFixedString(10)> Public Text8 As String
        <VBFixedString(10)> Public Checked9 As String
        <VBFixedString(10)> Public Text9 As String
        <VBFixedString(10)> Public Checked10 As String
        <VBFixedString(10)> Public Text10 As String
        <VBFixedString(10)> Public Checked11 As String
        <VBFixedString(10)> Public Text11 As String
        <VBFixedString(10)> Public Checked12 As String
        <VBFixedString(10)> Public Text12 As String
        <VBFixedString(10)> Public Checked13 As String
        <VBFixedString(10)> Public Text13 As String
        <VBFixedString(10)> Public Checked14 As String
        <VBFixedString(10)> Public Text14 As String
        <VBFixedString(10)> Public Checked15 As String
        <VBFixedString(10)> Public Text15 As String
        <VBFixedString(10)> Public Checked16 As String
        <VBFixedString(10)> Public Text16 As String
        <VBFixedString(10)> Public Checked17 As String
        <VBFixedString(10)> Public Text17 As String
        <VBFixedString(10)> Public Checked18 As String
        <VBFixedString(10)> Public Text18 As String
        <VBFixedString(10)> Public Checked19 As String
        <VBFixedString(10)> Public Text19 As String
        <VBFixedString(10)> Public Checked20 As String
        <VBFixedString(10)> Public Text20 As String
        <VBFixedString(10)> Public Checked21 As String
        <VBFixedString(10)> Public Text21 As String
        <VBFixedString(10)> Public Checked22 As String
        <VBFixedString(10)> Public Text22 As String
        <VBFixedString(10)> Public Checked23 As String
        <VBFixedString(10)> Public Text23 As String
        <VBFixedString(10)> Public Checked24 As String
        <VBFixedString(10)> Public Text24 As String
        <VBFixedString(10)> Public Checked25 As String
        <VBFixedString(10)> Public Text25 As String
        <VBFixedString(10)> Public Checked26 As String
        <VBFixedString(10)> Public Text26 As String
        <VBFixedString(10)> Public Checked27 As String
        <VBFixedString(10)> Public Text27 As String
        <VBFixedString(10)> Public Checked28 As String
        <VBFixedString(10)> Public Text28 As String
        <VBFixedString(10)> Public Checked29 As String
        <VBFixedString(10)> Public Text29 As String
        <VBFixedString(10)> Public Checked30 As String
        <VBFixedString(10)> Public Text30 As String
        <VBFixedString(10)> Public Checked31 As String
        <VBFixedString(10)> Public Text31 As String
        <VBFixedString(10)> Public Checked32 As String
        <VBFixedString(10)> Public Text32 As String
        <VBFixedString(10)> Public Checked33 As String
        <VBFixedString(10)> Public Text33 As String
        <VBFixedString(10)> Public Checked34 As String
        <VBFixedString(10)> Public Text34 As String
        <VBFixedString(10)> Public Checked35 As String
        <VBFixedString(10)> Public Text35 As String
        <VBFixedString(10)> Public Checked36 As String
        <VBFixedString(10)> Public Text36 As String
        <VBFixedString(10)> Public Checked37 As String
        <VBFixedString(10)> Public Text37 As String
        <VBFixedString(10)> Public Checked38 As String
        <VBFixedString(10)> Public Text38 As String
        <VBFixedString(10)> Public Checked39 As String
        <VBFixedString(10)> Public Text39 As String
        <VBFixedString(10)> Public Checked40 As String
        <VBFixedString(10)> Public Text40 As String
        <VBFixedString(10)> Public Checked41 As String
        <VBFixedString(10)> Public Text41 As String
        <VBFixedString(10)> Public Checked42 As String
        <VBFixedString(10)> Public Text42 As String
        <VBFixedString(10)> Public Checked43 As String
        <VBFixedString(10)> Public Text43 As String
        <VBFixedString(10)> Public Checked44 As String
        <VBFixedString(10)> Public Text44 As String
        <VBFixedString(10)> Public Checked45 As String
        <VBFixedString(10)> Public Text45 As String
        <VBFixedString(10)> Public Checked46 As String
        <VBFixedString(10)> Public Text46 As String
        <VBFixedString(10)> Public Checked47 As String
        <VBFixedString(10)> Public Text47 As String
        <VBFixedString(10)> Public Checked48 As String
        <VBFixedString(10)> Public Text48 As String
        <VBFixedString(10)> Public Checked49 As String
        <VBFixedString(10)> Public Text49 As String
        <VBFixedString(10)> Public Checked50 As String
        <VBFixedString(10)> Public Text50 As String
        <VBFixedString(10)> Public Checked51 As String
        <VBFixedString(10)> Public Text51 As String
        <VBFixedString(10)> Public Checked52 As String
        <VBFixedString(10)> Public Text52 As String
        <VBFixedString(10)> Public Checked53 As String
        <VBFixedString(10)> Public Text53 As String
        <VBFixedString(10)> Public Checked54 As String
        <VBFixedString(10)> Public Text54 As String
        <VBFixedString(10)> Public Checked55 As String
        <VBFixedString(10)> Public Text55 As String
        <VBFixedString(10)> Public Checked56 As String
        <VBFixedString(10)> Public Text56 As String
        <VBFixedString(10)> Public Checked57 As String
        <VBFixedString(10)> Public Text57 As String
        <VBFixedString(10)> Public Checked58 As String
        <VBFixedString(10)> Public Text58 As String
        <VBFixedString(10)> Public Checked59 As String
        <VBFixedString(10)> Public Text59 As String
        <VBFixedString(10)> Public Checked60 As String
        <VBFixedString(10)> Public Text60 As String
        ''' <summary>
        ''' Pairs 61 to 99 exist only in this structure; ChecKClass stops at 60.
        ''' </summary>
        <VBFixedString(10)> Public Checked61 As String
        <VBFixedString(10)> Public Text61 As String
        <VBFixedString(10)> Public Checked62 As String
        <VBFixedString(10)> Public Text62 As String
        <VBFixedString(10)> Public Checked63 As String
        <VBFixedString(10)> Public Text63 As String
        <VBFixedString(10)> Public Checked64 As String
        <VBFixedString(10)> Public Text64 As String
        <VBFixedString(10)> Public Checked65 As String
        <VBFixedString(10)> Public Text65 As String
        <VBFixedString(10)> Public Checked66 As String
        <VBFixedString(10)> Public Text66 As String
        <VBFixedString(10)> Public Checked67 As String
        <VBFixedString(10)> Public Text67 As String
        <VBFixedString(10)> Public Checked68 As String
        <VBFixedString(10)> Public Text68 As String
        <VBFixedString(10)> Public Checked69 As String
        <VBFixedString(10)> Public Text69 As String
        <VBFixedString(10)> Public Checked70 As String
        <VBFixedString(10)> Public Text70 As String
        <VBFixedString(10)> Public Checked71 As String
        <VBFixedString(10)> Public Text71 As String
        <VBFixedString(10)> Public Checked72 As String
        <VBFixedString(10)> Public Text72 As String
        <VBFixedString(10)> Public Checked73 As String
        <VBFixedString(10)> Public Text73 As String
        <VBFixedString(10)> Public Checked74 As String
        <VBFixedString(10)> Public Text74 As String
        <VBFixedString(10)> Public Checked75 As String
        <VBFixedString(10)> Public Text75 As String
        <VBFixedString(10)> Public Checked76 As String
        <VBFixedString(10)> Public Text76 As String
        <VBFixedString(10)> Public Checked77 As String
        <VBFixedString(10)> Public Text77 As String
        <VBFixedString(10)> Public Checked78 As String
        <VBFixedString(10)> Public Text78 As String
        <VBFixedString(10)> Public Checked79 As String
        <VBFixedString(10)> Public Text79 As String
        <VBFixedString(10)> Public Checked80 As String
        <VBFixedString(10)> Public Text80 As String
        <VBFixedString(10)> Public Checked81 As String
        <VBFixedString(10)> Public Text81 As String
        <VBFixedString(10)> Public Checked82 As String
        <VBFixedString(10)> Public Text82 As String
        <VBFixedString(10)> Public Checked83 As String
        <VBFixedString(10)> Public Text83 As String
        <VBFixedString(10)> Public Checked84 As String
        <VBFixedString(10)> Public Text84 As String
        <VBFixedString(10)> Public Checked85 As String
        <VBFixedString(10)> Public Text85 As String
        <VBFixedString(10)> Public Checked86 As String
        <VBFixedString(10)> Public Text86 As String
        <VBFixedString(10)> Public Checked87 As String
        <VBFixedString(10)> Public Text87 As String
        <VBFixedString(10)> Public Checked88 As String
        <VBFixedString(10)> Public Text88 As String
        <VBFixedString(10)> Public Checked89 As String
        <VBFixedString(10)> Public Text89 As String
        <VBFixedString(10)> Public Checked90 As String
        <VBFixedString(10)> Public Text90 As String
        <VBFixedString(10)> Public Checked91 As String
        <VBFixedString(10)> Public Text91 As String
        <VBFixedString(10)> Public Checked92 As String
        <VBFixedString(10)> Public Text92 As String
        <VBFixedString(10)> Public Checked93 As String
        <VBFixedString(10)> Public Text93 As String
        <VBFixedString(10)> Public Checked94 As String
        <VBFixedString(10)> Public Text94 As String
        <VBFixedString(10)> Public Checked95 As String
        <VBFixedString(10)> Public Text95 As String
        <VBFixedString(10)> Public Checked96 As String
        <VBFixedString(10)> Public Text96 As String
        <VBFixedString(10)> Public Checked97 As String
        <VBFixedString(10)> Public Text97 As String
        <VBFixedString(10)> Public Checked98 As String
        <VBFixedString(10)> Public Text98 As String
        <VBFixedString(10)> Public Checked99 As String
        <VBFixedString(10)> Public Text99 As String
    End Structure
    ''' <summary>
    ''' Replaces numbered fields with three arrays of bound 300, 301 slots each at indices 0 to 300,
    ''' 10 characters per slot: 3010 characters per array and 9030 per written record. Unlike
    ''' ChecKClass and ChecKClass3, its entries can be walked in a loop, and slot 0 exists as well
    ''' as 1 to 300.
    ''' </summary>
    Structure ChecKClass4
        ''' <summary>
        ''' Like every array here, Checked, TextBox and Yobi are Nothing in a new instance; allocate
        ''' each with ReDim to bound 300 before setting elements, or indexing throws
        ''' NullReferenceException.
        ''' </summary>
        <VBFixedArray(300)> <VBFixedString(10)> Public Checked() As String
        <VBFixedArray(300)> <VBFixedString(10)> Public TextBox() As String
        <VBFixedArray(300)> <VBFixedString(10)> Public Yobi() As String

    End Structure
End Module
