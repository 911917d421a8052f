Public Class ResourcesTests

    ' My.Resources is one module in two files; each part reads the same embedded resource set.
    <Fact>
    Public Sub BitmapsOfBothPartsLoad()
        Assert.IsType(Of System.Drawing.Bitmap)(StudioInjector.My.Resources._1)
        Assert.IsType(Of System.Drawing.Bitmap)(StudioInjector.My.Resources._201_a)
        Assert.IsType(Of System.Drawing.Bitmap)(StudioInjector.My.Resources._201_question)
        Assert.IsType(Of System.Drawing.Bitmap)(StudioInjector.My.Resources._285)
    End Sub

End Class
