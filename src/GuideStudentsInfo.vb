''' <summary>
''' Holds four student counts as strings and fills them from the open Word document rather than the
''' database. GetBeanByWord creates a fresh instance and reads each value through GetBookmarkContent
''' with a fixed bookmark name, leaving the instance it is called on untouched.
''' </summary>
Public Class GuideStudentsInfo

        Private _phdGraduate As String
        Public Property PHDGraduate() As String
            Get
                Return _phdGraduate
            End Get
            Set(ByVal value As String)
                _phdGraduate = value
            End Set
        End Property
        Private _masterGraduate As String
        Public Property MasterGraduate() As String
            Get
                Return _masterGraduate
            End Get
            Set(ByVal value As String)
                _masterGraduate = value
            End Set
        End Property
        Private _phdReading As String
        Public Property PHDReading() As String
            Get
                Return _phdReading
            End Get
            Set(ByVal value As String)
                _phdReading = value
            End Set
        End Property
        Private _masterReading As String
        Public Property MasterReading() As String
            Get
                Return _masterReading
            End Get
            Set(ByVal value As String)
                _masterReading = value
            End Set
        End Property
        ''' <summary>
        ''' Returns a new object instead of filling Me, so callers must use the return value. Each
        ''' property receives whatever text GetBookmarkContent yields for its key, with no
        ''' validation of the counts.
        ''' </summary>
        Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), ByVal docType As String) As GuideStudentsInfo
            Dim guide As GuideStudentsInfo = New GuideStudentsInfo
            guide.PHDGraduate = GetBookmarkContent("博士生毕业人数")
            guide.MasterGraduate = GetBookmarkContent("硕士生毕业人数")
            guide.PHDReading = GetBookmarkContent("博士生在读人数")
            guide.MasterReading = GetBookmarkContent("硕士生在读人数")
            Return guide
        End Function
End Class
