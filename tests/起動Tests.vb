''' <summary>
''' Checks that starting the program makes the shown MDI container fMain.
''' </summary>
<TestFixture>
Public Class 起動Tests
    Inherits 画面試験

    <Test>
    Public Sub 起動した主画面がfMainになる()
        Dim m As frmMain = 起動()
        Assert.That(fMain, [Is].SameAs(m))
        Assert.That(m.IsMdiContainer, [Is].True)
    End Sub

End Class
