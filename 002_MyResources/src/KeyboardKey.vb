Namespace KeyboardKey

    ''' <summary>
    ''' keyUp is the resting state, so a new key starts at rest.
    ''' </summary>
    Public Enum KeyStatus
        keyUp
        focusKey
        finishPress
    End Enum

    ''' <summary>
    ''' One key of the on-screen keyboard: shows the picture of its key for its state.
    ''' </summary>
    Public Class KeyboardKey
        Inherits System.Windows.Forms.UserControl

        Private keyAttr As String = ""
        Private secondKeyAttr As String = ""
        Private keyStatusAttr As KeyStatus = KeyStatus.keyUp

        Public Sub New()
            Me.BackgroundImageLayout = ImageLayout.Stretch
        End Sub

        Public Property key() As String
            Get
                Return keyAttr
            End Get
            Set(ByVal value As String)
                keyAttr = value
                showPicture()
            End Set
        End Property

        Public Property secondKey() As String
            Get
                Return secondKeyAttr
            End Get
            Set(ByVal value As String)
                secondKeyAttr = value
            End Set
        End Property

        Public ReadOnly Property keyStatus() As KeyStatus
            Get
                Return keyStatusAttr
            End Get
        End Property

        Public Sub setKeyFocus()
            keyStatusAttr = KeyStatus.focusKey
            showPicture()
        End Sub

        Public Sub setKeyPress()
            keyStatusAttr = KeyStatus.finishPress
            showPicture()
        End Sub

        Public Sub setKeyUp()
            keyStatusAttr = KeyStatus.keyUp
            showPicture()
        End Sub

        ''' <summary>
        ''' Pictures are named key, keyFocus or keyPressed followed by the key. Some keys have
        ''' their pictures only under a "1" before the key (key1ت).
        ''' </summary>
        Private Sub showPicture()
            Dim prefix As String = "key"
            If keyStatusAttr = KeyStatus.focusKey Then
                prefix = "keyFocus"
            ElseIf keyStatusAttr = KeyStatus.finishPress Then
                prefix = "keyPressed"
            End If
            Dim picture As Object = My.Resources.keys.ResourceManager.GetObject(prefix & keyAttr)
            If picture Is Nothing Then
                picture = My.Resources.keys.ResourceManager.GetObject(prefix & "1" & keyAttr)
            End If
            Me.BackgroundImage = CType(picture, Image)
        End Sub

    End Class

End Namespace
