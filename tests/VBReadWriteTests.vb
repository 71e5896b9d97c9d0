Imports System.IO
Imports Xunit

Public Class VBReadWriteTests
    Implements IDisposable

    Private ReadOnly form As New VBReadWrite.Form1
    ' A folder of its own: in a folder with pictures, Mono's dialog can hang on closing while it
    ' draws their thumbnails.
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    ''' <summary>
    ''' The test file lives in the test's own folder and goes when Dispose deletes it.
    ''' </summary>
    Private ReadOnly textFile As String = Path.Combine(folder, "text.txt")

    Sub New()
        Directory.CreateDirectory(folder)
        form.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Directory.Delete(folder, True)
    End Sub

    ' Answers the next file dialog: Mono's is a form of its own, with an AcceptButton and a
    ' CancelButton.
    Private Sub Answer(ByVal accept As Boolean)
        ' Call Answer before Press: the press does not return until the dialog is answered, so the
        ' timer is what closes it from within that wait.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' The dialog is taken to be any open form other than the tested one
                               ' that has an AcceptButton; ticks before it appears just return,
                               ' and polling goes on every 100 ms.
                               Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form AndAlso f.AcceptButton IsNot Nothing)
                               If dialog Is Nothing Then Return
                               ' The timer is disposed before clicking, so one call answers
                               ' exactly one dialog.
                               t.Dispose()
                               ' Call is needed because a statement cannot start with an If(...)
                               ' expression; the result picks the accept or the cancel button.
                               Call If(accept, dialog.AcceptButton, dialog.CancelButton).PerformClick()
                           End Sub
        t.Start()
    End Sub

    <Fact>
    Sub ReadPutsTheFileLinesAndPathIntoTheTextBoxes()
        File.WriteAllText(textFile, "line one" & vbCrLf & "line two" & vbCrLf)
        ' Presetting FileName makes accepting the dialog open this exact path.
        form.OpenFileDialog1.FileName = textFile
        Answer(True)
        Press(form, "Button1")
        ' The file's last line break does not appear in TextBox2, while writing adds one back,
        ' which is why the copy below matches byte for byte.
        Assert.Equal("line one" & vbCrLf & "line two", form.Controls("TextBox2").Text)
        Assert.Equal(textFile, form.Controls("TextBox1").Text)

        ' Written back unchanged, the text makes the same file.
        form.SaveFileDialog1.FileName = textFile & ".copy"
        Answer(True)
        Press(form, "Button2")
        Assert.Equal(File.ReadAllText(textFile), File.ReadAllText(textFile & ".copy"))
    End Sub

    <Fact>
    Sub WriteSavesTheTextAndALineBreak()
        form.Controls("TextBox2").Text = "line one" & vbCrLf & "line two"
        form.SaveFileDialog1.FileName = textFile
        Answer(True)
        Press(form, "Button2")
        Assert.Equal("line one" & vbCrLf & "line two" & vbCrLf, File.ReadAllText(textFile))
    End Sub

    <Fact>
    Sub CancelInEitherDialogChangesNothing()
        File.WriteAllText(textFile, "line one")
        form.OpenFileDialog1.FileName = textFile
        Answer(False)
        Press(form, "Button1")
        ' Joining both boxes checks in one assertion that neither was filled.
        Assert.Equal("", form.Controls("TextBox1").Text & form.Controls("TextBox2").Text)

        ' A name not on disk, so a cancelled save shows up as the file still being absent.
        Dim unsaved As String = textFile & ".new"
        form.Controls("TextBox2").Text = "line one"
        form.SaveFileDialog1.FileName = unsaved
        Answer(False)
        Press(form, "Button2")
        Assert.False(File.Exists(unsaved))
    End Sub

End Class
