/*
 * Exposes twenty-six completion events on the wsMain SOAP client proxy, and backs each one with a
 * private delegate field of the matching handler type. A `+=` goes through an add accessor that
 * stores the first handler directly and chains later ones with Delegate.Combine. A `-=` goes
 * through Delegate.Remove, which can return the field to null. The events declare explicit
 * accessors, so code inside wsMain can raise them only by invoking these fields. A null field
 * means no one is subscribed. None of the accessors here raises an event itself.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    using System;
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Holds the handlers for ConnectionDefinitionServiceProviderCommissionSaveCompleted. It
        /// starts as null, holds a single handler after the first subscription, and becomes a
        /// multicast delegate once a second handler is added. Delegates are immutable, so every add
        /// or remove replaces this reference with a new delegate instead of changing the stored
        /// one.
        /// </summary>
        private ConnectionDefinitionServiceProviderCommissionSaveCompletedEventHandler ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent;
        
        /// <summary>
        /// Follows the same null-until-subscribed rule as the field above. Only the
        /// ConnectionDefinitionComponentServiceProviderCommissionListCompleted accessors read or
        /// write it.
        /// </summary>
        private ConnectionDefinitionComponentServiceProviderCommissionListCompletedEventHandler ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent;
        
        private ConnectionDefinitionComponentValidateProductTypeCompletedEventHandler ConnectionDefinitionComponentValidateProductTypeCompletedEvent;
        
        private ConnectionDefinitionValidateServiceProviderCompletedEventHandler ConnectionDefinitionValidateServiceProviderCompletedEvent;
        
        private ConnectionDefinitionValidateTypeCompletedEventHandler ConnectionDefinitionValidateTypeCompletedEvent;
        
        /// <summary>
        /// Each field belongs to one instance, so handlers attached to one wsMain object are never
        /// seen by another wsMain object created separately.
        /// </summary>
        private SourceListCompletedEventHandler SourceListCompletedEvent;
        
        private SourceUpdateCompletedEventHandler SourceUpdateCompletedEvent;
        
        private MaritalStatusListCompletedEventHandler MaritalStatusListCompletedEvent;
        
        private ReportFormatListCompletedEventHandler ReportFormatListCompletedEvent;
        
        private EmployeementStatusListCompletedEventHandler EmployeementStatusListCompletedEvent;
        
        private BankListCompletedEventHandler BankListCompletedEvent;
        
        private AttributeCategoryListCompletedEventHandler AttributeCategoryListCompletedEvent;
        
        private AttributeCategorySaveCompletedEventHandler AttributeCategorySaveCompletedEvent;
        
        private AttributeListCompletedEventHandler AttributeListCompletedEvent;
        
        private AttributeSaveCompletedEventHandler AttributeSaveCompletedEvent;
        
        private DefaultAddressListCompletedEventHandler DefaultAddressListCompletedEvent;
        
        private DeliverAddressLengthListCompletedEventHandler DeliverAddressLengthListCompletedEvent;
        
        private DeliveryAddressLengthSaveCompletedEventHandler DeliveryAddressLengthSaveCompletedEvent;
        
        private ViewDeliverAddressLengthCompletedEventHandler ViewDeliverAddressLengthCompletedEvent;
        
        private GetSaleOrderDeliveryAddressCompletedEventHandler GetSaleOrderDeliveryAddressCompletedEvent;
        
        private AddressListCompletedEventHandler AddressListCompletedEvent;
        
        private AddressByObjectTypeListCompletedEventHandler AddressByObjectTypeListCompletedEvent;
        
        private OwnerAddressByObjectTypeListCompletedEventHandler OwnerAddressByObjectTypeListCompletedEvent;
        
        private AddressSaveCompletedEventHandler AddressSaveCompletedEvent;
        
        /// <summary>
        /// Keeps the name as declared. It belongs only to the matching event below and follows the
        /// same null-or-delegate rule as the other fields.
        /// </summary>
        private ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEventHandler ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent;
        
        /// <summary>
        /// Like every field above, this one is private, so outside code can reach it only through
        /// the SupplierForSynchronizingCompleted add and remove accessors.
        /// </summary>
        private SupplierForSynchronizingCompletedEventHandler SupplierForSynchronizingCompletedEvent;
        
        /// <remarks/>
        public event ConnectionDefinitionServiceProviderCommissionSaveCompletedEventHandler ConnectionDefinitionServiceProviderCommissionSaveCompleted {
            // Runs for each `+=` on the event, with value being the handler to attach.
            add {
                // When no handler is stored yet, the incoming one becomes the whole invocation
                // list. Delegate.Combine(null, value) would give the same result, so this branch
                // changes only how the first subscription is reached, not what ends up stored.
                if ((this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent == null)) {
                    this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent = value;
                }
                else {
                    // Delegate.Combine returns a new delegate whose invocation list is the old
                    // list followed by value, so handlers run in subscription order: attaching A
                    // and then B gives [A, B]. The result is typed as Delegate, hence the cast
                    // back to the handler type. The cast cannot fail here because both operands
                    // share that type.
                    this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent = ((ConnectionDefinitionServiceProviderCommissionSaveCompletedEventHandler)(System.Delegate.Combine(this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent, value)));
                }
            }
            // Runs for each `-=` on the event.
            remove {
                // Delegate.Remove takes out the last occurrence of value's invocation list, so
                // with [A, B, A] stored, removing A leaves [A, B]. If value is not present, the
                // stored delegate comes back unchanged. If removing it empties the list, the
                // result is null, which puts the event back in its no-subscriber state.
                this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent = ((ConnectionDefinitionServiceProviderCommissionSaveCompletedEventHandler)(System.Delegate.Remove(this.ConnectionDefinitionServiceProviderCommissionSaveCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event ConnectionDefinitionComponentServiceProviderCommissionListCompletedEventHandler ConnectionDefinitionComponentServiceProviderCommissionListCompleted {
            add {
                if ((this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent == null)) {
                    // If the first handler passed in is null, the field stays null, so subscribing
                    // null to an empty event changes nothing.
                    this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent = value;
                }
                else {
                    // Subscribing the same handler twice keeps both entries. [A] combined with A
                    // gives [A, A], and A then runs twice each time the field is invoked.
                    this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent = ((ConnectionDefinitionComponentServiceProviderCommissionListCompletedEventHandler)(System.Delegate.Combine(this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent, value)));
                }
            }
            remove {
                // Removing a handler that was never added, or passing null, returns the stored
                // delegate as it was, so the field is unchanged and no exception is raised.
                this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent = ((ConnectionDefinitionComponentServiceProviderCommissionListCompletedEventHandler)(System.Delegate.Remove(this.ConnectionDefinitionComponentServiceProviderCommissionListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event ConnectionDefinitionComponentValidateProductTypeCompletedEventHandler ConnectionDefinitionComponentValidateProductTypeCompleted {
            add {
                // Every add accessor in this class uses this same null check and Combine call, and
                // every remove accessor uses the same Remove call. Only the field and the handler
                // type differ from event to event.
                if ((this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent == null)) {
                    this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent = value;
                }
                else {
                    // Because Combine builds a new delegate, code that copied this field into a
                    // local before the add keeps the older list. Its invocation is not affected by
                    // handlers attached afterwards.
                    this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent = ((ConnectionDefinitionComponentValidateProductTypeCompletedEventHandler)(System.Delegate.Combine(this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent, value)));
                }
            }
            remove {
                // With a single handler [A] stored, removing A sets the field to null. Code inside
                // wsMain that invokes the field must therefore test it for null first, or the call
                // throws NullReferenceException.
                this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent = ((ConnectionDefinitionComponentValidateProductTypeCompletedEventHandler)(System.Delegate.Remove(this.ConnectionDefinitionComponentValidateProductTypeCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event ConnectionDefinitionValidateServiceProviderCompletedEventHandler ConnectionDefinitionValidateServiceProviderCompleted {
            add {
                if ((this.ConnectionDefinitionValidateServiceProviderCompletedEvent == null)) {
                    this.ConnectionDefinitionValidateServiceProviderCompletedEvent = value;
                }
                else {
                    // When the combined delegate is invoked and one handler throws, the handlers
                    // after it in the list do not run, because a multicast call stops at the first
                    // exception.
                    this.ConnectionDefinitionValidateServiceProviderCompletedEvent = ((ConnectionDefinitionValidateServiceProviderCompletedEventHandler)(System.Delegate.Combine(this.ConnectionDefinitionValidateServiceProviderCompletedEvent, value)));
                }
            }
            remove {
                // Removal matches by delegate equality, meaning the same method on the same target
                // object. A newly created delegate for the same instance method can therefore
                // unsubscribe one that was attached earlier.
                this.ConnectionDefinitionValidateServiceProviderCompletedEvent = ((ConnectionDefinitionValidateServiceProviderCompletedEventHandler)(System.Delegate.Remove(this.ConnectionDefinitionValidateServiceProviderCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event ConnectionDefinitionValidateTypeCompletedEventHandler ConnectionDefinitionValidateTypeCompleted {
            add {
                if ((this.ConnectionDefinitionValidateTypeCompletedEvent == null)) {
                    this.ConnectionDefinitionValidateTypeCompletedEvent = value;
                }
                else {
                    // Handlers added here stay referenced by this proxy, along with the objects
                    // they target, until they are removed or the proxy itself is no longer
                    // reachable.
                    this.ConnectionDefinitionValidateTypeCompletedEvent = ((ConnectionDefinitionValidateTypeCompletedEventHandler)(System.Delegate.Combine(this.ConnectionDefinitionValidateTypeCompletedEvent, value)));
                }
            }
            remove {
                // Removal also works on a multi-entry value. With [A, B, A, B] stored, removing
                // the combined delegate [A, B] takes out the last matching run and leaves [A, B].
                this.ConnectionDefinitionValidateTypeCompletedEvent = ((ConnectionDefinitionValidateTypeCompletedEventHandler)(System.Delegate.Remove(this.ConnectionDefinitionValidateTypeCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event SourceListCompletedEventHandler SourceListCompleted {
            add {
                if ((this.SourceListCompletedEvent == null)) {
                    this.SourceListCompletedEvent = value;
                }
                else {
                    // Each Combine produces a new invocation list that contains every handler
                    // already attached plus the new one. Each subscription therefore costs time
                    // that grows with the number of handlers already attached.
                    this.SourceListCompletedEvent = ((SourceListCompletedEventHandler)(System.Delegate.Combine(this.SourceListCompletedEvent, value)));
                }
            }
            remove {
                // Unsubscribing from SourceListCompleted never touches SourceUpdateCompletedEvent
                // or any other field. Each event's state is isolated in its own field.
                this.SourceListCompletedEvent = ((SourceListCompletedEventHandler)(System.Delegate.Remove(this.SourceListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event SourceUpdateCompletedEventHandler SourceUpdateCompleted {
            add {
                if ((this.SourceUpdateCompletedEvent == null)) {
                    this.SourceUpdateCompletedEvent = value;
                }
                else {
                    // Handlers on SourceUpdateCompleted are separate from those on
                    // SourceListCompleted, even though both events sound related. A `+=` on one
                    // never changes the other's list.
                    this.SourceUpdateCompletedEvent = ((SourceUpdateCompletedEventHandler)(System.Delegate.Combine(this.SourceUpdateCompletedEvent, value)));
                }
            }
            remove {
                this.SourceUpdateCompletedEvent = ((SourceUpdateCompletedEventHandler)(System.Delegate.Remove(this.SourceUpdateCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event MaritalStatusListCompletedEventHandler MaritalStatusListCompleted {
            add {
                if ((this.MaritalStatusListCompletedEvent == null)) {
                    this.MaritalStatusListCompletedEvent = value;
                }
                else {
                    // Attaching three handlers A, B and C one after another gives [A, B, C]. The
                    // first add takes the null branch, and the second and third each take this
                    // Combine branch.
                    this.MaritalStatusListCompletedEvent = ((MaritalStatusListCompletedEventHandler)(System.Delegate.Combine(this.MaritalStatusListCompletedEvent, value)));
                }
            }
            remove {
                // Continuing that example, removing B from [A, B, C] leaves [A, C] and keeps the
                // order of the remaining handlers.
                this.MaritalStatusListCompletedEvent = ((MaritalStatusListCompletedEventHandler)(System.Delegate.Remove(this.MaritalStatusListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event ReportFormatListCompletedEventHandler ReportFormatListCompleted {
            add {
                if ((this.ReportFormatListCompletedEvent == null)) {
                    this.ReportFormatListCompletedEvent = value;
                }
                else {
                    // The handler type passed to Combine and the type in the cast are the same, so
                    // a handler of another delegate type cannot be attached to
                    // ReportFormatListCompleted.
                    this.ReportFormatListCompletedEvent = ((ReportFormatListCompletedEventHandler)(System.Delegate.Combine(this.ReportFormatListCompletedEvent, value)));
                }
            }
            remove {
                this.ReportFormatListCompletedEvent = ((ReportFormatListCompletedEventHandler)(System.Delegate.Remove(this.ReportFormatListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event EmployeementStatusListCompletedEventHandler EmployeementStatusListCompleted {
            add {
                // The event keeps the spelling of its declaration, so subscribers must use
                // EmployeementStatusListCompleted exactly as written for the += to compile.
                if ((this.EmployeementStatusListCompletedEvent == null)) {
                    this.EmployeementStatusListCompletedEvent = value;
                }
                else {
                    this.EmployeementStatusListCompletedEvent = ((EmployeementStatusListCompletedEventHandler)(System.Delegate.Combine(this.EmployeementStatusListCompletedEvent, value)));
                }
            }
            remove {
                this.EmployeementStatusListCompletedEvent = ((EmployeementStatusListCompletedEventHandler)(System.Delegate.Remove(this.EmployeementStatusListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event BankListCompletedEventHandler BankListCompleted {
            add {
                if ((this.BankListCompletedEvent == null)) {
                    this.BankListCompletedEvent = value;
                }
                else {
                    // Combining with a value that is itself multicast appends its whole list. [A]
                    // combined with [B, C] gives [A, B, C].
                    this.BankListCompletedEvent = ((BankListCompletedEventHandler)(System.Delegate.Combine(this.BankListCompletedEvent, value)));
                }
            }
            remove {
                // With [A, B] stored, removing B and then A leaves the field null. The next
                // subscription then takes the null branch again.
                this.BankListCompletedEvent = ((BankListCompletedEventHandler)(System.Delegate.Remove(this.BankListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event AttributeCategoryListCompletedEventHandler AttributeCategoryListCompleted {
            add {
                if ((this.AttributeCategoryListCompletedEvent == null)) {
                    this.AttributeCategoryListCompletedEvent = value;
                }
                else {
                    // AttributeCategoryListCompleted and AttributeCategorySaveCompleted have
                    // separate fields, so a handler needed for both must be attached to each.
                    this.AttributeCategoryListCompletedEvent = ((AttributeCategoryListCompletedEventHandler)(System.Delegate.Combine(this.AttributeCategoryListCompletedEvent, value)));
                }
            }
            remove {
                this.AttributeCategoryListCompletedEvent = ((AttributeCategoryListCompletedEventHandler)(System.Delegate.Remove(this.AttributeCategoryListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event AttributeCategorySaveCompletedEventHandler AttributeCategorySaveCompleted {
            add {
                if ((this.AttributeCategorySaveCompletedEvent == null)) {
                    this.AttributeCategorySaveCompletedEvent = value;
                }
                else {
                    // Duplicates are not filtered. A handler attached here twice must also be
                    // removed twice before it stops running.
                    this.AttributeCategorySaveCompletedEvent = ((AttributeCategorySaveCompletedEventHandler)(System.Delegate.Combine(this.AttributeCategorySaveCompletedEvent, value)));
                }
            }
            remove {
                this.AttributeCategorySaveCompletedEvent = ((AttributeCategorySaveCompletedEventHandler)(System.Delegate.Remove(this.AttributeCategorySaveCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event AttributeListCompletedEventHandler AttributeListCompleted {
            add {
                if ((this.AttributeListCompletedEvent == null)) {
                    this.AttributeListCompletedEvent = value;
                }
                else {
                    // Attaching the same handler to AttributeListCompleted and to
                    // AttributeSaveCompleted puts it in two separate lists. Removing it from one
                    // leaves it in the other.
                    this.AttributeListCompletedEvent = ((AttributeListCompletedEventHandler)(System.Delegate.Combine(this.AttributeListCompletedEvent, value)));
                }
            }
            remove {
                this.AttributeListCompletedEvent = ((AttributeListCompletedEventHandler)(System.Delegate.Remove(this.AttributeListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event AttributeSaveCompletedEventHandler AttributeSaveCompleted {
            add {
                if ((this.AttributeSaveCompletedEvent == null)) {
                    this.AttributeSaveCompletedEvent = value;
                }
                else {
                    this.AttributeSaveCompletedEvent = ((AttributeSaveCompletedEventHandler)(System.Delegate.Combine(this.AttributeSaveCompletedEvent, value)));
                }
            }
            remove {
                // Removing a handler that is absent from this list returns the stored delegate
                // unchanged, so the field keeps its current handlers and no exception is thrown.
                this.AttributeSaveCompletedEvent = ((AttributeSaveCompletedEventHandler)(System.Delegate.Remove(this.AttributeSaveCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event DefaultAddressListCompletedEventHandler DefaultAddressListCompleted {
            add {
                if ((this.DefaultAddressListCompletedEvent == null)) {
                    this.DefaultAddressListCompletedEvent = value;
                }
                else {
                    // Subscription order is kept. If B was attached before A, the field holds [B,
                    // A], and B runs first when the field is invoked.
                    this.DefaultAddressListCompletedEvent = ((DefaultAddressListCompletedEventHandler)(System.Delegate.Combine(this.DefaultAddressListCompletedEvent, value)));
                }
            }
            remove {
                this.DefaultAddressListCompletedEvent = ((DefaultAddressListCompletedEventHandler)(System.Delegate.Remove(this.DefaultAddressListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event DeliverAddressLengthListCompletedEventHandler DeliverAddressLengthListCompleted {
            add {
                if ((this.DeliverAddressLengthListCompletedEvent == null)) {
                    this.DeliverAddressLengthListCompletedEvent = value;
                }
                else {
                    // DeliverAddressLengthListCompleted and DeliveryAddressLengthSaveCompleted
                    // have differently spelled names. Each is matched only to the field of the
                    // same spelling.
                    this.DeliverAddressLengthListCompletedEvent = ((DeliverAddressLengthListCompletedEventHandler)(System.Delegate.Combine(this.DeliverAddressLengthListCompletedEvent, value)));
                }
            }
            remove {
                this.DeliverAddressLengthListCompletedEvent = ((DeliverAddressLengthListCompletedEventHandler)(System.Delegate.Remove(this.DeliverAddressLengthListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event DeliveryAddressLengthSaveCompletedEventHandler DeliveryAddressLengthSaveCompleted {
            add {
                if ((this.DeliveryAddressLengthSaveCompletedEvent == null)) {
                    this.DeliveryAddressLengthSaveCompletedEvent = value;
                }
                else {
                    // Adding a null value when handlers already exist returns the current delegate
                    // unchanged, so the field keeps the same reference.
                    this.DeliveryAddressLengthSaveCompletedEvent = ((DeliveryAddressLengthSaveCompletedEventHandler)(System.Delegate.Combine(this.DeliveryAddressLengthSaveCompletedEvent, value)));
                }
            }
            remove {
                this.DeliveryAddressLengthSaveCompletedEvent = ((DeliveryAddressLengthSaveCompletedEventHandler)(System.Delegate.Remove(this.DeliveryAddressLengthSaveCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event ViewDeliverAddressLengthCompletedEventHandler ViewDeliverAddressLengthCompleted {
            add {
                if ((this.ViewDeliverAddressLengthCompletedEvent == null)) {
                    this.ViewDeliverAddressLengthCompletedEvent = value;
                }
                else {
                    // The new delegate from Combine is stored back into the field. Code that
                    // invokes the field after this assignment sees the added handler.
                    this.ViewDeliverAddressLengthCompletedEvent = ((ViewDeliverAddressLengthCompletedEventHandler)(System.Delegate.Combine(this.ViewDeliverAddressLengthCompletedEvent, value)));
                }
            }
            remove {
                this.ViewDeliverAddressLengthCompletedEvent = ((ViewDeliverAddressLengthCompletedEventHandler)(System.Delegate.Remove(this.ViewDeliverAddressLengthCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event GetSaleOrderDeliveryAddressCompletedEventHandler GetSaleOrderDeliveryAddressCompleted {
            add {
                if ((this.GetSaleOrderDeliveryAddressCompletedEvent == null)) {
                    this.GetSaleOrderDeliveryAddressCompletedEvent = value;
                }
                else {
                    // A lambda attached here can be removed only with the same delegate instance.
                    // Writing a second lambda with identical code gives a delegate that may not
                    // compare equal, so the Remove would leave the field unchanged.
                    this.GetSaleOrderDeliveryAddressCompletedEvent = ((GetSaleOrderDeliveryAddressCompletedEventHandler)(System.Delegate.Combine(this.GetSaleOrderDeliveryAddressCompletedEvent, value)));
                }
            }
            remove {
                // When the stored list holds only one handler, removing it sets the field to null.
                this.GetSaleOrderDeliveryAddressCompletedEvent = ((GetSaleOrderDeliveryAddressCompletedEventHandler)(System.Delegate.Remove(this.GetSaleOrderDeliveryAddressCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event AddressListCompletedEventHandler AddressListCompleted {
            add {
                if ((this.AddressListCompletedEvent == null)) {
                    this.AddressListCompletedEvent = value;
                }
                else {
                    // AddressListCompleted, AddressByObjectTypeListCompleted,
                    // OwnerAddressByObjectTypeListCompleted and AddressSaveCompleted each keep a
                    // separate list. A handler on one is not called for the others.
                    this.AddressListCompletedEvent = ((AddressListCompletedEventHandler)(System.Delegate.Combine(this.AddressListCompletedEvent, value)));
                }
            }
            remove {
                this.AddressListCompletedEvent = ((AddressListCompletedEventHandler)(System.Delegate.Remove(this.AddressListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event AddressByObjectTypeListCompletedEventHandler AddressByObjectTypeListCompleted {
            add {
                if ((this.AddressByObjectTypeListCompletedEvent == null)) {
                    this.AddressByObjectTypeListCompletedEvent = value;
                }
                else {
                    this.AddressByObjectTypeListCompletedEvent = ((AddressByObjectTypeListCompletedEventHandler)(System.Delegate.Combine(this.AddressByObjectTypeListCompletedEvent, value)));
                }
            }
            remove {
                // Removing [A, B] from [A, B, C] finds the run A, B in the stored list and leaves
                // [C].
                this.AddressByObjectTypeListCompletedEvent = ((AddressByObjectTypeListCompletedEventHandler)(System.Delegate.Remove(this.AddressByObjectTypeListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event OwnerAddressByObjectTypeListCompletedEventHandler OwnerAddressByObjectTypeListCompleted {
            add {
                if ((this.OwnerAddressByObjectTypeListCompletedEvent == null)) {
                    this.OwnerAddressByObjectTypeListCompletedEvent = value;
                }
                else {
                    this.OwnerAddressByObjectTypeListCompletedEvent = ((OwnerAddressByObjectTypeListCompletedEventHandler)(System.Delegate.Combine(this.OwnerAddressByObjectTypeListCompletedEvent, value)));
                }
            }
            remove {
                // Removing [A, C] from [A, B, C] finds no run A, C next to each other in the
                // stored list, so the stored delegate comes back unchanged.
                this.OwnerAddressByObjectTypeListCompletedEvent = ((OwnerAddressByObjectTypeListCompletedEventHandler)(System.Delegate.Remove(this.OwnerAddressByObjectTypeListCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event AddressSaveCompletedEventHandler AddressSaveCompleted {
            add {
                if ((this.AddressSaveCompletedEvent == null)) {
                    this.AddressSaveCompletedEvent = value;
                }
                else {
                    // After [A] is stored, adding A again, removing it once, and removing it a
                    // second time gives [A, A], then [A], then null.
                    this.AddressSaveCompletedEvent = ((AddressSaveCompletedEventHandler)(System.Delegate.Combine(this.AddressSaveCompletedEvent, value)));
                }
            }
            remove {
                this.AddressSaveCompletedEvent = ((AddressSaveCompletedEventHandler)(System.Delegate.Remove(this.AddressSaveCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEventHandler ActiveServiceProviderList_AllowDirectAccessisFalseCompleted {
            add {
                if ((this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent == null)) {
                    this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent = value;
                }
                else {
                    // The handler type and the field keep the name exactly as declared. The cast
                    // works only because both sides use that same type.
                    this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent = ((ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEventHandler)(System.Delegate.Combine(this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent, value)));
                }
            }
            remove {
                this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent = ((ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEventHandler)(System.Delegate.Remove(this.ActiveServiceProviderList_AllowDirectAccessisFalseCompletedEvent, value)));
            }
        }
        
        /// <remarks/>
        public event SupplierForSynchronizingCompletedEventHandler SupplierForSynchronizingCompleted {
            add {
                if ((this.SupplierForSynchronizingCompletedEvent == null)) {
                    this.SupplierForSynchronizingCompletedEvent = value;
                }
                else {
                    // The same rules hold for SupplierForSynchronizingCompleted as for every other
                    // event here: null until the first add, new delegates built in subscription
                    // order, and duplicates kept.
                    this.SupplierForSynchronizingCompletedEvent = ((SupplierForSynchronizingCompletedEventHandler)(System.Delegate.Combine(this.SupplierForSynchronizingCompletedEvent, value)));
                }
            }
            remove {
                // Removing the last remaining handler sets the field to null. Any code in wsMain
                // that invokes this field must expect null at any time after such a removal.
                this.SupplierForSynchronizingCompletedEvent = ((SupplierForSynchronizingCompletedEventHandler)(System.Delegate.Remove(this.SupplierForSynchronizingCompletedEvent, value)));
            }
        }
    }
}
