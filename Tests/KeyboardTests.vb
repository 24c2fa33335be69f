Imports KeyboardKey
Imports Xunit

''' <summary>
''' xUnit builds a new instance for each test, so every test starts with a new board whose keys are
''' all at rest.
''' </summary>
Public Class KeyboardTests

    ' The placeholder colours of keys.resx: one for each state.
    Private ReadOnly restColour As Integer = Color.FromArgb(&HD3, &HD3, &HD3).ToArgb()
    Private ReadOnly focusColour As Integer = Color.FromArgb(&HFF, &HD7, 0).ToArgb()
    Private ReadOnly pressedColour As Integer = Color.FromArgb(&H41, &H69, &HE1).ToArgb()

    Private board As New Keyboard.keyboard()

    ''' <summary>
    ''' Single fails if no key, or more than one key, has that name.
    ''' </summary>
    Private Function keyOf(ByVal name As String) As KeyboardKey.KeyboardKey
        Return board.Controls.Cast(Of KeyboardKey.KeyboardKey)().Single(Function(k) k.key = name)
    End Function

    ''' <summary>
    ''' Sorted, so the result does not depend on the order of the keyboard's controls.
    ''' </summary>
    Private Function focused() As String()
        Return board.Controls.Cast(Of KeyboardKey.KeyboardKey)().Where(Function(k) k.keyStatus = KeyStatus.focusKey).Select(Function(k) k.key).OrderBy(Function(k) k).ToArray()
    End Function

    <Fact>
    Public Sub SetFocusKeyLightsThatKeyAlone()
        Using window As Form = showInWindow(board)
            board.setFocusKey("ب")

            Assert.Equal({"ب"}, focused())
            For Each key As KeyboardKey.KeyboardKey In board.Controls
                ' Pixel (2, 2) of each key's picture shows its state through the placeholder
                ' colour.
                Assert.Equal(If(key.key = "ب", focusColour, restColour), colourAt(key.BackgroundImage, 2, 2))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ShiftedCharactersLightTheirKeyAndShiftAndTheNextKeyPutsThemBack()
        ' A shifted character lights its own key together with a shift key. The pictures change
        ' even though no window is shown.
        board.setFocusKey("(")
        Assert.Equal({"0", "RightShift"}, focused())
        Assert.Equal(focusColour, colourAt(keyOf("RightShift").BackgroundImage, 2, 2))

        board.setFocusKey("!")
        Assert.Equal({"1", "LeftShift"}, focused())
        ' Each setFocusKey first returns the previously focused keys, shift included, to rest.
        Assert.Equal(KeyStatus.keyUp, keyOf("0").keyStatus)
        Assert.Equal(restColour, colourAt(keyOf("RightShift").BackgroundImage, 2, 2))

        ' The key of this character comes before RightShift among the keyboard's controls.
        board.setFocusKey("ـ")
        Assert.Equal({"RightShift", "ت"}, focused())
    End Sub

    <Fact>
    Public Sub PressedKeysAreReleasedAndTheFocusedKeyStays()
        board.setFocusKey("ت")
        ' Pressing a key other than the lit one leaves the lit key focused.
        board.setPressKey("ب")
        Assert.Equal(KeyStatus.finishPress, keyOf("ب").keyStatus)
        Assert.Equal(pressedColour, colourAt(keyOf("ب").BackgroundImage, 2, 2))
        ' The pictures of this key are named key1ت, keyFocus1ت and keyPressed1ت.
        Assert.Equal(focusColour, colourAt(keyOf("ت").BackgroundImage, 2, 2))

        ' Only pressed keys go back to rest.
        board.setAllKeysUnpressed()

        Assert.Equal(KeyStatus.keyUp, keyOf("ب").keyStatus)
        Assert.Equal(restColour, colourAt(keyOf("ب").BackgroundImage, 2, 2))
        Assert.Equal({"ت"}, focused())
    End Sub

End Class
