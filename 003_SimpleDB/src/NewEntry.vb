''' <summary>
''' Entry dialog that closes with OK only when both the item and description boxes hold text, while
''' Cancel always closes it.
''' </summary>
Public Class NewEntry

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim item As String = itemTextBox.Text
        Dim desc As String = descriptionTextBox.Text
        If item = "" Or desc = "" Then
            ' None keeps a modal dialog open so an empty field can still be filled in.
            Me.DialogResult = Windows.Forms.DialogResult.None
        Else
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
