' Reads typed settings from an XMLFileConfig and parses fixed-position numeric text. The
' AssegnaParametro functions leave their ByRef target unchanged and return False when a setting is
' missing or, for integers, not numeric. The SplitKey functions turn a key into a zero-based
' start, a length and, for numbers, a decimal count; StrToDec and StrToInt return 0 for text they
' cannot parse.
Namespace ContactNet.fendalia.common
Public Class GesCfgParam

    Public Function AssegnaParametroInt(ByRef Param As Integer, ByVal Paramstr As String, ByVal XMLFile As XMLFileConfig) As Boolean
        Dim tmp As String
        tmp = XMLFile.GetSettingDefault(Paramstr, Nothing)
        ' Nothing is the default so that a missing setting can be told apart from a present one;
        ' IsNumeric also accepts values such as "1.5", which CInt rounds to an integer.
        If tmp Is Nothing OrElse Not (IsNumeric(tmp)) Then
            Return False
        Else
            Param = CInt(tmp)
            Return True
        End If

    End Function

    Public Function AssegnaParametroStr(ByRef Param As String, ByVal Paramstr As String, ByVal XMLFile As XMLFileConfig) As Boolean
        Dim tmp As String
        tmp = XMLFile.GetSettingDefault(Paramstr, Nothing)
        If tmp Is Nothing Then
            Return False
        Else
            Param = tmp
            Return True
        End If

    End Function


    Public Function SplitKeyForNumber(ByVal key As String, ByVal sep As Char, ByRef startKey As Integer, ByRef lenkey As Integer, ByRef ndec As Integer) As Boolean
        Dim ArrayKey() As String
        Try
            ArrayKey = key.Split(sep)
            ' At least three parts are needed and extra parts are ignored; with sep ";" the key
            ' "5;3;2" gives startKey 4, lenkey 3 and ndec 2. A non-numeric part makes CInt throw
            ' and the function returns False, but outputs assigned before that part keep their new
            ' values.
            If UBound(ArrayKey) > 1 Then
                startKey = CInt(ArrayKey(0)) - 1
                lenkey = CInt(ArrayKey(1))
                ndec = CInt(ArrayKey(2))
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function SplitKeyForString(ByVal key As String, ByVal sep As Char, ByRef startKey As Integer, ByRef lenkey As Integer) As Boolean
        Dim ArrayKey() As String
        Try
            ArrayKey = key.Split(sep)
            ' At least two parts are needed; "10;4" gives startKey 9 and lenkey 4.
            If UBound(ArrayKey) > 0 Then
                startKey = CInt(ArrayKey(0)) - 1
                lenkey = CInt(ArrayKey(1))
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try

    End Function

    ' testo formato NNNNN.dd ...ma anche senza il punto se ndec = 0 
    ' con il punto si possono avere includendo il punto al + NNN.ddd d decimali
    Public Function StrToDec(ByVal testo As String, ByVal ndec As Integer) As Decimal
        Dim intero As String = "0"
        Dim decimali As String = "0"

        Try
            Dim testoTrim As String = testo.Trim

            ' With no decimals the whole trimmed text is converted, and non-numeric text ends in
            ' the catch, which returns 0.
            If ndec = 0 Then
                Return CDec(testoTrim)
            End If

            ' Text shorter than ndec gives 0, and text exactly ndec long is all decimals, so "25"
            ' with ndec 2 gives 0.25.
            If testoTrim.Length < ndec Then
                Return CDec(0)
            End If

            If testoTrim.Length = ndec Then
                decimali = Right(testoTrim, ndec)
                If IsNumeric(decimali) Then
                    Return CDec(CDec(decimali) / (10 ^ ndec))
                Else
                    Return CDec(0)
                End If
            End If

            If ndec > 0 Then
                decimali = Right(testoTrim, ndec)
            End If

            ' The last ndec characters are the decimals and the rest is the integer part: "12345"
            ' with ndec 2 gives 123 + 0.45 = 123.45, while "-12345" gives -123 - 0.45 = -123.45,
            ' because the fraction is subtracted for a negative integer part.
            intero = Left(testoTrim, Len(testoTrim) - ndec)
            If IsNumeric(intero) And IsNumeric(decimali) Then
                If intero.StartsWith("-") Then
                    Return CDec(CDec(intero) - CDec(decimali) / (10 ^ ndec))
                End If
                Return CDec(CDec(intero) + CDec(decimali) / (10 ^ ndec))
            Else
                Return CDec(0)
            End If
        Catch
            Return CDec(0)
        End Try

    End Function

    Public Function StrToInt(ByVal testo As String) As Integer
        ' In VB, comparing a string to Nothing treats Nothing and "" alike.
        If testo = Nothing OrElse testo = String.Empty Then
            Return 0
        End If

        Try
            ' Non-numeric text gives 0, and a value CInt cannot convert, such as one outside the
            ' Integer range, is caught and also gives 0.
            If IsNumeric(testo) Then
                Return CInt(testo)
            Else
                Return 0
            End If
        Catch
            Return 0
        End Try

    End Function

End Class
End Namespace
