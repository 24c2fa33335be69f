Imports TypingFinger
Imports Xunit

''' <summary>
''' xUnit runs each InlineData row as a separate test with its own finger.
''' </summary>
Public Class TypingFingerTests

    ' The placeholder colours of TypingFinger.resx; each picture but blank has a black band on
    ' its left side, so a mirrored picture has it on the right.
    Private Shared ReadOnly colours As New Dictionary(Of String, Color) From {
        {"baby", Color.Red}, {"hand", Color.Lime}, {"index", Color.Blue}, {"middle", Color.Yellow},
        {"ring", Color.Magenta}, {"thumb", Color.Cyan}, {"blank", Color.White}}

    Private Shared Function picture(ByVal finger As TypingFinger.TypingFinger) As Image
        ' The finger's picture is taken from the PictureBox named image.
        Return CType(finger.Controls("image"), PictureBox).Image
    End Function

    Private Shared Sub assertShows(ByVal finger As TypingFinger.TypingFinger, ByVal name As String, ByVal mirrored As Boolean)
        Assert.Equal(colours(name).ToArgb(), colourAt(picture(finger), 8, 8))
        ' The black band sits at x = 1 in an unmirrored picture and at x = 14 in a mirrored one.
        Assert.Equal(Color.Black.ToArgb(), colourAt(picture(finger), If(mirrored, 14, 1), 8))
    End Sub

    <Fact>
    Public Sub ShowsTheFingerOfEachHandThatTypesAKey()
        Dim right As New TypingFinger.TypingFinger(Hand.RIGHT)
        Dim left As New TypingFinger.TypingFinger(Hand.LEFT)
        Using window As Form = showInWindow(right)
            window.Controls.Add(left)
            assertShows(right, "hand", False)
            ' The left hand shows its pictures mirrored. Before setKey, both hands show the whole
            ' hand.
            assertShows(left, "hand", True)

            right.setKey("ك")
            left.setKey("ب")

            ' ك is typed by the right little finger, and ب by the left index finger.
            assertShows(right, "baby", False)
            assertShows(left, "index", True)
        End Using
    End Sub

    <Theory>
    <InlineData(Hand.LEFT, "ب", "index")>
    <InlineData(Hand.LEFT, "ي", "middle")>
    <InlineData(Hand.LEFT, "س", "ring")>
    <InlineData(Hand.LEFT, "ش", "baby")>
    <InlineData(Hand.LEFT, "LeftShift", "baby")>
    <InlineData(Hand.LEFT, "ت", "hand")>
    <InlineData(Hand.RIGHT, "ت", "index")>
    <InlineData(Hand.RIGHT, "ن", "middle")>
    <InlineData(Hand.RIGHT, "م", "ring")>
    <InlineData(Hand.RIGHT, "RightShift", "baby")>
    <InlineData(Hand.RIGHT, " ", "thumb")>
    <InlineData(Hand.RIGHT, "ب", "hand")>
    Public Sub EachListOfEachHandPicksItsFinger(ByVal hand As Hand, ByVal key As String, ByVal name As String)
        Dim finger As New TypingFinger.TypingFinger(hand)

        finger.setKey(key)

        ' A key that the hand does not type shows the whole hand, as ت does on the left and ب on
        ' the right.
        assertShows(finger, name, hand = Hand.LEFT)
    End Sub

    <Fact>
    Public Sub NoHandShowsBlankAndSetsNoFinger()
        Dim finger As New TypingFinger.TypingFinger(Hand.RIGHT)
        ' Hand NONE shows the blank picture.
        finger.typingHand = Hand.NONE
        Assert.Equal(colours("blank").ToArgb(), colourAt(picture(finger), 8, 8))

        finger.setKey("ب")

        ' setKey leaves the hand at NONE. Sampling x = 1, where the other pictures have their
        ' band, confirms the picture is still blank.
        Assert.Equal(Hand.NONE, finger.typingHand)
        Assert.Equal(colours("blank").ToArgb(), colourAt(picture(finger), 1, 8))
    End Sub

End Class
