' Root object for XML serialization that gathers everything read from one document. It holds the
' basic information, text sections, economic benefits, lists of awards, people, units,
' intellectual property and papers, and the raw file with its size.
Imports System.Xml.Serialization

<XmlRoot("ProjectInfo")>
Public Class ProjectInfo
    Public Property ProBasicInfo As ProjectBasicInfo
    Public Property BigText As BigText
    Public Property Effectiveness As Effectiveness
    Public Property WinAwards As List(Of WinAward)
    Public Property CompleteHumans As List(Of CompleteHuman)
    Public Property CompleteUnits As List(Of CompleteUnit)
    Public Property IntellectualPropertys As List(Of IntellectualProperty)
    ''' <summary>
    ''' XmlSerializer writes a byte array as base64 text inside the element.
    ''' </summary>
    Public Property DocFile As Byte()
    Public Property DocSize As Integer

    Public Property TypicalPaperMonographs As List(Of TypicalPaperMonograph)
    Public Property MajorPaperMonographs As List(Of MajorPaperMonograph)
    Public Property TypicalPMQuoteds As List(Of TypicalPMQuoted)
End Class
