' The forms share one display: run the tests one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class TutorialTests

    ' Each dialog opens with its title and the tutorial of its own kind of insert, inside the dialog and clear of OK.
    Private Shared Sub AssertOpened(dialog As Form, label As Label, ok As Button, insertKind As String)
        Assert.Equal("Tutorial: " & insertKind, dialog.Text)
        Assert.Contains(insertKind, label.Text)
        Assert.True(dialog.ClientRectangle.Contains(label.Bounds), "the text runs past the dialog's edge")
        Assert.False(label.Bounds.IntersectsWith(ok.Bounds), "the text runs into the OK button")
    End Sub

    ' Shown modeless, a dialog closes through its OK button's Click handler.
    Private Shared Sub AssertClosesOnOKWhenModeless(dialog As Form, label As Label, ok As Button, insertKind As String)
        Using dialog
            dialog.Show()
            AssertOpened(dialog, label, ok, insertKind)
            ok.PerformClick()
            Assert.True(dialog.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub StandardInsertClosesOnOKWhenModeless()
        Dim dialog As New StudioInjector.insertstandard()
        AssertClosesOnOKWhenModeless(dialog, dialog.InsertStandardLabel, dialog.InsertStandardOK, "Standard Insert")
    End Sub

    <Fact>
    Public Sub ExistingInsertClosesOnOKWhenModeless()
        Dim dialog As New StudioInjector.insertexist()
        AssertClosesOnOKWhenModeless(dialog, dialog.InsertExistLabel, dialog.InsertExistOK, "Existing Insert")
    End Sub

    <Fact>
    Public Sub LoadedInsertClosesOnOKWhenModeless()
        Dim dialog As New StudioInjector.InsertManual()
        AssertClosesOnOKWhenModeless(dialog, dialog.InsertManualLabel, dialog.OKButton, "Loaded Insert")
    End Sub

    <Fact>
    Public Sub LoadedInsertReturnsCancelOnOKUnderShowDialog()
        Using dialog As New StudioInjector.InsertManual()
            AddHandler dialog.Shown, Sub() dialog.OKButton.PerformClick()
            Assert.Equal(DialogResult.Cancel, dialog.ShowDialog())
            Assert.False(dialog.Visible)
            ' Its layout stays as it was shown.
            AssertOpened(dialog, dialog.InsertManualLabel, dialog.OKButton, "Loaded Insert")
        End Using
    End Sub

    ' The start shows the three tutorials in turn, each until its OK is clicked, and then ends.
    <Fact>
    Public Sub StartShowsTheThreeTutorialsInTurn()
        Dim titles As New List(Of String)
        Using clicker As New Timer With {.Interval = 100}
            AddHandler clicker.Tick, Sub()
                                         If Application.OpenForms.Count = 0 Then Return
                                         Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                                         If Not dialog.Visible Then Return
                                         titles.Add(dialog.Text)
                                         ' A click that fails to close it would leave Main waiting: close it then.
                                         If titles.Count > 3 Then dialog.Close() Else dialog.Controls.OfType(Of Button)().Single().PerformClick()
                                     End Sub
            clicker.Start()
            StudioInjector.Program.Main()
        End Using
        Assert.Equal({"Tutorial: Standard Insert", "Tutorial: Existing Insert", "Tutorial: Loaded Insert"}, titles)
    End Sub

End Class
