Namespace Lottra
Public NotInheritable Class LottraSplash

    Private Sub LottraSplash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        labelVersion.Text = System.String.Format("Version {0}", My.Application.Info.Version.ToString)

        ' Copyright info
        labelCopyright.Text = My.Application.Info.Copyright & " " & My.Application.Info.CompanyName

    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub TRaNGenSplash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Paints the form once before the loop, which blocks the UI thread.
        Me.Refresh()
        Me.SmoothProgBar.Maximum = 200
        Me.SmoothProgBar.Value = 0
        ' Each of the 200 steps sleeps 15 ms, so the bar fills in about 3 seconds. DoEvents lets
        ' it repaint between steps.
        For i As Integer = 1 To 200
            Me.SmoothProgBar.Value = i
            System.Threading.Thread.Sleep(15)
            Application.DoEvents()
        Next
        System.Threading.Thread.Sleep(500)
    End Sub

End Class
End Namespace
