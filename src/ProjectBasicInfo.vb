' Builds the project's basic information from bookmarks in the Word document and appends check
' messages to the caller's list. A few core fields are read first. Reading stops early if the
' Chinese name is empty or the secrecy code marks the project as restricted. Otherwise the
' recommendation number is checked against the school code and the award-type code before the
' remaining fields are read. The docType argument is compared with the award-type character, and
' it also decides whether the "授权" and "申请" bookmarks fill the patent fields or the general ones.
Imports System.Text.RegularExpressions

Public Class ProjectBasicInfo
    Private _docSize As String

    Public Property DocType As String '项目的类型
    Public Property ChName As String '项目名称CN
    Public Property EnName As String '项目名称EN
    Public Property SubHeading As String '主题词
    Public Property RecommendNo As String '推荐号
    Public Property ResultsNo As String '成果登记号
    Public Property RecommendUnit As String '推荐单位（学校）
    Public Property RecommendTime As String '推荐时间
    Public Property AwardCls As String '奖励类别

    Public Property Publish As String '是否公开
    Public Property SecrecyLevel As String
    Public Property SecretDate As String
    Public Property SecrecyTerm As String
    Public Property SecReviewMechanism As String

    Public Property SubjectName1 As String
    Public Property SubjectName2 As String
    Public Property SubjectCode1 As String
    Public Property SubjectCode2 As String
    Public Property ReviewGroup As String
    Public Property ReviewGroupCode As String
    Public Property Industry As String
    Public Property TechnicalField As String
    Public Property Source As String '任务来源

    Public Property PlanAndFundName As String
    Public Property Warrant As String
    Public Property Apply As String
    Public Property StartTime As String
    Public Property PropertyRight As String

    Public Property Complete As String

    '国家奖新增字段
    Public Property CountryReviewGroup As String
    Public Property CountryReviewGroupCode As String

    Public Property FirstCompleteHuman As String
    Public Property FirstCompleteUnit As String

    Public Property Version As String

    '---------------------------新增修改的-------------------------
    Public Property PatentApplyTime As String '专利申请号时间
    Public Property PatentGrantTime As String '专利授权号时间
    '标准
    Public Property InternationalStandard As String
    Public Property NationalStandard As String
    Public Property OccupationStandard As String
    Public Property LocalStandard As String
    Public Property EnterpriseStandard As String
    Public Property OtherPropertyRights As String

	''' <summary>
	''' checkInfoList only receives Add calls, so messages accumulate in the caller's list, which
	''' must already exist. Each return path gives back the same info object, filled up to the point
	''' where reading stopped.
	''' </summary>
	Public Function GetBeanByWord(ByRef checkInfoList As List(Of String), docType As String) As ProjectBasicInfo
		Dim info As ProjectBasicInfo = New ProjectBasicInfo()
		info.Publish = GetBookmarkContent("项目名称可否公布代码")
		info.SecrecyLevel = GetBookmarkContent("项目密级代码")
		info.ChName = GetBookmarkContent("项目名称中文名")
		info.EnName = GetBookmarkContent("项目名称英文名")
		info.ReviewGroup = GetBookmarkContent("学科评审组名称")
		info.ReviewGroupCode = GetBookmarkContent("学科评审组代码")
		info.FirstCompleteHuman = GetBookmarkContent("主要完成人")
		info.FirstCompleteUnit = GetBookmarkContent("主要完成单位")
		info.RecommendNo = GetBookmarkContent("推荐号")
		' The version is set before any early return, so every returned object carries it.
		info.Version = "1.0.5"

		' With an empty Chinese name, only the core fields above are filled and one message is
		' added.
		If UtilsModule.IsEmpty(info.ChName) Then
			checkInfoList.Add("一、项目基本情况 必须填写")
			Return info
		End If

		If Not UtilsModule.IsEmpty(info.Publish) Then


			' A publish code of "2" replaces both names but reading continues.
			If "2".Equals(info.Publish) Then
				info.ChName = "专用项目"
				info.EnName = "SpecialProject"
			End If
		End If

		If Not UtilsModule.IsEmpty(info.SecrecyLevel) Then


			' Any non-empty secrecy code other than "9" replaces the names and returns at once.
			' This leaves all later fields unset and skips the recommendation-number checks.
			If Not "9".Equals(info.SecrecyLevel) Then
				info.ChName = "专用项目"
				info.EnName = "SpecialProject"
				Return info
			End If
		End If

		info.SubHeading = GetBookmarkContent("主题词")
		info.ResultsNo = GetBookmarkContent("成果登记号")
		info.RecommendUnit = GetBookmarkContent("学校代码")

		' The recommendation number is checked only when a school code is present. Each failed
		' check adds its own message.
		If Not UtilsModule.IsEmpty(info.RecommendUnit) Then
			'检查推荐号的格式
			Dim input As String = info.RecommendNo
			' The pattern is anchored, so the whole number must be four digits, a hyphen, one
			' digit or A to C, then two digits. For example, "1234-A01" matches but "1234-D01"
			' does not.
			Dim regex = New Regex("^(([0-9]{4})-(([0-9]|[A-C]){1}([0-9]{2})))$")
			Dim match = regex.Match(input)

			If match.Success Then
				' Substring(0, 4) throws ArgumentOutOfRangeException if the school code is shorter
				' than four characters.
				Dim reciveUnit As String = info.RecommendUnit.Substring(0, 4)
				Dim no As String = info.RecommendNo.Substring(0, 4)
				' Index 5 is the character after the hyphen. For "1234-A01", classN is "A", and it
				' is compared case-sensitively with docType.
				Dim classN As String = info.RecommendNo.Substring(5, 1)

				If Not no.Equals(reciveUnit) Then
					checkInfoList.Add("推荐号的学校代码不正确，请重新检查")
				End If

				If Not classN.Equals(docType) Then
					checkInfoList.Add("推荐号的奖种代码不正确，请重新检查")
				End If
			Else
				checkInfoList.Add("推荐号的格式不正确，请重新检查")
			End If
		End If

		info.RecommendTime = GetBookmarkContent("推荐时间")
		' Publish and SecrecyLevel are fetched again from the same bookmarks used at the start.
		info.Publish = GetBookmarkContent("项目名称可否公布代码")
		info.SecrecyLevel = GetBookmarkContent("项目密级代码")
		info.SecretDate = GetBookmarkContent("定密日期")
		info.SecrecyTerm = GetBookmarkContent("保密期限")
		info.SecReviewMechanism = GetBookmarkContent("定密审查机构")
		info.SubjectName1 = GetBookmarkContent("学科分类名称1")
		info.SubjectCode1 = GetBookmarkContent("学科分类代码1")
		info.SubjectName2 = GetBookmarkContent("学科分类名称2")
		info.SubjectCode2 = GetBookmarkContent("学科分类代码2")
		info.Industry = GetBookmarkContent("所属国民经济行业代码")
		info.Source = GetBookmarkContent("任务来源代码")
		info.TechnicalField = GetBookmarkContent("所属科学技术领域")
		info.PropertyRight = GetBookmarkContent("授权的其他知识产权")
		'国家奖
		info.CountryReviewGroup = GetBookmarkContent("国家奖学科评审组")
		info.CountryReviewGroupCode = GetBookmarkContent("国家奖学科评审组代码")
		info.AwardCls = GetBookmarkContent("奖励类别代码")
		info.PlanAndFundName = GetBookmarkContent("具体计划、基金的名称和编号")

		' For docType "5", these two bookmarks fill the patent time fields and Warrant and Apply
		' stay Nothing. For any other type, the reverse holds.
		If docType.Equals("5") Then
			info.PatentGrantTime = GetBookmarkContent("授权")
			info.PatentApplyTime = GetBookmarkContent("申请")
		Else
			info.Warrant = GetBookmarkContent("授权")
			info.Apply = GetBookmarkContent("申请")
		End If

		info.StartTime = GetBookmarkContent("起始")
		info.Complete = GetBookmarkContent("完成")
		'---------标准---------
		info.InternationalStandard = GetBookmarkContent("国际标准")
		info.NationalStandard = GetBookmarkContent("国家标准")
		info.OccupationStandard = GetBookmarkContent("行业标准")
		info.LocalStandard = GetBookmarkContent("地方标准")
		info.EnterpriseStandard = GetBookmarkContent("企业标准")
		'---------其他知识产权--------
		info.OtherPropertyRights = GetBookmarkContent("其他知识产权")
		Return info
	End Function
End Class
