''' <summary>
''' Depending on which button is clicked, the form shows the mouse pointer's screen coordinates in a
''' label, moves the pointer to the screen's top-left corner, or clears the label.
''' </summary>
Public Class Form1

    <STAThread()> Shared Sub Main()
        Application.Run(New Form1())
    End Sub 'Main

    Sub New()
        InitializeComponent()
    End Sub 'New

    Private Sub Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Button1.Click, Button2.Click, Button3.Click
        Dim x As Integer
        Dim y As Integer
        Dim xCaption As String = "X座標："
        Dim yCaption As String = "Y座標："

        ' Button.ToString returns the type name plus the button's Text, so cases match by caption,
        ' and buttons with the same caption would all take the first case.
        Select Case sender.ToString()
            Case Button1.ToString
                x = Cursor.Position.X
                y = Cursor.Position.Y
                Label1.Text = xCaption & x.ToString & vbNewLine & yCaption & y.ToString
            Case Button2.ToString
                ' The position is read back after being set, so the label shows where the pointer
                ' actually ended up.
                Cursor.Position = New Point(0, 0)
                x = Cursor.Position.X
                y = Cursor.Position.Y
                Label1.Text = xCaption & x.ToString & vbNewLine & yCaption & y.ToString
            Case Button3.ToString
                Label1.Text = ""
        End Select

    End Sub

    Private Sub Form1_MouseDown(ByVal sender As Object, _
 ByVal e As System.Windows.Forms.MouseEventArgs) _
 Handles MyBase.MouseDown

    End Sub


End Class 'Form1
