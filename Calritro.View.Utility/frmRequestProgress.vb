' Shows a small fixed dialog with a marquee progress bar while a request runs on a background
' worker. It also carries the request's inputs and results between the caller and that worker. A
' caller builds it with the changes dataset and the connection IDs, given either as a plain list
' or as an ID-to-integer dictionary. The caller may then set the sale order, customer row and
' process and network IDs before showing it. Loading the form clears the error flag and starts
' bkwProgress, and the result properties expose the successful connection lists, the cancel flag
' and HasErrorInActivation.
Imports Calritro.View.Common
Imports Calritro.View
Imports System.Data.SqlClient
Imports System.Security.Principal

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRequestProgress
    Inherits frmBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' Components such as the timer are released only on an explicit dispose, not when
            ' called from finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pgbProgress = New System.Windows.Forms.ProgressBar()
        Me.lblProgress = New System.Windows.Forms.Label()
        Me.bkwProgress = New System.ComponentModel.BackgroundWorker()
        Me.bkwProgressTMobile = New System.ComponentModel.BackgroundWorker()
        Me.tmrBkwProgress = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'pgbProgress
        '
        Me.pgbProgress.Location = New System.Drawing.Point(12, 30)
        Me.pgbProgress.Name = "pgbProgress"
        Me.pgbProgress.Size = New System.Drawing.Size(362, 23)
        Me.pgbProgress.TabIndex = 0
        '
        'lblProgress
        '
        Me.lblProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblProgress.BackColor = System.Drawing.Color.Transparent
        Me.lblProgress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgress.Location = New System.Drawing.Point(-1, 6)
        Me.lblProgress.Name = "lblProgress"
        Me.lblProgress.Size = New System.Drawing.Size(390, 18)
        Me.lblProgress.TabIndex = 3
        Me.lblProgress.Text = "Request in progress"
        Me.lblProgress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmrBkwProgress
        '
        Me.tmrBkwProgress.Enabled = True
        Me.tmrBkwProgress.Interval = 1000
        '
        'frmRequestProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(386, 67)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblProgress)
        Me.Controls.Add(Me.pgbProgress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRequestProgress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "request progress"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pgbProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblProgress As System.Windows.Forms.Label
    Friend WithEvents bkwProgress As System.ComponentModel.BackgroundWorker
    Friend WithEvents bkwProgressTMobile As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrBkwProgress As System.Windows.Forms.Timer

    ''' <summary>
    ''' Holds the caller's dataset object itself, so any changes made through this field are seen by
    ''' the caller.
    ''' </summary>
    Private dsInDataset As DataSet
    Private lstVodafoneConnectionID As List(Of String)
    Private lstTMobileConnectionID As List(Of String)
    Private lstEEConnectionID As List(Of String)
    Private lstMVNOConnectionID As List(Of String)
    ''' <summary>
    ''' Keyed by connection ID, and stays Nothing if the list constructor receives Nothing.
    ''' </summary>
    Private lstDictionaryConnectionID As Dictionary(Of String, Integer)
    Private bIsCancelSaleOrder As Boolean
    ''' <summary>
    ''' Starts empty and is handed out by reference through SuccessfulConnection, while the setter
    ''' swaps in a caller's list.
    ''' </summary>
    Private lstSuccessfulConnectionIDs As New List(Of String)
    Dim drCustomer As DataRow
    Dim frm As System.Windows.Forms.Form
    Dim intReqAtt As Integer = 0
    Dim strNewVendorTransactionIDOut As String = ""
    Dim strSingleConnectionID As String = ""
    Private Const ICCIDNoWithOutCountryCode As Integer = 89
    Dim lstSucConnPlusVendorTransactionID As New List(Of String)
    Dim EE_EBUSINESS_PROCESS_ID As Integer = 14
    Dim EE_NETWORK_ID As Integer = 21
    Dim mUpgradingNetwork As Integer
    Public mCreditCheckDetails As New List(Of CreditCheckDetails)
    Public mAdvancepaymentItemID As Integer
    Private mThreadAlreadyStarted As Boolean = False
    Private mSaleOrderID As Integer

    Private mMVNOEBUSINESS_PROCESS_ID As Integer
    Private mMVNO_NETWORK_ID As Integer
    Private mHasError As Boolean

    Public ReadOnly Property IsCancelSaleOrder() As Boolean
        Get
            Return Me.bIsCancelSaleOrder
        End Get
    End Property
    ''' <summary>
    ''' The getter returns the live list, not a copy, so whatever the form adds to it is visible to
    ''' whoever holds the reference.
    ''' </summary>
    Public Property SuccessfulConnPlusVendorTransactionID() As List(Of String)
        Get
            Return Me.lstSucConnPlusVendorTransactionID
        End Get
        Set(ByVal value As List(Of String))
            lstSucConnPlusVendorTransactionID = value
        End Set
    End Property
    Public Property SuccessfulConnection() As List(Of String)
        Get
            Return Me.lstSuccessfulConnectionIDs
        End Get
        Set(ByVal value As List(Of String))
            lstSuccessfulConnectionIDs = value
        End Set
    End Property
    Public Property CustomerDatarow() As DataRow
        Get
            Return drCustomer
        End Get
        Set(ByVal value As DataRow)
            drCustomer = value
        End Set
    End Property
    Public Property SaleOrderID() As Integer
        Get
            Return mSaleOrderID
        End Get
        Set(ByVal value As Integer)
            mSaleOrderID = value
        End Set
    End Property
    Public Property MVNO_EBUSINESS_PROCESS_ID() As Integer
        Get
            Return mMVNOEBUSINESS_PROCESS_ID
        End Get
        Set(ByVal value As Integer)
            mMVNOEBUSINESS_PROCESS_ID = value
        End Set
    End Property
    Public Property MVNO_NETWORK_ID() As Integer
        Get
            Return mMVNO_NETWORK_ID
        End Get
        Set(ByVal value As Integer)
            mMVNO_NETWORK_ID = value
        End Set
    End Property
    Public Property HasErrorInActivation() As Boolean
        Get
            Return mHasError
        End Get
        Set(ByVal value As Boolean)
            mHasError = value
        End Set
    End Property

    ''' <summary>
    ''' Converts the plain list into the dictionary form taken by the other constructor, giving
    ''' every ID the same value 11. A duplicate ID makes Dictionary.Add throw ArgumentException, and
    ''' a Nothing list leaves the dictionary Nothing.
    ''' </summary>
    Public Sub New(ByRef dsChanges As DataSet, ByVal lstConnectionIDin As List(Of String))
        ' This call is required by the Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dsInDataset = dsChanges
        If Not lstConnectionIDin Is Nothing Then
            If lstDictionaryConnectionID Is Nothing Then
                lstDictionaryConnectionID = New Dictionary(Of String, Integer)
            End If

            For Each item As String In lstConnectionIDin
                'Need to know the type
                lstDictionaryConnectionID.Add(item, 11)
            Next

        End If


    End Sub

    ''' <summary>
    ''' Keeps the caller's dictionary itself rather than a copy, so later changes on either side are
    ''' shared, and Nothing is stored as is.
    ''' </summary>
    Public Sub New(ByRef dsChanges As DataSet, ByVal lstConnectionIDin As Dictionary(Of String, Integer))
        ' This call is required by the Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dsInDataset = dsChanges

        lstDictionaryConnectionID = lstConnectionIDin
    End Sub

    Private Sub frmRequestProgress_Invalidated(ByVal sender As Object, ByVal e As System.Windows.Forms.InvalidateEventArgs) Handles MyBase.Invalidated

    End Sub

    ''' <summary>
    ''' Clears the error flag before any work begins, so the flag the caller reads reflects only
    ''' this run.
    ''' </summary>
    Private Sub frmRequestProgress_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.HasErrorInActivation = False

        ' Marquee animates continuously without needing Value updates.
        pgbProgress.Style = ProgressBarStyle.Marquee

        ' Runs the work on a thread-pool thread so the dialog stays responsive; calling this again
        ' while the worker is still busy throws InvalidOperationException.
        bkwProgress.RunWorkerAsync()
    End Sub

End Class
