Imports Word = Microsoft.Office.Interop.Word
''' <summary>
''' Reads the people listed in one part of the Word document into a list of flat string records,
''' with one fixed-layout form table per person. GetBeanByWord takes every table lying between two
''' bookmarks and skips any table whose ranking cell is blank. It copies each remaining form cell
''' into a property of a new instance by fixed row and cell position. When no table yields a person,
''' it adds a required-field message to the caller's list, so callers can gather problems from
''' several sections before reporting them.
''' </summary>
Public Class CompleteHuman
    ''' <summary>
    ''' Every value is kept as the filtered cell text; no dates, phone numbers or codes are parsed
    ''' or checked.
    ''' </summary>
    Public Property Name As String
    Public Property Sex As String
    Public Property Ranking As String
    Public Property Birth As String
    Public Property Birthplace As String
    Public Property Nation As String
    Public Property Identity As String
    Public Property Parties As String
    Public Property Country As String
    Public Property Job As String
    Public Property Turtle As String
    Public Property TurtleTime As String
    Public Property Company As String
    Public Property CompanyAddress As String
    Public Property CompanyPhone As String
    Public Property PostalAddress As String
    Public Property PostalCode As String
    Public Property HomeAddress As String
    Public Property HomePhone As String
    Public Property Email As String
    Public Property Phone As String
    Public Property GraduateSchool As String
    Public Property GraduationTime As String
    Public Property DegreeOfEducation As String
    Public Property TechnicalTitle As String
    Public Property ProfessionalExpertise As String
    Public Property Degree As String
    Public Property Reward As String
    Public Property JoinFrom As String
    Public Property JoinTo As String
    Public Property Contribute As String
    ''' <summary>
    ''' Example: three tables in the range, the second with a blank ranking cell, give a list of
    ''' two; if all three are blank, the list is empty and one message naming bookMarkStart is
    ''' appended. Each table must have at least 14 rows and the cells addressed below, or the Word
    ''' call fails.
    ''' </summary>
    Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), ByVal bookMarkStart As String, ByVal bookMarkEnd As String) As List(Of CompleteHuman)
        Dim humanList As New List(Of CompleteHuman)
        Dim tables As Word.Tables = New BookMarksRange(bookMarkStart, bookMarkEnd).Tables()
        For Each bookTable As Word.Table In tables
            ' Rows and cells are numbered from 1 within each row, so indexes differ between rows,
            ' such as 2, 4 and 7 in row 2 but 2, 5 and 8 in row 3.
            Dim rankingText As String = filterWordTableText(bookTable.Rows(1).Cells(7).Range.Text)
            If Not IsEmpty(rankingText) Then
                Dim human = New CompleteHuman

                human.Ranking = rankingText
                human.Name = filterWordTableText(bookTable.Rows(1).Cells(2).Range.Text)
                human.Sex = filterWordTableText(bookTable.Rows(1).Cells(5).Range.Text)

                human.Birth = filterWordTableText(bookTable.Rows(2).Cells(2).Range.Text)
                human.Birthplace = filterWordTableText(bookTable.Rows(2).Cells(4).Range.Text)
                human.Nation = filterWordTableText(bookTable.Rows(2).Cells(7).Range.Text)

                human.Identity = filterWordTableText(bookTable.Rows(3).Cells(2).Range.Text)
                human.Parties = filterWordTableText(bookTable.Rows(3).Cells(5).Range.Text)
                human.Country = filterWordTableText(bookTable.Rows(3).Cells(8).Range.Text)

                human.Job = filterWordTableText(bookTable.Rows(4).Cells(2).Range.Text)
                human.Turtle = filterWordTableText(bookTable.Rows(4).Cells(5).Range.Text)
                human.TurtleTime = filterWordTableText(bookTable.Rows(4).Cells(7).Range.Text)

                human.Company = filterWordTableText(bookTable.Rows(5).Cells(2).Range.Text)
                human.CompanyAddress = filterWordTableText(bookTable.Rows(5).Cells(5).Range.Text)
                human.CompanyPhone = filterWordTableText(bookTable.Rows(5).Cells(7).Range.Text)

                human.HomeAddress = filterWordTableText(bookTable.Rows(6).Cells(2).Range.Text)
                human.HomePhone = filterWordTableText(bookTable.Rows(6).Cells(4).Range.Text)

                human.PostalAddress = filterWordTableText(bookTable.Rows(7).Cells(2).Range.Text)
                human.PostalCode = filterWordTableText(bookTable.Rows(7).Cells(4).Range.Text)

                human.Email = filterWordTableText(bookTable.Rows(8).Cells(2).Range.Text)
                human.Phone = filterWordTableText(bookTable.Rows(8).Cells(4).Range.Text)

                human.GraduateSchool = filterWordTableText(bookTable.Rows(9).Cells(2).Range.Text)
                human.GraduationTime = filterWordTableText(bookTable.Rows(9).Cells(7).Range.Text)
                ' Assignment order does not matter; cell 5 is read after cell 7 here because each
                ' property is set independently.
                human.DegreeOfEducation = filterWordTableText(bookTable.Rows(9).Cells(5).Range.Text)

                human.TechnicalTitle = filterWordTableText(bookTable.Rows(10).Cells(3).Range.Text)
                human.ProfessionalExpertise = filterWordTableText(bookTable.Rows(10).Cells(5).Range.Text)
                human.Degree = filterWordTableText(bookTable.Rows(10).Cells(8).Range.Text)

                human.Reward = filterWordTableText(bookTable.Rows(11).Cells(2).Range.Text)

                human.JoinFrom = filterWordTableText(bookTable.Rows(12).Cells(3).Range.Text)
                human.JoinTo = filterWordTableText(bookTable.Rows(12).Cells(5).Range.Text)

                ' Row 13 is not read; the contribution text comes from the first cell of row 14.
                human.Contribute = filterWordTableText(bookTable.Rows(14).Cells(1).Range.Text)

                humanList.Add(human)
            End If
        Next
        ' checkInfoList is only appended to, never cleared.
        If humanList.Count = 0 Then
            checkInfoList.Add(bookMarkStart & " 必须填写")
        End If
        Return humanList
    End Function
End Class
