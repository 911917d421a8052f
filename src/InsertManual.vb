''' <summary>
''' Closes itself when its OK button is clicked, and handles nothing else.
''' </summary>
Public NotInheritable Class InsertManual

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
