Imports System.Reflection

''' <summary>
''' Base of every test: starts from the program's starting values and closes every form it opened.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Sub New()
        person = 0
        keys = 0
        keynum1 = 0
        keynum2 = 0
        keynum3 = 0
    End Sub

    ''' <summary>The visible form of type T, or Nothing.</summary>
    Protected Shared Function Shown(Of T As Form)() As T
        For Each f As Form In Application.OpenForms
            If TypeOf f Is T AndAlso f.Visible Then Return DirectCast(f, T)
        Next
        Return Nothing
    End Function

    ''' <summary>Runs act, closing each message box it opens; returns their texts in order.</summary>
    Protected Shared Function Messages(act As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Modal Then
                                       texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                       f.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Stop()
        End Try
        Return texts
    End Function

    ''' <summary>The value of a fraction such as "3/4".</summary>
    Protected Shared Function Value(fraction As String) As Double
        Dim p = fraction.Split("/"c)
        Return CDbl(p(0)) / CDbl(p(1))
    End Function

    ''' <summary>Lets the form timers run until done is true (at most ten seconds).</summary>
    Protected Shared Sub WaitUntil(done As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        While Not done() AndAlso Date.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.True(done())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Class
