' ProgressBar subclass whose SetProgress stores a time value, 200 unless given, in Time, then sets
' the bar's Value to the given percentage.
Imports System.Windows.Forms

Namespace Lottra
Public Class SmoothProgBar
    Inherits ProgressBar


    Private _t As System.Threading.Thread
    Private _trunning As Boolean
    Private _time As Integer
    Private oldproc As Integer
    Private newproc As Integer
    Private starttime As Date

    Public Property Time() As Integer
        Get
            Return _time
        End Get
        Set(ByVal value As Integer)
            _time = value

        End Set
    End Property

    Public Sub SetProgress(ByVal percentage As Integer, Optional ByVal time As Integer = 200)
        Me.Time = time
        ' Value is the inherited ProgressBar property, so percentage must lie between Minimum and
        ' Maximum.
        Value = percentage

    End Sub

End Class
End Namespace
