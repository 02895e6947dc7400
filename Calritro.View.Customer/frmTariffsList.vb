' Shows a list of price plans in a grid and lets the user pick one or filter them by text. The
' caller sets ListPricePlan before the form loads. On Load, SetTarrifGridStyles creates the
' backing DataTable, binds it and styles its columns, and only then are the plans copied into it
' as rows. The select button stores the chosen row in SelectedPricePlan and closes the form. The
' search box narrows the rows through the table's DefaultView.
Imports System.Windows.Forms
Imports Calritro.View.Common.wsNetworkIntegration

Public Class frmTariffsList
  Inherits Common.frmBase

  ''' <summary>
  ''' Created in SetTarrifGridStyles, so it is Nothing until the form has loaded. The column order
  ''' set in AddTarrifGridViewColumns must match the positional values in each Rows.Add call.
  ''' </summary>
  Private dtTarriff As DataTable

  Private lstPricePlan As List(Of PricePlan)
  ''' <summary>
  ''' Stays Nothing when the form is closed with the close button, so the caller can tell that no
  ''' tariff was chosen.
  ''' </summary>
  Private drSelectedTariff As DataRow
  Private mGenaricVatRate As Decimal
  Private mIsFromEEConnectionWiz As Boolean = False

#Region " Public Properties "

  Public Property ListPricePlan() As List(Of PricePlan)
    Get
      Return lstPricePlan
    End Get
    Set(ByVal value As List(Of PricePlan))
      lstPricePlan = value
    End Set
  End Property

  Public Property SelectedPricePlan() As DataRow
    Get
      Return drSelectedTariff
    End Get
    Set(ByVal value As DataRow)
      drSelectedTariff = value
    End Set
  End Property

  Public Property GenaricVatRate() As Decimal
    Get
      Return mGenaricVatRate
    End Get
    Set(ByVal value As Decimal)
      mGenaricVatRate = value
    End Set
  End Property

  Public Property IsFromEEConnectionWiz() As Boolean
    Get
      Return mIsFromEEConnectionWiz
    End Get
    Set(ByVal value As Boolean)
      mIsFromEEConnectionWiz = value
    End Set
  End Property

#End Region

  Private Sub frmTariffsList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    SetTarrifGridStyles()
    ' Must run after SetTarrifGridStyles, because that method creates dtTarriff, which this call
    ' fills.
    SetTarrifGridViewDataForPricePlan(lstPricePlan)
  End Sub

#Region " Traiff Grid Related Codes "

  Private Sub SetTarrifGridStyles()

    Dim column As DataGridViewColumn

    Try
      dtTarriff = New DataTable

      dgvTariffsList.AllowUserToAddRows = False
      dgvTariffsList.AllowUserToResizeColumns = False
      dgvTariffsList.MultiSelect = False
      dgvTariffsList.SelectionMode = DataGridViewSelectionMode.FullRowSelect

      Common.mCommon.GridStyling(dgvTariffsList)

      ' The columns are added before binding, so the grid generates its own columns from them, and
      ' the loop below can find each one by name.
      AddTarrifGridViewColumns()
      dgvTariffsList.DataSource = dtTarriff

      ' The columns were generated from the DataTable, so each Name matches a table column name.
      For Each column In dgvTariffsList.Columns

        Select Case column.Name

          Case "Code"
            column.Width = 100
            column.HeaderText = "Tariff Code"
            column.ReadOnly = True


          Case "Description"
            column.Width = 200
            column.HeaderText = "Description"
            column.ReadOnly = True

          Case "RecurringCost"
            column.Width = 120
            column.HeaderText = "Recurring Cost"
            column.ReadOnly = True
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            ' Puts the currency symbol in front of a two-decimal number, so with a symbol of "$"
            ' the value 7 shows as "$7.00".
            column.DefaultCellStyle.Format = Common.cSession.CurrencySymbol & "#0.00"

          Case "OnOffCost"
            column.Width = 100
            column.HeaderText = "One off Cost"
            column.ReadOnly = True
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            column.DefaultCellStyle.Format = Common.cSession.CurrencySymbol & "#0.00"

          Case "DepositAmount"
            column.Width = 80
            column.HeaderText = "Deposit"
            column.ReadOnly = True
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            column.DefaultCellStyle.Format = Common.cSession.CurrencySymbol & "#0.00"

          Case "AdminFee"
            column.Width = 100
            column.HeaderText = "Admin Fee"
            column.ReadOnly = True
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            column.DefaultCellStyle.Format = Common.cSession.CurrencySymbol & "#0.00"

          Case "ConnectionFee"
            column.Width = 100
            column.HeaderText = "Connection Fee"
            column.ReadOnly = True
            column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            column.DefaultCellStyle.Format = Common.cSession.CurrencySymbol & "#0.00"

          Case "RecurringPaymentType"
            column.Width = 150
            column.HeaderText = "Recurring Payment Type"
            column.ReadOnly = True

          Case "UsagePaymentType"
            column.Width = 150
            column.HeaderText = "Usage Payment Type"
            column.ReadOnly = True
        End Select
      Next

      ' The two payment type columns are hidden only in the grid. They stay in the table, so the
      ' row returned by SelectedPricePlan still carries them.
      dgvTariffsList.Columns("RecurringPaymentType").Visible = False
      dgvTariffsList.Columns("UsagePaymentType").Visible = False

    Catch ex As Exception
      ' Any failure during setup is shown to the user rather than thrown, and the form stays open.
      MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
    End Try


  End Sub

  Private Sub AddTarrifGridViewColumns()
    dtTarriff.Columns.Add("Code", Type.GetType("System.String"))
    dtTarriff.Columns.Add("Description", Type.GetType("System.String"))
    dtTarriff.Columns.Add("RecurringCost", Type.GetType("System.Decimal"))
    dtTarriff.Columns.Add("OnOffCost", Type.GetType("System.Decimal"))
    dtTarriff.Columns.Add("DepositAmount", Type.GetType("System.Decimal"))
    dtTarriff.Columns.Add("AdminFee", Type.GetType("System.Decimal"))
    dtTarriff.Columns.Add("ConnectionFee", Type.GetType("System.Decimal"))
    dtTarriff.Columns.Add("RecurringPaymentType", Type.GetType("System.String"))
    dtTarriff.Columns.Add("UsagePaymentType", Type.GetType("System.String"))
  End Sub
