Option Strict On

Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows Forms デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
                                     Handles Button1.Click
        Dim TempLine As String
        Dim TempContent As String
        Dim TempFile As String

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TempFile = OpenFileDialog1.FileName
        Else
            Exit Sub
        End If
        FileOpen(1, TempFile, OpenMode.Input)
        Do While Not EOF(1)
            ' LineInput drops each line break, so CRLF is added back between lines; WRITE ends the
            ' last line.
            TempLine = LineInput(1)
            If Not EOF(1) Then TempLine = TempLine + vbCrLf
            TempContent = TempContent + TempLine
        Loop
        ' With no arguments, FileClose closes every file opened by FileOpen.
        FileClose()
        TextBox2.Text = TempContent
        TextBox1.Text = TempFile
    End Sub

    Private Sub Button2_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
    ) Handles Button2.Click
        Dim TempFile As String

        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TempFile = SaveFileDialog1.FileName
        Else
            Exit Sub
        End If
        FileOpen(1, TempFile, OpenMode.Output)
        ' PrintLine ends the text with a line break.
        PrintLine(1, TextBox2.Text)
        FileClose()

    End Sub

End Class
