''' <summary>
''' Validates a 21-digit numeric ID by checking that its digit fields agree with each other, and
''' tests whether an HTTP request to a fixed site succeeds. The two functions do not call each
''' other. chkNetwork's only outside effect is setting Main.pNetwork to True when the request
''' succeeds.
''' </summary>
Module FunctionAS
    '-----------------------------------------------------------------------------
    ' ID_Check
    ' 機能：ID 21桁チェック
    ' 引数：Password  パスワード
    ' 戻値：True      ID適正 False   ID不正
    '-----------------------------------------------------------------------------
    Public Function ID_Check(ByVal Password As String) As Boolean
        Dim calcNum As Long
        Dim spareNum As Long
        Dim keyNum As Long
        Dim p_Yobi As Integer

        ' The result stays False unless one of the range checks below sets it True, so a
        ' first-five-digit value outside all four ranges returns False.
        ID_Check = False

        ' 文字列が数字の場合に処理する。
        If Double.TryParse(Password, Nothing) = True And _
            Password.Length = 21 Then

        Else
            ' Anything Double.TryParse rejects, or any string whose length is not exactly 21, is
            ' refused here, so the slicing below always works on 21 characters.
            Return False
        End If

        If Len(Password) <> 21 Then ID_Check = False : Exit Function
        ' key
        keyNum = Val(Right(Password, 11))
        ' 算出データ
        calcNum = Val(Left(Password, 5))
        ' 予備
        spareNum = Val(Mid(Password, 10, 1))
        p_Yobi = spareNum

        ' The ID is read as three numbers: characters 1–5 (calcNum), character 10 (spareNum) and
        ' characters 11–21 (keyNum). A zero in any of them fails the ID.
        If keyNum = 0 Or calcNum = 0 Or spareNum = 0 Then
           Return False
        End If

        ' calcNum must equal floor(sqrt(keyNum − 6)) − 2. For example, keyNum 10006 gives sqrt
        ' 100, so calcNum must be 98.
        If calcNum <> Math.Floor(Math.Sqrt(CDbl(keyNum - 6)) - 2) Then
            Return False
        End If

        ' Characters 6–9 must match the four digits after "0." in the fractional part of
        ' sqrt(calcNum + 4), formatted to four decimals, so they are rounded rather than
        ' truncated.
        If Mid(Password, 6, 4) <> Mid(Format(Math.Sqrt(CDbl(calcNum + 4)) - Int(Math.Sqrt(CDbl(calcNum + 4))), "0.0000"), 3, 4) Then
            Return False
        End If

        ' The range bounds are exclusive, so values such as 19999 or 20000 match no range and the
        ' result stays False.
        If calcNum > 10000 And calcNum < 19999 Then
            If spareNum = 1 Then
                ID_Check = True
            Else
                Return False
            End If
        End If

        If calcNum > 20000 And calcNum < 29999 Then
            If spareNum = 2 Then
                ID_Check = True
            Else
                Return False
            End If
        End If

        If calcNum > 30000 And calcNum < 39999 Then
            If spareNum = 3 Then
                ID_Check = True
            Else
                Return False
            End If
        End If

        ' This is the only range that accepts more than one spare digit: 9, 7 or 2.
        If calcNum > 70000 And calcNum < 79999 Then
            If spareNum = 9 Or spareNum = 7 Or spareNum = 2 Then
                ID_Check = True
            Else
                Return False
            End If
        End If
    End Function

    Public Function chkNetwork() As Boolean
        Dim urlstr As String = "http://www.vendor.example"

        ' インターネット接続可能FLg
        chkNetwork = False

        ' GetResponse throws WebException for failure statuses, so only a successful response
        ' reaches the flag assignments below. Other exception types are not caught and pass to the
        ' caller.
        Dim req As System.Net.HttpWebRequest = _
            DirectCast(System.Net.WebRequest.Create(urlstr), _
                System.Net.HttpWebRequest)
        Dim res As System.Net.HttpWebResponse = Nothing
        Try
            'サーバーからの応答を受信する
            res = DirectCast(req.GetResponse(), _
                System.Net.HttpWebResponse)
            ' The shared flag is only ever set True here. A failed check leaves its previous value
            ' unchanged.
            Main.pNetwork = True
            chkNetwork = True
        Catch ex As System.Net.WebException
            'HTTPプロトコルエラーかどうか調べる
            If ex.Status = System.Net.WebExceptionStatus.ProtocolError _
                Then
                'HttpWebResponseを取得
                Dim errres As System.Net.HttpWebResponse = _
                    DirectCast(ex.Response, _
                    System.Net.HttpWebResponse)
                ' The error response is closed so its connection is released.
                errres.Close()
            End If
        Finally
            If Not res Is Nothing Then res.Close()
        End Try
    End Function
End Module
