' Adds an optional translation pass in front of Crystal's print and export calls. When the session
' flag is on, both overrides walk every object in every section. Each text object whose text holds
' no braces gets the result of TranslateText with the "RPT_" prefix, and text with braces is left
' as it is. The base call runs afterwards in either case, so the output carries any changed text.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' This is your base report class that helps with translations
''' </summary>
Public Class ReportClass
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

#Region "Translation"

    Public Overrides Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
        If Calritro.View.Common.cSession.bUseLanguageTranslation Then
            For i As Integer = 0 To ReportDefinition.Sections.Count - 1
                ' Only TextObject items are touched; field, line and other report objects are
                ' skipped.
                For Each obj As ReportObject In ReportDefinition.Sections(i).ReportObjects
                    If TypeOf obj Is TextObject Then
                        ' An exception from one object is swallowed, so the remaining objects and
                        ' the base call still run.
                        Try
                            Dim sText As String = CType(obj, TextObject).Text
                            ' Braces mark embedded field references, so for example "Total" is
                            ' passed to TranslateText but "Total {Amount}" is kept unchanged.
                            If Not sText.Contains("{") AndAlso Not sText.Contains("}") Then
                                CType(obj, TextObject).Text = Calritro.View.Common.mCommon.TranslateText(sText, "RPT_")
                            Else
                                If sText.IndexOf("{") <> 0 Then
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    End If
                Next
            Next
        End If
        MyBase.PrintToPrinter(nCopies, collated, startPageN, endPageN)
    End Sub

    ''' <summary>
    ''' Same translation pass as PrintToPrinter, run before the base class writes the file.
    ''' </summary>
    Public Overrides Sub ExportToDisk(ByVal formatType As CrystalDecisions.[Shared].ExportFormatType, ByVal fileName As String)
        If Calritro.View.Common.cSession.bUseLanguageTranslation Then
            For i As Integer = 0 To ReportDefinition.Sections.Count - 1
                For Each obj As ReportObject In ReportDefinition.Sections(i).ReportObjects
                    If TypeOf obj Is TextObject Then
                        Try
                            Dim sText As String = CType(obj, TextObject).Text
                            If Not sText.Contains("{") AndAlso Not sText.Contains("}") Then
                                CType(obj, TextObject).Text = Calritro.View.Common.mCommon.TranslateText(sText, "RPT_")
                            Else
                                If sText.IndexOf("{") <> 0 Then
                                End If
                            End If
                        Catch ex As Exception

                        End Try
                    End If
                Next
            Next
        End If
        MyBase.ExportToDisk(formatType, fileName)
    End Sub

#End Region

End Class
