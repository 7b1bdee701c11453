''' <summary>
''' Button that shows its Tag in mainform's Label1 while the pointer hovers and clears that label
''' when the pointer leaves, so mainform must already be set before either event fires.
''' </summary>
Public Class MyButton
    Inherits Button

    Private Sub MyButton_MouseHover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        ' An untagged button leaves Label1 unchanged on hover, but leaving still blanks it.
        If Me.Tag IsNot Nothing Then
            mainform.Label1.Text = Me.Tag
        End If
    End Sub

    Private Sub MyButton_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        mainform.Label1.Text = ""
    End Sub

End Class
