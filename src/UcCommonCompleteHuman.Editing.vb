' Lets the user reorder the rows of DataGridView1 and switch a set of editing text boxes on or
' off. MoveUp and MoveDown read the class-level selectedIndex, which they do not assign. They stop
' at the first or last row, and otherwise pass that row and its neighbour to MoveRow. MoveRow
' swaps the two rows' contents cell by cell instead of moving the row objects, moves the selection
' and current cell to the destination row, and then calls DataGridView1_CellClick so the rest of
' the control is refreshed as if that row had been clicked. SetEnable is separate and sets one
' Enabled flag on a fixed list of text boxes.
Partial Public Class UcCommonCompleteHuman
    Inherits System.Windows.Forms.UserControl
    Implements IUserControl

    ''' <summary>
    ''' Swaps the values of columns 1 through 39 between the two rows; column 0 is never copied and
    ''' stays with its row. The method reads every value first and writes afterwards, because
    ''' writing into one row before reading it would lose that row's data. Each value goes through
    ''' CStr, so a cell holding a non-string value comes back as its string form after the swap, and
    ''' a DBNull cell makes CStr throw InvalidCastException before anything is written. Both indexes
    ''' must be valid row indexes, since nothing here checks them.
    ''' </summary>
    Private Sub MoveRow(ByVal currentIndex As Integer, ByVal moveIndex As Integer)
        ' Takes a snapshot of the source row. The variables follow the column numbers in the order
        ' the fields are grouped here, not in ascending order, so a new column must be added to
        ' all four blocks with the same index.
        Dim id As String = CStr(DataGridView1.Rows(currentIndex).Cells(1).Value)
        Dim stdid As String = CStr(DataGridView1.Rows(currentIndex).Cells(3).Value)
        Dim stdname As String = CStr(DataGridView1.Rows(currentIndex).Cells(2).Value)
        Dim posChart As String = CStr(DataGridView1.Rows(currentIndex).Cells(9).Value)
        Dim chartName As String = CStr(DataGridView1.Rows(currentIndex).Cells(10).Value)
        Dim chartCode As String = CStr(DataGridView1.Rows(currentIndex).Cells(11).Value)

        Dim specialityBranch As String = CStr(DataGridView1.Rows(currentIndex).Cells(4).Value)
        Dim dept As String = CStr(DataGridView1.Rows(currentIndex).Cells(12).Value)

        Dim level As String = CStr(DataGridView1.Rows(currentIndex).Cells(14).Value)
        Dim posType As String = CStr(DataGridView1.Rows(currentIndex).Cells(5).Value)
        Dim posNature As String = CStr(DataGridView1.Rows(currentIndex).Cells(6).Value)
        Dim postCategory As String = CStr(DataGridView1.Rows(currentIndex).Cells(16).Value)
        Dim teamName As String = CStr(DataGridView1.Rows(currentIndex).Cells(19).Value)
        Dim worklevel As String = CStr(DataGridView1.Rows(currentIndex).Cells(17).Value)
        Dim positionLevel As String = CStr(DataGridView1.Rows(currentIndex).Cells(18).Value)
        Dim posCode As String = CStr(DataGridView1.Rows(currentIndex).Cells(26).Value)
        Dim posName As String = CStr(DataGridView1.Rows(currentIndex).Cells(24).Value)
        Dim positionLeveStandName As String = CStr(DataGridView1.Rows(currentIndex).Cells(22).Value)
        Dim positionLevelStandard As String = CStr(DataGridView1.Rows(currentIndex).Cells(13).Value)
        Dim chooseStyle As String = CStr(DataGridView1.Rows(currentIndex).Cells(15).Value)

        Dim occupation As String = CStr(DataGridView1.Rows(currentIndex).Cells(20).Value)
        Dim posStartTime As String = CStr(DataGridView1.Rows(currentIndex).Cells(7).Value)
        Dim posEndTime As String = CStr(DataGridView1.Rows(currentIndex).Cells(8).Value)
        Dim liveDate As String = CStr(DataGridView1.Rows(currentIndex).Cells(21).Value)
        Dim deptCode As String = CStr(DataGridView1.Rows(currentIndex).Cells(23).Value)
        Dim posSum As String = CStr(DataGridView1.Rows(currentIndex).Cells(25).Value)
        Dim posStartLevelStandard As String = CStr(DataGridView1.Rows(currentIndex).Cells(27).Value)
        Dim posStartLevelName As String = CStr(DataGridView1.Rows(currentIndex).Cells(28).Value)
        Dim posLevelShortName As String = CStr(DataGridView1.Rows(currentIndex).Cells(29).Value)
        Dim posStartLevelCode As String = CStr(DataGridView1.Rows(currentIndex).Cells(30).Value)
        Dim dirtyMark As String = CStr(DataGridView1.Rows(currentIndex).Cells(31).Value)
        Dim depart1Code As String = CStr(DataGridView1.Rows(currentIndex).Cells(32).Value)
        Dim jfsmark As String = CStr(DataGridView1.Rows(currentIndex).Cells(33).Value)
        Dim encryption As String = CStr(DataGridView1.Rows(currentIndex).Cells(34).Value)
        Dim posOld As String = CStr(DataGridView1.Rows(currentIndex).Cells(35).Value)
        Dim occupationName As String = CStr(DataGridView1.Rows(currentIndex).Cells(36).Value)
        Dim scale As String = CStr(DataGridView1.Rows(currentIndex).Cells(37).Value)
        Dim ynValue As String = CStr(DataGridView1.Rows(currentIndex).Cells(38).Value)
        Dim orderList As String = CStr(DataGridView1.Rows(currentIndex).Cells(39).Value)

        ' Takes a matching snapshot of the destination row. It must be finished before the first
        ' write at the next block, or the source values written there would be read back here.
        Dim id1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(1).Value)
        Dim stdid1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(3).Value)
        Dim stdname1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(2).Value)
        Dim posChart1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(9).Value)
        Dim chartName1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(10).Value)
        Dim chartCode1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(11).Value)

        Dim specialityBranch1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(4).Value)
        Dim dept1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(12).Value)

        Dim level1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(14).Value)
        Dim posType1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(5).Value)
        Dim posNature1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(6).Value)
        Dim postCategory1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(16).Value)
        Dim teamName1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(19).Value)
        Dim worklevel1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(17).Value)
        Dim positionLevel1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(18).Value)
        Dim posCode1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(26).Value)
        Dim posName1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(24).Value)
        Dim positionLeveStandName1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(22).Value)
        Dim positionLevelStandard1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(13).Value)
        Dim chooseStyle1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(15).Value)

        Dim occupation1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(20).Value)
        Dim posStartTime1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(7).Value)
        Dim posEndTime1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(8).Value)
        Dim liveDate1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(21).Value)
        Dim deptCode1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(23).Value)
        Dim posSum1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(25).Value)
        Dim posStartLevelStandard1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(27).Value)
        Dim posStartLevelName1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(28).Value)
        Dim posLevelShortName1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(29).Value)
        Dim posStartLevelCode1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(30).Value)
        Dim dirtyMark1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(31).Value)
        Dim depart1Code1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(32).Value)
        Dim jfsmark1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(33).Value)
        Dim encryption1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(34).Value)
        Dim posOld1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(35).Value)
        Dim occupationName1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(36).Value)
        Dim scale1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(37).Value)
        Dim ynValue1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(38).Value)
        Dim orderList1 As String = CStr(DataGridView1.Rows(moveIndex).Cells(39).Value)


        ' Writes the source row's snapshot into the destination row. Each cell index is the same
        ' as the one used to read it, which keeps the column meanings lined up.
        DataGridView1.Rows(moveIndex).Cells(1).Value = id
        DataGridView1.Rows(moveIndex).Cells(3).Value = stdid
        DataGridView1.Rows(moveIndex).Cells(2).Value = stdname
        DataGridView1.Rows(moveIndex).Cells(9).Value = posChart
        DataGridView1.Rows(moveIndex).Cells(10).Value = chartName
        DataGridView1.Rows(moveIndex).Cells(11).Value = chartCode
        DataGridView1.Rows(moveIndex).Cells(4).Value = specialityBranch
        DataGridView1.Rows(moveIndex).Cells(12).Value = dept
        DataGridView1.Rows(moveIndex).Cells(14).Value = level
        DataGridView1.Rows(moveIndex).Cells(5).Value = posType
        DataGridView1.Rows(moveIndex).Cells(6).Value = posNature
        DataGridView1.Rows(moveIndex).Cells(16).Value = postCategory
        DataGridView1.Rows(moveIndex).Cells(19).Value = teamName
        DataGridView1.Rows(moveIndex).Cells(17).Value = worklevel
        DataGridView1.Rows(moveIndex).Cells(18).Value = positionLevel
        DataGridView1.Rows(moveIndex).Cells(26).Value = posCode
        DataGridView1.Rows(moveIndex).Cells(24).Value = posName
        DataGridView1.Rows(moveIndex).Cells(22).Value = positionLeveStandName
        DataGridView1.Rows(moveIndex).Cells(13).Value = positionLevelStandard
        DataGridView1.Rows(moveIndex).Cells(15).Value = chooseStyle
        DataGridView1.Rows(moveIndex).Cells(20).Value = occupation
        DataGridView1.Rows(moveIndex).Cells(7).Value = posStartTime
        DataGridView1.Rows(moveIndex).Cells(8).Value = posEndTime
        DataGridView1.Rows(moveIndex).Cells(21).Value = liveDate
        DataGridView1.Rows(moveIndex).Cells(23).Value = deptCode
        DataGridView1.Rows(moveIndex).Cells(25).Value = posSum
        DataGridView1.Rows(moveIndex).Cells(27).Value = posStartLevelStandard
        DataGridView1.Rows(moveIndex).Cells(28).Value = posStartLevelName
        DataGridView1.Rows(moveIndex).Cells(29).Value = posLevelShortName
        DataGridView1.Rows(moveIndex).Cells(30).Value = posStartLevelCode
        DataGridView1.Rows(moveIndex).Cells(31).Value = dirtyMark
        DataGridView1.Rows(moveIndex).Cells(32).Value = depart1Code
        DataGridView1.Rows(moveIndex).Cells(33).Value = jfsmark
        DataGridView1.Rows(moveIndex).Cells(34).Value = encryption
        DataGridView1.Rows(moveIndex).Cells(35).Value = posOld
        DataGridView1.Rows(moveIndex).Cells(36).Value = occupationName
        DataGridView1.Rows(moveIndex).Cells(37).Value = scale
        DataGridView1.Rows(moveIndex).Cells(38).Value = ynValue
        DataGridView1.Rows(moveIndex).Cells(39).Value = orderList

        ' Writes the destination row's snapshot back into the source row, which completes the
        ' swap. For example, with currentIndex 2 and moveIndex 3, the values that were in row 3
        ' now sit in row 2.
        DataGridView1.Rows(currentIndex).Cells(1).Value = id1
        DataGridView1.Rows(currentIndex).Cells(3).Value = stdid1
        DataGridView1.Rows(currentIndex).Cells(2).Value = stdname1
        DataGridView1.Rows(currentIndex).Cells(9).Value = posChart1
        DataGridView1.Rows(currentIndex).Cells(10).Value = chartName1
        DataGridView1.Rows(currentIndex).Cells(11).Value = chartCode1
        DataGridView1.Rows(currentIndex).Cells(4).Value = specialityBranch1
        DataGridView1.Rows(currentIndex).Cells(12).Value = dept1
        DataGridView1.Rows(currentIndex).Cells(14).Value = level1
        DataGridView1.Rows(currentIndex).Cells(5).Value = posType1
        DataGridView1.Rows(currentIndex).Cells(6).Value = posNature1
        DataGridView1.Rows(currentIndex).Cells(16).Value = postCategory1
        DataGridView1.Rows(currentIndex).Cells(19).Value = teamName1
        DataGridView1.Rows(currentIndex).Cells(17).Value = worklevel1
        DataGridView1.Rows(currentIndex).Cells(18).Value = positionLevel1
        DataGridView1.Rows(currentIndex).Cells(26).Value = posCode1
        DataGridView1.Rows(currentIndex).Cells(24).Value = posName1
        DataGridView1.Rows(currentIndex).Cells(22).Value = positionLeveStandName1
        DataGridView1.Rows(currentIndex).Cells(13).Value = positionLevelStandard1
        DataGridView1.Rows(currentIndex).Cells(15).Value = chooseStyle1
        DataGridView1.Rows(currentIndex).Cells(20).Value = occupation1
        DataGridView1.Rows(currentIndex).Cells(7).Value = posStartTime1
        DataGridView1.Rows(currentIndex).Cells(8).Value = posEndTime1
        DataGridView1.Rows(currentIndex).Cells(21).Value = liveDate1
        DataGridView1.Rows(currentIndex).Cells(23).Value = deptCode1
        DataGridView1.Rows(currentIndex).Cells(25).Value = posSum1
        DataGridView1.Rows(currentIndex).Cells(27).Value = posStartLevelStandard1
        DataGridView1.Rows(currentIndex).Cells(28).Value = posStartLevelName1
        DataGridView1.Rows(currentIndex).Cells(29).Value = posLevelShortName1
        DataGridView1.Rows(currentIndex).Cells(30).Value = posStartLevelCode1
        DataGridView1.Rows(currentIndex).Cells(31).Value = dirtyMark1
        DataGridView1.Rows(currentIndex).Cells(32).Value = depart1Code1
        DataGridView1.Rows(currentIndex).Cells(33).Value = jfsmark1
        DataGridView1.Rows(currentIndex).Cells(34).Value = encryption1
        DataGridView1.Rows(currentIndex).Cells(35).Value = posOld1
        DataGridView1.Rows(currentIndex).Cells(36).Value = occupationName1
        DataGridView1.Rows(currentIndex).Cells(37).Value = scale1
        DataGridView1.Rows(currentIndex).Cells(38).Value = ynValue1
        DataGridView1.Rows(currentIndex).Cells(39).Value = orderList1

        ' The selection follows the moved data to moveIndex, so repeated MoveUp or MoveDown calls
        ' keep moving the same record. CurrentCell is set to column 0 of that row, and
        ' DataGridView raises InvalidOperationException if that cell is not visible.
        DataGridView1.Rows(moveIndex).Selected = True
        DataGridView1.CurrentCell = DataGridView1.Rows(moveIndex).Cells(0)
        ' Calls the click handler directly, with Nothing for both sender and event args. The
        ' handler's refresh of the detail area then runs for the new current row without a real
        ' click, so the code it runs on this path cannot use sender or e.
        DataGridView1_CellClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Moves the selected record one row down by swapping it with the next row. GetLastRow with
    ''' Visible returns the index of the last visible row, or -1 when no row is visible. Example:
    ''' with five visible rows (indices 0 to 4), selectedIndex 4 returns at once, while
    ''' selectedIndex 2 swaps rows 2 and 3 and leaves row 3 selected.
    ''' </summary>
    Public Sub MoveDown() Implements IUserControl.MoveDown
        If selectedIndex = DataGridView1.Rows.GetLastRow(DataGridViewElementStates.Visible) Then Return

        MoveRow(selectedIndex, selectedIndex + 1)

    End Sub

    ''' <summary>
    ''' Moves the selected record one row up. Row 0 has nothing above it, so the method returns
    ''' without a change. Example: selectedIndex 3 swaps rows 3 and 2 and selects row 2.
    ''' </summary>
    Public Sub MoveUp() Implements IUserControl.MoveUp
        If selectedIndex = 0 Then Return
        MoveRow(selectedIndex, selectedIndex - 1)
    End Sub


    ''' <summary>
    ''' Sets Enabled to the same value on each text box in the list, so a single call makes the
    ''' whole personal, contact, education and membership area editable or read-only. A box that is
    ''' not listed here keeps its own state, so a new input box has to be added to this list.
    ''' </summary>
    Private Sub SetEnable(ByVal enable As Boolean)
        txtName.Enabled = enable
        txtSex.Enabled = enable
        txtRanking.Enabled = enable
        txtBirth.Enabled = enable
        txtBirthplace.Enabled = enable
        txtNation.Enabled = enable
        txtIdentity.Enabled = enable
        txtParties.Enabled = enable
        txtCountry.Enabled = enable
        txtJob.Enabled = enable
        txtTurtle.Enabled = enable
        txtTurtleTime.Enabled = enable
        txtCompany.Enabled = enable
        txtCompanyAddress.Enabled = enable
        txtCompanyPhone.Enabled = enable
        txtPostalAddress.Enabled = enable
        txtPostalCode.Enabled = enable
        txtHomeAddress.Enabled = enable
        txtHomePhohe.Enabled = enable
        txtEmail.Enabled = enable
        txtPhone.Enabled = enable
        txtGraduateSchool.Enabled = enable
        txtGraduationTime.Enabled = enable
        txtDegreeOfEducation.Enabled = enable
        txtTechnicalTitle.Enabled = enable
        txtProfessionalExpertise.Enabled = enable
        txtDegree.Enabled = enable
        txtReward.Enabled = enable
        txtJoinFrom.Enabled = enable
        txtJoinTo.Enabled = enable
        txtContribute.Enabled = enable
    End Sub

End Class
