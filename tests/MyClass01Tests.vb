''' <summary>
''' Checks two shared helpers of MyClass01 directly, with no window open: the range check on a text
''' box and the two rounding functions, while a DialogCloser answers the range messages.
''' </summary>
<TestFixture>
Public Class MyClass01Tests

    <Test>
    Public Sub CheckValueScopeTakesBothBoundsAndRefusesOutside()
        Dim box As New TextBox
        Using closer As New DialogCloser()
            ' Both bounds are inclusive, and in-range values give no message.
            box.Text = "1.00" : Assert.That(MyClass01.CheckValueScope(box, "1.00", "3.00"), [Is].True)
            box.Text = "3.00" : Assert.That(MyClass01.CheckValueScope(box, "1.00", "3.00"), [Is].True)
            box.Text = "50" : Assert.That(MyClass01.CheckValueScope(box, "0", "50", , True), [Is].True)
            Assert.That(closer.Captions, [Is].Empty)

            ' With the fourth argument True, a refused value is cleared from the box; with it
            ' omitted, as for 51, the text stays. Each refusal shows one message.
            box.Text = "3.01" : Assert.That(MyClass01.CheckValueScope(box, "1.00", "3.00", True), [Is].False)
            Assert.That(box.Text, [Is].EqualTo(""))
            box.Text = "51" : Assert.That(MyClass01.CheckValueScope(box, "0", "50", , True), [Is].False)
            Assert.That(box.Text, [Is].EqualTo("51"))
            Assert.That(closer.Captions, [Is].EqualTo({"入力値の規定オーバー", "入力値の規定オーバー"}))
        End Using
    End Sub

    <Test>
    Public Sub MyRoundDownCutsTowardZeroAndMyRoundGoesHalfAwayFromZero()
        ' MyRoundDown drops digits toward zero for both signs; MyRound takes 1.235 up to 1.24 and
        ' -1.235 down to -1.24.
        Assert.That(MyClass01.MyRoundDown(1.239D, 2), [Is].EqualTo(1.23D))
        Assert.That(MyClass01.MyRoundDown(-1.239D, 2), [Is].EqualTo(-1.23D))
        Assert.That(MyClass01.MyRound(1.235D, 2), [Is].EqualTo(1.24D))
        Assert.That(MyClass01.MyRound(-1.235D, 2), [Is].EqualTo(-1.24D))
        Assert.That(MyClass01.MyRound(1.234D, 2), [Is].EqualTo(1.23D))
    End Sub

End Class
