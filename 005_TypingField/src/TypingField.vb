' Shows the sequences of a Lesson one at a time in the screen box and checks each character typed
' into the input box against them, with an input layout whose name mentions Arabic chosen at
' construction. Setting lesson starts the run. KeyPress moves a 1-based cursor, marks and counts
' mistakes, and KeyUp detects a fully typed sequence, reports its time and error count, then loads
' the next sequence or ends the lesson. KeyDown drops some navigation keys and auto-repeats before
' KeyPress sees them, and host code follows progress through the raised events.
Option Explicit On
Imports Course
Imports Microsoft.VisualBasic.DateAndTime

Public Class TypingField

    Private lessonAttr As Lesson
    ''' <summary>
    ''' 1-based index of the current sequence in the lesson; it is 0 only between startLesson and
    ''' its call to nextSequence.
    ''' </summary>
    Private sequencePositionAttr As Integer
    Private lessonCompletedAttr As Boolean
    ''' <summary>
    ''' 1-based position of the character the next key press is checked against; one past the
    ''' sequence length means the sequence is fully typed.
    ''' </summary>
    Private positionAttr As Integer
    Private sequenceTimeAttr As Date
    ''' <summary>
    ''' Counts wrong key presses in the current sequence, despite its name; nextSequence resets it.
    ''' </summary>
    Private accuracyAttr As Integer
    Private language As InputLanguage
    Private keyIsDown As Boolean = False
    ''' <summary>
    ''' Code of the last key pressed and not yet released, cleared in input_KeyUp; input_KeyDown
    ''' compares against it to spot auto-repeat.
    ''' </summary>
    Private keyDownCode As Keys = Keys.None
    ''' <summary>
    ''' Key codes whose presses input_KeyDown suppresses so they never reach input_KeyPress.
    ''' </summary>
    Private unauthorizedCharacters As Integer() = {Keys.Tab, Keys.PageDown, Keys.PageDown, Keys.Insert, Keys.End, Keys.Home, Keys.Enter}
    Private doubleCharacters As Char() = New Char() {"ل"c}
    Private testModeAttr As Boolean

    Public Sub New()

        ' Cet appel est exigé par le concepteur.
        InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        For Each lang As InputLanguage In InputLanguage.InstalledInputLanguages
            ' If several layouts match, the last one listed is kept.
            If lang.LayoutName.Contains("Arabe") Or lang.LayoutName.Contains("Arabic") Then
                language = lang
            End If
        Next
        If language Is Nothing Then
            MsgBox("You must install Arabic(Saoudite Arabia - 101) language module on your computer !" + vbCrLf + "Vous devez installer le module de la langue Arabe(Arabie Saoudite - 101) sur votre ordinateur !" + vbCrLf + "! يجب تحميل اللغة العربيّة(السعوديّة - 101 ) على حسوبك ")
        Else
            InputLanguage.CurrentInputLanguage = language
        End If
    End Sub

    Public Event onSequenceFinished(ByVal delay As TimeSpan, ByVal accuracy As Integer, ByVal sequence As String)
    Public Event onLessonBegins(ByVal lesson As Lesson)
    Public Event onLessonFinished(ByVal lesson As Lesson)
    Public Event onPress(ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal sequence As String, ByVal position As Integer)
    Public Event onRelease(ByVal e As System.Windows.Forms.KeyEventArgs)
    Public Event onRightPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
    Public Event onWrongPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)


    ''' <summary>
    ''' Switches between two fixed layouts: test mode is larger with an 18-pixel font, normal mode
    ''' smaller with a 45-pixel font; screen and input always share one size, with input placed
    ''' below screen.
    ''' </summary>
    Property testMode() As Boolean
        Get
            Return Me.testModeAttr
        End Get
        Set(ByVal value As Boolean)
            Me.testModeAttr = value
            If Me.testModeAttr Then
                Me.Size = New Size(800, 413)
                Me.input.Location = New Point(5, 210)
                Me.screen.Size = New Size(794, 191)
                Me.input.Size = New Size(794, 191)
                Me.screen.Font = New Font(New FontFamily("Microsoft Sans Serif"), 18, FontStyle.Regular, GraphicsUnit.Pixel)
                Me.input.Font = New Font(New FontFamily("Microsoft Sans Serif"), 18, FontStyle.Regular, GraphicsUnit.Pixel)
            Else
                Me.Size = New Size(625, 226)
                Me.input.Location = New Point(5, 113)
                Me.screen.Size = New Size(617, 110)
                Me.input.Size = New Size(617, 110)
                Me.screen.Font = New Font(New FontFamily("Microsoft Sans Serif"), 45, FontStyle.Regular, GraphicsUnit.Pixel)
                Me.input.Font = New Font(New FontFamily("Microsoft Sans Serif"), 45, FontStyle.Regular, GraphicsUnit.Pixel)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Assigning a lesson restarts it at once from its first sequence.
    ''' </summary>
    WriteOnly Property lesson() As Lesson
        Set(ByVal value As Lesson)
            Me.lessonAttr = value
            Me.startLesson()
        End Set
    End Property

    Sub startLesson()
        RaiseEvent onLessonBegins(lessonAttr)
        Me.lessonCompletedAttr = False
        ' Set to 0 so the increment in nextSequence lands on sequence 1.
        Me.sequencePositionAttr = 0
        nextSequence()
    End Sub

    Sub nextSequence()
        Me.sequencePositionAttr += 1
        Me.screen.SelectAll()
        Me.screen.SelectionFont = New Font(screen.Font, FontStyle.Regular)
        Me.screen.SelectionColor = Color.Black
        ' The added space exists only on screen; every length and character check reads
        ' getSequence directly.
        Me.screen.Text = Me.lessonAttr.getSequence(Me.sequencePositionAttr) + " "
        Me.input.Text = ""
        Me.positionAttr = 1
        ' Start time for the delay reported in onSequenceFinished.
        Me.sequenceTimeAttr = Now
        Me.accuracyAttr = 0
    End Sub

    Private Function doubleCharacter(ByVal c As Char) As Boolean
        For Each dc As Char In Me.doubleCharacters
            If dc = c Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Function unauthorizedCharacter(ByVal c As Integer) As Boolean
        For Each unac As Integer In Me.unauthorizedCharacters
            If unac = c Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Sub input_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles input.KeyDown
        ' A key that comes down again before its own release is an auto-repeat.
        Me.keyIsDown = (e.KeyCode = Me.keyDownCode)
        If Me.unauthorizedCharacter(e.KeyCode) Or Me.keyIsDown Then
            e.SuppressKeyPress = True
        End If
        Me.keyDownCode = e.KeyCode
    End Sub

    Private Sub input_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles input.KeyPress
        If Not Me.lessonCompletedAttr Then
            ' Backspace steps the cursor back and restores the normal look of that character; at
            ' position 1 it does nothing.
            If e.KeyChar = ControlChars.Back And Me.positionAttr > 1 Then
                Me.positionAttr -= 1
                ' Sends the 0-based index of the character to retype, e.g. position 3 falls to 2
                ' and index 1 is sent.
                RaiseEvent onPress(e, Me.lessonAttr.getSequence(Me.sequencePositionAttr), Me.positionAttr - 1)
                rightPressColorize(Me.positionAttr)
            ElseIf e.KeyChar <> ControlChars.Back Then
                ' A key that arrives past the end runs the release logic directly, so the sequence
                ' still completes and the key counts as the first character of the next one.
                If Me.positionAttr > Me.lessonAttr.getSequence(Me.sequencePositionAttr).Length() Then
                    input_KeyUp(input, New KeyEventArgs(CType(AscW(e.KeyChar), Keys)))
                End If
                ' onPress announces the character expected after this one: for sequence "abc" at
                ' position 2 it sends index 2 ("c"); at position 3 it sends index 0 of the next
                ' sequence, or nothing on the last one.
                If Me.positionAttr < Me.lessonAttr.getSequence(Me.sequencePositionAttr).Length() Then
                    RaiseEvent onPress(e, Me.lessonAttr.getSequence(Me.sequencePositionAttr), Me.positionAttr)
                ElseIf Me.sequencePositionAttr < Me.lessonAttr.Length Then
                    RaiseEvent onPress(e, Me.lessonAttr.getSequence(Me.sequencePositionAttr + 1), 0)
                End If
                ' Once the lesson is over, the key is not checked.
                If Not Me.lessonCompletedAttr Then
                    ' positionAttr is 1-based, hence the -1 when indexing the sequence string.
                    If e.KeyChar = Me.lessonAttr.getSequence(Me.sequencePositionAttr)(Me.positionAttr - 1) Then
                        RaiseEvent onRightPress(e)
                    Else
                        RaiseEvent onWrongPress(e)
                        ' Each miss adds one error, later reported as accuracy in
                        ' onSequenceFinished.
                        Me.accuracyAttr += 1
                        wrongPressColorize(Me.positionAttr)
                    End If
                End If
                ' Advances even after a wrong key, so a mistake stays marked and is not retyped
                ' unless backspaced.
                Me.positionAttr += 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Normally a sequence ends here, on release of the key that typed its last character, once
    ''' positionAttr has passed the length.
    ''' </summary>
    Private Sub input_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles input.KeyUp
        If e.KeyCode = Me.keyDownCode Then
            Me.keyDownCode = Keys.None
        End If
        If Not Me.lessonCompletedAttr Then
            RaiseEvent onRelease(e)
            If Me.positionAttr > Me.lessonAttr.getSequence(Me.sequencePositionAttr).Length Then
                RaiseEvent onSequenceFinished(Now.Subtract(Me.sequenceTimeAttr), Me.accuracyAttr, Me.lessonAttr.getSequence(Me.sequencePositionAttr))
                ' With sequencePositionAttr 1-based, equality with Length means the last sequence
                ' is done; lessonCompletedAttr then blocks all key handling until a new lesson is
                ' set.
                If Me.sequencePositionAttr = Me.lessonAttr.Length Then
                    Me.lessonCompletedAttr = True
                    RaiseEvent onLessonFinished(Me.lessonAttr)
                Else
                    Me.nextSequence()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' position is 1-based like positionAttr; exactly that one character on screen is restyled.
    ''' </summary>
    Public Sub rightPressColorize(ByVal position As Integer)
        Me.screen.Select(position - 1, 1)
        Me.screen.SelectionFont = New Font(screen.Font, FontStyle.Regular)
        Me.screen.SelectionColor = Color.Black
    End Sub

    Public Sub wrongPressColorize(ByVal position As Integer)
        Me.screen.Select(position - 1, 1)
        Me.screen.SelectionFont = New Font(screen.Font, FontStyle.Underline)
        Me.screen.SelectionColor = Color.Red
    End Sub

    ''' <summary>
    ''' Sends focus back to the input box so clicking the screen box does not take the keystrokes.
    ''' </summary>
    Private Sub screen_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles screen.GotFocus
        Me.input.Focus()
    End Sub

    ''' <summary>
    ''' Hides the inherited Focus so callers focusing the control land in the input box.
    ''' </summary>
    Public Shadows Function Focus() As Boolean
        Return Me.input.Focus()
    End Function

End Class
