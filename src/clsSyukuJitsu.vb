' Holds the holiday rules as parallel public arrays and moves them to and from an XML file. The
' constructor stores the path and calls ReadXml at once; ReadXml sizes every array to pintCnt and
' fills each index from numbered elements under KyurekiCalendar/SyukuJitsu, padding numbers to
' fixed-width strings. WriteXml rebuilds the whole file from the arrays using the same element
' names, so changes to the arrays are kept only when it is called. Index i of every array
' describes the same rule.
Option Strict On

Imports System.Xml

Public Class clsSyukuJitsu

    ''' <summary>
    ''' The number of rules held in each array; GetSyukuJitsuString and WriteXml loop from 0 to
    ''' pintCnt - 1, and it stays 0 if the first load fails.
    ''' </summary>
    Public pintCnt As Integer                   ' 件数

    ''' <summary>
    ''' After ReadXml, year fields hold four-digit text, while month, day and HiType hold two-digit
    ''' text.
    ''' </summary>
    Public pstrName() As String                 ' 祝日名
    Public pstrNenFrom() As String              ' 年範囲（開始）
    Public pstrNenTo() As String                ' 年範囲（終了）
    Public pstrTsuki() As String                ' 月
    Public pstrHi() As String                   ' 日
    Public pstrHiType() As String               ' 日タイプ

    Private strXmlPath As String                ' XMLファイルパス

    ''' <summary>
    ''' ReadXml's result is discarded, so a failed load shows only through pintCnt and the arrays.
    ''' </summary>
    Public Sub New(ByVal strFilePath As String)

        strXmlPath = strFilePath
        ReadXml()

    End Sub

    ''' <summary>
    ''' Returns True only after every record is read. A missing or unreadable file makes Load raise,
    ''' and a missing root makes the chained Item call raise; in both cases the handler returns
    ''' False.
    ''' </summary>
    Public Function ReadXml() As Boolean
        On Error GoTo ErrHandler

        Dim objXmlDoc As XmlDocument
        Dim nodeSyukuJitsu As XmlElement

        Dim strData As String
        Dim strNo As String
        Dim intNo As Integer
        Dim intTemp As Integer

        objXmlDoc = New XmlDocument()
        ReadXml = False

        ' XMLファイル読込
        objXmlDoc.Load(strXmlPath)

        If objXmlDoc.Item("KyurekiCalendar").Item("SyukuJitsu") Is Nothing Then
            ' 祝日ノードなし
            GoTo ErrFinally
        Else
            nodeSyukuJitsu = objXmlDoc.Item("KyurekiCalendar").Item("SyukuJitsu")
        End If

        ' 件数
        If nodeSyukuJitsu.Item("Cnt") Is Nothing Then
            ' 祝日件数なし
            GoTo ErrFinally
        Else
            strData = nodeSyukuJitsu.Item("Cnt").InnerText
            ' When Cnt is not numeric nothing is changed and False is returned, so pintCnt and the
            ' arrays keep their earlier contents.
            If IsNumeric(strData) = True Then

                ' A Cnt of 0 gives empty arrays, no loop passes and a True result.
                pintCnt = CInt(strData)

                ' 各配列項目サイズ設定
                ReDim Me.pstrName(pintCnt - 1)
                ReDim Me.pstrNenFrom(pintCnt - 1)
                ReDim Me.pstrNenTo(pintCnt - 1)
                ReDim Me.pstrTsuki(pintCnt - 1)
                ReDim Me.pstrHi(pintCnt - 1)
                ReDim Me.pstrHiType(pintCnt - 1)

                ' 祝日情報取得
                For intNo = 0 To pintCnt - 1

                    ' Element names are 1-based while the arrays are 0-based, so index 0 reads
                    ' Name1, NenFrom1 and so on.
                    strNo = CStr(intNo + 1)

                    ' 祝日名
                    If nodeSyukuJitsu.Item("Name" & strNo) Is Nothing Then
                        Me.pstrName(intNo) = ""
                    Else
                        Me.pstrName(intNo) = nodeSyukuJitsu.Item("Name" & strNo).InnerText
                    End If

                    ' 年範囲（開始）
                    If nodeSyukuJitsu.Item("NenFrom" & strNo) Is Nothing Then
                        pstrNenFrom(intNo) = ""
                    Else
                        pstrNenFrom(intNo) = nodeSyukuJitsu.Item("NenFrom" & strNo).InnerText
                    End If
                    ' A missing or non-numeric start year becomes "0000", so the rule has no lower
                    ' bound; a number is padded, e.g. "48" becomes "0048".
                    If IsNumeric(Me.pstrNenFrom(intNo)) = False Then
                        pstrNenFrom(intNo) = "0000"
                    Else
                        intTemp = CInt(Me.pstrNenFrom(intNo))
                        pstrNenFrom(intNo) = intTemp.ToString("0000")
                    End If

                    ' 年範囲（終了）
                    If nodeSyukuJitsu.Item("NenTo" & strNo) Is Nothing Then
                        pstrNenTo(intNo) = ""
                    Else
                        pstrNenTo(intNo) = nodeSyukuJitsu.Item("NenTo" & strNo).InnerText
                    End If
                    ' A missing end year becomes "9999", an open upper bound; WriteXml writes both
                    ' of these values back as empty text.
                    If IsNumeric(pstrNenTo(intNo)) = False Then
                        pstrNenTo(intNo) = "9999"
                    Else
                        intTemp = CInt(pstrNenTo(intNo))
                        pstrNenTo(intNo) = intTemp.ToString("0000")
                    End If

                    ' 月
                    If nodeSyukuJitsu.Item("Tsuki" & strNo) Is Nothing Then
                        pstrTsuki(intNo) = ""
                    Else
                        pstrTsuki(intNo) = nodeSyukuJitsu.Item("Tsuki" & strNo).InnerText
                    End If
                    ' A missing or non-numeric month defaults to "01" rather than leaving the rule
                    ' without a month.
                    If IsNumeric(pstrTsuki(intNo)) = False Then
                        pstrTsuki(intNo) = "01"
                    Else
                        intTemp = CInt(pstrTsuki(intNo))
                        pstrTsuki(intNo) = intTemp.ToString("00")
                    End If

                    ' 日
                    If nodeSyukuJitsu.Item("Hi" & strNo) Is Nothing Then
                        pstrHi(intNo) = ""
                    Else
                        pstrHi(intNo) = nodeSyukuJitsu.Item("Hi" & strNo).InnerText
                    End If
                    ' A missing day becomes "00", which GetSyukuJitsuString never matches to a
                    ' real day.
                    If IsNumeric(pstrHi(intNo)) = False Then
                        pstrHi(intNo) = "00"
                    Else
                        intTemp = CInt(pstrHi(intNo))
                        pstrHi(intNo) = intTemp.ToString("00")
                    End If

                    ' 日タイプ
                    If nodeSyukuJitsu.Item("HiType" & strNo) Is Nothing Then
                        pstrHiType(intNo) = ""
                    Else
                        pstrHiType(intNo) = nodeSyukuJitsu.Item("HiType" & strNo).InnerText
                    End If
                    ' A missing type becomes "00", the fixed-day rule; padding turns "1" into
                    ' "01", a code GetSyukuJitsuString does not match.
                    If IsNumeric(pstrHiType(intNo)) = False Then
                        pstrHiType(intNo) = "00"
                    Else
                        intTemp = CInt(pstrHiType(intNo))
                        pstrHiType(intNo) = intTemp.ToString("00")
                    End If

                Next

                ' 読込成功
                ReadXml = True

            End If
        End If

