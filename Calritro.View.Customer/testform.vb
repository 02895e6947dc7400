' A test form whose four buttons each open one customer dialog with fixed sample inputs, so that
' each dialog can be tried on its own. Every handler first writes dealer code, user name, password
' and an empty country DataSet into the shared cSession, and only then creates and shows its
' dialog. A wait cursor covers dialog creation and showing, and a Finally block restores the
' default cursor. Any exception raised up to Show is reported in an error message box.
Imports Calritro.View.Common
Public Class testform
    ''' <summary>
    ''' Opens the address import dialog for customer ID 10 with customer type 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The session is filled before the dialog object exists, so these values are already in
        ' place whenever the dialog reads them. CountryList is a new, empty DataSet with no
        ' tables.
        cSession.DealerCode = "D1"
        cSession.UserName = "Administrator"
        cSession.Password = "<password>"
        cSession.CountryList = New DataSet
        Try
            ' The wait cursor is set before construction so that slow dialog setup shows as busy.
            ' The Finally block resets it even when construction or Show throws.
            Cursor = Cursors.WaitCursor
            Dim frmNewAddress As New frmAddressImport
            ' The calling test form is passed as the dialog's CalritroOwner.
            frmNewAddress.CalritroOwner = Me
            frmNewAddress.CustomerID = 10
            frmNewAddress.CustomerType = 1
            frmNewAddress.StartPosition = FormStartPosition.CenterScreen
            frmNewAddress.WindowState = FormWindowState.Normal

            ' Show is modeless and returns at once. The Finally therefore restores the cursor
            ' while the dialog is still open, and errors raised later inside the dialog are not
            ' caught by this Try.
            frmNewAddress.Show()
           
        Catch ex As Exception
            ' Only the exception's Message is displayed; the stack trace is discarded.
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Builds two sample Address records (IDs 1 and 2) and hands them to the multiple-address
        ' dialog as one list. Each record's AddressKey equals its AddressLine1.
        Dim listAddress As New List(Of wsNetworkIntegration.Address)
        Dim myAddress As New wsNetworkIntegration.Address
        myAddress.AddressID = 1
        myAddress.AddressKey = "560"
        myAddress.AddressLine1 = "560"
        myAddress.AddressLine2 = "Harbour Road"
        myAddress.AddressLine3 = "Millbrook"
        myAddress.AddressLine4 = "Riverside"
        myAddress.AddressLine5 = "Colombo 5"
        myAddress.City = "Gampha"
        myAddress.PostCode = "100"
        myAddress.Country = "Sri Lanka"
        myAddress.AddressLine5 = "Sri Lanka"
        myAddress.State = "USA"
        listAddress.Add(myAddress)
        Dim myAddress2 As New wsNetworkIntegration.Address
        myAddress2.AddressID = 2
        myAddress2.AddressKey = "760"
        myAddress2.AddressLine1 = "760"
        myAddress2.AddressLine2 = "Hill Road"
        myAddress2.AddressLine3 = "Millbrook"
        myAddress2.AddressLine4 = "Riverside"
        myAddress2.AddressLine5 = "Colombo 5"
        myAddress2.City = "Kandy"
        myAddress2.PostCode = "200"
        myAddress2.Country = "India"
        ' As in the first record, this later assignment overrides AddressLine5 with the country
        ' name.
        myAddress2.AddressLine5 = "India"
        myAddress2.State = "USA"
        listAddress.Add(myAddress2)
        cSession.DealerCode = "D1"
        cSession.UserName = "Administrator"
        cSession.Password = "<password>"
        cSession.CountryList = New DataSet
        Try
            Cursor = Cursors.WaitCursor
            Dim frmNewAddress As New frmMultipleAddresses
            frmNewAddress.CalritroOwner = Me
            ' The list keeps insertion order, so the dialog receives address ID 1 first and then
            ' ID 2.
            frmNewAddress.ListAddress = listAddress
          
            frmNewAddress.StartPosition = FormStartPosition.CenterScreen
            frmNewAddress.WindowState = FormWindowState.Normal

            frmNewAddress.Show()
         
        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Sets up sample price plans, service options and a contract for the tariff and service
        ' selection dialog. All three plans share the same four costs (100, 200, 300, 400) and
        ' differ only in code and description.
        Dim Pplan As New List(Of wsNetworkIntegration.PricePlan)
        Dim plan1 As New wsNetworkIntegration.PricePlan
        plan1.Code = "H100"
        plan1.Description = "600MIN"
        plan1.RecurringCost = 100
        plan1.OnOffCost = 200
        plan1.AdminFee = 300
        plan1.ConnectionFee = 400
        Pplan.Add(plan1)
        Dim plan2 As New wsNetworkIntegration.PricePlan
        plan2.Code = "H200"
        plan2.Description = "700MIN"
        plan2.RecurringCost = 100
        plan2.OnOffCost = 200
        plan2.AdminFee = 300
        plan2.ConnectionFee = 400
        Pplan.Add(plan2)
        Dim plan3 As New wsNetworkIntegration.PricePlan
        plan3.Code = "H300"
        plan3.Description = "800MIN"
        plan3.RecurringCost = 100
        plan3.OnOffCost = 200
        plan3.AdminFee = 300
        plan3.ConnectionFee = 400
        Pplan.Add(plan3)
        ' The three service options have the same rate, on/off cost and deposit. They differ in
        ' Code, Name, Type ("S", "S", "F") and the optional and enable flags, which are given as
        ' text values.
        Dim ListOptional As New List(Of wsNetworkIntegration.ServiceOption)
        Dim optional1 As New wsNetworkIntegration.ServiceOption
        optional1.Code = "S100"
        optional1.Name = "600MIN"
        optional1.Type = "S"
        optional1.IsOptional = "True"
        optional1.IsToBeEnabled = "False"
        optional1.Rate = 100
        optional1.OnOffCost = 200
        optional1.DepositAmount = 300
        ListOptional.Add(optional1)
        Dim optional2 As New wsNetworkIntegration.ServiceOption
        optional2.Code = "S200"
        optional2.Name = "700MIN"
        optional2.Type = "S"
        optional2.IsOptional = "False"
        optional2.IsToBeEnabled = "True"
        optional2.Rate = 100
        optional2.OnOffCost = 200
        optional2.DepositAmount = 300
        ListOptional.Add(optional2)

        Dim optional3 As New wsNetworkIntegration.ServiceOption
        optional3.Code = "S300"
        optional3.Name = "800MIN"
        optional3.Type = "F"
        optional3.IsOptional = "False"
        optional3.IsToBeEnabled = "True"
        optional3.Rate = 100
        optional3.OnOffCost = 200
        optional3.DepositAmount = 300
        ListOptional.Add(optional3)
        ' Only TransactionID is set on the contract; every other field keeps its default.
        Dim contract As New wsNetworkIntegration.ContractInfo
        contract.TransactionID = 1
        cSession.DealerCode = "D1"
        cSession.UserName = "Administrator"
        cSession.Password = "<password>"
        cSession.CountryList = New DataSet
        Try
            Cursor = Cursors.WaitCursor
            Dim frmNewAddress As New frmTarrifAndServiceSelection
            frmNewAddress.CalritroOwner = Me
            frmNewAddress.ContractInfo = contract
            ' PricePlan takes a single plan, and here it is the first one, code H100.
            frmNewAddress.PricePlan = plan1
            ' The full list of three options is passed, in the order they were added.
            frmNewAddress.TariffOption = ListOptional
            frmNewAddress.StartPosition = FormStartPosition.CenterScreen
            frmNewAddress.WindowState = FormWindowState.Normal

            frmNewAddress.Show()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Builds three sample offers with IDs 1 to 3, offer types 2 to 4 and contract lengths 12,
        ' 18 and 24. Only offer1 is free of charge, and only offer3 disallows a handset.
        Dim offerlist As New List(Of wsNetworkIntegration.Offer)
        Dim offer1 As New wsNetworkIntegration.Offer
        offer1.OfferID = 1
        offer1.OfferType = 2
        offer1.OfferDescription = "Offer1"
        offer1.UpgradePremium = 100
        offer1.IsFreeOfCharge = True
        offer1.FOCAmount = 200
        offer1.IsHandSetAllowed = True
        offer1.AirTimeValue = 300
        offer1.OfferValue = 400
        offer1.ContractLength = 12
        offer1.OfferDetails = "Offer details-1"
        offerlist.Add(offer1)
        Dim offer2 As New wsNetworkIntegration.Offer
        offer2.OfferID = 2
        offer2.OfferType = 3
        offer2.OfferDescription = "Offer2"
        offer2.UpgradePremium = 200
        offer2.IsFreeOfCharge = False
        offer2.FOCAmount = 300
        offer2.IsHandSetAllowed = True
        offer2.AirTimeValue = 400
        offer2.OfferValue = 500
        offer2.ContractLength = 18
        offer2.OfferDetails = "Offer details-2"
        offerlist.Add(offer2)
        Dim offer3 As New wsNetworkIntegration.Offer
        offer3.OfferID = 3
        offer3.OfferType = 4
        offer3.OfferDescription = "Offer3"
        offer3.UpgradePremium = 300
        offer3.IsFreeOfCharge = False
        offer3.FOCAmount = 400
        offer3.IsHandSetAllowed = False
        offer3.AirTimeValue = 500
        offer3.OfferValue = 600
        offer3.ContractLength = 24
        offer3.OfferDetails = "Offer details-3"
        offerlist.Add(offer3)

        cSession.DealerCode = "D1"
        cSession.UserName = "Administrator"
        cSession.Password = "<password>"
        cSession.CountryList = New DataSet
        Try
            Cursor = Cursors.WaitCursor
            ' The fetch-offer dialog receives only its owner and window placement before Show.
            Dim frmOffer As New frmFetchOffer
            frmOffer.CalritroOwner = Me
           
            frmOffer.StartPosition = FormStartPosition.CenterScreen
            frmOffer.WindowState = FormWindowState.Normal

            frmOffer.Show()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "calritro connect", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
