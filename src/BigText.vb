Imports System.Xml.Schema
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Collects four long text passages from the open Word document and converts them to and from XML
''' by hand. GetBeanByWord fills a new instance from two bookmarks and two whole sections of g_doc,
''' each cleaned by filterWordTableText. WriteXml emits the four elements in a fixed order and
''' ReadXml consumes them in that same order, so the two must be changed together. Two of the
''' passages are written as CDATA and the other two as escaped text.
''' </summary>
Public Class BigText
    Implements IXmlSerializable
    <XmlElement("Abstract")>
    Private _abstract As String
    <XmlElement("TechnicalInvention")>
    Private _technicalInvention As String
    <XmlElement("ThirdPartyDetails")>
    Private _thirdPartyDetails As String
    <XmlElement("RecommendUnitOpinion")>
    Private _recommendUnitOpinion As String
    Public Property Abstract As String
        Get
            Return _abstract
        End Get
        Set(value As String)
            ' Stored unchanged, unlike TechnicalInvention and ThirdPartyDetails, so no control
            ' characters are stripped here.
            _abstract = value
        End Set
    End Property
    Public Property TechnicalInvention As String
        Get
            Return _technicalInvention
        End Get
        Set(value As String)
            ' Removes the three control characters Chr(12), Chr(1) and Chr(21) and then filters
            ' again. Value must not be Nothing, because Replace is called on it directly.
            _technicalInvention = filterWordTableText(value.Replace(Chr(12), "").Replace(Chr(1), "").Replace(Chr(21), ""))
        End Set
    End Property
    Public Property ThirdPartyDetails As String
        Get
            Return _thirdPartyDetails
        End Get
        Set(value As String)
            _thirdPartyDetails = filterWordTableText(value.Replace(Chr(12), "").Replace(Chr(1), "").Replace(Chr(21), ""))
        End Set
    End Property
    Public Property RecommendUnitOpinion As String
        Get
            Return _recommendUnitOpinion
        End Get
        Set(value As String)
            _recommendUnitOpinion = value
        End Set
    End Property
    Public Function GetBeanByWord() As BigText
        Dim result As BigText
        result = New BigText
        Dim bookStr = filterWordTableText(GetBookmarkContent("项目简介"))
        If Not IsEmpty(bookStr) Then
            result.Abstract = bookStr
            bookStr = Nothing
        End If
        ' Word sections are numbered from 1, so this is the document's fifth section; an empty
        ' result leaves the field Nothing.
        Dim secondText = filterWordTableText(g_doc.Sections(5).Range.Text)
        If Not IsEmpty(secondText) Then
            result.ThirdPartyDetails = secondText
            secondText = Nothing
        End If
        Dim secondText2 = filterWordTableText(g_doc.Sections(3).Range.Text)
        If Not IsEmpty(secondText2) Then
            result.TechnicalInvention = secondText2
            secondText2 = Nothing
        End If
        Dim opinionStr = filterWordTableText(GetBookmarkContent("推荐意见"))
        If Not IsEmpty(opinionStr) Then
            result.RecommendUnitOpinion = opinionStr
            opinionStr = Nothing
        End If
        Return result
    End Function
    Public Function GetSchema() As XmlSchema Implements IXmlSerializable.GetSchema
        Return Nothing
    End Function
    Public Sub ReadXml(reader As XmlReader) Implements IXmlSerializable.ReadXml
        ' Expects the BigText wrapper followed by exactly these four children in this order; a
        ' differently named or reordered element makes ReadElementContentAsString throw.
        reader.ReadStartElement("BigText")
        _abstract = reader.ReadElementContentAsString("Abstract", "")
        _technicalInvention = reader.ReadElementContentAsString("TechnicalInvention", "")
        _thirdPartyDetails = reader.ReadElementContentAsString("ThirdPartyDetails", "")
        _recommendUnitOpinion = reader.ReadElementContentAsString("RecommendUnitOpinion", "")
        reader.ReadEndElement()
    End Sub
    ''' <summary>
    ''' Writes only the children; the caller that serializes this object supplies the enclosing
    ''' element.
    ''' </summary>
    Public Sub WriteXml(writer As XmlWriter) Implements IXmlSerializable.WriteXml
        writer.WriteStartElement("Abstract")
        writer.WriteString(_abstract)
        writer.WriteEndElement()
        writer.WriteStartElement("TechnicalInvention")
        writer.WriteCData(_technicalInvention)
        writer.WriteEndElement()
        writer.WriteStartElement("ThirdPartyDetails")
        writer.WriteCData(_thirdPartyDetails)
        writer.WriteEndElement()
        writer.WriteStartElement("RecommendUnitOpinion")
        writer.WriteString(_recommendUnitOpinion)
        writer.WriteEndElement()
    End Sub
End Class
