''' <summary>
''' Highlights keys on an on-screen keyboard made of KeyboardKey controls. setFocusKey lights the
''' key whose primary or second character matches, lights a Shift key for listed second characters,
''' and returns any other focused key to up. setPressKey marks every matching key pressed, and
''' setAllKeysUnpressed returns keys in finishPress status to up.
''' </summary>
Public Class keyboard
    Public Sub setFocusKey(ByVal key As String)
        ' The Shift key lit here stays lit when the loop reaches it after the character's key.
        Dim shiftKey As String = ""
        For Each oneKey As KeyboardKey.KeyboardKey In Controls
            If oneKey.key = key Then
                oneKey.setKeyFocus()
            ElseIf oneKey.secondKey = key Then
                oneKey.setKeyFocus()
                ' Only a match on the second character can light a Shift key: a character in this
                ' set lights RightShift, one in the next set lights LeftShift, and any other
                ' lights neither.
                If "ًٌٍَُِْ&*()_+"":/؟.،,’ـأإآ".Contains(key) Then
                    shiftKey = "RightShift"
                    For Each otherKey As KeyboardKey.KeyboardKey In Controls
                        If otherKey.key = "RightShift" Then
                            otherKey.setKeyFocus()
                        End If
                    Next
                ElseIf "!@#$%^[]{}ّلألإلآ".Contains(key) Then
                    shiftKey = "LeftShift"
                    For Each otherKey As KeyboardKey.KeyboardKey In Controls
                        If otherKey.key = "LeftShift" Then
                            otherKey.setKeyFocus()
                        End If
                    Next
                End If
            ElseIf oneKey.keyStatus = KeyboardKey.KeyStatus.focusKey And oneKey.key <> shiftKey Then
                oneKey.setKeyUp()
            End If
        Next
    End Sub

    Public Sub setPressKey(ByVal key As String)
        For Each oneKey As KeyboardKey.KeyboardKey In Controls
            If oneKey.key = key Or oneKey.secondKey = key Then
                oneKey.setKeyPress()
            End If
        Next
    End Sub

    Public Sub setAllKeysUnpressed()
        For Each oneKey As KeyboardKey.KeyboardKey In Controls
            ' Keys in focusKey status stay lit here.
            If oneKey.keyStatus = KeyboardKey.KeyStatus.finishPress Then
                oneKey.setKeyUp()
            End If
        Next
    End Sub

End Class
