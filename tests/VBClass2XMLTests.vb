Imports System.IO
Imports System.Xml.Serialization
Imports Xunit

' The program writes C:\test.xml, a file of that name in the working folder here.
Public Class VBClass2XMLTests
    Implements IDisposable

    Private ReadOnly home As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A new random folder under the temp path for each test, so the XML file the form writes is
    ''' kept apart from other runs and is removed with the folder in Dispose.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New VBClass2XML.Form1

    Sub New()
        Directory.CreateDirectory(folder)
        ' This must be set before any button is pressed, since the relative file name is resolved
        ' against the working folder at the time of the write.
        Environment.CurrentDirectory = folder
        form.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        ' The working folder is put back before the folder is deleted, so later tests never run
        ' inside a removed folder.
        Environment.CurrentDirectory = home
        Directory.Delete(folder, True)
    End Sub

    ''' <summary>
    ''' Fills the form's inputs by control name; the first test shows TextBox1 ends up in clsFName,
    ''' TextBox2 in clsLName and TextBox3 in clsHName.
    ''' </summary>
    Private Sub TypeNames(ByVal family As String, ByVal given As String, ByVal hiragana As String)
        form.Controls("TextBox1").Text = family
        form.Controls("TextBox2").Text = given
        form.Controls("TextBox3").Text = hiragana
    End Sub

    <Fact>
    Sub WriteReplacesTheFileWithTheThreeNames()
        ' The old file is 2000 characters, longer than the XML written next, so the test only
        ' passes if the write replaces the whole file; leftover x's would make Deserialize fail.
        File.WriteAllText("C:\test.xml", New String("x"c, 2000))
        TypeNames("山田", "太郎", "やまだたろう")
        Press(form, "Button1")
        Dim names As VBClass2XML.Form1.nameClass
        Using reader As New StreamReader("C:\test.xml")
            names = CType(New XmlSerializer(GetType(VBClass2XML.Form1.nameClass)).Deserialize(reader), VBClass2XML.Form1.nameClass)
        End Using
        Assert.Equal("山田 太郎 やまだたろう", names.clsFName & " " & names.clsLName & " " & names.clsHName)
    End Sub

    <Fact>
    Sub ReadShowsTheNamesThatWriteWrote()
        ' With no file written yet, the label is only required to mention test.xml.
        Press(form, "Button2")
        Assert.Contains("test.xml", form.Controls("Label4").Text)

        ' The empty given name must survive the round trip, showing as "名前（名）：" with nothing after
        ' it.
        TypeNames("山田", "", "やまだ")
        Press(form, "Button1")
        Press(form, "Button2")
        Assert.Equal("名前（姓）：山田" & vbCrLf & "名前（名）：" & vbCrLf & "名前（ひらがな）：やまだ", form.Controls("Label4").Text)
    End Sub

End Class
