' Reads a code page 932 text file made of tag-like Japanese sections and copies selected values
' into the metadata XML held in xmlDoc. loadSurvey scans the file line by line and, at the start
' of a section, hands the same StreamReader to setKisoJyoho, setBasyoJyoho or setSokuryoJyoho.
' Each of these consumes lines up to its closing tag, so the outer loop resumes after the section.
' getValue pulls a value that may span several lines. setValue writes a single node by path, while
' setBasyoValue writes into the nth repeated group, using the group tag from the constructor's
' clsInitializer. xmlDoc must be set before loadSurvey runs.
Imports System.IO
Imports System.Text
Imports System.Xml

Public Class clsSurveyXML
    Private _xmlDoc As clsXmlDocment
    Private _initializer As clsInitializer

    Public Sub New(ByVal initializer As clsInitializer)
        _initializer = initializer
    End Sub

    Public Property xmlDoc() As clsXmlDocment
        Get
            Return _xmlDoc
        End Get
        Set(ByVal value As clsXmlDocment)
            _xmlDoc = value
        End Set
    End Property

    Public Function isSurveyXML(ByVal fileName As String) As Boolean
        ' The whole file is read only to look for the opening tag of the basic-information section
        ' anywhere in the text.
        Dim sr As StreamReader = New StreamReader(fileName, System.Text.Encoding.GetEncoding(932))
        Dim xmldocument As String = sr.ReadToEnd()
        sr.Close()

        If xmldocument.IndexOf("<基礎情報>") <> -1 Then
            Return True
        End If

        Return False
    End Function

    Public Function loadSurvey(ByVal fileName As String) As Boolean
        Dim sr As StreamReader = New StreamReader(fileName, System.Text.Encoding.GetEncoding(932))
        ' This is a one-based index of the location sections. The third location section, for
        ' example, is written into the third repeated group node.
        Dim basyoCount As Integer = 0
        ' Only the first survey section is loaded. Its match has no angle brackets, so the first
        ' line that contains the word at all starts the section.
        Dim sokuryoJyoholoaded As Boolean = False
        While Not sr.EndOfStream
            Dim currentLine As String = sr.ReadLine
            ' The ElseIf chain lets each line start at most one section handler.
            If currentLine.IndexOf("<基礎情報>") <> -1 Then
                setKisoJyoho(currentLine, sr)
            ElseIf currentLine.IndexOf("<場所情報>") <> -1 Then
                basyoCount += 1
                setBasyoJyoho(currentLine, sr, basyoCount)
            ElseIf currentLine.IndexOf("測量情報") <> -1 And sokuryoJyoholoaded = False Then
                setSokuryoJyoho(currentLine, sr)
                sokuryoJyoholoaded = True
            End If
        End While
        sr.Close()
        ' The result is True whenever reading completes.
        Return True
    End Function

    ''' <summary>
    ''' The starting line is tested too, so a value on the same line as the section tag is not
    ''' missed. getValue receives userLine ByRef and leaves it on the last line it consumed. Later
    ''' checks in the same pass therefore test that line.
    ''' </summary>
    Private Sub setSokuryoJyoho(ByVal currentLine As String, ByRef fileStream As StreamReader)

        Dim userLine As String = currentLine
        While Not fileStream.EndOfStream
            If userLine.IndexOf("地図情報レベル") <> -1 Then
                ' The value is written without any conversion to the scale denominator node.
                setValue("MD_Metadata/identificationInfo/MD_DataIdentification/spatialResolution/equivalentScale/denominator", getValue("地図情報レベル", userLine, fileStream))
            End If
            If userLine.IndexOf("解像度") <> -1 Then
                setValue("MD_Metadata/identificationInfo/MD_DataIdentification/spatialResolution/distance/value", getValue("解像度", userLine, fileStream))
            End If
            If userLine.IndexOf("</測量情報>") <> -1 Then
                Exit Sub
            End If
            ' 次の行を取得
            userLine = fileStream.ReadLine
        End While
    End Sub

    ''' <summary>
    ''' Each value found is written into the basyoCount-th repeated extent group. Labels from one
    ''' location section therefore never overwrite those of another.
    ''' </summary>
    Private Sub setBasyoJyoho(ByVal currentLine As String, ByRef fileStream As StreamReader, ByVal basyoCount As Integer)
        Dim userLine As String = currentLine
        While Not fileStream.EndOfStream
            If userLine.IndexOf("測量区域名") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicDescription/geographicIdentifier/code", getValue("測量区域名", userLine, fileStream), basyoCount)
            End If
            If userLine.IndexOf("西側境界座標経度") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/westBoundLongitude", getValue("西側境界座標経度", userLine, fileStream), basyoCount)
            End If
            If userLine.IndexOf("東側境界座標経度") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/eastBoundLongitude", getValue("東側境界座標経度", userLine, fileStream), basyoCount)
            End If
            If userLine.IndexOf("北側境界座標緯度") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/northBoundLatitude", getValue("北側境界座標緯度", userLine, fileStream), basyoCount)
            End If
            If userLine.IndexOf("南側境界座標緯度") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_GeographicBoundingBox/southBoundLatitude", getValue("南側境界座標緯度", userLine, fileStream), basyoCount)
            End If

            If userLine.IndexOf("平面直角座標系") <> -1 Then
                ' The code is framed with a fixed prefix and suffix. A value "IX" would be stored
                ' as "JGD2000 / IX(X,Y)".
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/extentReferenceSystem/code", _
                      "JGD2000 / " & getValue("平面直角座標系", userLine, fileStream) & "(X,Y)", basyoCount)
            End If
            If userLine.IndexOf("西側境界平面直角座標") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/westBoundCoordinate", getValue("西側境界平面直角座標", userLine, fileStream), basyoCount)
            End If
            If userLine.IndexOf("東側境界平面直角座標") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/eastBoundCoordinate", getValue("東側境界平面直角座標", userLine, fileStream), basyoCount)
            End If
            If userLine.IndexOf("北側境界平面直角座標") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/northBoundCoordinate", getValue("北側境界平面直角座標", userLine, fileStream), basyoCount)
            End If
            If userLine.IndexOf("南側境界平面直角座標") <> -1 Then
                setBasyoValue("MD_Metadata/identificationInfo/MD_DataIdentification/extent/geographicElement/EX_CoordinateBoundingBox/southBoundCoordinate", getValue("南側境界平面直角座標", userLine, fileStream), basyoCount)
            End If

            ' Returning at the closing tag leaves the reader just past the section for loadSurvey
            ' to continue.
            If userLine.IndexOf("</場所情報>") <> -1 Then
                Exit Sub
            End If
            ' 次の行を取得
            userLine = fileStream.ReadLine()
        End While
    End Sub

    ''' <summary>
    ''' Finds the group tag for setTag through clsInitializer and selects every MD_Metadata/groupTag
    ''' node. In the count-th of those nodes it selects the path that remains after removing that
    ''' prefix and its slash: group "a/b" with tag "MD_Metadata/a/b/c" gives "c". If there are fewer
    ''' groups than count, the value is dropped. Any exception, such as a missing child node, is
    ''' caught and the value is skipped.
    ''' </summary>
    Private Sub setBasyoValue(ByRef setTag As String, ByVal setValue As String, ByVal count As Integer)
        Dim initdata = _initializer.getInitDataKeyIsTagName(setTag)
        Try
            Dim nodes As XmlNodeList = _xmlDoc.xmlDoc.SelectNodes(_xmlDoc.getTagWithPrefix("MD_Metadata/" & initdata.groupTag), _xmlDoc.namespaceManager)
            If nodes.Count > count - 1 Then
                Dim targetNode As XmlNode = nodes(count - 1).SelectSingleNode(_xmlDoc.getTagWithPrefix(setTag.Substring(("MD_Metadata/" & initdata.groupTag).Length + 1)), _xmlDoc.namespaceManager)
                targetNode.InnerText = setValue
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Values are gathered first and written only after the closing tag, so the priority between
    ''' the three specification labels can be decided once.
    ''' </summary>
    Private Sub setKisoJyoho(ByVal currentLine As String, ByRef fileStream As StreamReader)
        Dim userLine As String = currentLine
        Dim fileIDString As String = ""
        Dim sakugyoGetu As String = ""
        Dim sakugyoKiteiString As String = ""
        Dim seihinsiyosyoString As String = ""
        Do While Not fileStream.EndOfStream
            If userLine.IndexOf("助言番号") <> -1 Then 'MD_Metadata/fileIdentifier
                fileIDString = getValue("助言番号", userLine, fileStream)
            End If
            ' The combined label contains both shorter labels as substrings, so it must be tested
            ' first. Otherwise its line would be taken as one of them.
            If userLine.IndexOf("製品仕様書名または作業規程名") <> -1 Then 'MD_Metadata/dataQualityInfo/report/specification/title
                sakugyoKiteiString = getValue("製品仕様書名または作業規程名", userLine, fileStream)
            ElseIf userLine.IndexOf("作業規程名") <> -1 Then
                sakugyoGetu = getValue("作業規程名", userLine, fileStream)
            ElseIf userLine.IndexOf("製品仕様書名") <> -1 Then
                seihinsiyosyoString = getValue("製品仕様書名", userLine, fileStream)
            End If
            If userLine.IndexOf("</基礎情報>") <> -1 Then Exit Do
            ' 次の行を取得
            userLine = fileStream.ReadLine
        Loop
        ' An empty value is not written, so the node keeps its existing content.
        If fileIDString <> "" Then
            setValue("MD_Metadata/fileIdentifier", fileIDString)
        End If
        ' Priority runs from the work-rule name, to the product-specification name, to the
        ' combined label. Only one title is ever written.
        If sakugyoGetu <> "" Then
            setValue("MD_Metadata/dataQualityInfo/DQ_DataQuality/report/DQ_Element/result/DQ_ConformanceResult/specification/title", sakugyoGetu)
        ElseIf seihinsiyosyoString <> "" Then
            setValue("MD_Metadata/dataQualityInfo/DQ_DataQuality/report/DQ_Element/result/DQ_ConformanceResult/specification/title", seihinsiyosyoString)
        ElseIf sakugyoKiteiString <> "" Then
            setValue("MD_Metadata/dataQualityInfo/DQ_DataQuality/report/DQ_Element/result/DQ_ConformanceResult/specification/title", sakugyoKiteiString)
        End If
    End Sub


    ''' <summary>
    ''' getTagWithPrefix turns the plain path into the prefixed form that the namespace manager
    ''' resolves. A path that matches no node changes nothing, and exceptions are swallowed.
    ''' </summary>
    Private Sub setValue(ByRef setTag As String, ByVal setValue As String)
        Dim aggrID_UUID As String
        aggrID_UUID = _xmlDoc.getTagWithPrefix(setTag)
        Try
            Dim targetNode As XmlNode = _xmlDoc.xmlDoc.SelectSingleNode(aggrID_UUID, _xmlDoc.namespaceManager)
            If targetNode IsNot Nothing Then
                targetNode.InnerText = setValue
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Returns the text between "&lt;tag&gt;" and "&lt;/tag&gt;". For example,
    ''' "&lt;解像度&gt;0.5&lt;/解像度&gt;" gives "0.5". If the value spans lines, the rest of the opening
    ''' line and each following line are joined without line breaks. "&lt;解像度&gt;0." followed by
    ''' "5&lt;/解像度&gt;" gives "0.5". When the current line lacks "&lt;tag&gt;", later lines are read
    ''' until one has it. currentLine is updated to the last line read, and "" is returned if the
    ''' stream ends first.
    ''' </summary>
    Private Function getValue(ByVal getTag As String, ByRef currentLine As String, ByRef fileStream As StreamReader) As String
        Dim userLine As String = currentLine
        ' f is True only while the line holding the opening tag is being processed. That is what
        ' lets it take the text after the tag instead of the whole line.
        Dim f As Boolean

        Dim sindex As Integer = -1

        Dim currentGetValue As String = ""
        Do While Not fileStream.EndOfStream
            '<と>の位置を検索、取得する。falseは単なるのValueのタグがあった場合を差す

            If userLine.IndexOf("<" & getTag & ">") <> -1 Then
                sindex = userLine.IndexOf("<" & getTag & ">") + ("<" & getTag & ">").Length
                f = True 'falseは単なるのValueのタグがあった場合を差す
            End If

            If sindex <> -1 Then

                If f And userLine.IndexOf("</" & getTag & ">") <> -1 Then
                    currentGetValue = userLine.Substring(sindex, userLine.IndexOf("</" & getTag & ">") - sindex)
                    Return currentGetValue
                End If
            End If


            ' On the opening line, everything after the tag starts the value. On each later line
            ' the whole line is appended until the closing tag appears.
            If sindex <> -1 And f <> False Then
                currentGetValue = userLine.Substring(sindex)
                f = False
            ElseIf sindex <> -1 And userLine.IndexOf("</" & getTag & ">") <> -1 Then
                currentGetValue &= userLine.Substring(0, userLine.IndexOf("</" & getTag & ">"))
                Return currentGetValue
            ElseIf sindex <> -1 Then
                currentGetValue &= userLine
            End If

            ' A closing tag seen before any opening tag ends the search with an empty value.
            If userLine.IndexOf("</" & getTag & ">") <> -1 Then
                Return currentGetValue
            End If

            ' 次の行を取得
            userLine = fileStream.ReadLine
            ' The caller's line is moved forward, so its scanning resumes from where this value
            ' ended.
            currentLine = userLine
        Loop
        Return ""
    End Function


End Class
