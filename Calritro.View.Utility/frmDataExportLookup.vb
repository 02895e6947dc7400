Imports Calritro.View.Common

''' <summary>
''' Lists the values of one lookup parameter type of a data export and returns the one the user
''' selects. SelectedData stays Nothing when the user cancels.
''' </summary>
Public Class frmDataExportLookup

    ''' <summary>
    ''' DataType must be set before the form loads, because the Load handler reads ParamTypeName and
    ''' ParamTypeID from it; a Nothing value throws there and ends in the generic error message.
    ''' </summary>
    Private objDataType As Common.wsUtility.ExportDataParamType
    Private objSelectedData As Common.wsUtility.ExportDataLookup

    Public Property DataType() As Common.wsUtility.ExportDataParamType
        Get
            Return objDataType
        End Get
        Set(ByVal value As Common.wsUtility.ExportDataParamType)
            objDataType = value
        End Set
    End Property

    ''' <summary>
    ''' This is set only by btnSelect_Click, just before the form closes, so a caller reads it after
    ''' the dialog returns.
    ''' </summary>
    Public ReadOnly Property SelectedData() As Common.wsUtility.ExportDataLookup
        Get
            Return objSelectedData
        End Get
    End Property

    Private Sub frmDataExportLookup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = objDataType.ParamTypeName
            ' The list is bound only for a non-error result that has a list. Otherwise the list
            ' box stays empty and no message is shown.
            Dim objLookupColl As Common.wsUtility.BusinessObjectOutOfExportDataLookup = Common.Common.oWsUtiltiy.ExportDataLookupList(objDataType.ParamTypeID, Common.Common.ObjUtilityAuthentication)
            If objLookupColl IsNot Nothing AndAlso objLookupColl.IsError = False AndAlso objLookupColl.BusinessObjectList IsNot Nothing Then
                ' DisplayMember is set before DataSource, so each bound lookup shows its Name as
                ' soon as it is bound.
                lstLookup.DisplayMember = "Name"
                lstLookup.DataSource = objLookupColl.BusinessObjectList
            End If
        Catch ex As Exception
            MessageBox.Show("Error occured while retrieving data", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The list's DoubleClick event also runs this handler, so double-clicking an item selects it
    ''' and closes the form in one step.
    ''' </summary>
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click, lstLookup.DoubleClick
        If lstLookup.SelectedItem Is Nothing Then
            MessageBox.Show("Please select a value.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' SelectedItem is the bound ExportDataLookup object itself, not its display text.
        objSelectedData = lstLookup.SelectedItem
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        objSelectedData = Nothing
        Me.Close()
    End Sub

End Class
