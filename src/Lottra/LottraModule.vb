' Holds app-wide state and constants for Lottra: licensing and trial flags, key alphabets, lottery
' sort bounds and mode codes. It also provides an MD5 hex helper and a splash screen that closes
' itself after a set time. All fields are public module members, so any form reads and writes them
' directly. The splash routine blocks in a modal dialog until its timer closes it.
Imports System.Security.Cryptography
Imports System.Text

Namespace Lottra
Module LottraModule
    Public booLicensed As Boolean = False
    Public booTrial As Boolean = False
    Public booleanLottraHandleCreated As Boolean = False
    Public booleanSilentMode As Boolean = False
    Public booleanMultipleNumbersPerDay As Boolean = False

    Public Const stringALRORIOProductName As String = "Lottra"
    Public stringMachineName As String
    Public stringPrintHeader As String
    Public stringTrialStart As String
    Public stringTrialStartKey As String

    Public Const int32RegistrationKeyLength As Int32 = 16  ' 0-9 and A-F if hex (16 digits)
    Public Const int32TrialKeyLength As Int32 = 37
    Public Const stringBaseHex As String = "0123456789ABCDEF"
    ''' <summary>
    ''' Sixteen characters, so it can follow the sixteen hex digits and take positions 16 to 31 in
    ''' the combined alphabet.
    ''' </summary>
    Public Const stringBaseGB As String = "$HJKLMNPRT?VWXYZ" ' G and B have been eliminated
    ''' <summary>
    ''' Index into this 32-character string to map a value from 0 to 31 to one character; for
    ''' example, 10 gives "A" and 16 gives "$".
    ''' </summary>
    Public Const stringBase32GB As String = stringBaseHex & stringBaseGB ' This combined string makes base 32 hex digits, G and B eliminated

    Public Const stringJQKA As String = "JQKA"
    Public Const stringDCHS As String = "DCHS"
    Public Const stringROYGBP As String = "ROYGBP"
    Public Const stringHeadsTails As String = "HT"
    Public Const int32TrialPeriodInDays As Int32 = 10
    Public Const int32MaxLinesPerPage As Int32 = 20
    Public Const int32TotalNumOfBalls As Int32 = 10
    ''' <summary>
    ''' For ten numbers down to three, each value is the count minus one, giving the top array index
    ''' for the sort; for example, 10 numbers gives 9.
    ''' </summary>
    Public Const int32Totalof10NumbersToSort As Int32 = 9 'Index starts from 0
    Public Const int32Totalof9NumbersToSort As Int32 = 8
    Public Const int32Totalof8NumbersToSort As Int32 = 7
    Public Const int32Totalof7NumbersToSort As Int32 = 6
    Public Const int32Totalof6NumbersToSort As Int32 = 5
    Public Const int32Totalof5NumbersToSort As Int32 = 4
    Public Const int32Totalof4NumbersToSort As Int32 = 3
    Public Const int32Totalof3NumbersToSort As Int32 = 2
    Public Const int32Totalof2NumbersToSort As Int32 = 2
    Public Const int32ArrayUpperBound As Int32 = 9
    Public Const stringconstLottralogy As String = "Lottralogy"
    Public Const stringconstSpecialDate As String = "Spec. Date"
    Public Const stringconstCZodiac As String = "Chi Zodiac"
    Public Const stringconstLuckyNum As String = "Lucky Num"
    ''' <summary>
    ''' Integer mode codes 0 to 3 go with the four mode label strings above.
    ''' </summary>
    Public Const int32constCZodiac As Int32 = 0
    Public Const int32constLuckyNum As Int32 = 1
    Public Const int32constLottralogyMode As Int32 = 2
    Public Const int32constSpecialDateMode As Int32 = 3
    Public int32NumOfSavedLines As Int32 = 0
    Public int32NumbersOnThisLine As Int32
    Public int32LotteryBallsToPick As Int32

    'For MD5 hash:
    Public Function funcGetMd5Hash(ByVal input As String) As String
        Dim hash As Byte()
        Dim md5Hasher As MD5 = MD5.Create()

        ' Encoding.Default follows the platform's default code page, so non-ASCII input can give
        ' different bytes, and a different hash, on different machines.
        hash = md5Hasher.ComputeHash(Encoding.Default.GetBytes(input))

        ' Create a new Stringbuilder to collect the bytes
        ' and create a string.
        Dim stringHash As New StringBuilder()

        ' Loop through each byte of the hashed data 
        ' and format each one as a hexadecimal string.
        Dim counter As Int32
        For counter = 0 To hash.Length - 1
            ' "x2" writes each byte as two lowercase hex digits, so the 16-byte MD5 digest becomes
            ' 32 characters; byte 10 becomes "0a".
            stringHash.Append(hash(counter).ToString("x2"))
        Next

        ' Return the hexadecimal string.
        Return stringHash.ToString()
    End Function

    ' Application:
    Public stringLottraWebPageURL As String = "HTTP://vendor.example/Products/Lottra/lottra.html"
    Public stringLottraVersionInfoURL As String = "HTTP://vendor.example/lottraversioninfo.txt"
    Public stringLottraSetupURL As String = "HTTP://vendor.example/downloads_02/lottrasetup.exe"
    ' example version number: 3.4.1.0
    Public stringLottraCurrentVersion As String = My.Application.Info.Version.ToString()

    Public frmSplash As LottraSplash
    Public splashTimer As Timer
    ''' <summary>
    ''' The timer is started before ShowDialog because ShowDialog blocks; Tick arrives through the
    ''' dialog's message loop after 4000 ms and closes the form, which returns control here.
    ''' </summary>
    Public Sub subShowSplash()
        splashTimer = New Timer()
        AddHandler splashTimer.Tick, AddressOf TimerTick

        Application.DoEvents()
        splashTimer.Interval = 4000
        splashTimer.Start()

        frmSplash = New LottraSplash
        frmSplash.ShowDialog()
    End Sub
    Private Sub TimerTick(ByVal sender As Object, ByVal e As EventArgs)
        ' Stopping first keeps a later tick from closing the form again.
        splashTimer.Stop()
        frmSplash.Close()
    End Sub

End Module
End Namespace
