' Reads the economic-benefit section of the open Word document into a new Effectiveness object.
' Some fields come from named bookmarks. The cumulative totals and three yearly rows come from
' fixed cell positions in the table found at the "经济效益" bookmark. Every cell's text passes through
' filterWordTableText before it is stored.
Imports Microsoft.Office.Interop.Word

Public Class Effectiveness
    Public Property TotalInvestment As String
    Public Property PaybackPeriod As String '回收期
    Public Property EffectivenessDetails As List(Of EffectivenessDetail)
    Public Property AddUpAddedProfit As String
    Public Property AddUpAddedTaxation As String
    Public Property AddUpEarnForeignExchange As String
    Public Property AddUpSavingsTotal As String
    Public Property Instruction As String
    Public Property SocialBenefits As String '社会效益

	''' <summary>
	''' The result is a fresh instance, and the instance this is called on is not filled. If the
	''' table is Nothing, every field of the result stays unset, including the bookmark fields.
	''' </summary>
	Public Function GetBeanByWord() As Effectiveness
		Dim result As Effectiveness = New Effectiveness()
		Dim table As Table = (New BookMarksRange("经济效益", Nothing)).Table()
		If Not IsNothing(table) Then
			result.PaybackPeriod = GetBookmarkContent("回收期")
			result.TotalInvestment = GetBookmarkContent("项目总投资额")
			result.Instruction = GetBookmarkContent("各栏目的计算依据")
			result.SocialBenefits = GetBookmarkContent("社会效益")
			' Row 7 holds the totals. Its cells 2 to 5 are profit, taxation, foreign exchange and
			' savings, in the same column order as the yearly rows. Word table indices start at 1.
			result.AddUpAddedProfit = filterWordTableText(table.Rows(7).Cells(2).Range.Text)
			result.AddUpAddedTaxation = filterWordTableText(table.Rows(7).Cells(3).Range.Text)
			result.AddUpEarnForeignExchange = filterWordTableText(table.Rows(7).Cells(4).Range.Text)
			result.AddUpSavingsTotal = filterWordTableText(table.Rows(7).Cells(5).Range.Text)
			Dim details As List(Of EffectivenessDetail) = New List(Of EffectivenessDetail)()
			' The yearly rows are fixed at 4, 5 and 6, so three details are built with the year
			' taken from column 1.
			Dim row = 4

			While row <= 6
				Dim detail As EffectivenessDetail = New EffectivenessDetail()
				detail.Year = filterWordTableText(table.Rows(row).Cells(1).Range.Text)
				detail.AddedProfit = filterWordTableText(table.Rows(row).Cells(2).Range.Text)
				detail.AddedTaxation = filterWordTableText(table.Rows(row).Cells(3).Range.Text)
				detail.EarnForeignExchange = filterWordTableText(table.Rows(row).Cells(4).Range.Text)
				detail.SavingsTotal = filterWordTableText(table.Rows(row).Cells(5).Range.Text)
				details.Add(detail)
				row = row + 1
			End While

			If details.Count > 0 Then
				result.EffectivenessDetails = details
			End If
		End If

		Return result
	End Function
End Class
