' Displays usage totals for one line in five read-only labels. The caller assigns rsltCTNUsage
' before showing the form, and the Load handler copies the first entry of that result into the
' labels. The Close button simply dismisses the form.
Imports Calritro.View.Common
Public Class frmAverageUsage
    Inherits Calritro.View.Common.frmBase
    Private objCtnUsage As Calritro.View.Common.wsNetworkIntegration.CTNUsage


    Private resultCTNUsage As New Calritro.View.Common.wsNetworkIntegration.BusinessObjectOutOfCTNUsage

    ''' <summary>
    ''' Must be set before the form loads, because the labels are filled only once, from the Load
    ''' event.
    ''' </summary>
    Public Property rsltCTNUsage() As Calritro.View.Common.wsNetworkIntegration.BusinessObjectOutOfCTNUsage
        Get
            Return resultCTNUsage
        End Get
        Set(ByVal value As Calritro.View.Common.wsNetworkIntegration.BusinessObjectOutOfCTNUsage)
            resultCTNUsage = value
        End Set
    End Property

    Private Sub frmAverageUsage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        getAverageUsage()
    End Sub

    Private Sub getAverageUsage()
        Try


            ' Only the first list entry is read; a value equal to Nothing shows as "0". An empty
            ' or missing list throws here, before any label is set.
            lblLocalMins.Text = If(resultCTNUsage.BusinessObjectList(0).TotalLocalMin = Nothing, "0", resultCTNUsage.BusinessObjectList(0).TotalLocalMin.ToString)
            lblTexts.Text = If(resultCTNUsage.BusinessObjectList(0).TotalTexts = Nothing, "0", resultCTNUsage.BusinessObjectList(0).TotalTexts.ToString)
            lblData.Text = If(resultCTNUsage.BusinessObjectList(0).TotalData = Nothing, "0", resultCTNUsage.BusinessObjectList(0).TotalData.ToString)
            lblRoaming.Text = If(resultCTNUsage.BusinessObjectList(0).TotalRoaminMins = Nothing, "0", resultCTNUsage.BusinessObjectList(0).TotalRoaminMins.ToString)
            lblIntnational.Text = If(resultCTNUsage.BusinessObjectList(0).TotalInternationalMin = Nothing, "0", resultCTNUsage.BusinessObjectList(0).TotalInternationalMin.ToString)
        Catch ex As Exception
            ' Any failure is reported in a message box, and the form stays open.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
