' The window tests' shared helpers: answering modal windows, finding controls, waiting on timers.

''' <summary>
''' While it lives, a timer on the test's thread hands each modal window that opens (message
''' box or dialog) to the answer, which must close it, and keeps the windows' captions.
''' </summary>
Friend Class Answering
    Implements IDisposable

    Public ReadOnly Captions As New List(Of String)
    Private ReadOnly answer As Action(Of Form)
    Private failure As Exception
    Private WithEvents timer As New Timer With {.Interval = 100}

    Public Sub New(ByVal answer As Action(Of Form))
        Me.answer = answer
        timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Modal OrElse Not f.Visible Then Continue For
            Captions.Add(f.Text)
            Try
                answer(f)
            Catch ex As Exception
                failure = ex
                f.Close()
            End Try
            Exit For
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception("answering " & String.Join(", ", Captions), failure)
    End Sub
End Class

Friend Module Window_helpers

    ''' <summary>Clicks the button with this text (the shortcut mark left out) on a window.</summary>
    Public Sub Click(ByVal parent As Control, ByVal text As String)
        Dim b As Button = Find(Of Button)(parent, Function(c) c.Text.Replace("&", "") = text)
        Assert.True(b IsNot Nothing, "no button " & text & " on " & parent.Text)
        b.PerformClick()
    End Sub

    Public Function Find(Of T As Control)(ByVal parent As Control, ByVal match As Func(Of T, Boolean)) As T
        For Each c As Control In parent.Controls
            If TypeOf c Is T AndAlso match(DirectCast(c, T)) Then Return DirectCast(c, T)
            Dim inner As T = Find(c, match)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Lets the window's timers run until the condition holds (False after seconds).</summary>
    Public Function Wait_for(ByVal condition As Func(Of Boolean), ByVal seconds As Double) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        Do Until condition()
            If watch.Elapsed.TotalSeconds > seconds Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

End Module
