Imports System.Text

Public Class ExamSystemGetName
    Private Shared ReadOnly Rnd As New Random
    Private Const 姓 As String = "王李张刘陈杨黄赵吴周徐孙马朱胡郭何高林罗郑梁谢宋唐许韩冯邓曹彭曾肖田董袁潘于蒋蔡余杜叶程苏魏吕丁任沈姚卢姜崔钟谭陆汪范金石廖贾夏韦付方白邹孟熊秦邱江尹薛闫段雷侯龙史陶黎贺顾毛郝龚邵万钱严覃武戴莫孔向汤"
    Private Const 男名 As String = "伟刚勇毅俊峰强军平保东文辉力明永健世广志义兴良海山仁波宁贵福生龙元全国胜学祥才发武新利清飞彬富顺信子杰涛昌成康星光天达安岩中茂进林有坚和彪博诚先敬震振壮会思群豪心邦承乐绍功松善厚庆磊民友裕河哲江超浩亮政谦亨奇固之轮翰朗伯宏言若鸣朋斌梁栋维启克伦翔旭鹏泽晨辰士以建家致树炎德行时泰盛雄琛钧冠策腾楠榕风航弘"
    Private Const 女名 As String = "秀娟英华慧巧美娜静淑惠珠翠雅芝玉萍红娥玲芬芳燕彩春菊兰凤洁梅琳素云莲真环雪荣爱妹霞香月莺媛艳瑞凡佳嘉琼勤珍贞莉桂娣叶璧璐娅琦晶妍茜秋珊莎锦黛青倩婷姣婉娴瑾颖露瑶怡婵雁蓓纨仪荷丹蓉眉君琴蕊薇菁梦岚苑婕馨瑗琰韵融园艺咏卿聪澜纯毓悦昭冰爽琬茗羽希宁欣飘育滢馥筠柔竹霭凝晓欢霄枫芸菲寒伊亚宜可姬舒影荔枝思丽"
    '行政区划代码与县份城区
    Private Shared ReadOnly 地区 As String(,) = {{"110101", "东城区"}, {"310101", "黄浦区"}, {"440103", "荔湾区"}, {"420102", "江岸区"}, {"510104", "锦江区"}, {"320102", "玄武区"}}
    '汉字拼音首字母对应的GB2312区位码起点
    Private Shared ReadOnly 区位码 As Integer() = {45217, 45253, 45761, 46318, 46826, 47010, 47297, 47614, 48119, 49062, 49324, 49896, 50371, 50614, 50622, 50906, 51387, 51446, 52218, 52698, 52980, 53689, 54481}
    Private Const 首字母 As String = "ABCDEFGHJKLMNOPQRSTWXYZ"

    '随机性别，True为男
    Public Shared Function GetSex() As Boolean
        Return Rnd.Next(2) = 1
    End Function

    '随机姓名
    Public Function GetName(ByVal 男 As Boolean) As String
        Dim 名 As String = If(男, 男名, 女名)
        Dim 姓名 As String = 姓.Chars(Rnd.Next(姓.Length))
        For i As Integer = 1 To Rnd.Next(1, 3)
            姓名 &= 名.Chars(Rnd.Next(名.Length))
        Next
        Return 姓名
    End Function

    '随机身份证号：(0)身份证号 (1)地区代码 (2)县份城区
    Public Function Getcode(ByVal 男 As Boolean) As String()
        Dim i As Integer = Rnd.Next(地区.GetLength(0))
        Dim 生日 As Date = New Date(1990, 1, 1).AddDays(Rnd.Next(365 * 15))
        Dim 顺序码 As Integer = Rnd.Next(50) * 2 + If(男, 1, 0)
        Dim 号码 As String = 地区(i, 0) & Format(生日, "yyyyMMdd") & Rnd.Next(10) & Format(顺序码, "00")
        Dim 加权 As Integer() = {7, 9, 10, 5, 8, 4, 2, 1, 6, 3, 7, 9, 10, 5, 8, 4, 2}
        Dim 和 As Integer = 0
        For j As Integer = 0 To 16
            和 += CInt(号码.Substring(j, 1)) * 加权(j)
        Next
        号码 &= "10X98765432".Chars(和 Mod 11)
        Return New String() {号码, 地区(i, 0), 地区(i, 1)}
    End Function

    '汉字转拼音首字母，不能识别的字为*
    Public Shared Function GetPinYin(ByVal Text As String) As String
        Dim Result As New StringBuilder
        For Each c As Char In Text
            If AscW(c) < 128 Then
                Result.Append(Char.ToLower(c))
                Continue For
            End If
            Dim b As Byte() = Encoding.GetEncoding(936).GetBytes(c)
            Dim Code As Integer = If(b.Length = 2, CInt(b(0)) * 256 + b(1), 0)
            Dim Letter As Char = "*"c
            For k As Integer = 区位码.Length - 1 To 0 Step -1
                If Code >= 区位码(k) AndAlso Code < 55290 Then Letter = Char.ToLower(首字母.Chars(k)) : Exit For
            Next
            Result.Append(Letter)
        Next
        Return Result.ToString
    End Function
End Class
