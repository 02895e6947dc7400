namespace Calritro.APP.Utility.wcfStock {
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="HistotyTypeFields", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.Stock")]
    public enum HistotyTypeFields {
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PurchaseOrder = 0,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PODate = 1,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DateDespatched = 2,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DespatchRef = 3,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DateReceived = 4,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        GRNRef = 5,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RecievedBy = 6,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Courier = 7,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CourierRef = 8,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Note = 9,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        POPrice = 10,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        GRNPrice = 11,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        StockTransfer = 12,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        StockTransferDate = 13,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DespatchedBy = 14,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReceivingSiteName = 15,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SaleNumber = 16,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SaleDate = 17,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SalePerson = 18,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ServiceProvider = 19,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Network = 20,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ConnectionReference = 21,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        PhoneNumber = 22,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ConnectionType = 23,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Tariff = 24,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CustomerName = 25,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SellingPrice = 26,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ExchangeFrom = 27,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        InvoiceNumber = 28,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SupplierReturn = 29,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SupplierReturnDate = 30,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CreditnoteRef = 31,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CreditedAmount = 32,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ExpectedAmount = 33,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CreditedDate = 34,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        location = 35,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        STATUS = 36,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        EnteredDate = 37,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DiscrepancyType = 38,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        SaleOrderRef = 39,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        StockTake = 40,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        EnteredBy = 41,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Comment = 42,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DiscrepancySource = 43,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        FromLocation = 44,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ToLocation = 45,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OldStatus = 46,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NewStatus = 47,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnNumber = 48,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RetrunDate = 49,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnAssignBy = 50,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnReason = 51,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnComment = 52,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ExchangeProduct = 53,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ExchangeTo = 54,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Reference = 55,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        GRNReference = 56,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnSite = 57,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReceivingSite = 58,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Employee = 59,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CourierName = 60,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        CourierTrackingNumber = 61,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Site = 62,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        EventDate = 63,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OldLocation = 64,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        NewLocation = 65,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        OrderDate = 66,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RepairNote = 67,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnedDate = 68,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnedBy = 69,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RepairOrderRef = 70,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RentalRef = 71,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RentalDuration = 72,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RentalDate = 73,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Allocatedby = 74,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        AllocatedDate = 75,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        Dispatchedby = 76,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DispatchDate = 77,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DamageNotes = 78,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        TotalPrice = 79,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        RentalStatus = 80,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnAssignedBy = 81,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnDate = 82,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        DispatchSite = 83,
        
        [System.Runtime.Serialization.EnumMemberAttribute()]
        ReturnStatus = 84,
    }
}
