''' <summary>
''' Converts between millimetres and hundredths of an inch, and parses text into numbers, returning
''' 0 instead of throwing when parsing fails.
''' </summary>
Module CommonFunc
    ' **********************************************
    '  単位変換：ミリ->プリンター単位
    '  IN : ミリの数値
    '  OUT: プリンター単位
    ' **********************************************
    Public Function MMtoPrintUnit(ByVal mmVal As Single) As Single
        ' Millimetres divided by 25.4 give inches, and times 100 give hundredths of an inch; 25.4
        ' mm gives 100.
        MMtoPrintUnit = mmVal * (1 / 25.4) * 100
    End Function

    ' **********************************************
    '  単位変換：プリンター単位->ミリ
    '  IN : プリンター単位
    '  OUT: ミリの数値
    ' **********************************************
    Public Function PrintUnitToMM(ByVal inchVal As Single) As Single
        ' Reverses MMtoPrintUnit, so 100 gives 25.4 mm.
        PrintUnitToMM = inchVal / ((1 / 25.4) * 100)
    End Function

    ' **********************************************
    '  文字列を数値に変換
    '  IN : 文字列
    '  OUT: 数値
    ' **********************************************
    Function TextToInteger(ByVal sStr As String) As Integer
        'エラートラップ開始
        Try
            ' Null, empty or fractional text such as 12.5, or out-of-range values, throw and yield
            ' 0, which looks the same as a real 0.
            TextToInteger = Integer.Parse(sStr)
        Catch ex As Exception
            TextToInteger = 0
        End Try

    End Function

    ' **********************************************
    '  文字列を数値に変換(シングル型に)
    '  IN : 文字列
    '  OUT: 数値
    ' **********************************************
    Function TextToSingle(ByVal sStr As String) As Single
        'エラートラップ開始
        Try
            ' Parsing follows the current culture's decimal separator, and failures give 0.
            TextToSingle = Single.Parse(sStr)
        Catch ex As Exception
            TextToSingle = 0
        End Try

    End Function

End Module
