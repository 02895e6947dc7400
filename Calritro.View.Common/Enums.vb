''' <summary>
''' The API web services that Common.SetAPIServiceURL creates and points at the server.
''' </summary>
Public Enum APIServices
    CUSTOMER = 1
    CustomerAPI = CUSTOMER
    UTILITY = 2
    REPAIRORDER = 3
    STOCK = 4
    SALE = 5
    PRICEBOOK = 6
    EXTERNALUTILITY = 7
End Enum

''' <summary>
''' The business web services whose addresses Common.SetUrl derives from the main service.
''' </summary>
Public Enum BusinessServices
    REFERENCES = 1
    CUSTOMER = 2
    REPORTS = 3
    STOCK = 4
    STAFF_COMMISSION = 5
    UTILITY = 6
End Enum

''' <summary>
''' Web service a screen asks Common.SetBusinessServiceURL to make ready.
''' </summary>
Public Enum wsList
    UtilityService = BusinessServices.UTILITY
End Enum
