''' <summary>
''' The start: shows the three tutorials in turn and ends when the last is closed.
''' </summary>
Module Program

    Sub Main()
        Using standard As New insertstandard()
            standard.ShowDialog()
        End Using
        Using exist As New insertexist()
            exist.ShowDialog()
        End Using
        Using manual As New InsertManual()
            manual.ShowDialog()
        End Using
    End Sub

End Module
