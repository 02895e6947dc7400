' Runs a form for editing the quick links of one quick link type and acts as the view for
' QuickLinkSetupPresenter. It creates the presenter lazily and calls it on load, on type
' selection, on icon validation and on save. The presenter supplies the type list, the parameter
' definitions for each type and the links through the interface properties. The parameter list
' must be set before the link list, because building the grid columns and flattening links into a
' table both iterate it. Links arrive as one QuickLink per parameter, are merged into one grid row
' per link ID, and are split back into one QuickLink per parameter when read.
Imports Calritro.View.Common.mCommon
Imports Calritro.View.Common.Common
Imports Calritro.View.Common
Imports Calritro.View.Common.wsUtilityAPI
Imports System.IO
Imports Calritro.View.Common.Validation

''' <summary>
''' Implements the view interface so the presenter drives the form only through properties: the
''' message properties only display text, while the list properties convert between grid rows and
''' business objects.
''' </summary>
Public Class frmQuickLinkSetup
    Inherits frmBase
    Implements Calritro.View.UtilityView.IQuickLinkSetupView

#Region "Global Variables"

#End Region

#Region "Constructor"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region "variables"

    Private oQuickLinkTypeParameter As wsUtilityAPI.QuickLinkTypeParameter = Nothing 'single object
    Private oPresenter As Calritro.View.Presenter.Utility.QuickLinkSetupPresenter = Nothing
    ''' <summary>
    ''' Parameter definitions for the selected quick link type; each one becomes an extra grid
    ''' column and an extra table column, so it must not be Nothing when links are shown or read.
    ''' </summary>
    Private oQuickLinkTypeParameterList As List(Of wsUtilityAPI.QuickLinkTypeParameter) = Nothing
    Dim dsQLTypeParameter As New DataSet()
    Public Property QuickLinkTypeParameterList As List(Of wsUtilityAPI.QuickLinkTypeParameter) Implements Calritro.View.UtilityView.IQuickLinkSetupView.QuickLinkTypeParameterList
        Get
            Return oQuickLinkTypeParameterList
        End Get
        Set(ByVal value As List(Of wsUtilityAPI.QuickLinkTypeParameter))
            oQuickLinkTypeParameterList = value
        End Set
    End Property
    ''' <summary>
    ''' Display and value members are set before the data source, so the items show Name and
    ''' SelectedValue yields ID.
    ''' </summary>
    Public Property QuickLinkTypeList() As List(Of ReferenceData) Implements Calritro.View.UtilityView.IQuickLinkSetupView.QuickLinkTypeList
        Get
            Return CType(cmbQuickLinkType.DataSource, List(Of ReferenceData))
        End Get
        Set(ByVal value As List(Of ReferenceData))
            cmbQuickLinkType.DisplayMember = "Name"
            cmbQuickLinkType.ValueMember = "ID"
            cmbQuickLinkType.DataSource = value
        End Set
    End Property
    ''' <summary>
    ''' Returns 0 when the combo is empty; when it has items but the selected value is not numeric,
    ''' no Return is reached and the function yields Integer's default, which is also 0.
    ''' </summary>
    Public Property QuickLinkType() As Integer Implements Calritro.View.UtilityView.IQuickLinkSetupView.QuickLinkType
        Get
            If cmbQuickLinkType.Items.Count > 0 Then
                If Integer.TryParse(cmbQuickLinkType.SelectedValue.ToString, Nothing) Then
                    Return Integer.Parse(cmbQuickLinkType.SelectedValue.ToString)
                End If
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Integer)
            cmbQuickLinkType.SelectedValue = value
        End Set
    End Property
    ''' <summary>
    ''' Reading validates the grid and rebuilds the links from it, so it can return Nothing with the
    ''' reason left in hiddenErrorMessage. Writing detaches the old source first, then rebuilds the
    ''' columns because they depend on the current parameter list; writing Nothing clears all
    ''' columns.
    ''' </summary>
    Public Property QuickLinkList() As List(Of QuickLink) Implements Calritro.View.UtilityView.IQuickLinkSetupView.QuickLinkList
        Get
            Return GetQuickLinkListConventional()
        End Get
        Set(ByVal value As List(Of QuickLink))
            dgvQuickLinks.DataSource = Nothing
            If value Is Nothing Then
                dgvQuickLinks.Columns.Clear()
            Else
                CreateGridColumns()
                dgvQuickLinks.DataSource = GetDataSetConventional(value).Tables(0)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The three message properties differ only in their icon: information, error and warning.
    ''' </summary>
    Public WriteOnly Property ShowMessage() As String Implements Calritro.View.UtilityView.IQuickLinkSetupView.ShowMessage
        Set(ByVal value As String)
            MessageBox.Show(value, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Set
    End Property
    Public WriteOnly Property ErrorMessage() As String Implements Calritro.View.UtilityView.IQuickLinkSetupView.ErrorMessage
        Set(ByVal value As String)
            MessageBox.Show(value, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Set
    End Property


    Public WriteOnly Property ValidationMessage() As String Implements Calritro.View.UtilityView.IQuickLinkSetupView.ValidationMessage
        Set(ByVal value As String)
            MessageBox.Show(value, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Set
    End Property

    Dim err As String = String.Empty
    ''' <summary>
    ''' Holds the reason the last read of QuickLinkList returned Nothing, and nothing here displays
    ''' it. It is never cleared in this form, so a value can remain from an earlier failed read.
    ''' </summary>
    Public Property hiddenErrorMessage() As String Implements Calritro.View.UtilityView.IQuickLinkSetupView.hiddenErrorMessage
        Get
            Return err
        End Get
        Set(ByVal value As String)
            err = value
        End Set
    End Property
#End Region

#Region "variables-functions"

    ''' <summary>
    ''' The presenter is created on first use with this form as its view, so every handler shares
    ''' one instance unless the setter replaces it.
    ''' </summary>
    Private Property Presenter() As Calritro.View.Presenter.Utility.QuickLinkSetupPresenter
        Get
            If Me.oPresenter Is Nothing Then
                Me.oPresenter = New Calritro.View.Presenter.Utility.QuickLinkSetupPresenter(Me)
            End If
            Return Me.oPresenter
        End Get
        Set(ByVal value As Calritro.View.Presenter.Utility.QuickLinkSetupPresenter)
            Me.oPresenter = value
        End Set
    End Property

    ''' <summary>
    ''' iFormStartPosition is cast to FormStartPosition, so callers pass enum values as integers;
    ''' showDialog chooses a modal ShowDialog over a modeless Show.
    ''' </summary>
    Public Sub LoadForm(Optional ByVal showDialog As Boolean = False, Optional ByVal iFormStartPosition As Integer = FormStartPosition.CenterScreen)
        Me.StartPosition = CType(iFormStartPosition, FormStartPosition)
        If showDialog Then
            Me.ShowDialog()
        Else
            Me.Show()
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the user answers Yes; No, or closing the box, gives False.
    ''' </summary>
    Public Function Confirm(ByVal strConfirmationMsg As String) As Boolean
        Try
            If (MessageBox.Show(strConfirmationMsg, "calritro connect", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds the grid's columns by hand with AutoGenerateColumns off: six fixed columns, then one
    ''' per type parameter. The set must therefore be rebuilt whenever the parameter list changes.
    ''' </summary>
    Private Sub CreateGridColumns()
        Try
            Dim lstQLStruct As List(Of wsUtilityAPI.ReferenceData)

            dgvQuickLinks.Columns.Clear()
            dgvQuickLinks.AutoGenerateColumns = False
            dgvQuickLinks.AllowUserToDeleteRows = False
            dgvQuickLinks.EnableHeadersVisualStyles = False
            dgvQuickLinks.RowHeadersVisible = False
            dgvQuickLinks.MultiSelect = False
            dgvQuickLinks.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            dgvQuickLinks.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            With dgvQuickLinks.Columns
                ' The column names passed here are the keys GetQuickLinkListConventional reads
                ' cells by, and they match the DataTable columns made in GetDataSetConventional.
                ' The icon column lands at index 3, which the CellClick handler relies on.
                .Add(mCommon.AddDataGridViewColumn("Quick Link ID", "QuicklinkID", 0, DataGridViewContentAlignment.NotSet, True, GridColumnType.Text))
                .Add(mCommon.AddDataGridViewColumn("Quick Link Name", "QuicklinkName", 200, , , , , , , , , , , False, , True))
                .Add(mCommon.AddDataGridViewColumn("Quick Link Shortcut Key", "QuicklinkShortcutKey", 150, , , , , , , , , , , False, , True))
                .Add(mCommon.AddDataGridViewColumn("Quick Link Icon", "QuicklinkIcon", 100, , , GridColumnType.QuickLinkImageIcon, , , , , , , , , False, , True))
                .Add(mCommon.AddDataGridViewColumn("Quick Link Type ID", "QuickLinkTypeID", 0, , True, , , , , , , , , , False, , False))
                .Add(mCommon.AddDataGridViewColumn("Inactive", "IsInactive", 75, , , GridColumnType.CheckBox, , , , , , , , , False, , True))

                ' Each parameter's DisplayType chooses its column: List gives a combo, Text a text
                ' column and CheckBox a check box; any other value adds no column.
                For Each qlTypeParam As wsUtilityAPI.QuickLinkTypeParameter In oQuickLinkTypeParameterList
                    If qlTypeParam.DisplayType = "List" Then
                        ' This icon-name list is built from cConnectionTypes rather than from
                        ' reference data. Every member with a value above zero becomes an item
                        ' whose ID is the enum value and whose name is the member name, with NEW_
                        ' shown as NEW.
                        If qlTypeParam.ReferenceTypeID = CType(Common.Common.cReferenceType.QLIconName, Integer) Then
                            Dim lstQLCID As New List(Of wsUtilityAPI.ReferenceData)
                            For Each ConnectionType As Common.Common.cConnectionTypes In [Enum].GetValues(GetType(cConnectionTypes))
                                If CInt(ConnectionType) > 0 Then
                                    Dim ref As New ReferenceData
                                    ref.ID = ConnectionType
                                    'Icon names are generated from various other enums and hence to take care of NEW_ keyword (which might not be friendly for an Enum)
                                    ref.Name = IIf([Enum].GetName(GetType(cConnectionTypes), ConnectionType) = "NEW_", "NEW", [Enum].GetName(GetType(cConnectionTypes), ConnectionType))
                                    lstQLCID.Add(ref)
                                End If
                            Next
                            .Add(mCommon.AddDataGridViewColumn(qlTypeParam.ParameterName, qlTypeParam.ParameterName, 150, , , GridColumnType.ComboBox, , , mCommon.ToDataSet(lstQLCID.ToArray).Tables(0).DefaultView, "Name", "ID", , , , False, , True))
                        Else
                            ' Other list parameters take their items from the presenter's
                            ' reference data for the parameter's ReferenceTypeID.
                            lstQLStruct = Me.Presenter.GetReferenceTypes(qlTypeParam.ReferenceTypeID)
                            ' For reference types 35 and 36, a <<None>> item with ID 0 is put
                            ' first, so a link can hold 0 for these parameters.
                            If qlTypeParam.ReferenceTypeID = 35 Or qlTypeParam.ReferenceTypeID = 36 Then
                                lstQLStruct.Insert(0, New ReferenceData With {.ID = 0, .Name = "<<None>>", .DataType = qlTypeParam.ReferenceTypeID})
                            End If
                            .Add(mCommon.AddDataGridViewColumn(qlTypeParam.ParameterName, qlTypeParam.ParameterName, 150, , , GridColumnType.ComboBox, , , mCommon.ToDataSet(lstQLStruct.ToArray).Tables(0).DefaultView, "Name", "ID", , , , False, , True))
                        End If
                    ElseIf qlTypeParam.DisplayType = "Text" Then
                        .Add(mCommon.AddDataGridViewColumn(qlTypeParam.ParameterName, qlTypeParam.ParameterName, 150, , , , , , , , , , , False, , True))
                    ElseIf qlTypeParam.DisplayType = "CheckBox" Then
                        .Add(mCommon.AddDataGridViewColumn(qlTypeParam.ParameterName, qlTypeParam.ParameterName, 100, , , GridColumnType.CheckBox, , , , , , , , , False, , True))
                    End If
                Next

            End With
            mCommon.GridStyling(dgvQuickLinks)
        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' Flattens the per-parameter QuickLink list into one row per QuicklinkID, with a string column
    ''' for each type parameter. The first entry for an ID creates the row and writes its single
    ''' parameter value into every parameter column; later entries with that ID overwrite only their
    ''' own parameter's column. Example: ID 7 with entries Host=a and then Port=22 first gives
    ''' Host=a, Port=a, then Port=22. A Nothing list returns a DataSet with no tables.
    ''' </summary>
    Private Function GetDataSetConventional(ByVal list As List(Of QuickLink)) As DataSet

        Dim ds As New DataSet
        If Not list Is Nothing Then

            ds.Tables.Add("Quicklink")
            ds.Tables("Quicklink").Columns.Add("QuicklinkID", GetType(Integer))
            ds.Tables("Quicklink").Columns.Add("QuicklinkName", GetType(String))
            ds.Tables("Quicklink").Columns.Add("QuicklinkShortcutKey", GetType(String))
            ds.Tables("Quicklink").Columns.Add("QuicklinkIcon", GetType(Byte()))
            ds.Tables("Quicklink").Columns.Add("QuickLinkTypeID", GetType(Integer))
            ds.Tables("Quicklink").Columns.Add("IsInactive", GetType(Boolean))
            For Each qlTParam As QuickLinkTypeParameter In oQuickLinkTypeParameterList
                ds.Tables("Quicklink").Columns.Add(qlTParam.ParameterName, GetType(String))
            Next

            For Each ql As QuickLink In list
                ' The filter finds an existing row for this link. It is cleared before a new row
                ' is added, and again after each item, so the next lookup and the bound view start
                ' unfiltered.
                ds.Tables(0).DefaultView.RowFilter = "QuicklinkID = '" & ql.QuicklinkID.ToString & "'"
                If ds.Tables(0).DefaultView.Count > 0 Then
                    ds.Tables(0).DefaultView(0).BeginEdit()
                    ds.Tables(0).DefaultView(0).Item(ql.QuickLinkParameters.ParameterName.ToString()) = ql.QuickLinkParameters.Value
                    ds.Tables(0).DefaultView(0).EndEdit()
                Else
                    ds.Tables(0).DefaultView.RowFilter = Nothing
                    Dim dr As DataRow = ds.Tables("Quicklink").NewRow()
                    dr("QuicklinkID") = ql.QuicklinkID
                    dr("QuicklinkName") = ql.QuicklinkName
                    dr("QuicklinkShortcutKey") = ql.QuicklinkShortcutKey
                    dr("QuicklinkIcon") = ql.QuicklinkIcon
                    dr("QuickLinkTypeID") = ql.QuicklinkTypeID
                    dr("IsInactive") = ql.IsInactive
                    For Each qlTypeParam As QuickLinkTypeParameter In oQuickLinkTypeParameterList
                        dr(qlTypeParam.ParameterName) = ql.QuickLinkParameters.Value
                    Next
                    ds.Tables("Quicklink").Rows.Add(dr)
                End If
                ds.Tables(0).DefaultView.RowFilter = Nothing
            Next

        End If
        Return ds

    End Function
    ''' <summary>
    ''' Reverses GetDataSetConventional: each grid row with a name yields one QuickLink per type
    ''' parameter, each carrying the shared link fields plus that one parameter. It returns Nothing
    ''' at the first failure and leaves the reason in hiddenErrorMessage.
    ''' </summary>
    Private Function GetQuickLinkListConventional() As List(Of QuickLink)

        Dim oQuickLinkList As New List(Of QuickLink)
        Dim lstQuickLinkNameList As New ArrayList()
        For Each drv As DataGridViewRow In dgvQuickLinks.Rows
            If Not drv.Cells("QuicklinkName").Value Is Nothing Then
                ' Names are compared upper-cased, so Mail and MAIL count as duplicates.
                If (Not lstQuickLinkNameList.Contains(drv.Cells("QuicklinkName").Value.ToString.ToUpper)) Then
                    lstQuickLinkNameList.Add(drv.Cells("QuicklinkName").Value.ToString.ToUpper)
                Else
                    hiddenErrorMessage = "The Quick Link by the same name already exists"
                    Return Nothing
                End If
            End If
            ' Rows with a name are expanded; a nameless row is an error unless it is the grid's
            ' last row, which lets a trailing blank row through.
            If Not (drv.Cells("QuicklinkName").Value Is Nothing OrElse drv.Cells("QuicklinkName").Value.ToString() = String.Empty) Then
                For Each QLTParam As QuickLinkTypeParameter In oQuickLinkTypeParameterList
                    ' A new entry is made when the row has no ID yet (DBNull or 0) or when no
                    ' entry exists for this ID and parameter. Otherwise an earlier row with the
                    ' same ID already made one, and that entry is overwritten with this row's
                    ' values.
                    If CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) = 0 OrElse oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)) Is Nothing Then
                        ' Every parameter is mandatory: one empty cell stops the whole read.
                        If drv.Cells(QLTParam.ParameterName).Value.ToString = String.Empty Then
                            hiddenErrorMessage = QLTParam.ParameterName & " required"
                            Return Nothing
                        End If
                        Dim ql As New QuickLink
                        ql.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer)
                        ql.QuicklinkName = drv.Cells("QuicklinkName").Value
                        ql.QuicklinkShortcutKey = drv.Cells("QuicklinkShortcutKey").Value.ToString
                        ' DBNull's text is empty, so the icon is copied only when the cell's text
                        ' is not empty.
                        If Not drv.Cells("QuicklinkIcon").Value.ToString = DBNull.Value.ToString Then
                            ql.QuicklinkIcon = CType(drv.Cells("QuicklinkIcon").Value, Byte())
                        End If
                        ' The type comes from the combo, not from the row's QuickLinkTypeID cell.
                        ql.QuicklinkTypeID = cmbQuickLinkType.SelectedValue
                        ql.IsInactive = CType(IIf(IsDBNull(drv.Cells("IsInactive").Value), "0", drv.Cells("IsInactive").Value), Boolean)
                        ' A positive ID marks an existing link to update and 0 marks one to add;
                        ' the parameter gets the same state below.
                        If ql.QuicklinkID > 0 Then ql.ObjectState = wsUtilityAPI.ObjectState.Update Else ql.ObjectState = wsUtilityAPI.ObjectState.Add

                        ql.QuickLinkParameters = New QuickLinkParameter
                        ' The parameter ID is set to 0 for every new entry.
                        ql.QuickLinkParameters.QuicklinkParameterID = "0"
                        ql.QuickLinkParameters.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) 'ID
                        ql.QuickLinkParameters.QuickLinkTypeParameterID = QLTParam.QuicklinkTypeParameterID
                        ql.QuickLinkParameters.ParameterName = QLTParam.ParameterName
                        ql.QuickLinkParameters.Value = drv.Cells(QLTParam.ParameterName).Value
                        If ql.QuicklinkID > 0 Then ql.QuickLinkParameters.ObjectState = wsUtilityAPI.ObjectState.Update Else ql.QuickLinkParameters.ObjectState = wsUtilityAPI.ObjectState.Add
                        oQuickLinkList.Add(ql)

                    Else
                        ' Each of these lines repeats the same lookup by ID and parameter name and
                        ' updates one field. DBNull shortcut, icon and inactive cells become
                        ' Nothing before the cast, and both states are forced to Update.
                        oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)).QuicklinkName = drv.Cells("QuicklinkName").Value
                        oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)).QuicklinkShortcutKey = CType(IIf(drv.Cells("QuicklinkShortcutKey").Value.ToString = DBNull.Value.ToString, Nothing, drv.Cells("QuicklinkShortcutKey").Value), String)
                        oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)).QuicklinkIcon = CType(IIf(drv.Cells("QuicklinkIcon").Value.ToString = DBNull.Value.ToString, Nothing, drv.Cells("QuicklinkIcon").Value), Byte())
                        oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)).IsInactive = CType(IIf(drv.Cells("IsInactive").Value.ToString = DBNull.Value.ToString, Nothing, drv.Cells("IsInactive").Value), Boolean)
                        oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)).ObjectState = wsUtilityAPI.ObjectState.Update
                        oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)).QuickLinkParameters.Value = drv.Cells(QLTParam.ParameterName).Value
                        oQuickLinkList.Find(Function(p) CType(p.QuicklinkID = CType(IIf(IsDBNull(drv.Cells("QuicklinkID").Value), "0", drv.Cells("QuicklinkID").Value), Integer) And p.QuickLinkParameters.ParameterName = QLTParam.ParameterName, Boolean)).QuickLinkParameters.ObjectState = wsUtilityAPI.ObjectState.Update
                    End If
                Next
            Else
                ' RowCount - 1 is the index of the last row, so only a nameless last row is
                ' allowed.
                If dgvQuickLinks.RowCount - 1 <> drv.Index Then
                    hiddenErrorMessage = "Name required"
                    Return Nothing
                End If
            End If
        Next
        Return oQuickLinkList
    End Function

#End Region

#Region "Controls and Form"

    ''' <summary>
    ''' The presenter fills the view on load; exceptions here and in the selection handler are shown
    ''' in plain message boxes instead of propagating.
    ''' </summary>
    Private Sub frmQuickLinkSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Me.Presenter.OnFormLoad()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Changing the type lets the presenter reload the view for the new type.
    ''' </summary>
    Private Sub cmbQuickLinkType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbQuickLinkType.SelectedIndexChanged
        Try
            Me.Presenter.OnQuickLinkTypeSelect()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub dgvQuickLinks_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvQuickLinks.CellClick
        Try
            ' Column 3 is the icon column added in CreateGridColumns; header clicks have RowIndex
            ' -1 and are ignored.
            If e.ColumnIndex = 3 AndAlso e.RowIndex >= 0 Then
                Dim dlg As New OpenFileDialog()
                dlg.Multiselect = False
                dlg.Filter = "*.png|*.png|*.gif|*.gif|*.jpg|*.jpg|*.bmp|*.bmp|" & _
                             "All files (*.*)|*.*"

                Dim res As Object
                res = dlg.ShowDialog()
                If res = System.Windows.Forms.DialogResult.OK Then
                    Dim fi As System.IO.FileInfo = My.Computer.FileSystem.GetFileInfo(dlg.FileName)
                    ' The presenter checks the file first, and only an accepted file is loaded.
                    If Me.Presenter.OnPictureValidate(fi) = True Then
                        Dim bImage As Byte() = Nothing
                        Dim ms As New System.IO.MemoryStream()
                        Dim img As System.Drawing.Image = System.Drawing.Image.FromFile(dlg.FileName)
                        ' Whatever the source format, the image is stored as PNG bytes; the Image
                        ' is disposed right after saving, which releases the file.
                        img.Save(ms, System.Drawing.Imaging.ImageFormat.Png)
                        img.Dispose()
                        bImage = ms.ToArray()
                        ' The bytes go into the icon cell of the current row.
                        dgvQuickLinks.CurrentRow.Cells(e.ColumnIndex).Value = bImage
                        ms.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub
    ''' <summary>
    ''' A link without an icon holds DBNull, which Mono's image cell cannot paint, so it is shown as no image.
    ''' </summary>
    Private Sub dgvQuickLinks_CellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs) Handles dgvQuickLinks.CellFormatting
        ' The check goes by column type, so it applies to any image column, not only the icon
        ' column.
        If IsDBNull(e.Value) AndAlso TypeOf dgvQuickLinks.Columns(e.ColumnIndex) Is DataGridViewImageColumn Then
            e.Value = Nothing
            e.FormattingApplied = True
        End If
    End Sub
    ''' <summary>
    ''' The presenter performs the save. When a user profile is set, the profile's quick links are
    ''' then fetched again and stored in the session, so the session holds the links as they are
    ''' after the save.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            dgvQuickLinks.Update()

            Me.Presenter.OnSave()

            '--Fetch all quicklink from ws/db
            If cSession.UserProfileID > 0 Then
                ' The result is late-bound through Object. The session is updated only when there
                ' is no error and at least one business object is returned, and only the first
                ' object is used.
                Dim objQLList As Object = oWsUtilityAPI.ProfileQuickLinkDataList(New ProfileSearchParams With {.ProfileID = cSession.UserProfileID}, Auth_wsUtilityAPI)
                If objQLList.IsError = False Then
                    If Not (objQLList.BusinessObjectList Is Nothing OrElse Not objQLList.BusinessObjectList.Length > 0) Then
                        Dim qlList As ProfileQuickLinks = objQLList.BusinessObjectList(0)
                        Dim oQuickLinkList As List(Of QuickLink) = qlList.QuickLinkList.ToList()
                        qlList.QuickLinkList = oQuickLinkList.ToArray()
                        cSession.UserProfileQuickLinks = qlList
                    End If
                End If
            End If
            dgvQuickLinks.Refresh()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

#End Region

End Class
