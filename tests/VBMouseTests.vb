Imports Xunit

Public Class VBMouseTests
    Implements IDisposable

    Private ReadOnly form As New VBMouse.Form1

    Sub New()
        form.Show()
        ' A known pointer position, set again for every test because the reset test moves the real
        ' pointer.
        Cursor.Position = New Point(120, 45)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        form.Close()
    End Sub

    <Fact>
    Sub StartShowsThePointerPosition()
        Press(form, "Button1")
        ' Expected text is the 120 and 45 from the constructor.
        Assert.Equal("X座標：120" & vbNewLine & "Y座標：45", form.Controls("Label1").Text)
    End Sub

    <Fact>
    Sub ResetMovesThePointerToTheCornerAndShowsIt()
        Press(form, "Button2")
        Assert.Equal(New Point(0, 0), Cursor.Position)
        Assert.Equal("X座標：0" & vbNewLine & "Y座標：0", form.Controls("Label1").Text)
    End Sub

    <Fact>
    Sub ClearEmptiesTheLabel()
        ' Start fills the label first, so the assertion sees Clear empty it and not a label that
        ' was never filled.
        Press(form, "Button1")
        Press(form, "Button3")
        Assert.Equal("", form.Controls("Label1").Text)
    End Sub

End Class
