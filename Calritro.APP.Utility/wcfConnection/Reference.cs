namespace Calritro.APP.Utility.wcfConnection {
    using System.Runtime.Serialization;
    
    
    /// <summary>
    /// Represents the Multiple Connection Select Parameter.
    /// </summary>
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.Runtime.Serialization.DataContractAttribute(Name="MultipleConnectionSelectParam", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.ConnectionMana" +
        "ger")]
    public partial class MultipleConnectionSelectParam : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {

        #region Constructor
        /// <summary>
        /// Initializes a new instance of the <see cref="MultipleConnectionSelectParam" /> class.
        /// </summary>
        public MultipleConnectionSelectParam()
        {
        }
        #endregion Constructor

        #region Members Variables
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ActivationReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ApplicationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int BusinessTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConStatusIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ConnectedDateFromField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectedDateOptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime ConnectedDateToField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionCategoryIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ConnectionIDListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ConnectionReferanceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ConnectionTypeIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string CustomerNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DealerField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DealerIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DisconnectedDateFromField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int DisconnectedDateOptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime DisconnectedDateToField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string DisconnectionReasonField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string EmployeeNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileActivationIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int FileImportConnectionIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string FreetextField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int GetGPField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string HandsetField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAdvanceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsAscendingField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int IsUserField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int LoggedUserIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int NetworkIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string NetworkReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool OrAndForDateField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int OrderTypeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PhoneNumberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string PostCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime RenewalDateFromField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int RenewalDateOptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime RenewalDateToField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SaleIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SaleReferenceField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SectionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SelectedConnectionsListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SelectedCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string SerialNoField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SiteIDField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string TarrifNameField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime TerminatedDateFromField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TerminatedDateOptionField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private System.DateTime TerminatedDateToField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UnSelectedConnectionsListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string UserField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bAllSelectedField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool bReturnCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int numberOfRecordsField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int pageNUmberField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int pageSizeField;
        
        private System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler;
        #endregion Members Variables

        #region Public Properties
        [System.ComponentModel.Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData
        {
            get
            {
                return this.extensionDataField;
            }
            set
            {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ActivationReference
        {
            get
            {
                return this.ActivationReferenceField;
            }
            set
            {
                if ((object.ReferenceEquals(this.ActivationReferenceField, value) != true))
                {
                    this.ActivationReferenceField = value;
                    this.RaisePropertyChanged("ActivationReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ApplicationID
        {
            get
            {
                return this.ApplicationIDField;
            }
            set
            {
                if ((this.ApplicationIDField.Equals(value) != true))
                {
                    this.ApplicationIDField = value;
                    this.RaisePropertyChanged("ApplicationID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int BusinessTypeID
        {
            get
            {
                return this.BusinessTypeIDField;
            }
            set
            {
                if ((this.BusinessTypeIDField.Equals(value) != true))
                {
                    this.BusinessTypeIDField = value;
                    this.RaisePropertyChanged("BusinessTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConStatusID
        {
            get
            {
                return this.ConStatusIDField;
            }
            set
            {
                if ((this.ConStatusIDField.Equals(value) != true))
                {
                    this.ConStatusIDField = value;
                    this.RaisePropertyChanged("ConStatusID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ConnectedDateFrom
        {
            get
            {
                return this.ConnectedDateFromField;
            }
            set
            {
                if ((this.ConnectedDateFromField.Equals(value) != true))
                {
                    this.ConnectedDateFromField = value;
                    this.RaisePropertyChanged("ConnectedDateFrom");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectedDateOption
        {
            get
            {
                return this.ConnectedDateOptionField;
            }
            set
            {
                if ((this.ConnectedDateOptionField.Equals(value) != true))
                {
                    this.ConnectedDateOptionField = value;
                    this.RaisePropertyChanged("ConnectedDateOption");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime ConnectedDateTo
        {
            get
            {
                return this.ConnectedDateToField;
            }
            set
            {
                if ((this.ConnectedDateToField.Equals(value) != true))
                {
                    this.ConnectedDateToField = value;
                    this.RaisePropertyChanged("ConnectedDateTo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionCategoryID
        {
            get
            {
                return this.ConnectionCategoryIDField;
            }
            set
            {
                if ((this.ConnectionCategoryIDField.Equals(value) != true))
                {
                    this.ConnectionCategoryIDField = value;
                    this.RaisePropertyChanged("ConnectionCategoryID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionID
        {
            get
            {
                return this.ConnectionIDField;
            }
            set
            {
                if ((this.ConnectionIDField.Equals(value) != true))
                {
                    this.ConnectionIDField = value;
                    this.RaisePropertyChanged("ConnectionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ConnectionIDList
        {
            get
            {
                return this.ConnectionIDListField;
            }
            set
            {
                if ((object.ReferenceEquals(this.ConnectionIDListField, value) != true))
                {
                    this.ConnectionIDListField = value;
                    this.RaisePropertyChanged("ConnectionIDList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ConnectionReferance
        {
            get
            {
                return this.ConnectionReferanceField;
            }
            set
            {
                if ((object.ReferenceEquals(this.ConnectionReferanceField, value) != true))
                {
                    this.ConnectionReferanceField = value;
                    this.RaisePropertyChanged("ConnectionReferance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionType
        {
            get
            {
                return this.ConnectionTypeField;
            }
            set
            {
                if ((this.ConnectionTypeField.Equals(value) != true))
                {
                    this.ConnectionTypeField = value;
                    this.RaisePropertyChanged("ConnectionType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ConnectionTypeID
        {
            get
            {
                return this.ConnectionTypeIDField;
            }
            set
            {
                if ((this.ConnectionTypeIDField.Equals(value) != true))
                {
                    this.ConnectionTypeIDField = value;
                    this.RaisePropertyChanged("ConnectionTypeID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string CustomerName
        {
            get
            {
                return this.CustomerNameField;
            }
            set
            {
                if ((object.ReferenceEquals(this.CustomerNameField, value) != true))
                {
                    this.CustomerNameField = value;
                    this.RaisePropertyChanged("CustomerName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Dealer
        {
            get
            {
                return this.DealerField;
            }
            set
            {
                if ((object.ReferenceEquals(this.DealerField, value) != true))
                {
                    this.DealerField = value;
                    this.RaisePropertyChanged("Dealer");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DealerID
        {
            get
            {
                return this.DealerIDField;
            }
            set
            {
                if ((this.DealerIDField.Equals(value) != true))
                {
                    this.DealerIDField = value;
                    this.RaisePropertyChanged("DealerID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DisconnectedDateFrom
        {
            get
            {
                return this.DisconnectedDateFromField;
            }
            set
            {
                if ((this.DisconnectedDateFromField.Equals(value) != true))
                {
                    this.DisconnectedDateFromField = value;
                    this.RaisePropertyChanged("DisconnectedDateFrom");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int DisconnectedDateOption
        {
            get
            {
                return this.DisconnectedDateOptionField;
            }
            set
            {
                if ((this.DisconnectedDateOptionField.Equals(value) != true))
                {
                    this.DisconnectedDateOptionField = value;
                    this.RaisePropertyChanged("DisconnectedDateOption");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime DisconnectedDateTo
        {
            get
            {
                return this.DisconnectedDateToField;
            }
            set
            {
                if ((this.DisconnectedDateToField.Equals(value) != true))
                {
                    this.DisconnectedDateToField = value;
                    this.RaisePropertyChanged("DisconnectedDateTo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string DisconnectionReason
        {
            get
            {
                return this.DisconnectionReasonField;
            }
            set
            {
                if ((object.ReferenceEquals(this.DisconnectionReasonField, value) != true))
                {
                    this.DisconnectionReasonField = value;
                    this.RaisePropertyChanged("DisconnectionReason");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string EmployeeName
        {
            get
            {
                return this.EmployeeNameField;
            }
            set
            {
                if ((object.ReferenceEquals(this.EmployeeNameField, value) != true))
                {
                    this.EmployeeNameField = value;
                    this.RaisePropertyChanged("EmployeeName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int FileActivationID
        {
            get
            {
                return this.FileActivationIDField;
            }
            set
            {
                if ((this.FileActivationIDField.Equals(value) != true))
                {
                    this.FileActivationIDField = value;
                    this.RaisePropertyChanged("FileActivationID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int FileImportConnectionID
        {
            get
            {
                return this.FileImportConnectionIDField;
            }
            set
            {
                if ((this.FileImportConnectionIDField.Equals(value) != true))
                {
                    this.FileImportConnectionIDField = value;
                    this.RaisePropertyChanged("FileImportConnectionID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Freetext
        {
            get
            {
                return this.FreetextField;
            }
            set
            {
                if ((object.ReferenceEquals(this.FreetextField, value) != true))
                {
                    this.FreetextField = value;
                    this.RaisePropertyChanged("Freetext");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int GetGP
        {
            get
            {
                return this.GetGPField;
            }
            set
            {
                if ((this.GetGPField.Equals(value) != true))
                {
                    this.GetGPField = value;
                    this.RaisePropertyChanged("GetGP");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string Handset
        {
            get
            {
                return this.HandsetField;
            }
            set
            {
                if ((object.ReferenceEquals(this.HandsetField, value) != true))
                {
                    this.HandsetField = value;
                    this.RaisePropertyChanged("Handset");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAdvance
        {
            get
            {
                return this.IsAdvanceField;
            }
            set
            {
                if ((this.IsAdvanceField.Equals(value) != true))
                {
                    this.IsAdvanceField = value;
                    this.RaisePropertyChanged("IsAdvance");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsAscending
        {
            get
            {
                return this.IsAscendingField;
            }
            set
            {
                if ((this.IsAscendingField.Equals(value) != true))
                {
                    this.IsAscendingField = value;
                    this.RaisePropertyChanged("IsAscending");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int IsUser
        {
            get
            {
                return this.IsUserField;
            }
            set
            {
                if ((this.IsUserField.Equals(value) != true))
                {
                    this.IsUserField = value;
                    this.RaisePropertyChanged("IsUser");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int LoggedUserID
        {
            get
            {
                return this.LoggedUserIDField;
            }
            set
            {
                if ((this.LoggedUserIDField.Equals(value) != true))
                {
                    this.LoggedUserIDField = value;
                    this.RaisePropertyChanged("LoggedUserID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int NetworkID
        {
            get
            {
                return this.NetworkIDField;
            }
            set
            {
                if ((this.NetworkIDField.Equals(value) != true))
                {
                    this.NetworkIDField = value;
                    this.RaisePropertyChanged("NetworkID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string NetworkReference
        {
            get
            {
                return this.NetworkReferenceField;
            }
            set
            {
                if ((object.ReferenceEquals(this.NetworkReferenceField, value) != true))
                {
                    this.NetworkReferenceField = value;
                    this.RaisePropertyChanged("NetworkReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool OrAndForDate
        {
            get
            {
                return this.OrAndForDateField;
            }
            set
            {
                if ((this.OrAndForDateField.Equals(value) != true))
                {
                    this.OrAndForDateField = value;
                    this.RaisePropertyChanged("OrAndForDate");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int OrderType
        {
            get
            {
                return this.OrderTypeField;
            }
            set
            {
                if ((this.OrderTypeField.Equals(value) != true))
                {
                    this.OrderTypeField = value;
                    this.RaisePropertyChanged("OrderType");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PhoneNumber
        {
            get
            {
                return this.PhoneNumberField;
            }
            set
            {
                if ((object.ReferenceEquals(this.PhoneNumberField, value) != true))
                {
                    this.PhoneNumberField = value;
                    this.RaisePropertyChanged("PhoneNumber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string PostCode
        {
            get
            {
                return this.PostCodeField;
            }
            set
            {
                if ((object.ReferenceEquals(this.PostCodeField, value) != true))
                {
                    this.PostCodeField = value;
                    this.RaisePropertyChanged("PostCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RenewalDateFrom
        {
            get
            {
                return this.RenewalDateFromField;
            }
            set
            {
                if ((this.RenewalDateFromField.Equals(value) != true))
                {
                    this.RenewalDateFromField = value;
                    this.RaisePropertyChanged("RenewalDateFrom");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int RenewalDateOption
        {
            get
            {
                return this.RenewalDateOptionField;
            }
            set
            {
                if ((this.RenewalDateOptionField.Equals(value) != true))
                {
                    this.RenewalDateOptionField = value;
                    this.RaisePropertyChanged("RenewalDateOption");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime RenewalDateTo
        {
            get
            {
                return this.RenewalDateToField;
            }
            set
            {
                if ((this.RenewalDateToField.Equals(value) != true))
                {
                    this.RenewalDateToField = value;
                    this.RaisePropertyChanged("RenewalDateTo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SaleID
        {
            get
            {
                return this.SaleIDField;
            }
            set
            {
                if ((this.SaleIDField.Equals(value) != true))
                {
                    this.SaleIDField = value;
                    this.RaisePropertyChanged("SaleID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SaleReference
        {
            get
            {
                return this.SaleReferenceField;
            }
            set
            {
                if ((object.ReferenceEquals(this.SaleReferenceField, value) != true))
                {
                    this.SaleReferenceField = value;
                    this.RaisePropertyChanged("SaleReference");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int Section
        {
            get
            {
                return this.SectionField;
            }
            set
            {
                if ((this.SectionField.Equals(value) != true))
                {
                    this.SectionField = value;
                    this.RaisePropertyChanged("Section");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SelectedConnectionsList
        {
            get
            {
                return this.SelectedConnectionsListField;
            }
            set
            {
                if ((object.ReferenceEquals(this.SelectedConnectionsListField, value) != true))
                {
                    this.SelectedConnectionsListField = value;
                    this.RaisePropertyChanged("SelectedConnectionsList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SelectedCount
        {
            get
            {
                return this.SelectedCountField;
            }
            set
            {
                if ((this.SelectedCountField.Equals(value) != true))
                {
                    this.SelectedCountField = value;
                    this.RaisePropertyChanged("SelectedCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string SerialNo
        {
            get
            {
                return this.SerialNoField;
            }
            set
            {
                if ((object.ReferenceEquals(this.SerialNoField, value) != true))
                {
                    this.SerialNoField = value;
                    this.RaisePropertyChanged("SerialNo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SiteID
        {
            get
            {
                return this.SiteIDField;
            }
            set
            {
                if ((this.SiteIDField.Equals(value) != true))
                {
                    this.SiteIDField = value;
                    this.RaisePropertyChanged("SiteID");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string TarrifName
        {
            get
            {
                return this.TarrifNameField;
            }
            set
            {
                if ((object.ReferenceEquals(this.TarrifNameField, value) != true))
                {
                    this.TarrifNameField = value;
                    this.RaisePropertyChanged("TarrifName");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime TerminatedDateFrom
        {
            get
            {
                return this.TerminatedDateFromField;
            }
            set
            {
                if ((this.TerminatedDateFromField.Equals(value) != true))
                {
                    this.TerminatedDateFromField = value;
                    this.RaisePropertyChanged("TerminatedDateFrom");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TerminatedDateOption
        {
            get
            {
                return this.TerminatedDateOptionField;
            }
            set
            {
                if ((this.TerminatedDateOptionField.Equals(value) != true))
                {
                    this.TerminatedDateOptionField = value;
                    this.RaisePropertyChanged("TerminatedDateOption");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public System.DateTime TerminatedDateTo
        {
            get
            {
                return this.TerminatedDateToField;
            }
            set
            {
                if ((this.TerminatedDateToField.Equals(value) != true))
                {
                    this.TerminatedDateToField = value;
                    this.RaisePropertyChanged("TerminatedDateTo");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string UnSelectedConnectionsList
        {
            get
            {
                return this.UnSelectedConnectionsListField;
            }
            set
            {
                if ((object.ReferenceEquals(this.UnSelectedConnectionsListField, value) != true))
                {
                    this.UnSelectedConnectionsListField = value;
                    this.RaisePropertyChanged("UnSelectedConnectionsList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string User
        {
            get
            {
                return this.UserField;
            }
            set
            {
                if ((object.ReferenceEquals(this.UserField, value) != true))
                {
                    this.UserField = value;
                    this.RaisePropertyChanged("User");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bAllSelected
        {
            get
            {
                return this.bAllSelectedField;
            }
            set
            {
                if ((this.bAllSelectedField.Equals(value) != true))
                {
                    this.bAllSelectedField = value;
                    this.RaisePropertyChanged("bAllSelected");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool bReturnCount
        {
            get
            {
                return this.bReturnCountField;
            }
            set
            {
                if ((this.bReturnCountField.Equals(value) != true))
                {
                    this.bReturnCountField = value;
                    this.RaisePropertyChanged("bReturnCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int numberOfRecords
        {
            get
            {
                return this.numberOfRecordsField;
            }
            set
            {
                if ((this.numberOfRecordsField.Equals(value) != true))
                {
                    this.numberOfRecordsField = value;
                    this.RaisePropertyChanged("numberOfRecords");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int pageNUmber
        {
            get
            {
                return this.pageNUmberField;
            }
            set
            {
                if ((this.pageNUmberField.Equals(value) != true))
                {
                    this.pageNUmberField = value;
                    this.RaisePropertyChanged("pageNUmber");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int pageSize
        {
            get
            {
                return this.pageSizeField;
            }
            set
            {
                if ((this.pageSizeField.Equals(value) != true))
                {
                    this.pageSizeField = value;
                    this.RaisePropertyChanged("pageSize");
                }
            }
        }
        #endregion Public Properties

        #region Events & Raising Events
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler expected;
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, expected);
                }
                while ((current != expected));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler expected;
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, expected);
                }
                while ((current != expected));
            }
        }

        protected void RaisePropertyChanged(string propertyName)
        {
            System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChangedHandler;
            if ((handler != null))
            {
                handler(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
        #endregion Events & Raising Events
    }
}

namespace Calritro.APP.Utility.wcfConnection {

    /// <summary>
    /// Represents the Business Object Out Of MultipleConnectionEditInfo.
    /// </summary>
    [System.SerializableAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    public partial class BusinessObjectOutOfMultipleConnectionEditInfo3oed_SuLI : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {

        #region Memeber Variables
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ActualRecordsCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private MultipleConnectionEditInfo[] BusinessObjectListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int ErrorCodeField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string ErrorMessageField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private bool IsErrorField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private string MetaDataField;
        
        private System.ComponentModel.PropertyChangedEventHandler propertyChangedHandler;
        #endregion Memeber Variables

        #region Public Properties
        [System.ComponentModel.Browsable(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ActualRecordsCount {
            get {
                return this.ActualRecordsCountField;
            }
            set {
                if ((this.ActualRecordsCountField.Equals(value) != true)) {
                    this.ActualRecordsCountField = value;
                    this.RaisePropertyChanged("ActualRecordsCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public MultipleConnectionEditInfo[] BusinessObjectList {
            get {
                return this.BusinessObjectListField;
            }
            set {
                if ((object.ReferenceEquals(this.BusinessObjectListField, value) != true)) {
                    this.BusinessObjectListField = value;
                    this.RaisePropertyChanged("BusinessObjectList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int ErrorCode {
            get {
                return this.ErrorCodeField;
            }
            set {
                if ((this.ErrorCodeField.Equals(value) != true)) {
                    this.ErrorCodeField = value;
                    this.RaisePropertyChanged("ErrorCode");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string ErrorMessage {
            get {
                return this.ErrorMessageField;
            }
            set {
                if ((object.ReferenceEquals(this.ErrorMessageField, value) != true)) {
                    this.ErrorMessageField = value;
                    this.RaisePropertyChanged("ErrorMessage");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public bool IsError {
            get {
                return this.IsErrorField;
            }
            set {
                if ((this.IsErrorField.Equals(value) != true)) {
                    this.IsErrorField = value;
                    this.RaisePropertyChanged("IsError");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public string MetaData {
            get {
                return this.MetaDataField;
            }
            set {
                if ((object.ReferenceEquals(this.MetaDataField, value) != true)) {
                    this.MetaDataField = value;
                    this.RaisePropertyChanged("MetaData");
                }
            }
        }
        #endregion Public Properties

        #region Event & Raising Property Changed Event
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged {
            add {
                System.ComponentModel.PropertyChangedEventHandler expected;
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Combine(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, expected);
                }
                while ((current != expected));
            }
            remove {
                System.ComponentModel.PropertyChangedEventHandler expected;
                System.ComponentModel.PropertyChangedEventHandler current = this.propertyChangedHandler;
                do {
                    expected = current;
                    System.ComponentModel.PropertyChangedEventHandler updated = ((System.ComponentModel.PropertyChangedEventHandler)(System.Delegate.Remove(expected, value)));
                    current = System.Threading.Interlocked.CompareExchange(ref this.propertyChangedHandler, updated, expected);
                }
                while ((current != expected));
            }
        }

        protected void RaisePropertyChanged(string propertyName)
        {
            System.ComponentModel.PropertyChangedEventHandler handler = this.propertyChangedHandler;
            if ((handler != null))
            {
                handler(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
        #endregion Event & Raising Property Changed Event
    }
}
