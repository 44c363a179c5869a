' Saves and loads three configuration strings, held in mvStr(0) to mvStr(2), as the productname,
' productNo and streamy child elements of a configinfo root in an XML file. Fun_reader expects the
' elements in the order Fun_write puts them, so both must change together.
Imports System.Xml
Module ModMain
    Public mvFilePath As String
    Public mvStr(3) As String
    Public Function Fun_write(ByVal pstr As String) As Boolean
        Dim txw As XmlTextWriter = New XmlTextWriter(pstr, Nothing)

        With txw
            .WriteStartDocument(False)
            .WriteComment("系统配置数据") '生成注释
            .WriteStartElement("configinfo") '开始生成configinfo的节点

            .WriteElementString("productname", mvStr(0)) '生成带值的节点
            .WriteElementString("productNo", mvStr(1)) '生成带值的节点
            .WriteElementString("streamy", mvStr(2)) '生成带值的节点

            .WriteEndElement() '结束生成configinfo节点
            .Flush()
            .Close()
        End With
    End Function

    Public Function Fun_reader(ByVal pstr As String) As Boolean
        Dim trd As XmlTextReader = New XmlTextReader(pstr)
        trd.DtdProcessing = DtdProcessing.Ignore
        trd.XmlResolver = Nothing
        trd.WhitespaceHandling = WhitespaceHandling.None '不读节点间的空格
        ' For a file written by Fun_write, these two reads pass the declaration and the comment,
        ' so the loop's first Read reaches configinfo.
        trd.Read() '读入头文档版本
        trd.Read() '读根节点
        Do While trd.EOF = False '是否到文档结束
            trd.Read() '读入节点
            If Not trd.IsStartElement() Then Exit Do '不是开头节点退出循环
            trd.Read()
            mvStr(0) = trd.ReadElementString("productname") '读节点中的下文<value>数据信息</value>
            mvStr(1) = trd.ReadElementString("productNo") '读节点中的下文<value>数据信息</value>
            mvStr(2) = trd.ReadElementString("streamy") '读节点中的下文<value>数据信息</value>
        Loop
        trd.Close()
    End Function
End Module
