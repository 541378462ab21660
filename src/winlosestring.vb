Option Explicit On
''' <summary>
''' Maps a result string to a letter code. ewiswin returns W for eps1, P for eps2, eps3 or eps4, and
''' L otherwise. iswin and layiswin compare against bws and lws, and bequals or lequals decides
''' whether equality or inequality counts as the match. recovercommission raises a value by
''' commission.
''' </summary>
Module winlosestring
    Public bws As String
    Public lws As String
    Public eps1 As String
    Public eps2 As String
    Public eps3 As String
    Public eps4 As String
    Public unfin As String
    Public bequals As Boolean
    Public lequals As Boolean
    Public wtemp As String
    Public Function ewiswin(ByVal w As String) As String
        ' A value equal to unfin is returned unchanged.
        If w <> unfin Then
            If eps1 = w Then
                w = "W"
            Else
                If eps2 = w Then
                    w = "P"
                Else

                    If eps3 = w Then
                        w = "P"
                    Else
                        If eps4 = w Then
                            w = "P"
                        Else
                            w = "L"
                        End If
                    End If

                End If
            End If
        End If
        Return w
    End Function
    Public Function iswin(ByVal w As String) As String
        If w <> unfin Then
            ' With bequals True, a match with bws gives "1". With bequals False, any other value
            ' gives "1".
            If bequals = True Then
                If bws = w Then
                    w = "1"
                Else
                    w = "L"
                End If
            End If
            If bequals = False Then
                If bws <> w Then
                    w = "1"
                Else
                    w = "L"
                End If
            End If
        End If

        Return w
    End Function
    Public Function layiswin(ByVal w As String) As String
        If w <> unfin Then
            If lequals = True Then
                If lws = w Then
                    w = "L"
                Else
                    w = "1"
                End If
            End If
            If lequals = False Then
                If lws <> w Then
                    w = "L"
                Else
                    w = "1"
                End If
            End If
        Else
            w = "1"
        End If
        Return w
    End Function
    Public Function recovercommission(ByVal w As Single) As Single
        If comswitch = True Then
            Dim betcomm As Single
            ' Commission is charged on the commission as well. With w = 100 and com = 5, betcomm
            ' is 5, then 5.25, so the result is 105.25.
            betcomm = w / 100 * com
            betcomm = betcomm + ((betcomm / 100) * com)
            w = w + betcomm
        Else
            w = w
        End If



        Return w

    End Function

End Module
