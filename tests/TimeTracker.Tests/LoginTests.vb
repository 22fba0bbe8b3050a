''' <summary>
''' The Time Tracker started as MainEntry.Main starts it: the modal Login first.
''' </summary>
Public Class LoginTests
    <Fact> Public Sub LoginOKOpensAdmin()
        Assert.Equal(New String() {"Time Tracker Login", "Time Tracker Administration"}, _
            DialogsShownBy(Sub() MainEntry.Main(), DialogResult.OK).ToArray())
    End Sub

    <Fact> Public Sub LoginCancelEndsTheProgramWithoutAdmin()
        Assert.Equal(New String() {"Time Tracker Login"}, DialogsShownBy(Sub() MainEntry.Main()).ToArray())
    End Sub
End Class
