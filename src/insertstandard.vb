''' <summary>
''' Closes itself when the InsertStandardOK button is clicked, and handles nothing else.
''' </summary>
Public NotInheritable Class insertstandard

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertStandardOK.Click
        Me.Close()
    End Sub

End Class
