/*
 * Wraps the outcome of asynchronous calls in event-argument classes, one per operation, each
 * deriving from AsyncCompletedEventArgs. Each constructor takes an object array of results plus
 * the error, the cancellation flag and the caller's state. The base class keeps the last three and
 * the subclass keeps the array. Reading Result first lets the base class throw if the call failed
 * or was cancelled. Only then is the first array element cast to the operation's declared type: a
 * DataSet, a byte array, an int or a plain object. The constructors are internal, so only code
 * inside this assembly can create these objects.
 */
namespace Calritro.PDFGenarator.ws {
    using System;
    using System.Web.Services;
    using System.Diagnostics;
    using System.Web.Services.Protocols;
    using System.ComponentModel;
    using System.Data;
    
    
    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class NetworkChangePasswordRequestListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Holds the raw return values of the call. Only element 0 is ever read, so any further
        /// elements are ignored.
        /// </summary>
        private object[] results;
        
        /// <summary>
        /// Internal, so only code in this assembly can build these arguments. The exception,
        /// cancelled flag and userState go to AsyncCompletedEventArgs, which exposes them as Error,
        /// Cancelled and UserState.
        /// </summary>
        internal NetworkChangePasswordRequestListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Stores the caller's array reference rather than a copy, so later writes to that
            // array show up through Result.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Throws a TargetInvocationException wrapping Error when the call failed, or an
                // InvalidOperationException when it was cancelled. Because of this, the cast below
                // only runs for a call that completed normally.
                base.RaiseExceptionIfNecessary();
                // A null element yields a null DataSet. A null or empty array throws here instead,
                // and an element of another type throws InvalidCastException.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ConnectionForEligibilityCheckCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Same single-slot layout as the other classes here: element 0 carries the DataSet.
        /// </summary>
        private object[] results;
        
        /// <summary>
        /// A handler can test Cancelled or Error before reading Result, to avoid the exception that
        /// Result raises in those cases.
        /// </summary>
        internal ConnectionForEligibilityCheckCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // The error and cancellation check comes before any access to results. A failed
                // call therefore surfaces its own exception rather than an index or cast error.
                base.RaiseExceptionIfNecessary();
                // With an array holding one DataSet, this returns that same instance, not a copy.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ConnectionForEligibilityCheckSaveCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 may hold a value of any type, because Result below is typed object.
        /// </summary>
        private object[] results;
        
        internal ConnectionForEligibilityCheckSaveCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The array is kept as passed, including a null reference; the problem only shows when
            // Result is read.
            this.results = results;
        }
        
        /// <remarks/>
        public object Result {
            // Unlike most neighbouring classes, this Result is typed object, so callers must cast
            // it themselves to the type they expect.
            get {
                base.RaiseExceptionIfNecessary();
                // A cast to object cannot fail, so a null element simply comes back as null. An
                // empty array still throws IndexOutOfRangeException.
                return ((object)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class GetWorkflowCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Single-element result holder; element 0 is expected to be a DataSet.
        /// </summary>
        private object[] results;
        
        internal GetWorkflowCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Nothing is validated at construction time. Type and length problems only appear when
            // Result is read.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Reading Result on a cancelled call throws even if results holds a DataSet,
                // because this check runs first.
                base.RaiseExceptionIfNecessary();
                // Each read repeats the check and the cast, and returns the same DataSet instance
                // every time.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class WorkFlowSaveCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Holds the values returned by the call; Result reads only index 0.
        /// </summary>
        private object[] results;
        
        internal WorkFlowSaveCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The same array reference is shared with whoever built these arguments.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Rethrows a failure wrapped in TargetInvocationException; the original exception
                // is in its InnerException.
                base.RaiseExceptionIfNecessary();
                // The result comes back as a DataSet, not as an int or flag.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class RetailSaleConnectionWizardLookupByteListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 is expected to be a byte array.
        /// </summary>
        private object[] results;
        
        internal RetailSaleConnectionWizardLookupByteListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The reference is kept as is, so the byte content is not copied here.
            this.results = results;
        }
        
        /// <remarks/>
        public byte[] Result {
            get {
                // The error and cancellation check runs before the array is touched, so a failed
                // call never returns partial bytes through this property.
                base.RaiseExceptionIfNecessary();
                // The byte array is returned as stored. A caller that changes its contents changes
                // what later reads of Result return.
                return ((byte[])(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class TrackableItemByteListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 is read back as a byte array.
        /// </summary>
        private object[] results;
        
        internal TrackableItemByteListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // No length or type check is made here; an empty array only fails when Result is read.
            this.results = results;
        }
        
        /// <remarks/>
        public byte[] Result {
            get {
                // An error stored by the base class surfaces here rather than at construction.
                base.RaiseExceptionIfNecessary();
                // A null element returns a null byte array. A zero-length byte array comes back as
                // a valid empty array.
                return ((byte[])(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class SaleOrderRetailSaveByteCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 must be a DataSet, even though the class name contains Byte.
        /// </summary>
        private object[] results;
        
        internal SaleOrderRetailSaveByteCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The stored array is the only state this subclass adds to the base class.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // The check precedes the cast, so a cancelled call raises
                // InvalidOperationException here.
                base.RaiseExceptionIfNecessary();
                // The result is typed as DataSet here, not byte array; an element holding bytes
                // would throw InvalidCastException.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class InitDataByteListCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 holds the byte array returned by the call.
        /// </summary>
        private object[] results;
        
        internal InitDataByteListCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The array reference is kept for the lifetime of these arguments.
            this.results = results;
        }
        
        /// <remarks/>
        public byte[] Result {
            get {
                // A failure recorded in the base class is thrown from this getter on every read,
                // not just the first.
                base.RaiseExceptionIfNecessary();
                // The same byte array instance is returned on each read.
                return ((byte[])(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class SaveNetworkIntegTransactionCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 is expected to be a boxed int.
        /// </summary>
        private object[] results;
        
        internal SaveNetworkIntegTransactionCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Stored without inspection; unboxing happens only in Result.
            this.results = results;
        }
        
        /// <remarks/>
        public int Result {
            get {
                // Runs first, so a failed call throws its wrapped error instead of a null-unboxing
                // error.
                base.RaiseExceptionIfNecessary();
                // This unboxes element 0, so a boxed 42 yields 42. A null element throws
                // NullReferenceException, and a boxed long or short throws InvalidCastException,
                // because unboxing needs the exact type.
                return ((int)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class SearchEquipmentPendingConnectionsByteCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Holds the byte-array form of the result; a neighbouring class returns a DataSet for the
        /// same kind of search.
        /// </summary>
        private object[] results;
        
        internal SearchEquipmentPendingConnectionsByteCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The reference is kept, not cloned.
            this.results = results;
        }
        
        /// <remarks/>
        public byte[] Result {
            get {
                // Guards the cast below against failed or cancelled calls.
                base.RaiseExceptionIfNecessary();
                // Returns the raw bytes as they were received. Nothing here parses or decodes
                // them.
                return ((byte[])(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class SearchEquipmentPendingConnectionsCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Same layout as the byte variant above, but element 0 is a DataSet here.
        /// </summary>
        private object[] results;
        
        internal SearchEquipmentPendingConnectionsCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Assignment only; the base constructor has already stored the error, cancelled flag
            // and user state.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // A cancelled call throws here even when element 0 was filled.
                base.RaiseExceptionIfNecessary();
                // A null element returns null rather than an empty DataSet.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class UpdateEquipmentPendingStatusCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 is expected to be a boxed int.
        /// </summary>
        private object[] results;
        
        internal UpdateEquipmentPendingStatusCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The array may be null here; nothing fails until Result is read.
            this.results = results;
        }
        
        /// <remarks/>
        public int Result {
            get {
                // Checked before unboxing, so errors from the call take precedence over a missing
                // value.
                base.RaiseExceptionIfNecessary();
                // A boxed int such as 1 unboxes to 1. A null element or a value of another boxed
                // type throws instead of returning 0.
                return ((int)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class MultipleListProductSupplierCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Holds the DataSet returned for this call in element 0.
        /// </summary>
        private object[] results;
        
        internal MultipleListProductSupplierCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Keeps the caller's array reference.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Ensures the cast below never runs for a failed or cancelled call.
                base.RaiseExceptionIfNecessary();
                // Each read returns the same DataSet object, so changes a handler makes to its
                // tables persist across reads.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ProductSearchChannelByteCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Byte-array result in element 0; a neighbouring class returns a DataSet for the same
        /// search.
        /// </summary>
        private object[] results;
        
        internal ProductSearchChannelByteCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Stored as the same reference.
            this.results = results;
        }
        
        /// <remarks/>
        public byte[] Result {
            get {
                // A recorded error is thrown wrapped in TargetInvocationException.
                base.RaiseExceptionIfNecessary();
                // A null element gives a null byte array, not an empty one.
                return ((byte[])(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ProductSearchChannelCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 carries a DataSet.
        /// </summary>
        private object[] results;
        
        internal ProductSearchChannelCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Only the array is stored here; the other state lives in the base class.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Cancellation is checked before the cast.
                base.RaiseExceptionIfNecessary();
                // A non-DataSet element throws InvalidCastException.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class GetNetworkIntegTransactionCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Single-slot DataSet result.
        /// </summary>
        private object[] results;
        
        internal GetNetworkIntegTransactionCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The array is not copied.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Throws the stored error before any access to results.
                base.RaiseExceptionIfNecessary();
                // Returns element 0 as a DataSet, or null if that element is null.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 is read as a DataSet.
        /// </summary>
        private object[] results;
        
        internal ConnectionProductSearchByConnectionTypeAndPrepayCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // No validation happens at construction.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Precondition for the cast: the call completed without error or cancellation.
                base.RaiseExceptionIfNecessary();
                // An empty results array throws IndexOutOfRangeException here.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class SearchConnectionsWithNetworkIntegTransactionByteCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Byte-array result, paired with the DataSet variant that follows.
        /// </summary>
        private object[] results;
        
        internal SearchConnectionsWithNetworkIntegTransactionByteCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Reference kept as passed.
            this.results = results;
        }
        
        /// <remarks/>
        public byte[] Result {
            get {
                // A failure stored in Error resurfaces on every read.
                base.RaiseExceptionIfNecessary();
                // Returns the bytes unchanged; interpreting them is left to the caller.
                return ((byte[])(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class SearchConnectionsWithNetworkIntegTransactionCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// DataSet counterpart of the byte variant above.
        /// </summary>
        private object[] results;
        
        internal SearchConnectionsWithNetworkIntegTransactionCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Only the array reference is retained.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Runs before the index access so that errors from the call come first.
                base.RaiseExceptionIfNecessary();
                // A null element yields null.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class B2BCustomerSaveCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Holds the DataSet returned by the save call.
        /// </summary>
        private object[] results;
        
        internal B2BCustomerSaveCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Stored without inspection.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // A cancelled save throws InvalidOperationException when Result is read.
                base.RaiseExceptionIfNecessary();
                // The result is a DataSet rather than a count or flag.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class SaleHandsetTariffMatrixByteListWithGPCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 holds a byte array.
        /// </summary>
        private object[] results;
        
        internal SaleHandsetTariffMatrixByteListWithGPCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The array reference is kept.
            this.results = results;
        }
        
        /// <remarks/>
        public byte[] Result {
            get {
                // The error and cancellation check comes first.
                base.RaiseExceptionIfNecessary();
                // Returned without copying, so callers share the same byte array.
                return ((byte[])(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ListProofFieldCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Single DataSet result in element 0.
        /// </summary>
        private object[] results;
        
        internal ListProofFieldCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Assignment only.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Throws for failed or cancelled calls before any cast.
                base.RaiseExceptionIfNecessary();
                // Casts element 0 to DataSet; a null element gives null.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ListProofFieldValueCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Same single-slot DataSet layout.
        /// </summary>
        private object[] results;
        
        internal ListProofFieldValueCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The reference is not cloned.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // A stored error surfaces here, wrapped in TargetInvocationException.
                base.RaiseExceptionIfNecessary();
                // The same instance is returned on each read.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ListProofFieldValueForProofCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 carries a DataSet.
        /// </summary>
        private object[] results;
        
        internal ListProofFieldValueForProofCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Nothing is checked until Result is read.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // The check precedes the index access.
                base.RaiseExceptionIfNecessary();
                // A wrong element type throws InvalidCastException.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class GetSupplierSiteCodeCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 is a DataSet, not a plain string.
        /// </summary>
        private object[] results;
        
        internal GetSupplierSiteCodeCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Kept by reference.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // A cancelled lookup throws here.
                base.RaiseExceptionIfNecessary();
                // Returns the DataSet as stored, or null.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ImportAndSaveANSFileCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Holds the DataSet returned after the import and save.
        /// </summary>
        private object[] results;
        
        internal ImportAndSaveANSFileCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // The array is stored as passed.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // A failed call throws its wrapped error here rather than an index error.
                base.RaiseExceptionIfNecessary();
                // The DataSet returned is the stored instance.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ExistingCustomerCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// Element 0 carries a DataSet.
        /// </summary>
        private object[] results;
        
        internal ExistingCustomerCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Only the reference is kept.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // Throws for failed or cancelled calls.
                base.RaiseExceptionIfNecessary();
                // A null element returns null.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }

    /// <remarks/>
    [global::System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4161.0")]
    [global::System.Diagnostics.DebuggerStepThroughAttribute()]
    [global::System.ComponentModel.DesignerCategoryAttribute("code")]
    public class ExistingCustomerToTheNetworkCompletedEventArgs : System.ComponentModel.AsyncCompletedEventArgs {
        /// <summary>
        /// This is the last single-slot DataSet holder in the namespace.
        /// </summary>
        private object[] results;
        
        internal ExistingCustomerToTheNetworkCompletedEventArgs(object[] results, System.Exception exception, bool cancelled, object userState) : 
                base(exception, cancelled, userState) {
            // Assignment only; no validation is done.
            this.results = results;
        }
        
        /// <remarks/>
        public global::System.Data.DataSet Result {
            get {
                // The check runs before the cast, as in every class above.
                base.RaiseExceptionIfNecessary();
                // Casts element 0 to DataSet. An empty array throws IndexOutOfRangeException, and
                // a null element returns null.
                return ((global::System.Data.DataSet)(this.results[0]));
            }
        }
    }
}
