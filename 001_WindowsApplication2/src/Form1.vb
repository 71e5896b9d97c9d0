Option Strict On

Imports System.ComponentModel

Public Class Form1

    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ' owner and owned are both windows
    ' they dont represent a new window, they are collections that hold windows
    ' owner of a given window might have a child
    ' parent of a given window might have children 
    ' no seriously, read the help thing
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim child As New Form1

        ' There, thats all you have to do!!!!!!!!!!
        AddOwnedForm(child)
        ' Owned before shown: the new window stays above this one and minimizes and closes with
        ' it.
        child.Show()
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Owner IsNot Nothing Then
            ' Detach so the owner's OwnedForms no longer lists this closed window.
            Owner.RemoveOwnedForm(Me)
        End If
    End Sub

End Class
