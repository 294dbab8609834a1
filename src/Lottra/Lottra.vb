Imports System.Drawing.Printing
Imports System.Runtime.InteropServices.Marshal
Imports System.Security.Cryptography
Imports System.Management
Imports System.Threading


Namespace Lottra
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Lottra
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the components container
        ' throws. Without it, the form's window handle and base resources would not be released on
        ' that path.
        Try
            ' disposing is False when called from the finalizer. Managed objects such as the
            ' container must not be touched then, because they may already have been finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last, so base teardown happens only after the child components are
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents picboxBall4 As System.Windows.Forms.PictureBox
    Friend WithEvents picboxBall7 As System.Windows.Forms.PictureBox
    Friend WithEvents picboxBall8 As System.Windows.Forms.PictureBox
    Friend WithEvents textboxBall5 As System.Windows.Forms.TextBox
    Friend WithEvents picboxBall5 As System.Windows.Forms.PictureBox
    Friend WithEvents textboxBall6 As System.Windows.Forms.TextBox
    Friend WithEvents picboxBall6 As System.Windows.Forms.PictureBox
    Friend WithEvents picboxBall9 As System.Windows.Forms.PictureBox
    Friend WithEvents picboxBall10 As System.Windows.Forms.PictureBox
    Friend WithEvents textboxBall7 As System.Windows.Forms.TextBox
    Friend WithEvents textboxBall8 As System.Windows.Forms.TextBox
    Friend WithEvents textboxBall9 As System.Windows.Forms.TextBox
    Friend WithEvents textboxBall3 As System.Windows.Forms.TextBox
    Friend WithEvents textboxBall4 As System.Windows.Forms.TextBox
    Friend WithEvents textboxBall10 As System.Windows.Forms.TextBox
    Friend WithEvents panelBallsWithLabels As System.Windows.Forms.Panel
    Friend WithEvents picboxBall3 As System.Windows.Forms.PictureBox

    'Most global (i.e, our own) variables are declared below.  We
    'have attempted to keep very few variables outside of this part
    'of the code.  However, many variables have been left outside that
    'seem to serve no other purpose that to hold values to be passed
    'to other code.

    Public int32LottoType As Int32
    ''' <summary>
    ''' These are numbered 1 to 10, as are the ten textboxBall, picboxBall and labelRange controls
    ''' declared above.
    ''' </summary>
    Public int32LargestOf1 As Int32
    Public int32LargestOf2 As Int32
    Public int32LargestOf3 As Int32
    Public int32LargestOf4 As Int32
    Public int32LargestOf5 As Int32
    Public int32LargestOf6 As Int32
    Public int32LargestOf7 As Int32
    Public int32LargestOf8 As Int32
    Public int32LargestOf9 As Int32
    Public int32LargestOf10 As Int32
    Public int32Date As Int32
    Public int32LuckyNum As Int32
    Public int32NumOfSavedLines As Int32
    ''' <summary>
    ''' String fields start as Nothing, not "". VB's = and &lt;&gt; treat Nothing and "" as equal,
    ''' but calling a member such as Length on Nothing throws NullReferenceException.
    ''' </summary>
    Public stringTrialStartMD5Hex As String
    Public stringTrialStartMD5HexR As String
    Public stringTrialStartMD5HexS As String
    Public stringLuckyNum As String
    Public stringCol2SavedAtGenTime As String
    Public stringSpecialDay As String
    Public stringSpecialMonth As String
    Public stringDate As String
    Public stringWholePage As String
    Public stringLotteryDisplayedName As String

    ''' <summary>
    ''' Dim at class level makes this Private. A Mutex is owned by the thread that acquires it, and
    ''' calling ReleaseMutex from another thread throws ApplicationException. Mutex is IDisposable,
    ''' and the Dispose override above releases only the components container and does not touch
    ''' this field.
    ''' </summary>
    Dim siaMutex As Mutex

End Class
End Namespace
