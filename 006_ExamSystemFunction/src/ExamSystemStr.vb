Imports System.IO
Imports System.Net
Public Class ExamSystemStr

    '写数字到大写
    Public Shared Function GetDigitalToCapital(ByVal i As Integer) As String
        Dim cardNo As String = ""
        Select Case i.ToString.Length - 1
            Case 0
                cardNo = ReturnCapital(CInt(Mid(i.ToString, 1, 1)))
            Case 1
                cardNo = ReturnCapital(CInt(Mid(i.ToString, 1, 1))) & "十" & ReturnCapital(CInt(Mid(i.ToString, 2, 1)))
            Case 2
                cardNo = ReturnCapital(CInt(Mid(i.ToString, 1, 1))) & "百" & ReturnCapital(CInt(Mid(i.ToString, 2, 1))) & _
                          "十" & ReturnCapital(CInt(Mid(i.ToString, 3, 1)))
            Case 3
                cardNo = ReturnCapital(CInt(Mid(i.ToString, 1, 1))) & "千" & ReturnCapital(CInt(Mid(i.ToString, 2, 1))) & _
                        "百" & ReturnCapital(CInt(Mid(i.ToString, 3, 1))) & "十" & ReturnCapital(CInt(Mid(i.ToString, 4, 1)))
            Case 4
                ' cardNo is still empty here, so only the ten-thousands digit and 万 are added.
                Dim tempString = ReturnCapital(CInt(Mid(i.ToString, 1, 1))) & "万" & cardNo
                cardNo = tempString & ReturnCapital(CInt(Mid(i.ToString, 2, 1))) & "千" & ReturnCapital(CInt(Mid(i.ToString, 3, 1))) & _
                      "百" & ReturnCapital(CInt(Mid(i.ToString, 4, 1))) & "十" & ReturnCapital(CInt(Mid(i.ToString, 5, 1)))
            Case 5
                Dim tempString1 = ReturnCapital(CInt(Mid(i.ToString, 1, 1))) & "十" & ReturnCapital(CInt(Mid(i.ToString, 2, 1))) & "万" & cardNo
                Dim tempString2 = ReturnCapital(CInt(Mid(i.ToString, 3, 1))) & "千" & ReturnCapital(CInt(Mid(i.ToString, 4, 1))) & _
              "百" & ReturnCapital(CInt(Mid(i.ToString, 5, 1))) & "十" & ReturnCapital(CInt(Mid(i.ToString, 6, 1)))
                cardNo = tempString1 & tempString2
            Case Else
                Return "本函数只支持6位转换,你的输入有误!!"
        End Select
        ' A zero digit reads 零 without its unit, a run of zeros one 零, and none stands before 万 or
        ' at the end: 105 gives 一百零五, 100 gives 一百 and 100100 gives 一十万零一百.
        cardNo = System.Text.RegularExpressions.Regex.Replace(cardNo, "零[十百千]", "零")
        cardNo = System.Text.RegularExpressions.Regex.Replace(cardNo, "零+", "零").Replace("零万", "万")
        If cardNo.Length > 1 Then cardNo = cardNo.TrimEnd("零"c)
        Return cardNo

    End Function

    ''' <summary>
    ''' Zero gives 零, and any value outside 0 to 9 an empty string.
    ''' </summary>
    Public Shared Function ReturnCapital(ByVal j As Integer) As String
        Dim temp As String = ""
        Select Case j
            Case 0
                temp = "零"
            Case 1
                temp = "一"
            Case 2
                temp = "二"
            Case 3
                temp = "三"
            Case 4
                temp = "四"
            Case 5
                temp = "五"
            Case 6
                temp = "六"
            Case 7
                temp = "七"
            Case 8
                temp = "八"
            Case 9
                temp = "九"
        End Select
        Return temp
    End Function

    '获取字符串所代表的宽度
    Public Shared Function TheStringWidth(ByVal TheString As String, ByVal TheFont As String, ByVal TheFontSize As Integer) As Single
        '函数中的3个参数, 一个是 要计算宽度的的字符串, 另一个是 设置的字体, 最后一个是设置的字体大小
        Dim TargetForm As New System.Windows.Forms.Form() '声明一个Form
        Dim StringSize As New System.Drawing.SizeF() '声明一个字符串的尺寸值
        Dim StringValues As String = TheString '需要求宽度的字符串赋值 

        Dim g As System.Drawing.Graphics = TargetForm.CreateGraphics '声明一个Graphics
        ' Always bold, so widths suit bold text; the size is in points.
        Dim fmt As New System.Drawing.Font(TheFont, TheFontSize, System.Drawing.FontStyle.Bold) '声明一个Font
        StringSize = g.MeasureString(StringValues, fmt) '测量字符串
        Dim StringWidth As Single = StringSize.Width '获得字符串的宽度

        Return StringWidth
    End Function



    Public Shared Function StringTools(ByVal TheString As String, ByVal KeyWord As String, ByVal Separator As String) As String
        '第一个参数是: 要被获取字符的 字符串 比如: "ABCDEF"
        '第二个参数是: 关键字 比如要获取第三个 就是 "C"
        '第三个是: 要截取到哪一个分隔符为止 比如要到 "E" 为止

        Try
            ' ABCDEF with C and E gives D. An absent KeyWord makes InStr return 0, so the slice
            ' starts at Len(KeyWord).
            StringTools = Mid(TheString, InStr(TheString, KeyWord) + Len(KeyWord), Len(TheString))

            Dim ihao As Integer
            ihao = StringTools.IndexOf(Separator)
            ' A missing Separator gives -1; Remove then throws, and the catch logs and returns
            ' Nothing.
            StringTools = StringTools.Remove(ihao, StringTools.Length - ihao)

        Catch ex As Exception


            ExamSystemFileOperation.SaveTxt("ExamSystemError.txt", ex.ToString, "ExamSystemStr")
            StringTools = Nothing

        End Try
    End Function


    '删除数字
    Public Shared Function DELLdigitalInStr(ByVal SouStr As String) As String
        Dim i As Integer = 0
        Dim szstr As String = SouStr
        While i < 10
            szstr = Replace(szstr, CType(i, String), "")
            i = i + 1
        End While
        DELLdigitalInStr = szstr
    End Function
    '删除空格
    Public Shared Function DELLSpacesInStr(ByVal SouStr As String) As String
        Dim szstr As String = SouStr
        ' Only U+0020 is removed; tabs and other whitespace stay.
        szstr = Replace(szstr, " ", "")
        DELLSpacesInStr = szstr
    End Function

    '将字符串转换成小写
    Public Shared Function CapitalToLowerClase(ByVal SouStr As String) As String
        Dim szstr As String = SouStr
        szstr = LCase(szstr)
        CapitalToLowerClase = szstr
    End Function

    '提取字符串中所包含的数字
    Public Shared Function Extractdigital(ByVal SouStr As String) As String
        ' Returns one character: the first IsNumeric accepts, else the last one, or empty for
        ' empty input. Key derivation in ExamSystemServerConn relies on this single digit.
        Dim k As Integer
        Dim temp As String = ""
        For k = 1 To SouStr.Length
            temp = Mid(SouStr, k, 1)
            If IsNumeric(temp) Then Exit For
        Next
        Extractdigital = temp
    End Function


    ''' <summary>
    ''' Removes characters listed in Objstr whose code is 0 to 255; higher codes stay even if
    ''' listed.
    ''' </summary>
    Public Shared Function RemoveChar(ByVal SourStr As String, ByVal Objstr As String) As String
        Dim LenStr As Integer
        Dim ChkStr As String
        Dim sAsc As String
        Dim varstring As String
        varstring = SourStr
        LenStr = Len(varstring)
        If LenStr >= 1 Then
            Dim i As Integer
            For i = 1 To LenStr
                ChkStr = Mid$(varstring, i, 1)
                sAsc = AscW(ChkStr)
                If sAsc < 0 Or sAsc > 255 Then
                ElseIf InStr(Objstr, ChkStr) > 0 Then
                    ' A single * keeps the length, so position i stays valid; the final pass also
                    ' strips any * already present.
                    varstring = Replace(varstring, ChkStr, "*")
                End If
            Next
        End If
        varstring = Replace(varstring, "*", "")
        RemoveChar = varstring
    End Function

    '过滤0-255ASCII
    Public Shared Function RemoveOtherChar(ByVal SourStr As String) As String
        Dim LenStr As Integer
        Dim ChkStr As String
        Dim sAsc As String
        Dim varstring As String
        varstring = SourStr
        LenStr = Len(varstring)
        If LenStr >= 1 Then

            For i = 1 To LenStr
                ChkStr = Mid$(varstring, i, 1)
                sAsc = AscW(ChkStr)
                If sAsc < 0 Or sAsc > 255 Then
                    varstring = Replace(varstring, ChkStr, "*")
                End If
            Next
        End If
        varstring = Replace(varstring, "*", "")
        RemoveOtherChar = varstring
    End Function

    Public Shared Function ReturnArray(ByVal SouString As String, ByVal KeyString As String)
        ' Fixed 1001 slots (0 to 1000); unused ones stay Nothing, and more pieces overflow the
        ' array.
        Dim temp(1000) As String
        Dim i As Integer = 0
        ' One leading separator is dropped and a trailing one adds no empty piece, so ,a,b, gives
        ' a and b.
        If InStr(SouString, KeyString) = 1 Then
            SouString = Mid(SouString, InStr(SouString, KeyString) + 1)
        End If
        Do While SouString.Length >= 1

            If InStr(SouString, KeyString) > 0 Then

                temp(i) = Mid(SouString, 1, InStr(SouString, KeyString) - 1)
                SouString = Mid(SouString, InStr(SouString, KeyString) + 1)
                i = i + 1
            Else
                temp(i) = SouString
                Exit Do
            End If
        Loop
        ReturnArray = temp
    End Function


    '返回16位的随机字符串
    Public Shared Function ReturnRandomString() As String
        ReturnRandomString = ExamSystemMD5.MD5(Guid.NewGuid.ToString, 16)
    End Function

    '返回线程的目前时间
    Public Shared Function GetTimeOneself(ByVal i As Integer) As String
        Dim datenow As Date = Date.Now
        Dim szstr As String
        ' Seeded from the millisecond, so calls in the same millisecond append the same digits.
        Dim myrand As New Random(Date.Now.Millisecond) '创建随机数
        szstr = CStr(datenow.Year) & CStr(datenow.Month) & CStr(datenow.Day) & CStr(datenow.Hour) & CStr(datenow.Minute) & CStr(datenow.Second) & CStr(datenow.Millisecond)
        Do While True
            szstr &= myrand.NextDouble
            If szstr.Length >= i Then
                ' Takes i characters starting at Length - i, leaving off the last one; when Length
                ' equals i the start is 0 and Mid throws.
                szstr = Mid(szstr, szstr.Length - i, i)
                Exit Do
            End If
        Loop

        Return szstr
    End Function

    '利用http协议发送get请求 
    Public Shared Function httpsend_get(ByVal geturl As String) As String
        ' Returns the body, or the error text on failure; both come back as a plain string.
        Try
            Dim uri As String = geturl
            Dim httpuri As New Uri(geturl)
            Dim m_request As System.Net.WebRequest
            m_request = System.Net.HttpWebRequest.Create(uri)
            ' A non-HTTP scheme yields another WebRequest type; this cast then throws and the
            ' generic catch returns its text.
            Dim myrequest As System.Net.HttpWebRequest = m_request
            myrequest.KeepAlive = True
            '设置请求的超时时间
            myrequest.Timeout = 1000 * 5 * 60
            '发送请求的方式, 请求方式有POST,GET,PUT,DELETE等相同的
            myrequest.Method = "GET"
            Dim myresponse As System.Net.WebResponse
            '获得对请求的应答 
            myresponse = myrequest.GetResponse
            Dim httpresponse As System.Net.HttpWebResponse = myresponse
            '返回调用 Internet 资源的状态代码。
            Dim stat As Integer = httpresponse.StatusCode
            myrequest = m_request
            httpresponse = myresponse

            Dim responseStream As Stream
            responseStream = httpresponse.GetResponseStream

            ' Decodes with the system ANSI code page, ignoring the response's declared charset.
            Dim responseStreamReader As New StreamReader(responseStream, System.Text.Encoding.Default)
            Dim alltext As String
            alltext = responseStreamReader.ReadToEnd
            httpsend_get = alltext
            responseStreamReader.Close()
            responseStream.Close()
            myresponse.Close()
            m_request.Abort()
        Catch ex As WebException
            ' Only this exact English 500 message is replaced; other messages pass through.
            httpsend_get = Replace(ex.Message.ToString, "The remote server returned an error: (500) Internal Server Error.", "服务器出现故障无法连接")
            Exit Function
        Catch ex As Exception
            httpsend_get = ex.ToString
            Exit Function
        End Try
    End Function
End Class
