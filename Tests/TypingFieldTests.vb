Imports Course
Imports Xunit

''' <summary>
''' xUnit runs the constructor before each test and Dispose after it, so every test gets a new
''' field, window and event log.
''' </summary>
Public Class TypingFieldTests
    Implements IDisposable

    ''' <summary>
    ''' Each event is logged as a word followed by its arguments, in the order the events are
    ''' raised.
    ''' </summary>
    Private ReadOnly events As New List(Of String)
    Private ReadOnly lesson As New Lesson("L")
    ''' <summary>
    ''' WithEvents connects the Handles methods below to this field.
    ''' </summary>
    Private WithEvents field As TypingField.TypingField
    Private ReadOnly window As Form

    Public Sub New()
        lesson.addSequence("بت")
        lesson.addSequence("سلم")
        lesson.addSequence("ك")
        ' Mono lists no Arabic input language, so the constructor shows its message.
        Using closer As New MessageBoxCloser()
            field = New TypingField.TypingField()
        End Using
        window = showInWindow(field)
        ' Setting the lesson starts it: the log opens with begins L, and the screen shows the
        ' first sequence.
        field.lesson = lesson
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    Private ReadOnly Property input As Control
        Get
            ' The field's inner controls are found by name. input receives the key messages, and
            ' screen shows the current sequence.
            Return field.Controls("input")
        End Get
    End Property

    Private ReadOnly Property screen As RichTextBox
        Get
            Return CType(field.Controls("screen"), RichTextBox)
        End Get
    End Property

    Private Sub field_onLessonBegins(ByVal l As Lesson) Handles field.onLessonBegins
        events.Add("begins " & l.Identifier)
    End Sub
    Private Sub field_onPress(ByVal e As KeyPressEventArgs, ByVal sequence As String, ByVal position As Integer) Handles field.onPress
        events.Add("press " & sequence & " " & position)
    End Sub
    Private Sub field_onRightPress(ByVal e As KeyPressEventArgs) Handles field.onRightPress
        events.Add("right " & e.KeyChar)
    End Sub
    Private Sub field_onWrongPress(ByVal e As KeyPressEventArgs) Handles field.onWrongPress
        events.Add("wrong " & e.KeyChar)
    End Sub
    Private Sub field_onRelease(ByVal e As KeyEventArgs) Handles field.onRelease
        events.Add("release")
    End Sub
    Private Sub field_onSequenceFinished(ByVal delay As TimeSpan, ByVal accuracy As Integer, ByVal sequence As String) Handles field.onSequenceFinished
        events.Add("sequence " & sequence & " " & accuracy)
    End Sub
    Private Sub field_onLessonFinished(ByVal l As Lesson) Handles field.onLessonFinished
        events.Add("finished " & l.Identifier)
    End Sub

    ''' <summary>
    ''' Keeps the events whose text starts with kind. right and release begin with different words,
    ''' so they are counted apart.
    ''' </summary>
    Private Function only(ByVal kind As String) As String()
        Return events.Where(Function(e) e.StartsWith(kind)).ToArray()
    End Function

    <Fact>
    Public Sub RunsALessonAsTheUserTypesWithOneMistake()
        ' The screen shows the current sequence followed by a space.
        Assert.Equal("بت ", screen.Text)

        typeText(input, "بت")
        Assert.Equal("سلم ", screen.Text)
        typeText(input, "سxم")
        typeText(input, "ك")

        ' The number in each sequence event is its count of wrong presses: x in place of ل gives
        ' 1.
        Assert.Equal({"begins L", "sequence بت 0", "sequence سلم 1", "sequence ك 0", "finished L"},
                     events.Where(Function(e) e.StartsWith("begins") Or e.StartsWith("sequence") Or e.StartsWith("finished")).ToArray())
        Assert.Equal({"wrong x"}, only("wrong"))
        ' Six characters are typed and one is wrong. That gives five right presses, but one
        ' release for each of the six characters.
        Assert.Equal(5, only("right").Length)
        Assert.Equal(6, only("release").Length)
    End Sub

    <Fact>
    Public Sub TestModeSwitchesBetweenTheTwoLayouts()
        field.testMode = True
        ' testMode True gives a larger screen with a smaller font and moves input lower; False
        ' restores the normal layout.
        Assert.Equal(New Size(794, 191), screen.Size)
        Assert.Equal(New Point(5, 210), input.Location)
        Assert.Equal(18.0!, screen.Font.Size)

        field.testMode = False
        Assert.Equal(New Size(617, 110), screen.Size)
        Assert.Equal(New Point(5, 113), input.Location)
        Assert.Equal(45.0!, screen.Font.Size)
    End Sub

    <Fact>
    Public Sub AWrongCharacterIsRedAndCountedAndBackspaceStepsBackWithoutLoweringTheCount()
        ' Backspace at the first character does nothing.
        typeText(input, ChrW(8))
        ' Backspace at position 0 raises no press.
        Assert.Empty(only("press"))

        typeText(input, "x")
        screen.Select(0, 1)
        ' A wrong character is shown red and underlined.
        Assert.Equal(Color.Red.ToArgb(), screen.SelectionColor.ToArgb())
        Assert.True(screen.SelectionFont.Underline)

        typeText(input, ChrW(8))
        ' Backspace steps back to position 0, raises press for it, and turns the character back to
        ' black plain text.
        Assert.Equal("press بت 0", events.Last(Function(e) e.StartsWith("press")))
        screen.Select(0, 1)
        Assert.Equal(Color.Black.ToArgb(), screen.SelectionColor.ToArgb())
        Assert.False(screen.SelectionFont.Underline)

        typeText(input, "بت")
        ' The mistake still counts after it has been corrected.
        Assert.Equal({"sequence بت 1"}, only("sequence"))
    End Sub

    <Fact>
    Public Sub OnPressNamesTheNextCharacterUpToTheLastSequence()
        typeText(input, "بتسلم")
        ' Each press names the character expected next, moving into the following sequence at
        ' position 0.
        Assert.Equal({"press بت 1", "press سلم 0", "press سلم 1", "press سلم 2", "press ك 0"}, only("press"))

        typeText(input, "ك")
        ' The last character of the last sequence has no next character, so no press is raised for
        ' it.
        Assert.Equal(5, only("press").Length)
    End Sub

    <Fact>
    Public Sub AKeyBeforeTheLastReleaseFinishesTheSequenceAndIsCheckedInTheNext()
        typeText(input, "ب")
        ' ت is sent without its release, so the next key arrives before the sequence's last
        ' release.
        send(input, &H102, AscW("ت"c))
        send(input, &H102, AscW("x"c))
        ' The arrival of x finishes بت. x is then checked as the first character of سلم; it is
        ' wrong, and the field moves on to position 1.
        Assert.Equal("press سلم 1", only("press").Last())
        typeText(input, "لم")

        Assert.Equal({"sequence بت 0", "sequence سلم 1"}, only("sequence"))
        Assert.Equal({"wrong x"}, only("wrong"))
    End Sub

    <Fact>
    Public Sub KeysAfterTheLessonAreIgnoredUntilStartLesson()
        typeText(input, "بتسلمك")
        events.Clear()

        typeText(input, "بت")
        ' After the lesson finishes, keys raise no events at all, not even release.
        Assert.Empty(events)

        field.startLesson()
        Assert.Equal("بت ", screen.Text)
        typeText(input, "بت")
        ' For each key the order is press, right, release. Sequence بت finishes only at the
        ' release of its last key.
        Assert.Equal({"begins L", "press بت 1", "right ب", "release", "press سلم 0", "right ت", "release", "sequence بت 0"}, events.ToArray())
    End Sub

End Class