#End Region

  ''' <summary>
  ''' Appends one row per plan to the existing table. A Nothing list adds no rows and leaves the
  ''' grid bound but empty.
  ''' </summary>
  Public Sub SetTarrifGridViewDataForPricePlan(ByVal pricePlans As List(Of PricePlan))

    Try
      If Not pricePlans Is Nothing Then
        For Each pp As PricePlan In pricePlans
          If IsFromEEConnectionWiz Then
            dtTarriff.Rows.Add(pp.Code, pp.Description, pp.RecurringCost, pp.OnOffCost, pp.DepositAmount, pp.AdminFee, pp.ConnectionFee, pp.RecurringPaymentType.ToString, pp.UsagePaymentType.ToString)
          Else
            dtTarriff.Rows.Add(pp.Code, pp.Description, pp.RecurringCost, pp.OnOffCost, pp.DepositAmount, pp.AdminFee, pp.ConnectionFee, pp.RecurringPaymentType.ToString, pp.UsagePaymentType.ToString)
          End If
        Next
      End If

      ' Binds the grid again to the same table, which has already been filled.
      dgvTariffsList.DataSource = dtTarriff

    Catch ex As Exception
      MsgBox(ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "calritro connect")
    End Try

  End Sub

  Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
    Me.Close()
  End Sub

  Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
    Try
      ' SelectedRows(0) throws when nothing is selected. The error is caught below and shown, and
      ' the form stays open. DataBoundItem is the row's DataRowView, and .Row gives its underlying
      ' DataRow from dtTarriff.
      drSelectedTariff = dgvTariffsList.Rows.SharedRow(dgvTariffsList.SelectedRows(0).Index).DataBoundItem.Row
      Me.Close()

    Catch ex As Exception
      MessageBox.Show(ex.Message.ToString, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

  ''' <summary>
  ''' Runs on every keystroke, so the filter always matches the current text of the box.
  ''' </summary>
  Private Sub txtTarrifSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTarrifSearch.TextChanged
    Dim searchText As New System.Text.StringBuilder()
    ' Escapes the text for a DataView LIKE filter. The wildcards * and % and the brackets
    ' themselves are wrapped in brackets so they match literally. A single quote is doubled so it
    ' cannot end the string literal. For example, typing 5% becomes 5[%], and the filter reads
    ' Code like '%5[%]%'.
    For Each ch As Char In txtTarrifSearch.Text
      Select Case ch
        Case "["c, "]"c, "*"c, "%"c
          searchText.Append("[").Append(ch).Append("]")
        Case "'"c
          searchText.Append("''")
        Case Else
          searchText.Append(ch)
      End Select
    Next
    ' Filtering the DefaultView changes only the rows the grid shows, not the table. A row is
    ' shown if its code or its description contains the text.
    DirectCast(dgvTariffsList.DataSource, DataTable).DefaultView.RowFilter = String.Format("Code like '%{0}%' or Description like '%{1}%'", searchText.ToString, searchText.ToString)
  End Sub
End Class
