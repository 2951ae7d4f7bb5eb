Imports Microsoft.Win32

<TestFixture>
Public Class 起動Tests

    <TearDown>
    Public Sub 後始末()
        全て閉じる()
    End Sub

    <Test>
    Public Sub 起動した主画面がfMainになる()
        Dim m As frmMain = 起動()
        Assert.That(fMain, [Is].SameAs(m))
        Assert.That(m.IsMdiContainer, [Is].True)
    End Sub

End Class
