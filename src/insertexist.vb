''' <summary>
''' Closes itself when the InsertExistOK button is clicked, and handles nothing else.
''' </summary>
Public NotInheritable Class insertexist

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertExistOK.Click
        Me.Close()
    End Sub
End Class
