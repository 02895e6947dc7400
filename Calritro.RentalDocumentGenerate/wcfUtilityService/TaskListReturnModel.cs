namespace Calritro.RentalDocumentGenerate.wcfUtilityService
{
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")]
    [System.SerializableAttribute()]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.Runtime.Serialization.DataContractAttribute(Name="TaskListReturnModel", Namespace="http://schemas.datacontract.org/2004/07/Calritro.Business.Models.DashBoard")]
    public partial class TaskListReturnModel : object, System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged {
        
        [System.NonSerializedAttribute()]
        private System.Runtime.Serialization.ExtensionDataObject extensionDataField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private TaskListItem[] SearchedTaskListField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int SearchedTaskListCountField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TaskListCountForFutureField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TaskListCountForNextSevenDaysField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TaskListCountForTodayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private int TaskListCountForTomorrowField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private TaskListItem[] TaskListForFutureField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private TaskListItem[] TaskListForNextSevenDaysField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private TaskListItem[] TaskListForTodayField;
        
        [System.Runtime.Serialization.OptionalFieldAttribute()]
        private TaskListItem[] TaskListForTomorrowField;
        
        [global::System.ComponentModel.BrowsableAttribute(false)]
        public System.Runtime.Serialization.ExtensionDataObject ExtensionData {
            get {
                return this.extensionDataField;
            }
            set {
                this.extensionDataField = value;
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public TaskListItem[] SearchedTaskList {
            get {
                return this.SearchedTaskListField;
            }
            set {
                if ((object.ReferenceEquals(this.SearchedTaskListField, value) != true)) {
                    this.SearchedTaskListField = value;
                    this.RaisePropertyChanged("SearchedTaskList");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int SearchedTaskListCount {
            get {
                return this.SearchedTaskListCountField;
            }
            set {
                if ((this.SearchedTaskListCountField.Equals(value) != true)) {
                    this.SearchedTaskListCountField = value;
                    this.RaisePropertyChanged("SearchedTaskListCount");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TaskListCountForFuture {
            get {
                return this.TaskListCountForFutureField;
            }
            set {
                if ((this.TaskListCountForFutureField.Equals(value) != true)) {
                    this.TaskListCountForFutureField = value;
                    this.RaisePropertyChanged("TaskListCountForFuture");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TaskListCountForNextSevenDays {
            get {
                return this.TaskListCountForNextSevenDaysField;
            }
            set {
                if ((this.TaskListCountForNextSevenDaysField.Equals(value) != true)) {
                    this.TaskListCountForNextSevenDaysField = value;
                    this.RaisePropertyChanged("TaskListCountForNextSevenDays");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TaskListCountForToday {
            get {
                return this.TaskListCountForTodayField;
            }
            set {
                if ((this.TaskListCountForTodayField.Equals(value) != true)) {
                    this.TaskListCountForTodayField = value;
                    this.RaisePropertyChanged("TaskListCountForToday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public int TaskListCountForTomorrow {
            get {
                return this.TaskListCountForTomorrowField;
            }
            set {
                if ((this.TaskListCountForTomorrowField.Equals(value) != true)) {
                    this.TaskListCountForTomorrowField = value;
                    this.RaisePropertyChanged("TaskListCountForTomorrow");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public TaskListItem[] TaskListForFuture {
            get {
                return this.TaskListForFutureField;
            }
            set {
                if ((object.ReferenceEquals(this.TaskListForFutureField, value) != true)) {
                    this.TaskListForFutureField = value;
                    this.RaisePropertyChanged("TaskListForFuture");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public TaskListItem[] TaskListForNextSevenDays {
            get {
                return this.TaskListForNextSevenDaysField;
            }
            set {
                if ((object.ReferenceEquals(this.TaskListForNextSevenDaysField, value) != true)) {
                    this.TaskListForNextSevenDaysField = value;
                    this.RaisePropertyChanged("TaskListForNextSevenDays");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public TaskListItem[] TaskListForToday {
            get {
                return this.TaskListForTodayField;
            }
            set {
                if ((object.ReferenceEquals(this.TaskListForTodayField, value) != true)) {
                    this.TaskListForTodayField = value;
                    this.RaisePropertyChanged("TaskListForToday");
                }
            }
        }
        
        [System.Runtime.Serialization.DataMemberAttribute()]
        public TaskListItem[] TaskListForTomorrow {
            get {
                return this.TaskListForTomorrowField;
            }
            set {
                if ((object.ReferenceEquals(this.TaskListForTomorrowField, value) != true)) {
                    this.TaskListForTomorrowField = value;
                    this.RaisePropertyChanged("TaskListForTomorrow");
                }
            }
        }
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        
        protected void RaisePropertyChanged(string propertyName) {
            System.ComponentModel.PropertyChangedEventHandler propertyChanged = this.PropertyChanged;
            if ((propertyChanged != null)) {
                propertyChanged(this, new System.ComponentModel.PropertyChangedEventArgs(propertyName));
            }
        }
    }
}
