Imports Xunit

Public Class WindowsApplication2Tests
    Implements IDisposable

    ' Mono closes no owned window with its owner, so each test closes every window it left.
    Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because each Close takes a form out of
        ' Application.OpenForms while the loop runs.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub

    <Fact>
    Sub StartShowsOneMakeChildWindow()
        Dim seen As String = Nothing
        ' Main returns only when its window closes, so a timer started first looks at that window
        ' and closes it from inside Main's message loop.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Stopped on the first tick so the window is inspected and closed
                               ' once.
                               t.Stop()
                               Dim shown As Form = Application.OpenForms(0)
                               ' Window count, title and button caption go into one string, for
                               ' example "1 Make Child Window Make Child".
                               seen = Application.OpenForms.Count & " " & shown.Text & " " & shown.Controls("Button1").Text
                               shown.Close()
                           End Sub
        t.Start()
        WindowsApplication2.Form1.Main()
        t.Dispose()
        Assert.Equal("1 Make Child Window Make Child", seen)
    End Sub

    <Fact>
    Sub MakeChildShowsAWindowOwnedByTheOneClicked()
        Dim owner As New WindowsApplication2.Form1
        owner.Show()
        Press(owner, "Button1")
        Dim child As Form = Assert.Single(owner.OwnedForms)
        Assert.IsType(Of WindowsApplication2.Form1)(child)
        Assert.Same(owner, child.Owner)
        Assert.True(child.Visible)
        ' A child can make its own child, owned by the child rather than by the first window.
        Press(child, "Button1")
        Assert.Single(child.OwnedForms)
    End Sub

    <Fact>
    Sub ClosingAChildTakesItOffItsOwnersOwnedForms()
        Dim owner As New WindowsApplication2.Form1
        owner.Show()
        Press(owner, "Button1")
        Dim child As Form = owner.OwnedForms(0)
        Dim listed As Integer = -1
        ' The owner's list is read as the child finishes closing, and the child must already be
        ' gone from it.
        AddHandler child.FormClosed, Sub() listed = owner.OwnedForms.Length
        child.Close()
        Assert.Equal(0, listed)
        ' A window with no owner closes too.
        owner.Close()
        Assert.True(owner.IsDisposed)
    End Sub

End Class
