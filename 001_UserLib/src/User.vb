' Holds one user's identifier, sound preference and a growable list of LessonInfo records, matched
' by lesson Identifier. The list is a 1-based array: slot 0 is never used, and userLessonsTotal is
' both the count and the last valid index. addLessonInfo grows the array one slot at a time.
Option Strict On
Public Class User

    Private identifierAttr As String

    Private soundOnAttr As Boolean

    Private userLessonsInfo As LessonInfo()

    Private userLessonsTotal As Integer

    Public Sub New(ByVal id As String)
        identifierAttr = id
        soundOnAttr = True
        userLessonsTotal = 0
    End Sub

    Public ReadOnly Property lessonsLength() As Integer

        Get

            Return userLessonsTotal

        End Get

    End Property

    Public Property identifier() As String

        Get

            Return identifierAttr

        End Get

        Set(ByVal Value As String)

            identifierAttr = Value

        End Set

    End Property

    Public Property soundOn() As Boolean

        Get

            Return soundOnAttr

        End Get

        Set(ByVal Value As Boolean)

            soundOnAttr = Value

        End Set

    End Property

    Public Sub setLessonInfo(ByVal lessonInfo As LessonInfo)

        Dim found As Boolean = False

        ' Every matching record is replaced, not just the first. A new record is appended only
        ' when none matched.
        For index = 1 To userLessonsTotal

            If userLessonsInfo(index).getLesson().Identifier = lessonInfo.getLesson().Identifier Then
                found = True
                userLessonsInfo(index) = lessonInfo
            End If

        Next index

        If Not (found) Then

            addLessonInfo(lessonInfo)

        End If

    End Sub


    Public Sub addLessonInfo(ByVal lessonInfo As LessonInfo)

        userLessonsTotal += 1
        ' ReDim Preserve keeps the earlier entries. For example, when the total becomes 3, the
        ' array becomes 0 to 3 and the new record lands in slot 3.
        ReDim Preserve userLessonsInfo(userLessonsTotal)
        userLessonsInfo(userLessonsTotal) = lessonInfo

    End Sub

    Public Function getLessonInfoByIndex(ByVal index As Integer) As LessonInfo

        If index > userLessonsTotal Or index < 1 Then
            Return Nothing
        End If

        Return userLessonsInfo(index)

    End Function

    Public Function getLessonInfoByLesson(ByVal identifier As String) As LessonInfo

        ' Scans slots 1 to the total and stops at the first match. Returns Nothing when nothing
        ' matches or the list is empty.
        For index = 1 To userLessonsTotal

            If userLessonsInfo(index).getLesson.Identifier = identifier Then
                Return userLessonsInfo(index)
            End If

        Next index

        Return Nothing

    End Function

End Class
