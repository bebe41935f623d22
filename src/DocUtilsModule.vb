Imports System.Data.SQLite
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Core

''' <summary>
''' Reads and writes the recommendation document (g_doc): bookmarks, protection, the watermark of
''' a locked form, the toolbar's lock state and WORDINFO.
''' </summary>
Module DocUtilsModule

    Private Const WaterMarkName As String = "PeltaFenWaterMark"

    ''' <summary>
    ''' The bookmark's text, "" when the document has no such bookmark.
    ''' </summary>
    Function GetBookmarkContent(bookmarkName As String) As String
        If g_doc.Bookmarks.Exists(bookmarkName) Then
            Return g_doc.Bookmarks(bookmarkName).Range.Text
        End If
        Return ""
    End Function

    ''' <summary>
    ''' Replaces the bookmark's text; the bookmark stays. A missing bookmark is skipped.
    ''' </summary>
    Sub InputDocByBookmark(bookmarkName As String, value As String)
        If g_doc.Bookmarks.Exists(bookmarkName) Then
            g_doc.Bookmarks(bookmarkName).Range.Text = value
        End If
    End Sub

    ''' <summary>
    ''' Protects the document: a locked form (True) may only be read; an unlocked one (False) is
    ''' filled in through the entry windows.
    ''' </summary>
    Sub ProtectDoc(locked As Boolean)
        UnProtectDoc()
        If locked Then
            g_doc.Protect(Word.WdProtectionType.wdAllowOnlyReading, True)
        Else
            g_doc.Protect(Word.WdProtectionType.wdAllowOnlyFormFields, True)
        End If
    End Sub

    Sub UnProtectDoc()
        If g_doc.ProtectionType <> Word.WdProtectionType.wdNoProtection Then
            g_doc.Unprotect()
        End If
    End Sub

    ''' <summary>
    ''' Records the password, the lock state and the data file for the doc type; returns the rows
    ''' changed.
    ''' </summary>
    Function UpdateWordInfo(docType As String, password As String, locked As String, dataFile As String) As Integer
        Dim sqlstr As String = "UPDATE WORDINFO SET PASSWORD=@password, LOCKED=@locked, DATAFILE=@dataFile WHERE TYPE=@docType"
        Dim cmd As New SQLiteCommand(sqlstr, DBHelper.GetConn())
        cmd.Parameters.Add(New SQLiteParameter("@password", password))
        cmd.Parameters.Add(New SQLiteParameter("@locked", locked))
        cmd.Parameters.Add(New SQLiteParameter("@dataFile", dataFile))
        cmd.Parameters.Add(New SQLiteParameter("@docType", docType))
        Try
            If DBHelper.doOpenConn() Then
                Return cmd.ExecuteNonQuery()
            End If
            Return 0
        Finally
            DBHelper.CloseConn()
        End Try
    End Function

    ''' <summary>
    ''' Switches the toolbar that addbutton built: enabled (unlocked) gives 填写推荐书 and
    ''' 检查保护, otherwise 填写推荐书 is disabled and the second button reads 解除保护.
    ''' </summary>
    Sub SetButton(enabled As Boolean)
        Dim toolbar As CommandBar = g_doc.CommandBars("My_Custom_Bar")
        toolbar.Controls(1).Enabled = enabled
        With toolbar.Controls(2)
            If enabled Then
                .Caption = "检查保护"
                .OnAction = "CheckProtectionDoc"
            Else
                .Caption = "解除保护"
                .OnAction = "relieveProtectionDoc"
            End If
        End With
    End Sub

    Sub AddWaterMark()
        g_doc.Shapes.AddTextEffect(MsoPresetTextEffect.msoTextEffect1, "已检查保护", "宋体", 60, MsoTriState.msoFalse, MsoTriState.msoFalse, 0, 0).Name = WaterMarkName
    End Sub

    Sub RemoveWaterMark()
        For Each shape As Word.Shape In g_doc.Shapes
            If shape.Name = WaterMarkName Then
                shape.Delete()
            End If
        Next
    End Sub
End Module
