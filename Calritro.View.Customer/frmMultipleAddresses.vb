' Lets the user pick one address from a list. The caller sets ListAddress before showing the form.
' On load, the form binds a two-column DataTable to the grid and fills it with one comma-joined
' line per address. Pressing Select stores the chosen row's key in the Address property and closes
' the form. Address stays Nothing when nothing was chosen, and only its AddressKey is filled in.
Imports Calritro.View.Common
Imports Calritro.View.Common.wsNetworkIntegration

Public Class frmMultipleAddresses

    ''' <summary>
    ''' A new table is created in SetAddressGridStyles, which must run before SetAddressGridViewData
    ''' adds rows; otherwise Rows.Add fails and the error is shown in a message box.
    ''' </summary>
    Dim dtAddress As DataTable
    Private listadd As List(Of Address)
    Public Property ListAddress() As List(Of Address)

        Get
            Return listadd
        End Get

        Set(ByVal value As List(Of Address))
            listadd = value
        End Set
    End Property


    Private add As Address
    Public ReadOnly Property Address() As Address
        Get
            Return add
        End Get

    End Property

#Region "Gridview settings"

    Private Sub SetAddressGridStyles()
        Try
            dtAddress = New DataTable

            dgvAddress.AllowUserToAddRows = False
            dgvAddress.AllowUserToResizeColumns = False
            dgvAddress.MultiSelect = False
            dgvAddress.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            mCommon.GridStyling(dgvAddress)
            AddGridViewColumns()
            ' Binding the empty table creates grid columns named after the DataTable columns,
            ' which is why the loop below can style them by name.
            dgvAddress.DataSource = dtAddress

            For Each objColumn As DataGridViewColumn In dgvAddress.Columns

                Select Case objColumn.Name
                    Case "LineAddress"
                        objColumn.Width = 550
                        objColumn.HeaderText = "Address"
                        objColumn.ReadOnly = True

                    Case "AddressKey"
                        objColumn.Width = 100
                        objColumn.HeaderText = "Address Key"
                        objColumn.ReadOnly = True
                        ' The key column stays in the table while hidden, so btnSelect_Click can
                        ' still read it from the selected row.
                        objColumn.Visible = False

                End Select

            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    Private Sub AddGridViewColumns()
        dtAddress.Columns.Add("LineAddress", Type.GetType("System.String"))
        dtAddress.Columns.Add("AddressKey", Type.GetType("System.String"))

    End Sub

#End Region

    Public Sub SetAddressGridViewData(ByVal lstadd As List(Of Address))
        Try
            For Each LoadAddressVal As Address In lstadd
                ' Nothing entries in the list are skipped and get no grid row.
                If LoadAddressVal IsNot Nothing Then
                    Dim sLineAddress As String = ""

                    ' Parts are joined with commas, skipping empty ones: HouseName "12",
                    ' AddressLine1 "High St" and City "Leeds" give "12,High St,Leeds". Only the
                    ' first two parts check for an empty line, so with both empty the line begins
                    ' with a comma.
                    If Common.IsNullOrEmpty(LoadAddressVal.HouseName) = False Then sLineAddress = LoadAddressVal.HouseName
                    If Common.IsNullOrEmpty(LoadAddressVal.AddressLine1) = False Then
                        If sLineAddress = "" Then
                            sLineAddress = LoadAddressVal.AddressLine1
                        Else
                            sLineAddress = sLineAddress & "," & LoadAddressVal.AddressLine1
                        End If

                    End If
                    If Common.IsNullOrEmpty(LoadAddressVal.AddressLine2) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.AddressLine2
                    If Common.IsNullOrEmpty(LoadAddressVal.AddressLine3) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.AddressLine3
                    If Common.IsNullOrEmpty(LoadAddressVal.AddressLine4) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.AddressLine4
                    If Common.IsNullOrEmpty(LoadAddressVal.AddressLine5) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.AddressLine5
                    If Common.IsNullOrEmpty(LoadAddressVal.City) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.City
                    If Common.IsNullOrEmpty(LoadAddressVal.State) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.State
                    If Common.IsNullOrEmpty(LoadAddressVal.PostCode) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.PostCode
                    If Common.IsNullOrEmpty(LoadAddressVal.Country) = False Then sLineAddress = sLineAddress & "," & LoadAddressVal.Country
                    dtAddress.Rows.Add(sLineAddress, LoadAddressVal.AddressKey)
                End If
            Next
            dgvAddress.DataSource = dtAddress
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
    End Sub

    Private Sub frmMultipleAddresses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SetAddressGridStyles()

        ' Without a list the grid stays empty, and Select then has no row to pick.
        If ListAddress Is Nothing = False Then
            SetAddressGridViewData(ListAddress)
        End If
        mCommon.DisableCloseButton(Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try

            If dgvAddress.CurrentRow Is Nothing Then Exit Sub
            If dgvAddress.CurrentRow.Index <> -1 Then
                ' The grid shows dtAddress through its DefaultView, so the current grid index
                ' picks the same row there.
                Dim dr As DataRowView = dtAddress.DefaultView(dgvAddress.CurrentRow.Index)
                add = New Address
                ' The key is copied as a string, matching how the column was declared in
                ' AddGridViewColumns.
                add.AddressKey = CStr(dr("AddressKey"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "calritro connect")
        End Try
        ' Reached after a selection or after an error message. When no row is current, the sub
        ' exits earlier and the form stays open.
        Me.Close()
    End Sub
End Class
