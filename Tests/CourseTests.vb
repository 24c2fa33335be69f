Imports Course
Imports Xunit

Public Class CourseTests

    ''' <summary>
    ''' Two lessons: a with two sequences and b with three. The user tests share this data through
    ''' loadLessons.
    ''' </summary>
    Public Const lessonsXml As String = "<Lessons><Lesson id=""a""><S>بيت</S><S>باب</S></Lesson><Lesson id=""b""><S>قلم</S><S>نور</S><S>شمس</S></Lesson></Lessons>"

    Public Shared Function loadLessons() As Lessons
        ' writeFile puts the XML in a new temporary file, and its path is given to Lessons.
        Dim lessons As New Lessons(writeFile(lessonsXml))
        lessons.loadLessonsFromFile()
        Return lessons
    End Function

    <Fact>
    Public Sub LoadsLessonsAndFindsThemByIndexAndIdentifier()
        Dim lessons As Lessons = loadLessons()

        Assert.Equal(2, lessons.Length)
        Assert.Equal("a", lessons.getLessonByIndex(1).Identifier)
        ' Same shows that the index and identifier lookups return the one Lesson object.
        Assert.Same(lessons.getLessonByIndex(2), lessons.getLessonByIdentifier("b"))
        Assert.Equal("شمس", lessons.getLessonByIdentifier("b").getSequence(3))
        ' Lessons are numbered 1 to Length. Index 0, index Length + 1 and an unknown identifier
        ' all return Nothing.
        Assert.Null(lessons.getLessonByIndex(0))
        Assert.Null(lessons.getLessonByIndex(3))
        Assert.Null(lessons.getLessonByIdentifier("c"))
    End Sub

    <Fact>
    Public Sub SequencesRunFromOneToLength()
        Dim lesson As New Lesson("x")
        lesson.addSequence("بيت")
        lesson.addSequence("باب")
        lesson.addSequence("قلم")

        Assert.Equal(3, lesson.Length)
        ' Sequences keep the order they were added in, starting at number 1.
        Assert.Equal({"بيت", "باب", "قلم"}, {lesson.getSequence(1), lesson.getSequence(2), lesson.getSequence(3)})
        Assert.Null(lesson.getSequence(0))
        Assert.Null(lesson.getSequence(4))
    End Sub

    <Fact>
    Public Sub PrintLessonsShowsEachLessonInAMessage()
        Using closer As New MessageBoxCloser()
            loadLessons().printLessons()

            Assert.Equal(2, closer.texts.Count)
            ' texts is zero-based, so texts(1) is the second message, which belongs to lesson b.
            Assert.Contains("ID = b", closer.texts(1))
            Assert.Contains("Sequence 3 : شمس", closer.texts(1))
        End Using
    End Sub

    <Fact>
    Public Sub MalformedXmlShowsAMessageAndKeepsTheLessonsRead()
        ' The closing Lessons tag is missing, so the file is malformed.
        Dim lessons As New Lessons(writeFile("<Lessons><Lesson id=""a""><S>بيت</S></Lesson>"))
        lessons.addLesson(New Lesson("kept"))

        Using closer As New MessageBoxCloser()
            lessons.loadLessonsFromFile()

            Assert.Single(closer.texts)
        End Using
        ' The lesson added before loading stays, and lesson a of the broken file is not added.
        Assert.Equal(1, lessons.Length)
        Assert.Equal("kept", lessons.getLessonByIndex(1).Identifier)
    End Sub

End Class