ErrFinally:
        objXmlDoc = Nothing
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    ''' <summary>
    ''' Builds a fresh document from the arrays and saves it over strXmlPath. Save runs only after
    ''' every element has been built, so an error earlier, such as arrays shorter than pintCnt,
    ''' returns False and leaves the existing file untouched.
    ''' </summary>
    Public Function WriteXml() As Boolean
        On Error GoTo ErrHandler

        Dim intNo As Integer
        Dim strNo As String
        Dim objXmlDoc As XmlDocument
        Dim objXmlDcl As XmlDeclaration
        Dim e_sKyurekiCalendar As XmlElement
        Dim e_sSyukuJitsu As XmlElement
        Dim e_sCnt As XmlElement
        Dim t_sCnt As XmlText

        Dim t_sName As XmlText
        Dim t_sNenFrom As XmlText
        Dim t_sNenTo As XmlText
        Dim t_sTsuki As XmlText
        Dim t_sHi As XmlText
        Dim t_sHiType As XmlText

        Dim e_sName As XmlElement
        Dim e_sNenFrom As XmlElement
        Dim e_sNenTo As XmlElement
        Dim e_sTsuki As XmlElement
        Dim e_sHi As XmlElement
        Dim e_sHiType As XmlElement

        objXmlDoc = New XmlDocument()
        WriteXml = False

        ' 宣言
        objXmlDcl = objXmlDoc.CreateXmlDeclaration("1.0", "UTF-8", Nothing)
        objXmlDoc.AppendChild(objXmlDcl)

        ' ルートエレメントの作成
        e_sKyurekiCalendar = objXmlDoc.CreateElement("KyurekiCalendar")
        ' ドキュメントにルートエレメントを追加
        objXmlDoc.AppendChild(e_sKyurekiCalendar)

        ' 祝日ノード
        e_sSyukuJitsu = objXmlDoc.CreateElement("SyukuJitsu")
        e_sKyurekiCalendar.AppendChild(e_sSyukuJitsu)


        '件数
        e_sCnt = objXmlDoc.CreateElement("Cnt")
        e_sSyukuJitsu.AppendChild(e_sCnt)

        t_sCnt = objXmlDoc.CreateTextNode(CStr(pintCnt))
        e_sCnt.AppendChild(t_sCnt)

        ' 祝日情報設定
        For intNo = 0 To pintCnt - 1

            strNo = CStr(intNo + 1)

            ' 名称
            e_sName = objXmlDoc.CreateElement("Name" & strNo)
            e_sSyukuJitsu.AppendChild(e_sName)
            t_sName = objXmlDoc.CreateTextNode(pstrName(intNo))
            e_sName.AppendChild(t_sName)

            ' 年範囲（開始）
            e_sNenFrom = objXmlDoc.CreateElement("NenFrom" & strNo)
            e_sSyukuJitsu.AppendChild(e_sNenFrom)
            ' Open-ended years are written as empty text, which ReadXml turns back into 0000 and
            ' 9999.
            t_sNenFrom = objXmlDoc.CreateTextNode(GetNenFromWriteString(pstrNenFrom(intNo)))
            e_sNenFrom.AppendChild(t_sNenFrom)

            ' 年範囲（終了）
            e_sNenTo = objXmlDoc.CreateElement("NenTo" & strNo)
            e_sSyukuJitsu.AppendChild(e_sNenTo)
            t_sNenTo = objXmlDoc.CreateTextNode(GetNenToWriteString(pstrNenTo(intNo)))
            e_sNenTo.AppendChild(t_sNenTo)

            ' 月
            e_sTsuki = objXmlDoc.CreateElement("Tsuki" & strNo)
            e_sSyukuJitsu.AppendChild(e_sTsuki)
            t_sTsuki = objXmlDoc.CreateTextNode(pstrTsuki(intNo))
            e_sTsuki.AppendChild(t_sTsuki)

            ' 日
            e_sHi = objXmlDoc.CreateElement("Hi" & strNo)
            e_sSyukuJitsu.AppendChild(e_sHi)
            t_sHi = objXmlDoc.CreateTextNode(pstrHi(intNo))
            e_sHi.AppendChild(t_sHi)

            ' 日タイプ
            e_sHiType = objXmlDoc.CreateElement("HiType" & strNo)
            e_sSyukuJitsu.AppendChild(e_sHiType)
            t_sHiType = objXmlDoc.CreateTextNode(pstrHiType(intNo))
            e_sHiType.AppendChild(t_sHiType)

        Next

        ' XMLファイルに保存
        objXmlDoc.Save(strXmlPath)

        WriteXml = True

ErrFinally:
        objXmlDoc = Nothing
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    Private Function GetNenFromWriteString(ByVal strData As String) As String
        On Error GoTo ErrHandler

        GetNenFromWriteString = ""

        ' "0000" is written as empty text; any other value is written unchanged.
        If strData <> "0000" Then
            GetNenFromWriteString = strData
        End If

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    Private Function GetNenToWriteString(ByVal strData As String) As String
        On Error GoTo ErrHandler

        GetNenToWriteString = ""

        ' "9999" is written as empty text; any other value is written unchanged.
        If strData <> "9999" Then
            GetNenToWriteString = strData
        End If

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

End Class
