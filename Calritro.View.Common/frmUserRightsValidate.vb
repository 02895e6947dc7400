''' <summary>
''' Checks a user right with the service. Where the employee lacks it and the right may be
''' overridden, the dialog lets another user who holds the right authorise the action by
''' signing in.
''' </summary>
Public Class frmUserRightsValidate

    ''' <summary>
    ''' The application whose rights the desktop client checks.
    ''' </summary>
    Private Const DesktopApplicationID As Integer = 1

    Private iFunctionID As Integer

    Private Sub New(ByVal functionID As Integer)
        InitializeComponent()
        iFunctionID = functionID
    End Sub

    ''' <summary>
    ''' True when the employee holds the right to the function (module activity). iAccessLevel is
    ''' the level the caller asks for; the service grants a function as a whole. With
    ''' bAskAuthorisation the dialog opens when the service allows an override.
    ''' </summary>
    Public Shared Function VerifyUserRight(ByVal iFunctionID As Integer, ByVal iAccessLevel As Integer, ByVal iEmployeeID As Integer, ByVal bAskAuthorisation As Boolean) As Boolean
        Dim bIsOverride As Boolean = False
        If Common.oWS.AccessPermited(iFunctionID, DesktopApplicationID, iEmployeeID, bIsOverride, cSession.DealerCode) Then Return True
        If Not (bAskAuthorisation AndAlso bIsOverride) Then Return False
        Using frm As New frmUserRightsValidate(iFunctionID)
            Return frm.ShowDialog() = DialogResult.OK
        End Using
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            Dim iEmployeeID As Integer = 0
            If Not Common.oWS.EmployeeLogin(txtUserName.Text.Trim, txtPassword.Text, iEmployeeID, DesktopApplicationID, "", "", "", cSession.LogedInSiteID, False, cSession.DealerCode) Then
                MessageBox.Show("Invalid user name or password.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            If Not Common.oWS.AccessPermited(iFunctionID, DesktopApplicationID, iEmployeeID, cSession.DealerCode) Then
                MessageBox.Show("This user does not have the right to do this.", "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Me.DialogResult = DialogResult.OK
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class

''' <summary>
''' The module activities (function IDs) whose rights VerifyUserRight checks.
''' </summary>
Public Enum UserModuleActivity
    ExportDataRequestMaintenance = 280
End Enum

''' <summary>
''' The access level a caller asks VerifyUserRight for.
''' </summary>
Public Enum UserAccessRight
    AccessLevelRead = 1
    AccessLevelReadAdd = 2
End Enum
