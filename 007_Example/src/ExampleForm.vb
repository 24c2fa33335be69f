''' <summary>
''' The example program: one window that runs the lessons of lessons.xml for one user, lights
''' the next key and finger, and records the user's results in users.xml.
''' </summary>
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' WithEvents lets the field_ handlers below receive the typing field's events. The board and
    ''' the two hands only show what those handlers tell them.
    ''' </summary>
    Private WithEvents field As New TypingField.TypingField
    Private board As New Keyboard.keyboard
    Private leftHand As New TypingFinger.TypingFinger(TypingFinger.Hand.LEFT)
    Private rightHand As New TypingFinger.TypingFinger(TypingFinger.Hand.RIGHT)
    Private lessons As Course.Lessons
    Private users As UserLib.Users
    Private user As UserLib.User
    ''' <summary>
    ''' Counts from one, like the lessons' own numbering: 1 is the first lesson and lessons.Length
    ''' is the last.
    ''' </summary>
    Private lessonIndex As Integer
    ''' <summary>
    ''' These three totals are reset when a lesson begins and summed over its sequences. characters
    ''' counts expected characters, and wrongPresses counts the mistakes the field reports.
    ''' </summary>
    Private characters As Integer
    Private wrongPresses As Integer
    Private time As TimeSpan

    ''' <summary>
    ''' The first argument names the user, the login name when none is given.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        ' Both XML files are looked for beside the program, not in the working folder.
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim userId As String = Environment.UserName
        If args.Length > 0 Then
            userId = args(0)
        End If
        Application.Run(New ExampleForm(IO.Path.Combine(folder, "lessons.xml"), IO.Path.Combine(folder, "users.xml"), userId))
    End Sub

    Public Sub New(ByVal lessonsFile As String, ByVal usersFile As String, ByVal userId As String)
        ' Lessons are read first because loading users needs them to link each stored result to
        ' its Lesson.
        lessons = New Course.Lessons(lessonsFile)
        lessons.loadLessonsFromFile()
        users = New UserLib.Users(usersFile)
        ' On a first run there is no users file yet; the first saveUsersToFile writes it.
        If IO.File.Exists(usersFile) Then
            users.loadUsersFromFile(lessons)
        End If
        ' An unknown user is added with no results, so the results are saved under that name.
        user = users.getUserByIdentifier(userId)
        If user Is Nothing Then
            user = New UserLib.User(userId)
            users.addUser(user)
        End If

        Me.Text = userId
        ' The parts were laid out for a font of this size; under Mono the default font is wider
        ' and would stretch their layout.
        Me.Font = New Font("Liberation Sans", 8.25!)
        Me.ClientSize = New Size(871, 415)
        field.Location = New Point(123, 0)
        leftHand.Location = New Point(0, 234)
        board.Location = New Point(165, 234)
        rightHand.Location = New Point(711, 234)
        Me.Controls.AddRange(New Control() {field, board, leftHand, rightHand})

        lessonIndex = 1
        ' Setting the lesson raises onLessonBegins, which resets the totals and lights the first
        ' key.
        field.lesson = lessons.getLessonByIndex(lessonIndex)
    End Sub

    Private Sub showNextKey(ByVal key As String)
        board.setFocusKey(key)
        leftHand.setKey(key)
        rightHand.setKey(key)
    End Sub

    Private Sub field_onLessonBegins(ByVal lesson As Course.Lesson) Handles field.onLessonBegins
        characters = 0
        wrongPresses = 0
        time = TimeSpan.Zero
        ' Lights the first character of the first sequence. Sequences are numbered from 1, and
        ' characters within a sequence from 0.
        showNextKey(lesson.getSequence(1)(0))
    End Sub

    Private Sub field_onPress(ByVal e As KeyPressEventArgs, ByVal sequence As String, ByVal position As Integer) Handles field.onPress
        board.setPressKey(e.KeyChar)
        ' The field passes the next expected character, so the key just typed shows pressed while
        ' the next one is lit.
        showNextKey(sequence(position))
    End Sub

    Private Sub field_onRelease(ByVal e As KeyEventArgs) Handles field.onRelease
        ' Only pressed keys return to rest; the lit next key keeps its focus.
        board.setAllKeysUnpressed()
    End Sub

    Private Sub field_onSequenceFinished(ByVal delay As TimeSpan, ByVal accuracy As Integer, ByVal sequence As String) Handles field.onSequenceFinished
        characters += sequence.Length
        ' The accuracy argument holds the count of wrong presses in that sequence.
        wrongPresses += accuracy
        time += delay
    End Sub

    Private Sub field_onLessonFinished(ByVal lesson As Course.Lesson) Handles field.onLessonFinished
        ' Example: 3 characters with 1 wrong press give 100 * 2 / 3 = 66.67, which rounds to 67.
        Dim accuracy As Integer = CInt(100 * (characters - wrongPresses) / characters)
        ' Math.Max keeps the divisor at least 1 ms. For example, 3 characters in 6000 ms give 30
        ' keys per minute.
        Dim keysPerMinute As Integer = CInt(characters * 60000 / Math.Max(1, time.TotalMilliseconds))
        user.setLessonInfo(New UserLib.LessonInfo(lesson, accuracy, keysPerMinute))
        users.saveUsersToFile()
        Me.Text = user.identifier & " - " & lesson.Identifier & " : " & accuracy & " %, " & keysPerMinute & " keys per minute"
        ' After the last lesson, lessonIndex stays where it is and no new lesson is set.
        If lessonIndex < lessons.Length Then
            lessonIndex += 1
            field.lesson = lessons.getLessonByIndex(lessonIndex)
        End If
    End Sub

End Class
