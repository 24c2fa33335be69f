' Pairs one Course.Lesson with a user's accuracy and keys-per-minute figures for it. User keeps
' these records, and Users reads and writes them through the XML file.
Option Strict On
Public Class LessonInfo

    Private lessonAttr As Course.Lesson

    Private accuracyAttr As Integer

    Private keyPerMinuteAttr As Integer

    ''' <summary>
    ''' The lesson reference is stored as given. User's lookups and Users' save both read this
    ''' lesson's Identifier.
    ''' </summary>
    Public Sub New(ByRef lesson As Course.Lesson, ByVal accuracyValue As Integer, ByVal kpm As Integer)
        lessonAttr = lesson
        accuracyAttr = accuracyValue
        keyPerMinuteAttr = kpm
    End Sub

    Public Property accuracy() As Integer

        Get

            Return accuracyAttr

        End Get

        Set(ByVal Value As Integer)

            accuracyAttr = Value

        End Set

    End Property


    Public Property keyPerMinute() As Integer

        Get

            Return keyPerMinuteAttr

        End Get

        Set(ByVal Value As Integer)

            keyPerMinuteAttr = Value

        End Set

    End Property


    Public Sub setLesson(ByRef lesson As Course.Lesson)

        lessonAttr = lesson

    End Sub

    Public Function getLesson() As Course.Lesson

        Return lessonAttr

    End Function

End Class
