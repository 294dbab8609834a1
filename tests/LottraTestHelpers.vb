Imports System.Reflection

''' <summary>
''' Starts Lottra's main form as the program does and reaches its private parts for the tests.
''' </summary>
Public Module LottraTestHelpers

    Public Function funcStartLottra() As Lottra.Lottra
        Dim formLottra As New Lottra.Lottra()
        formLottra.Show()
        subPumpUntil(Function() formLottra.labelTitle.Text = "The BIG Lotteries Number Picker")
        Return formLottra
    End Function

    ' Runs the message loop until funcDone is true, and fails the test if it never is.
    Public Sub subPumpUntil(ByVal funcDone As Func(Of Boolean), Optional ByVal int32Seconds As Int32 = 30)
        Dim dateLimit As DateTime = DateTime.Now.AddSeconds(int32Seconds)
        While Not funcDone() AndAlso DateTime.Now < dateLimit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(funcDone(), "Timed out waiting for the form.")
    End Sub

    Public Function funcCallPrivate(ByVal formLottra As Lottra.Lottra, ByVal stringName As String, ByVal ParamArray objectArgs() As Object) As Object
        Return GetType(Lottra.Lottra).GetMethod(stringName, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(formLottra, objectArgs)
    End Function

    Public Function funcShownBalls(ByVal formLottra As Lottra.Lottra) As String
        ' The numbers of the balls that show, e.g. "3 4 5 6 7 8"
        Dim listShown As New List(Of String)
        Dim int32Ball As Int32
        For int32Ball = 1 To 10
            If formLottra.panelBallsWithLabels.Controls("picboxBall" & int32Ball).Visible Then listShown.Add(int32Ball.ToString())
        Next
        Return String.Join(" ", listShown)
    End Function

End Module
