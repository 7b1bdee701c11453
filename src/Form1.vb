' Shows an always-on-top form that registers itself in Module1.mainform when it loads. One button
' swaps every panel button's Text with its Tag to switch between two label sets, and the link
' label opens its text as an http address.
Imports System.Runtime.InteropServices


Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stores this form instance so other code can reach it through Module1.mainform.
        Module1.mainform = Me
        Me.TopMost = True
    End Sub
    ''' <summary>
    ''' Keeps its value between clicks, alternating 0 and 1 once per control visited.
    ''' </summary>
    Dim int = 0
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        Dim temp = ""
        Dim mybtn As MyButton
        ' Each control in Panel1 is cast to MyButton as the loop runs, so the panel should hold
        ' only MyButton controls.
        For Each mybtn In Me.Panel1.Controls

            ' Both branches do the same swap. For example, Text "a" with Tag "A" becomes Text "A"
            ' with Tag "a", and a second click restores it.
            If int = 0 Then
                int = 1
                temp = mybtn.Text
                mybtn.Text = mybtn.Tag
                mybtn.Tag = temp
            Else
                int = 0
                temp = mybtn.Text
                mybtn.Text = mybtn.Tag
                mybtn.Tag = temp
            End If


        Next
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim url As String
        url = "http://" + LinkLabel1.Text
        System.Diagnostics.Process.Start(url)

    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
