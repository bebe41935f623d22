''' <summary>
''' Aggregates everything gathered for one nomination document into a single object for XML
''' serialization. It holds the nominee; the lists of resume entries, projects, awards, treatises
''' and proposers; the teaching data; a recommendation text; the raw document bytes with their size;
''' and a version string. XmlRoot names the root element ProjectInfo, and with XmlSerializer each
''' public read-write property becomes a child element named after the property.
''' </summary>
<System.Xml.Serialization.XmlRoot("ProjectInfo")>
Public Class Ts_ProjectInfo
    Private _nominee As Nominee
    Public Property Nominee() As Nominee
        Get
            Return _nominee
        End Get
        Set(ByVal Value As Nominee)
            _nominee = Value
        End Set
    End Property

    Private _docType As String
    Public Property DocType() As String
        Get
            Return _docType
        End Get
        Set(ByVal Value As String)
            _docType = Value
        End Set
    End Property

    ''' <summary>
    ''' List properties start as Nothing until assigned. The loaders' GetBeanByWord methods each
    ''' return a new list of the matching element type.
    ''' </summary>
    Private _nomineeResumeList As List(Of NomineeResume)
    Public Property NomineeResumeList() As List(Of NomineeResume)
        Get
            Return _nomineeResumeList
        End Get
        Set(ByVal Value As List(Of NomineeResume))
            _nomineeResumeList = Value
        End Set
    End Property

    Private _pjList As List(Of Project)
    Public Property ProjectList() As List(Of Project)
        Get
            Return _pjList
        End Get
        Set(ByVal Value As List(Of Project))
            _pjList = Value
        End Set
    End Property

    Private _awardList As List(Of Award)
    Public Property AwardList() As List(Of Award)
        Get
            Return _awardList
        End Get
        Set(ByVal Value As List(Of Award))
            _awardList = Value
        End Set
    End Property

    Private _treastiseList As List(Of Treastise)
    Public Property TreastiseList() As List(Of Treastise)
        Get
            Return _treastiseList
        End Get
        Set(ByVal Value As List(Of Treastise))
            _treastiseList = Value
        End Set
    End Property

    Private _proposerInfoList As List(Of ProposerInfo)
    Public Property ProposerInfoList() As List(Of ProposerInfo)
        Get
            Return _proposerInfoList
        End Get
        Set(ByVal Value As List(Of ProposerInfo))
            _proposerInfoList = Value
        End Set
    End Property

    ''' <summary>
    ''' In XML this element is named Tt_TeachAndTrain after the property, not after the field.
    ''' </summary>
    Private _teachAndTrain As Tt_TeachAndTrain
    Public Property Tt_TeachAndTrain() As Tt_TeachAndTrain
        Get
            Return _teachAndTrain
        End Get
        Set(ByVal Value As Tt_TeachAndTrain)
            _teachAndTrain = Value
        End Set
    End Property

    ''' <summary>
    ''' The XML element takes the property's spelling Recomendition, so renaming the property
    ''' changes the serialized element name.
    ''' </summary>
    Private _recommendition As String
    Public Property Recomendition() As String
        Get
            Return _recommendition
        End Get
        Set(ByVal Value As String)
            _recommendition = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes a Byte array as base64 text.
    ''' </summary>
    Private _docFile As Byte()
    Public Property DocFile() As Byte()
        Get
            Return _docFile
        End Get
        Set(ByVal value As Byte())
            _docFile = value
        End Set
    End Property

    ''' <summary>
    ''' DocSize is set independently of DocFile, and nothing here keeps it equal to the array
    ''' length. It defaults to 0.
    ''' </summary>
    Private _docSize As Integer
    Public Property DocSize() As Integer
        Get
            Return _docSize
        End Get
        Set(ByVal value As Integer)
            _docSize = value
        End Set
    End Property

    Private _version As String
    Public Property Version() As String
        Get
            Return _version
        End Get
        Set(ByVal value As String)
            _version = value
        End Set
    End Property

End Class
