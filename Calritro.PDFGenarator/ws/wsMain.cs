/*
 * Declares part of a SOAP client proxy, wsMain, built on SoapHttpClientProtocol, that exposes 23
 * public completion events, each with explicit add and remove accessors. Each event keeps its
 * handlers in its own private delegate field. Its accessors change that field without locks: they
 * read the current list, build a new list with Delegate.Combine or Delegate.Remove, and publish it
 * with Interlocked.CompareExchange, retrying if another thread changed the field in between.
 * Because delegate lists are immutable, a thread holding an older list always sees a complete set
 * of handlers.
 */
namespace Calritro.PDFGenarator.ws {
    
    
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <summary>
        /// Backing delegate for the LoadWelcomeLetterSaleDetailsCompleted event; it holds every
        /// subscribed handler as one multicast delegate and, as a reference-type field, starts out
        /// null, which stands for no subscribers.
        /// </summary>
        private LoadWelcomeLetterSaleDetailsCompletedEventHandler LoadWelcomeLetterSaleDetailsCompleted1;
        
        /// <summary>
        /// Each event in this class has its own field like this one, named after the event with a
        /// trailing 1, so a subscription change on one event never touches the list of another.
        /// </summary>
        private LoadWelcomeLetterSaleDetailsWebCompletedEventHandler LoadWelcomeLetterSaleDetailsWebCompleted1;
        
        /// <summary>
        /// The accessors below assume every write to this field is an atomic swap; a plain
        /// assignment racing with them could overwrite a list they have just published and lose
        /// that subscription.
        /// </summary>
        private getExternalSupplierDetailsCompletedEventHandler getExternalSupplierDetailsCompleted1;
        
        /// <summary>
        /// Holds an immutable multicast delegate: adding or removing a handler replaces the whole
        /// reference rather than editing the object it points to.
        /// </summary>
        private getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler getTotalPaymentFromExternalSupplierInternalReferenceCompleted1;
        
        private getPaymentInfoFromExternalSupInternalRefCompletedEventHandler getPaymentInfoFromExternalSupInternalRefCompleted1;
        
        private GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler GetConnectionCategoryWiseNetworkServiceProviderListCompleted1;
        
        /// <summary>
        /// Private, so outside code can reach this list only through the
        /// DeleteTblImportFieldPurchanseOrderTempCompleted add and remove accessors.
        /// </summary>
        private DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler DeleteTblImportFieldPurchanseOrderTempCompleted1;
        
        private GetPrivacyPolicyByTemplateIDCompletedEventHandler GetPrivacyPolicyByTemplateIDCompleted1;
        
        /// <summary>
        /// Null and non-null are the only states that matter to the accessors: Delegate.Combine and
        /// Delegate.Remove both accept null, so the loops need no special case for an empty list.
        /// </summary>
        private ErasePersonalCustomerDataCompletedEventHandler ErasePersonalCustomerDataCompleted1;
        
        private DataProtectionTaskSaveCompletedEventHandler DataProtectionTaskSaveCompleted1;
        
        private CustomerSharedAccountManagerLoadCompletedEventHandler CustomerSharedAccountManagerLoadCompleted1;
        
        private PostCodeValidatedCustomerListCompletedEventHandler PostCodeValidatedCustomerListCompleted1;
        
        private BulkOutstandingSettlementImportDetailCompletedEventHandler BulkOutstandingSettlementImportDetailCompleted1;
        
        private BulkOutstandingSettlementImportHeaderListCompletedEventHandler BulkOutstandingSettlementImportHeaderListCompleted1;
        
        private SaleProductDataByteListBySiteCompletedEventHandler SaleProductDataByteListBySiteCompleted1;
        
        private VocherMeListBySaleorderIDCompletedEventHandler VocherMeListBySaleorderIDCompleted1;
        
        private VocherMeRepostCompletedEventHandler VocherMeRepostCompleted1;
        
        private CompanyModernAuthConfigurationListCompletedEventHandler CompanyModernAuthConfigurationListCompleted1;
        
        private ModerAuthSendEmailCompletedEventHandler ModerAuthSendEmailCompleted1;
        
        private NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompleted1;
        
        private ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompleted1;
        
        private ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompleted1;
        
        /// <summary>
        /// Last of the 23 backing fields; like the others, it pairs with exactly one event, here
        /// GetWorkflowCompleted, declared at the end of the class.
        /// </summary>
        private GetWorkflowCompletedEventHandler GetWorkflowCompleted1;
        
        /// <remarks/>
        public event LoadWelcomeLetterSaleDetailsCompletedEventHandler LoadWelcomeLetterSaleDetailsCompleted {
            // Adds a handler without taking a lock: read the current list, build a new list with
            // the handler appended, and swap it in only if the field still holds the list that was
            // read. If another thread changed the field in between, the swap does nothing and the
            // loop retries with the newer list.
            add {
                // A plain read is enough here because CompareExchange checks the value again at
                // swap time; a stale snapshot costs one extra pass, never a wrong result.
                LoadWelcomeLetterSaleDetailsCompletedEventHandler LoadWelcomeLetterSaleDetailsCompleted2 = this.LoadWelcomeLetterSaleDetailsCompleted1;
                // The locals keep fixed roles in every accessor of the class: the one ending in 2
                // is the value last seen in the field, the one ending in 3 is the value this pass
                // expects to replace.
                LoadWelcomeLetterSaleDetailsCompletedEventHandler LoadWelcomeLetterSaleDetailsCompleted3;
                do {
                    // Fix the expected value for this attempt; the new list below is derived from
                    // this same snapshot, so what gets stored always extends exactly what it
                    // replaces.
                    LoadWelcomeLetterSaleDetailsCompleted3 = LoadWelcomeLetterSaleDetailsCompleted2;
                    // CompareExchange stores the combined list only if the field still holds the
                    // expected snapshot, and always returns the field's prior value, which the
                    // loop condition compares by reference to tell success from a lost race.
                    LoadWelcomeLetterSaleDetailsCompleted2 = System.Threading.Interlocked.CompareExchange<LoadWelcomeLetterSaleDetailsCompletedEventHandler>(ref this.LoadWelcomeLetterSaleDetailsCompleted1, ((LoadWelcomeLetterSaleDetailsCompletedEventHandler)(System.Delegate.Combine(LoadWelcomeLetterSaleDetailsCompleted3, value))), LoadWelcomeLetterSaleDetailsCompleted3);
                } while ((object)LoadWelcomeLetterSaleDetailsCompleted2 != (object)LoadWelcomeLetterSaleDetailsCompleted3);
            }
            // Removes a handler with the same compare-and-swap retry as the add accessor, building
            // the reduced list with Delegate.Remove instead of Delegate.Combine.
            remove {
                LoadWelcomeLetterSaleDetailsCompletedEventHandler LoadWelcomeLetterSaleDetailsCompleted2 = this.LoadWelcomeLetterSaleDetailsCompleted1;
                LoadWelcomeLetterSaleDetailsCompletedEventHandler LoadWelcomeLetterSaleDetailsCompleted3;
                do {
                    LoadWelcomeLetterSaleDetailsCompleted3 = LoadWelcomeLetterSaleDetailsCompleted2;
                    // Delegate.Remove returns a new list without the last matching occurrence; if
                    // nothing matches it returns the snapshot itself, so the swap stores the same
                    // reference and the loop ends on its first successful pass.
                    LoadWelcomeLetterSaleDetailsCompleted2 = System.Threading.Interlocked.CompareExchange<LoadWelcomeLetterSaleDetailsCompletedEventHandler>(ref this.LoadWelcomeLetterSaleDetailsCompleted1, ((LoadWelcomeLetterSaleDetailsCompletedEventHandler)(System.Delegate.Remove(LoadWelcomeLetterSaleDetailsCompleted3, value))), LoadWelcomeLetterSaleDetailsCompleted3);
                } while ((object)LoadWelcomeLetterSaleDetailsCompleted2 != (object)LoadWelcomeLetterSaleDetailsCompleted3);
            }
        }
        
        /// <remarks/>
        public event LoadWelcomeLetterSaleDetailsWebCompletedEventHandler LoadWelcomeLetterSaleDetailsWebCompleted {
            // Worked race: the field holds A, thread one adds B and thread two adds C, and both
            // read A. Thread one swaps A for A+B and gets A back, so it exits. Thread two's swap
            // finds A+B, stores nothing and gets A+B back; the loop repeats with A+B as the
            // snapshot, stores A+B+C and exits. Neither handler is lost.
            add {
                // This local carries the loop's state: first the field as read, later whatever
                // CompareExchange reported, so a retry starts from the freshest list without
                // another read of the field.
                LoadWelcomeLetterSaleDetailsWebCompletedEventHandler LoadWelcomeLetterSaleDetailsWebCompleted2 = this.LoadWelcomeLetterSaleDetailsWebCompleted1;
                LoadWelcomeLetterSaleDetailsWebCompletedEventHandler LoadWelcomeLetterSaleDetailsWebCompleted3;
                do {
                    LoadWelcomeLetterSaleDetailsWebCompleted3 = LoadWelcomeLetterSaleDetailsWebCompleted2;
                    // The combined list is rebuilt on every attempt because it must be based on
                    // the current snapshot; a list built from an older snapshot would drop
                    // handlers added meanwhile.
                    LoadWelcomeLetterSaleDetailsWebCompleted2 = System.Threading.Interlocked.CompareExchange<LoadWelcomeLetterSaleDetailsWebCompletedEventHandler>(ref this.LoadWelcomeLetterSaleDetailsWebCompleted1, ((LoadWelcomeLetterSaleDetailsWebCompletedEventHandler)(System.Delegate.Combine(LoadWelcomeLetterSaleDetailsWebCompleted3, value))), LoadWelcomeLetterSaleDetailsWebCompleted3);
                } while ((object)LoadWelcomeLetterSaleDetailsWebCompleted2 != (object)LoadWelcomeLetterSaleDetailsWebCompleted3);
            }
            // Worked removal: with the list A+B+A, removing A yields A+B, because Delegate.Remove
            // takes out only the last occurrence; a second removal of A then yields B.
            remove {
                LoadWelcomeLetterSaleDetailsWebCompletedEventHandler LoadWelcomeLetterSaleDetailsWebCompleted2 = this.LoadWelcomeLetterSaleDetailsWebCompleted1;
                LoadWelcomeLetterSaleDetailsWebCompletedEventHandler LoadWelcomeLetterSaleDetailsWebCompleted3;
                do {
                    LoadWelcomeLetterSaleDetailsWebCompleted3 = LoadWelcomeLetterSaleDetailsWebCompleted2;
                    // When the removed handler is the only one left, Delegate.Remove returns null,
                    // so the field goes back to its empty state rather than holding an empty
                    // delegate.
                    LoadWelcomeLetterSaleDetailsWebCompleted2 = System.Threading.Interlocked.CompareExchange<LoadWelcomeLetterSaleDetailsWebCompletedEventHandler>(ref this.LoadWelcomeLetterSaleDetailsWebCompleted1, ((LoadWelcomeLetterSaleDetailsWebCompletedEventHandler)(System.Delegate.Remove(LoadWelcomeLetterSaleDetailsWebCompleted3, value))), LoadWelcomeLetterSaleDetailsWebCompleted3);
                } while ((object)LoadWelcomeLetterSaleDetailsWebCompleted2 != (object)LoadWelcomeLetterSaleDetailsWebCompleted3);
            }
        }
        
        /// <remarks/>
        public event getExternalSupplierDetailsCompletedEventHandler getExternalSupplierDetailsCompleted {
            // Subscribing null is harmless: Delegate.Combine(list, null) returns the list itself,
            // so the swap writes back the same reference and the loop exits after one pass with
            // nothing changed.
            add {
                getExternalSupplierDetailsCompletedEventHandler getExternalSupplierDetailsCompleted2 = this.getExternalSupplierDetailsCompleted1;
                getExternalSupplierDetailsCompletedEventHandler getExternalSupplierDetailsCompleted3;
                do {
                    getExternalSupplierDetailsCompleted3 = getExternalSupplierDetailsCompleted2;
                    // For the first subscriber the snapshot is null and Delegate.Combine(null,
                    // value) returns value, so the field then holds the handler delegate itself.
                    getExternalSupplierDetailsCompleted2 = System.Threading.Interlocked.CompareExchange<getExternalSupplierDetailsCompletedEventHandler>(ref this.getExternalSupplierDetailsCompleted1, ((getExternalSupplierDetailsCompletedEventHandler)(System.Delegate.Combine(getExternalSupplierDetailsCompleted3, value))), getExternalSupplierDetailsCompleted3);
                } while ((object)getExternalSupplierDetailsCompleted2 != (object)getExternalSupplierDetailsCompleted3);
            }
            // Unsubscribing a handler that was never added, or null, leaves the list as it is:
            // Delegate.Remove hands back the snapshot and the swap changes nothing.
            remove {
                getExternalSupplierDetailsCompletedEventHandler getExternalSupplierDetailsCompleted2 = this.getExternalSupplierDetailsCompleted1;
                getExternalSupplierDetailsCompletedEventHandler getExternalSupplierDetailsCompleted3;
                do {
                    getExternalSupplierDetailsCompleted3 = getExternalSupplierDetailsCompleted2;
                    // Matching uses delegate equality, which compares target object and method, so
                    // a fresh delegate built over the same instance method and object removes an
                    // earlier subscription.
                    getExternalSupplierDetailsCompleted2 = System.Threading.Interlocked.CompareExchange<getExternalSupplierDetailsCompletedEventHandler>(ref this.getExternalSupplierDetailsCompleted1, ((getExternalSupplierDetailsCompletedEventHandler)(System.Delegate.Remove(getExternalSupplierDetailsCompleted3, value))), getExternalSupplierDetailsCompleted3);
                } while ((object)getExternalSupplierDetailsCompleted2 != (object)getExternalSupplierDetailsCompleted3);
            }
        }
        
        /// <remarks/>
        public event getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler getTotalPaymentFromExternalSupplierInternalReferenceCompleted {
            // Adding the same handler twice appends it twice; it will then be invoked twice per
            // call of the list and needs two removals before it is gone completely.
            add {
                getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler getTotalPaymentFromExternalSupplierInternalReferenceCompleted2 = this.getTotalPaymentFromExternalSupplierInternalReferenceCompleted1;
                getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler getTotalPaymentFromExternalSupplierInternalReferenceCompleted3;
                do {
                    getTotalPaymentFromExternalSupplierInternalReferenceCompleted3 = getTotalPaymentFromExternalSupplierInternalReferenceCompleted2;
                    // Delegate.Combine is declared to return Delegate, hence the cast; both
                    // operands are of this event's handler type, so the result is too and the cast
                    // cannot fail.
                    getTotalPaymentFromExternalSupplierInternalReferenceCompleted2 = System.Threading.Interlocked.CompareExchange<getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler>(ref this.getTotalPaymentFromExternalSupplierInternalReferenceCompleted1, ((getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler)(System.Delegate.Combine(getTotalPaymentFromExternalSupplierInternalReferenceCompleted3, value))), getTotalPaymentFromExternalSupplierInternalReferenceCompleted3);
                } while ((object)getTotalPaymentFromExternalSupplierInternalReferenceCompleted2 != (object)getTotalPaymentFromExternalSupplierInternalReferenceCompleted3);
            }
            // The loop condition casts both sides to object so that it compares references;
            // delegate value equality could call two distinct but equal lists the same and end the
            // loop although the swap did not happen.
            remove {
                getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler getTotalPaymentFromExternalSupplierInternalReferenceCompleted2 = this.getTotalPaymentFromExternalSupplierInternalReferenceCompleted1;
                getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler getTotalPaymentFromExternalSupplierInternalReferenceCompleted3;
                do {
                    getTotalPaymentFromExternalSupplierInternalReferenceCompleted3 = getTotalPaymentFromExternalSupplierInternalReferenceCompleted2;
                    // No other work happens inside the loop, so a retry only recomputes the
                    // reduced list and repeats the swap; with no contention the body runs exactly
                    // once.
                    getTotalPaymentFromExternalSupplierInternalReferenceCompleted2 = System.Threading.Interlocked.CompareExchange<getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler>(ref this.getTotalPaymentFromExternalSupplierInternalReferenceCompleted1, ((getTotalPaymentFromExternalSupplierInternalReferenceCompletedEventHandler)(System.Delegate.Remove(getTotalPaymentFromExternalSupplierInternalReferenceCompleted3, value))), getTotalPaymentFromExternalSupplierInternalReferenceCompleted3);
                } while ((object)getTotalPaymentFromExternalSupplierInternalReferenceCompleted2 != (object)getTotalPaymentFromExternalSupplierInternalReferenceCompleted3);
            }
        }
        
        /// <remarks/>
        public event getPaymentInfoFromExternalSupInternalRefCompletedEventHandler getPaymentInfoFromExternalSupInternalRefCompleted {
            // Handlers run in the order they were subscribed, because Delegate.Combine appends
            // value after the existing list; a retry after a lost race still appends at the end of
            // the newer list.
            add {
                getPaymentInfoFromExternalSupInternalRefCompletedEventHandler getPaymentInfoFromExternalSupInternalRefCompleted2 = this.getPaymentInfoFromExternalSupInternalRefCompleted1;
                getPaymentInfoFromExternalSupInternalRefCompletedEventHandler getPaymentInfoFromExternalSupInternalRefCompleted3;
                do {
                    getPaymentInfoFromExternalSupInternalRefCompleted3 = getPaymentInfoFromExternalSupInternalRefCompleted2;
                    // Delegate.Combine never alters its operands; it returns a new delegate, so
                    // the snapshot in the expected-value local stays intact even if another thread
                    // publishes a different list at the same time.
                    getPaymentInfoFromExternalSupInternalRefCompleted2 = System.Threading.Interlocked.CompareExchange<getPaymentInfoFromExternalSupInternalRefCompletedEventHandler>(ref this.getPaymentInfoFromExternalSupInternalRefCompleted1, ((getPaymentInfoFromExternalSupInternalRefCompletedEventHandler)(System.Delegate.Combine(getPaymentInfoFromExternalSupInternalRefCompleted3, value))), getPaymentInfoFromExternalSupInternalRefCompleted3);
                } while ((object)getPaymentInfoFromExternalSupInternalRefCompleted2 != (object)getPaymentInfoFromExternalSupInternalRefCompleted3);
            }
            // Concurrent removals of different handlers also settle correctly: from A+B+C, if one
            // thread removes A and another removes C, the loser of the swap retries on B+C or A+B
            // and the field ends at B.
            remove {
                getPaymentInfoFromExternalSupInternalRefCompletedEventHandler getPaymentInfoFromExternalSupInternalRefCompleted2 = this.getPaymentInfoFromExternalSupInternalRefCompleted1;
                getPaymentInfoFromExternalSupInternalRefCompletedEventHandler getPaymentInfoFromExternalSupInternalRefCompleted3;
                do {
                    getPaymentInfoFromExternalSupInternalRefCompleted3 = getPaymentInfoFromExternalSupInternalRefCompleted2;
                    // The CompareExchange type argument ties field, comparand and replacement to
                    // this event's handler type, so a list of another event's type cannot be
                    // stored here.
                    getPaymentInfoFromExternalSupInternalRefCompleted2 = System.Threading.Interlocked.CompareExchange<getPaymentInfoFromExternalSupInternalRefCompletedEventHandler>(ref this.getPaymentInfoFromExternalSupInternalRefCompleted1, ((getPaymentInfoFromExternalSupInternalRefCompletedEventHandler)(System.Delegate.Remove(getPaymentInfoFromExternalSupInternalRefCompleted3, value))), getPaymentInfoFromExternalSupInternalRefCompleted3);
                } while ((object)getPaymentInfoFromExternalSupInternalRefCompleted2 != (object)getPaymentInfoFromExternalSupInternalRefCompleted3);
            }
        }
        
        /// <remarks/>
        public event GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler GetConnectionCategoryWiseNetworkServiceProviderListCompleted {
            // Mixed add and remove: from A+B, thread one removes A while thread two adds C. If the
            // removal swaps first the field is B and the add retries and stores B+C; in the
            // reverse order the removal retries on A+B+C and stores B+C, the same end state.
            add {
                GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler GetConnectionCategoryWiseNetworkServiceProviderListCompleted2 = this.GetConnectionCategoryWiseNetworkServiceProviderListCompleted1;
                GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler GetConnectionCategoryWiseNetworkServiceProviderListCompleted3;
                do {
                    GetConnectionCategoryWiseNetworkServiceProviderListCompleted3 = GetConnectionCategoryWiseNetworkServiceProviderListCompleted2;
                    // A thread that read the list before this swap keeps its own reference to the
                    // older, unchanged delegate, so it sees a complete set of handlers, just
                    // without this new one.
                    GetConnectionCategoryWiseNetworkServiceProviderListCompleted2 = System.Threading.Interlocked.CompareExchange<GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler>(ref this.GetConnectionCategoryWiseNetworkServiceProviderListCompleted1, ((GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler)(System.Delegate.Combine(GetConnectionCategoryWiseNetworkServiceProviderListCompleted3, value))), GetConnectionCategoryWiseNetworkServiceProviderListCompleted3);
                } while ((object)GetConnectionCategoryWiseNetworkServiceProviderListCompleted2 != (object)GetConnectionCategoryWiseNetworkServiceProviderListCompleted3);
            }
            // No lock is taken here or in any other accessor of the class, so there is no lock
            // order to respect between this event and the others.
            remove {
                GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler GetConnectionCategoryWiseNetworkServiceProviderListCompleted2 = this.GetConnectionCategoryWiseNetworkServiceProviderListCompleted1;
                GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler GetConnectionCategoryWiseNetworkServiceProviderListCompleted3;
                do {
                    GetConnectionCategoryWiseNetworkServiceProviderListCompleted3 = GetConnectionCategoryWiseNetworkServiceProviderListCompleted2;
                    // Removing a multicast value takes out the last contiguous run matching it:
                    // from A+B+C, removing B+C leaves A, while removing A+C changes nothing
                    // because A and C are not adjacent.
                    GetConnectionCategoryWiseNetworkServiceProviderListCompleted2 = System.Threading.Interlocked.CompareExchange<GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler>(ref this.GetConnectionCategoryWiseNetworkServiceProviderListCompleted1, ((GetConnectionCategoryWiseNetworkServiceProviderListCompletedEventHandler)(System.Delegate.Remove(GetConnectionCategoryWiseNetworkServiceProviderListCompleted3, value))), GetConnectionCategoryWiseNetworkServiceProviderListCompleted3);
                } while ((object)GetConnectionCategoryWiseNetworkServiceProviderListCompleted2 != (object)GetConnectionCategoryWiseNetworkServiceProviderListCompleted3);
            }
        }
        
        /// <remarks/>
        public event DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler DeleteTblImportFieldPurchanseOrderTempCompleted {
            // Subscribing a multicast value flattens it into the list: combining A with B+C gives
            // A+B+C, and each of the three can later be removed on its own.
            add {
                DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler DeleteTblImportFieldPurchanseOrderTempCompleted2 = this.DeleteTblImportFieldPurchanseOrderTempCompleted1;
                DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler DeleteTblImportFieldPurchanseOrderTempCompleted3;
                do {
                    DeleteTblImportFieldPurchanseOrderTempCompleted3 = DeleteTblImportFieldPurchanseOrderTempCompleted2;
                    // If the swap fails, the returned value already holds the field's current
                    // list, which the next pass copies into the expected-value local.
                    DeleteTblImportFieldPurchanseOrderTempCompleted2 = System.Threading.Interlocked.CompareExchange<DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler>(ref this.DeleteTblImportFieldPurchanseOrderTempCompleted1, ((DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler)(System.Delegate.Combine(DeleteTblImportFieldPurchanseOrderTempCompleted3, value))), DeleteTblImportFieldPurchanseOrderTempCompleted3);
                } while ((object)DeleteTblImportFieldPurchanseOrderTempCompleted2 != (object)DeleteTblImportFieldPurchanseOrderTempCompleted3);
            }
            // With duplicates, from A+B+A, removing B yields A+A, and each later removal of A
            // takes out one copy, the last one first.
            remove {
                DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler DeleteTblImportFieldPurchanseOrderTempCompleted2 = this.DeleteTblImportFieldPurchanseOrderTempCompleted1;
                DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler DeleteTblImportFieldPurchanseOrderTempCompleted3;
                do {
                    DeleteTblImportFieldPurchanseOrderTempCompleted3 = DeleteTblImportFieldPurchanseOrderTempCompleted2;
                    // The result of Delegate.Remove may be the same instance, a shorter list, a
                    // single delegate or null; each is a valid field value for both the add and
                    // the remove loop.
                    DeleteTblImportFieldPurchanseOrderTempCompleted2 = System.Threading.Interlocked.CompareExchange<DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler>(ref this.DeleteTblImportFieldPurchanseOrderTempCompleted1, ((DeleteTblImportFieldPurchanseOrderTempCompletedEventHandler)(System.Delegate.Remove(DeleteTblImportFieldPurchanseOrderTempCompleted3, value))), DeleteTblImportFieldPurchanseOrderTempCompleted3);
                } while ((object)DeleteTblImportFieldPurchanseOrderTempCompleted2 != (object)DeleteTblImportFieldPurchanseOrderTempCompleted3);
            }
        }
        
        /// <remarks/>
        public event GetPrivacyPolicyByTemplateIDCompletedEventHandler GetPrivacyPolicyByTemplateIDCompleted {
            // The retry loop has no bound; it ends as soon as one swap lands, which happens on the
            // first pass unless another thread changes this same field between the read and the
            // swap.
            add {
                GetPrivacyPolicyByTemplateIDCompletedEventHandler GetPrivacyPolicyByTemplateIDCompleted2 = this.GetPrivacyPolicyByTemplateIDCompleted1;
                GetPrivacyPolicyByTemplateIDCompletedEventHandler GetPrivacyPolicyByTemplateIDCompleted3;
                do {
                    GetPrivacyPolicyByTemplateIDCompleted3 = GetPrivacyPolicyByTemplateIDCompleted2;
                    // The replacement list is computed before CompareExchange runs, so a lost race
                    // discards only one freshly built delegate.
                    GetPrivacyPolicyByTemplateIDCompleted2 = System.Threading.Interlocked.CompareExchange<GetPrivacyPolicyByTemplateIDCompletedEventHandler>(ref this.GetPrivacyPolicyByTemplateIDCompleted1, ((GetPrivacyPolicyByTemplateIDCompletedEventHandler)(System.Delegate.Combine(GetPrivacyPolicyByTemplateIDCompleted3, value))), GetPrivacyPolicyByTemplateIDCompleted3);
                } while ((object)GetPrivacyPolicyByTemplateIDCompleted2 != (object)GetPrivacyPolicyByTemplateIDCompleted3);
            }
            // Because removal never throws for an absent handler, a caller can unsubscribe twice
            // in a row without checking first; the second call leaves the list untouched.
            remove {
                GetPrivacyPolicyByTemplateIDCompletedEventHandler GetPrivacyPolicyByTemplateIDCompleted2 = this.GetPrivacyPolicyByTemplateIDCompleted1;
                GetPrivacyPolicyByTemplateIDCompletedEventHandler GetPrivacyPolicyByTemplateIDCompleted3;
                do {
                    GetPrivacyPolicyByTemplateIDCompleted3 = GetPrivacyPolicyByTemplateIDCompleted2;
                    // Remove works on the snapshot it was given, not the live field, which is why
                    // the swap must confirm the field still holds that snapshot before storing the
                    // result.
                    GetPrivacyPolicyByTemplateIDCompleted2 = System.Threading.Interlocked.CompareExchange<GetPrivacyPolicyByTemplateIDCompletedEventHandler>(ref this.GetPrivacyPolicyByTemplateIDCompleted1, ((GetPrivacyPolicyByTemplateIDCompletedEventHandler)(System.Delegate.Remove(GetPrivacyPolicyByTemplateIDCompleted3, value))), GetPrivacyPolicyByTemplateIDCompleted3);
                } while ((object)GetPrivacyPolicyByTemplateIDCompleted2 != (object)GetPrivacyPolicyByTemplateIDCompleted3);
            }
        }
        
        /// <remarks/>
        public event ErasePersonalCustomerDataCompletedEventHandler ErasePersonalCustomerDataCompleted {
            // Three threads adding to an empty list: each reads null, one stores a single handler,
            // the other two retry; one of them then stores two handlers, and the last retries
            // again and stores all three, after three passes.
            add {
                ErasePersonalCustomerDataCompletedEventHandler ErasePersonalCustomerDataCompleted2 = this.ErasePersonalCustomerDataCompleted1;
                ErasePersonalCustomerDataCompletedEventHandler ErasePersonalCustomerDataCompleted3;
                do {
                    ErasePersonalCustomerDataCompleted3 = ErasePersonalCustomerDataCompleted2;
                    // Passing value straight to Delegate.Combine keeps the subscriber's own
                    // delegate instance in the list, so the same instance passed to remove later
                    // is found by equality.
                    ErasePersonalCustomerDataCompleted2 = System.Threading.Interlocked.CompareExchange<ErasePersonalCustomerDataCompletedEventHandler>(ref this.ErasePersonalCustomerDataCompleted1, ((ErasePersonalCustomerDataCompletedEventHandler)(System.Delegate.Combine(ErasePersonalCustomerDataCompleted3, value))), ErasePersonalCustomerDataCompleted3);
                } while ((object)ErasePersonalCustomerDataCompleted2 != (object)ErasePersonalCustomerDataCompleted3);
            }
            // Unsubscribing from this event leaves every other event's list untouched, since this
            // loop reads and swaps ErasePersonalCustomerDataCompleted1 alone.
            remove {
                ErasePersonalCustomerDataCompletedEventHandler ErasePersonalCustomerDataCompleted2 = this.ErasePersonalCustomerDataCompleted1;
                ErasePersonalCustomerDataCompletedEventHandler ErasePersonalCustomerDataCompleted3;
                do {
                    ErasePersonalCustomerDataCompleted3 = ErasePersonalCustomerDataCompleted2;
                    // If two threads remove the only handler A, both compute null; the first swap
                    // stores null, the second fails, retries on null, computes null again and
                    // stores it, so the field ends null without error.
                    ErasePersonalCustomerDataCompleted2 = System.Threading.Interlocked.CompareExchange<ErasePersonalCustomerDataCompletedEventHandler>(ref this.ErasePersonalCustomerDataCompleted1, ((ErasePersonalCustomerDataCompletedEventHandler)(System.Delegate.Remove(ErasePersonalCustomerDataCompleted3, value))), ErasePersonalCustomerDataCompleted3);
                } while ((object)ErasePersonalCustomerDataCompleted2 != (object)ErasePersonalCustomerDataCompleted3);
            }
        }
        
        /// <remarks/>
        public event DataProtectionTaskSaveCompletedEventHandler DataProtectionTaskSaveCompleted {
            // Combine order is list order: subscribing A, then B, then A again gives A+B+A, and
            // the handlers run in that sequence.
            add {
                DataProtectionTaskSaveCompletedEventHandler DataProtectionTaskSaveCompleted2 = this.DataProtectionTaskSaveCompleted1;
                DataProtectionTaskSaveCompletedEventHandler DataProtectionTaskSaveCompleted3;
                do {
                    DataProtectionTaskSaveCompleted3 = DataProtectionTaskSaveCompleted2;
                    // Delegate.Combine throws when its operands have different delegate types, but
                    // both operands here are typed as this event's handler, so that case cannot
                    // arise through this accessor.
                    DataProtectionTaskSaveCompleted2 = System.Threading.Interlocked.CompareExchange<DataProtectionTaskSaveCompletedEventHandler>(ref this.DataProtectionTaskSaveCompleted1, ((DataProtectionTaskSaveCompletedEventHandler)(System.Delegate.Combine(DataProtectionTaskSaveCompleted3, value))), DataProtectionTaskSaveCompleted3);
                } while ((object)DataProtectionTaskSaveCompleted2 != (object)DataProtectionTaskSaveCompleted3);
            }
            // Like add, removal publishes a new list object; the old list keeps all its handlers
            // for any thread still holding it.
            remove {
                DataProtectionTaskSaveCompletedEventHandler DataProtectionTaskSaveCompleted2 = this.DataProtectionTaskSaveCompleted1;
                DataProtectionTaskSaveCompletedEventHandler DataProtectionTaskSaveCompleted3;
                do {
                    DataProtectionTaskSaveCompleted3 = DataProtectionTaskSaveCompleted2;
                    DataProtectionTaskSaveCompleted2 = System.Threading.Interlocked.CompareExchange<DataProtectionTaskSaveCompletedEventHandler>(ref this.DataProtectionTaskSaveCompleted1, ((DataProtectionTaskSaveCompletedEventHandler)(System.Delegate.Remove(DataProtectionTaskSaveCompleted3, value))), DataProtectionTaskSaveCompleted3);
                } while ((object)DataProtectionTaskSaveCompleted2 != (object)DataProtectionTaskSaveCompleted3);
            }
        }
        
        /// <remarks/>
        public event CustomerSharedAccountManagerLoadCompletedEventHandler CustomerSharedAccountManagerLoadCompleted {
            // Subscribing here affects this one field only; the other 22 events keep their own
            // lists and their own independent retry loops.
            add {
                CustomerSharedAccountManagerLoadCompletedEventHandler CustomerSharedAccountManagerLoadCompleted2 = this.CustomerSharedAccountManagerLoadCompleted1;
                CustomerSharedAccountManagerLoadCompletedEventHandler CustomerSharedAccountManagerLoadCompleted3;
                do {
                    CustomerSharedAccountManagerLoadCompleted3 = CustomerSharedAccountManagerLoadCompleted2;
                    // CompareExchange performs the compare and the store as one atomic step, so no
                    // other thread can slip a write between the check and the replacement.
                    CustomerSharedAccountManagerLoadCompleted2 = System.Threading.Interlocked.CompareExchange<CustomerSharedAccountManagerLoadCompletedEventHandler>(ref this.CustomerSharedAccountManagerLoadCompleted1, ((CustomerSharedAccountManagerLoadCompletedEventHandler)(System.Delegate.Combine(CustomerSharedAccountManagerLoadCompleted3, value))), CustomerSharedAccountManagerLoadCompleted3);
                } while ((object)CustomerSharedAccountManagerLoadCompleted2 != (object)CustomerSharedAccountManagerLoadCompleted3);
            }
            // Removal mirrors the add loop line for line; only the Delegate.Remove call differs,
            // so both accessors share the same retry and termination rules.
            remove {
                CustomerSharedAccountManagerLoadCompletedEventHandler CustomerSharedAccountManagerLoadCompleted2 = this.CustomerSharedAccountManagerLoadCompleted1;
                CustomerSharedAccountManagerLoadCompletedEventHandler CustomerSharedAccountManagerLoadCompleted3;
                do {
                    CustomerSharedAccountManagerLoadCompleted3 = CustomerSharedAccountManagerLoadCompleted2;
                    CustomerSharedAccountManagerLoadCompleted2 = System.Threading.Interlocked.CompareExchange<CustomerSharedAccountManagerLoadCompletedEventHandler>(ref this.CustomerSharedAccountManagerLoadCompleted1, ((CustomerSharedAccountManagerLoadCompletedEventHandler)(System.Delegate.Remove(CustomerSharedAccountManagerLoadCompleted3, value))), CustomerSharedAccountManagerLoadCompleted3);
                } while ((object)CustomerSharedAccountManagerLoadCompleted2 != (object)CustomerSharedAccountManagerLoadCompleted3);
            }
        }
        
        /// <remarks/>
        public event PostCodeValidatedCustomerListCompletedEventHandler PostCodeValidatedCustomerListCompleted {
            // Worked cost: with four handlers subscribed, adding a fifth builds a new five-entry
            // list, while the old four-entry list stays as it was for any thread still reading it.
            add {
                PostCodeValidatedCustomerListCompletedEventHandler PostCodeValidatedCustomerListCompleted2 = this.PostCodeValidatedCustomerListCompleted1;
                PostCodeValidatedCustomerListCompletedEventHandler PostCodeValidatedCustomerListCompleted3;
                do {
                    PostCodeValidatedCustomerListCompleted3 = PostCodeValidatedCustomerListCompleted2;
                    PostCodeValidatedCustomerListCompleted2 = System.Threading.Interlocked.CompareExchange<PostCodeValidatedCustomerListCompletedEventHandler>(ref this.PostCodeValidatedCustomerListCompleted1, ((PostCodeValidatedCustomerListCompletedEventHandler)(System.Delegate.Combine(PostCodeValidatedCustomerListCompleted3, value))), PostCodeValidatedCustomerListCompleted3);
                } while ((object)PostCodeValidatedCustomerListCompleted2 != (object)PostCodeValidatedCustomerListCompleted3);
            }
            // From A+B+C+D, removing C yields A+B+D; the remaining handlers keep their relative
            // order.
            remove {
                PostCodeValidatedCustomerListCompletedEventHandler PostCodeValidatedCustomerListCompleted2 = this.PostCodeValidatedCustomerListCompleted1;
                PostCodeValidatedCustomerListCompletedEventHandler PostCodeValidatedCustomerListCompleted3;
                do {
                    PostCodeValidatedCustomerListCompleted3 = PostCodeValidatedCustomerListCompleted2;
                    PostCodeValidatedCustomerListCompleted2 = System.Threading.Interlocked.CompareExchange<PostCodeValidatedCustomerListCompletedEventHandler>(ref this.PostCodeValidatedCustomerListCompleted1, ((PostCodeValidatedCustomerListCompletedEventHandler)(System.Delegate.Remove(PostCodeValidatedCustomerListCompleted3, value))), PostCodeValidatedCustomerListCompleted3);
                } while ((object)PostCodeValidatedCustomerListCompleted2 != (object)PostCodeValidatedCustomerListCompleted3);
            }
        }
        
        /// <remarks/>
        public event BulkOutstandingSettlementImportDetailCompletedEventHandler BulkOutstandingSettlementImportDetailCompleted {
            // A handler over a static method has no target object; on removal it is matched on the
            // method alone.
            add {
                BulkOutstandingSettlementImportDetailCompletedEventHandler BulkOutstandingSettlementImportDetailCompleted2 = this.BulkOutstandingSettlementImportDetailCompleted1;
                BulkOutstandingSettlementImportDetailCompletedEventHandler BulkOutstandingSettlementImportDetailCompleted3;
                do {
                    BulkOutstandingSettlementImportDetailCompleted3 = BulkOutstandingSettlementImportDetailCompleted2;
                    BulkOutstandingSettlementImportDetailCompleted2 = System.Threading.Interlocked.CompareExchange<BulkOutstandingSettlementImportDetailCompletedEventHandler>(ref this.BulkOutstandingSettlementImportDetailCompleted1, ((BulkOutstandingSettlementImportDetailCompletedEventHandler)(System.Delegate.Combine(BulkOutstandingSettlementImportDetailCompleted3, value))), BulkOutstandingSettlementImportDetailCompleted3);
                } while ((object)BulkOutstandingSettlementImportDetailCompleted2 != (object)BulkOutstandingSettlementImportDetailCompleted3);
            }
            // Removing a delegate over the same method but a different target object finds no
            // match, because equality needs both method and target to agree, so the list stays as
            // it was.
            remove {
                BulkOutstandingSettlementImportDetailCompletedEventHandler BulkOutstandingSettlementImportDetailCompleted2 = this.BulkOutstandingSettlementImportDetailCompleted1;
                BulkOutstandingSettlementImportDetailCompletedEventHandler BulkOutstandingSettlementImportDetailCompleted3;
                do {
                    BulkOutstandingSettlementImportDetailCompleted3 = BulkOutstandingSettlementImportDetailCompleted2;
                    BulkOutstandingSettlementImportDetailCompleted2 = System.Threading.Interlocked.CompareExchange<BulkOutstandingSettlementImportDetailCompletedEventHandler>(ref this.BulkOutstandingSettlementImportDetailCompleted1, ((BulkOutstandingSettlementImportDetailCompletedEventHandler)(System.Delegate.Remove(BulkOutstandingSettlementImportDetailCompleted3, value))), BulkOutstandingSettlementImportDetailCompleted3);
                } while ((object)BulkOutstandingSettlementImportDetailCompleted2 != (object)BulkOutstandingSettlementImportDetailCompleted3);
            }
        }
        
        /// <remarks/>
        public event BulkOutstandingSettlementImportHeaderListCompletedEventHandler BulkOutstandingSettlementImportHeaderListCompleted {
            // If a handler was removed after the snapshot was taken, the swap fails and the retry
            // appends to the list without it, so a concurrent removal is never undone by this add.
            add {
                BulkOutstandingSettlementImportHeaderListCompletedEventHandler BulkOutstandingSettlementImportHeaderListCompleted2 = this.BulkOutstandingSettlementImportHeaderListCompleted1;
                BulkOutstandingSettlementImportHeaderListCompletedEventHandler BulkOutstandingSettlementImportHeaderListCompleted3;
                do {
                    BulkOutstandingSettlementImportHeaderListCompleted3 = BulkOutstandingSettlementImportHeaderListCompleted2;
                    BulkOutstandingSettlementImportHeaderListCompleted2 = System.Threading.Interlocked.CompareExchange<BulkOutstandingSettlementImportHeaderListCompletedEventHandler>(ref this.BulkOutstandingSettlementImportHeaderListCompleted1, ((BulkOutstandingSettlementImportHeaderListCompletedEventHandler)(System.Delegate.Combine(BulkOutstandingSettlementImportHeaderListCompleted3, value))), BulkOutstandingSettlementImportHeaderListCompleted3);
                } while ((object)BulkOutstandingSettlementImportHeaderListCompleted2 != (object)BulkOutstandingSettlementImportHeaderListCompleted3);
            }
            // Symmetrically, a concurrent add is never undone by this removal: a changed field
            // makes the swap fail, and the reduced list is rebuilt from the list that includes the
            // new handler.
            remove {
                BulkOutstandingSettlementImportHeaderListCompletedEventHandler BulkOutstandingSettlementImportHeaderListCompleted2 = this.BulkOutstandingSettlementImportHeaderListCompleted1;
                BulkOutstandingSettlementImportHeaderListCompletedEventHandler BulkOutstandingSettlementImportHeaderListCompleted3;
                do {
                    BulkOutstandingSettlementImportHeaderListCompleted3 = BulkOutstandingSettlementImportHeaderListCompleted2;
                    BulkOutstandingSettlementImportHeaderListCompleted2 = System.Threading.Interlocked.CompareExchange<BulkOutstandingSettlementImportHeaderListCompletedEventHandler>(ref this.BulkOutstandingSettlementImportHeaderListCompleted1, ((BulkOutstandingSettlementImportHeaderListCompletedEventHandler)(System.Delegate.Remove(BulkOutstandingSettlementImportHeaderListCompleted3, value))), BulkOutstandingSettlementImportHeaderListCompleted3);
                } while ((object)BulkOutstandingSettlementImportHeaderListCompleted2 != (object)BulkOutstandingSettlementImportHeaderListCompleted3);
            }
        }
        
        /// <remarks/>
        public event SaleProductDataByteListBySiteCompletedEventHandler SaleProductDataByteListBySiteCompleted {
            // The number of retries depends only on contention for
            // SaleProductDataByteListBySiteCompleted1; each failed pass means another add or
            // remove on this same event landed first.
            add {
                SaleProductDataByteListBySiteCompletedEventHandler SaleProductDataByteListBySiteCompleted2 = this.SaleProductDataByteListBySiteCompleted1;
                SaleProductDataByteListBySiteCompletedEventHandler SaleProductDataByteListBySiteCompleted3;
                do {
                    SaleProductDataByteListBySiteCompleted3 = SaleProductDataByteListBySiteCompleted2;
                    SaleProductDataByteListBySiteCompleted2 = System.Threading.Interlocked.CompareExchange<SaleProductDataByteListBySiteCompletedEventHandler>(ref this.SaleProductDataByteListBySiteCompleted1, ((SaleProductDataByteListBySiteCompletedEventHandler)(System.Delegate.Combine(SaleProductDataByteListBySiteCompleted3, value))), SaleProductDataByteListBySiteCompleted3);
                } while ((object)SaleProductDataByteListBySiteCompleted2 != (object)SaleProductDataByteListBySiteCompleted3);
            }
            // After the final unsubscribe the field is null again, the same state as a new
            // instance, and a later add starts over from the single-handler case.
            remove {
                SaleProductDataByteListBySiteCompletedEventHandler SaleProductDataByteListBySiteCompleted2 = this.SaleProductDataByteListBySiteCompleted1;
                SaleProductDataByteListBySiteCompletedEventHandler SaleProductDataByteListBySiteCompleted3;
                do {
                    SaleProductDataByteListBySiteCompleted3 = SaleProductDataByteListBySiteCompleted2;
                    SaleProductDataByteListBySiteCompleted2 = System.Threading.Interlocked.CompareExchange<SaleProductDataByteListBySiteCompletedEventHandler>(ref this.SaleProductDataByteListBySiteCompleted1, ((SaleProductDataByteListBySiteCompletedEventHandler)(System.Delegate.Remove(SaleProductDataByteListBySiteCompleted3, value))), SaleProductDataByteListBySiteCompleted3);
                } while ((object)SaleProductDataByteListBySiteCompleted2 != (object)SaleProductDataByteListBySiteCompleted3);
            }
        }
        
        /// <remarks/>
        public event VocherMeListBySaleorderIDCompletedEventHandler VocherMeListBySaleorderIDCompleted {
            // Example: subscriptions in the order A, B, A produce A+B+A, so invoking the list
            // calls A twice and B once.
            add {
                VocherMeListBySaleorderIDCompletedEventHandler VocherMeListBySaleorderIDCompleted2 = this.VocherMeListBySaleorderIDCompleted1;
                VocherMeListBySaleorderIDCompletedEventHandler VocherMeListBySaleorderIDCompleted3;
                do {
                    VocherMeListBySaleorderIDCompleted3 = VocherMeListBySaleorderIDCompleted2;
                    VocherMeListBySaleorderIDCompleted2 = System.Threading.Interlocked.CompareExchange<VocherMeListBySaleorderIDCompletedEventHandler>(ref this.VocherMeListBySaleorderIDCompleted1, ((VocherMeListBySaleorderIDCompletedEventHandler)(System.Delegate.Combine(VocherMeListBySaleorderIDCompleted3, value))), VocherMeListBySaleorderIDCompleted3);
                } while ((object)VocherMeListBySaleorderIDCompleted2 != (object)VocherMeListBySaleorderIDCompleted3);
            }
            // The accessor reports no outcome, so a caller cannot tell whether the handler was
            // present; afterwards the list simply lacks one occurrence if it had one.
            remove {
                VocherMeListBySaleorderIDCompletedEventHandler VocherMeListBySaleorderIDCompleted2 = this.VocherMeListBySaleorderIDCompleted1;
                VocherMeListBySaleorderIDCompletedEventHandler VocherMeListBySaleorderIDCompleted3;
                do {
                    VocherMeListBySaleorderIDCompleted3 = VocherMeListBySaleorderIDCompleted2;
                    VocherMeListBySaleorderIDCompleted2 = System.Threading.Interlocked.CompareExchange<VocherMeListBySaleorderIDCompletedEventHandler>(ref this.VocherMeListBySaleorderIDCompleted1, ((VocherMeListBySaleorderIDCompletedEventHandler)(System.Delegate.Remove(VocherMeListBySaleorderIDCompleted3, value))), VocherMeListBySaleorderIDCompleted3);
                } while ((object)VocherMeListBySaleorderIDCompleted2 != (object)VocherMeListBySaleorderIDCompleted3);
            }
        }
        
        /// <remarks/>
        public event VocherMeRepostCompletedEventHandler VocherMeRepostCompleted {
            // A lambda or anonymous method subscribed here can be removed only by passing the same
            // delegate or an equal one, so keep a reference to it if it must be unsubscribed
            // later.
            add {
                VocherMeRepostCompletedEventHandler VocherMeRepostCompleted2 = this.VocherMeRepostCompleted1;
                VocherMeRepostCompletedEventHandler VocherMeRepostCompleted3;
                do {
                    VocherMeRepostCompleted3 = VocherMeRepostCompleted2;
                    VocherMeRepostCompleted2 = System.Threading.Interlocked.CompareExchange<VocherMeRepostCompletedEventHandler>(ref this.VocherMeRepostCompleted1, ((VocherMeRepostCompletedEventHandler)(System.Delegate.Combine(VocherMeRepostCompleted3, value))), VocherMeRepostCompleted3);
                } while ((object)VocherMeRepostCompleted2 != (object)VocherMeRepostCompleted3);
            }
            // The field always holds a complete delegate or null, never a partly built list,
            // because each new list is finished before CompareExchange publishes it.
            remove {
                VocherMeRepostCompletedEventHandler VocherMeRepostCompleted2 = this.VocherMeRepostCompleted1;
                VocherMeRepostCompletedEventHandler VocherMeRepostCompleted3;
                do {
                    VocherMeRepostCompleted3 = VocherMeRepostCompleted2;
                    VocherMeRepostCompleted2 = System.Threading.Interlocked.CompareExchange<VocherMeRepostCompletedEventHandler>(ref this.VocherMeRepostCompleted1, ((VocherMeRepostCompletedEventHandler)(System.Delegate.Remove(VocherMeRepostCompleted3, value))), VocherMeRepostCompleted3);
                } while ((object)VocherMeRepostCompleted2 != (object)VocherMeRepostCompleted3);
            }
        }
        
        /// <remarks/>
        public event CompanyModernAuthConfigurationListCompletedEventHandler CompanyModernAuthConfigurationListCompleted {
            // Subscribing only records the handler in this field; the accessor itself performs no
            // SOAP request and sends nothing over HTTP.
            add {
                CompanyModernAuthConfigurationListCompletedEventHandler CompanyModernAuthConfigurationListCompleted2 = this.CompanyModernAuthConfigurationListCompleted1;
                CompanyModernAuthConfigurationListCompletedEventHandler CompanyModernAuthConfigurationListCompleted3;
                do {
                    CompanyModernAuthConfigurationListCompleted3 = CompanyModernAuthConfigurationListCompleted2;
                    CompanyModernAuthConfigurationListCompleted2 = System.Threading.Interlocked.CompareExchange<CompanyModernAuthConfigurationListCompletedEventHandler>(ref this.CompanyModernAuthConfigurationListCompleted1, ((CompanyModernAuthConfigurationListCompletedEventHandler)(System.Delegate.Combine(CompanyModernAuthConfigurationListCompleted3, value))), CompanyModernAuthConfigurationListCompleted3);
                } while ((object)CompanyModernAuthConfigurationListCompleted2 != (object)CompanyModernAuthConfigurationListCompleted3);
            }
            // Removing a handler does not cancel or alter anything else on the proxy; it only
            // changes which delegates this field holds.
            remove {
                CompanyModernAuthConfigurationListCompletedEventHandler CompanyModernAuthConfigurationListCompleted2 = this.CompanyModernAuthConfigurationListCompleted1;
                CompanyModernAuthConfigurationListCompletedEventHandler CompanyModernAuthConfigurationListCompleted3;
                do {
                    CompanyModernAuthConfigurationListCompleted3 = CompanyModernAuthConfigurationListCompleted2;
                    CompanyModernAuthConfigurationListCompleted2 = System.Threading.Interlocked.CompareExchange<CompanyModernAuthConfigurationListCompletedEventHandler>(ref this.CompanyModernAuthConfigurationListCompleted1, ((CompanyModernAuthConfigurationListCompletedEventHandler)(System.Delegate.Remove(CompanyModernAuthConfigurationListCompleted3, value))), CompanyModernAuthConfigurationListCompleted3);
                } while ((object)CompanyModernAuthConfigurationListCompleted2 != (object)CompanyModernAuthConfigurationListCompleted3);
            }
        }
        
        /// <remarks/>
        public event ModerAuthSendEmailCompletedEventHandler ModerAuthSendEmailCompleted {
            // Under no contention the sequence is one field read, one Delegate.Combine and one
            // successful CompareExchange; only concurrent changes to ModerAuthSendEmailCompleted1
            // add passes.
            add {
                ModerAuthSendEmailCompletedEventHandler ModerAuthSendEmailCompleted2 = this.ModerAuthSendEmailCompleted1;
                ModerAuthSendEmailCompletedEventHandler ModerAuthSendEmailCompleted3;
                do {
                    ModerAuthSendEmailCompleted3 = ModerAuthSendEmailCompleted2;
                    ModerAuthSendEmailCompleted2 = System.Threading.Interlocked.CompareExchange<ModerAuthSendEmailCompletedEventHandler>(ref this.ModerAuthSendEmailCompleted1, ((ModerAuthSendEmailCompletedEventHandler)(System.Delegate.Combine(ModerAuthSendEmailCompleted3, value))), ModerAuthSendEmailCompleted3);
                } while ((object)ModerAuthSendEmailCompleted2 != (object)ModerAuthSendEmailCompleted3);
            }
            // A handler added twice and removed once stays subscribed once; the field returns to
            // null only after as many removals as additions.
            remove {
                ModerAuthSendEmailCompletedEventHandler ModerAuthSendEmailCompleted2 = this.ModerAuthSendEmailCompleted1;
                ModerAuthSendEmailCompletedEventHandler ModerAuthSendEmailCompleted3;
                do {
                    ModerAuthSendEmailCompleted3 = ModerAuthSendEmailCompleted2;
                    ModerAuthSendEmailCompleted2 = System.Threading.Interlocked.CompareExchange<ModerAuthSendEmailCompletedEventHandler>(ref this.ModerAuthSendEmailCompleted1, ((ModerAuthSendEmailCompletedEventHandler)(System.Delegate.Remove(ModerAuthSendEmailCompleted3, value))), ModerAuthSendEmailCompleted3);
                } while ((object)ModerAuthSendEmailCompleted2 != (object)ModerAuthSendEmailCompleted3);
            }
        }
        
        /// <remarks/>
        public event NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompleted {
            // If the field holds a list equal to the snapshot but not the same object, the swap
            // still fails, because CompareExchange compares references, and the loop retries on
            // the live object.
            add {
                NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompleted2 = this.NetworkChangePasswordRequestListCompleted1;
                NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompleted3;
                do {
                    NetworkChangePasswordRequestListCompleted3 = NetworkChangePasswordRequestListCompleted2;
                    NetworkChangePasswordRequestListCompleted2 = System.Threading.Interlocked.CompareExchange<NetworkChangePasswordRequestListCompletedEventHandler>(ref this.NetworkChangePasswordRequestListCompleted1, ((NetworkChangePasswordRequestListCompletedEventHandler)(System.Delegate.Combine(NetworkChangePasswordRequestListCompleted3, value))), NetworkChangePasswordRequestListCompleted3);
                } while ((object)NetworkChangePasswordRequestListCompleted2 != (object)NetworkChangePasswordRequestListCompleted3);
            }
            // The reduced list is computed even when the handler is absent; Delegate.Remove then
            // returns the snapshot, so the extra work is one lookup and no new object.
            remove {
                NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompleted2 = this.NetworkChangePasswordRequestListCompleted1;
                NetworkChangePasswordRequestListCompletedEventHandler NetworkChangePasswordRequestListCompleted3;
                do {
                    NetworkChangePasswordRequestListCompleted3 = NetworkChangePasswordRequestListCompleted2;
                    NetworkChangePasswordRequestListCompleted2 = System.Threading.Interlocked.CompareExchange<NetworkChangePasswordRequestListCompletedEventHandler>(ref this.NetworkChangePasswordRequestListCompleted1, ((NetworkChangePasswordRequestListCompletedEventHandler)(System.Delegate.Remove(NetworkChangePasswordRequestListCompleted3, value))), NetworkChangePasswordRequestListCompleted3);
                } while ((object)NetworkChangePasswordRequestListCompleted2 != (object)NetworkChangePasswordRequestListCompleted3);
            }
        }
        
        /// <remarks/>
        public event ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompleted {
            // Every add follows the same three steps in the same order, snapshot, combine, swap;
            // moving the combine before the snapshot would base the new list on the wrong value.
            add {
                ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompleted2 = this.ConnectionForEligibilityCheckCompleted1;
                ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompleted3;
                do {
                    ConnectionForEligibilityCheckCompleted3 = ConnectionForEligibilityCheckCompleted2;
                    ConnectionForEligibilityCheckCompleted2 = System.Threading.Interlocked.CompareExchange<ConnectionForEligibilityCheckCompletedEventHandler>(ref this.ConnectionForEligibilityCheckCompleted1, ((ConnectionForEligibilityCheckCompletedEventHandler)(System.Delegate.Combine(ConnectionForEligibilityCheckCompleted3, value))), ConnectionForEligibilityCheckCompleted3);
                } while ((object)ConnectionForEligibilityCheckCompleted2 != (object)ConnectionForEligibilityCheckCompleted3);
            }
            // Two removals of different handlers from A+B, say A and B at once, end with the field
            // null: whichever swap lands second retries on the one-handler list and reduces it to
            // null.
            remove {
                ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompleted2 = this.ConnectionForEligibilityCheckCompleted1;
                ConnectionForEligibilityCheckCompletedEventHandler ConnectionForEligibilityCheckCompleted3;
                do {
                    ConnectionForEligibilityCheckCompleted3 = ConnectionForEligibilityCheckCompleted2;
                    ConnectionForEligibilityCheckCompleted2 = System.Threading.Interlocked.CompareExchange<ConnectionForEligibilityCheckCompletedEventHandler>(ref this.ConnectionForEligibilityCheckCompleted1, ((ConnectionForEligibilityCheckCompletedEventHandler)(System.Delegate.Remove(ConnectionForEligibilityCheckCompleted3, value))), ConnectionForEligibilityCheckCompleted3);
                } while ((object)ConnectionForEligibilityCheckCompleted2 != (object)ConnectionForEligibilityCheckCompleted3);
            }
        }
        
        /// <remarks/>
        public event ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompleted {
            // Combining with value last keeps earlier subscribers first; from A+B, adding C gives
            // A+B+C, never C+A+B, whatever the contention.
            add {
                ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompleted2 = this.ConnectionForEligibilityCheckSaveCompleted1;
                ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompleted3;
                do {
                    ConnectionForEligibilityCheckSaveCompleted3 = ConnectionForEligibilityCheckSaveCompleted2;
                    ConnectionForEligibilityCheckSaveCompleted2 = System.Threading.Interlocked.CompareExchange<ConnectionForEligibilityCheckSaveCompletedEventHandler>(ref this.ConnectionForEligibilityCheckSaveCompleted1, ((ConnectionForEligibilityCheckSaveCompletedEventHandler)(System.Delegate.Combine(ConnectionForEligibilityCheckSaveCompleted3, value))), ConnectionForEligibilityCheckSaveCompleted3);
                } while ((object)ConnectionForEligibilityCheckSaveCompleted2 != (object)ConnectionForEligibilityCheckSaveCompleted3);
            }
            // From a single handler A, removing B leaves A and stores it back unchanged, so the
            // loop exits on its first pass.
            remove {
                ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompleted2 = this.ConnectionForEligibilityCheckSaveCompleted1;
                ConnectionForEligibilityCheckSaveCompletedEventHandler ConnectionForEligibilityCheckSaveCompleted3;
                do {
                    ConnectionForEligibilityCheckSaveCompleted3 = ConnectionForEligibilityCheckSaveCompleted2;
                    ConnectionForEligibilityCheckSaveCompleted2 = System.Threading.Interlocked.CompareExchange<ConnectionForEligibilityCheckSaveCompletedEventHandler>(ref this.ConnectionForEligibilityCheckSaveCompleted1, ((ConnectionForEligibilityCheckSaveCompletedEventHandler)(System.Delegate.Remove(ConnectionForEligibilityCheckSaveCompleted3, value))), ConnectionForEligibilityCheckSaveCompleted3);
                } while ((object)ConnectionForEligibilityCheckSaveCompleted2 != (object)ConnectionForEligibilityCheckSaveCompleted3);
            }
        }
        
        /// <remarks/>
        public event GetWorkflowCompletedEventHandler GetWorkflowCompleted {
            // The last event of the class uses the same accessor pattern as every one above, tied
            // to GetWorkflowCompleted1 alone.
            add {
                GetWorkflowCompletedEventHandler GetWorkflowCompleted2 = this.GetWorkflowCompleted1;
                GetWorkflowCompletedEventHandler GetWorkflowCompleted3;
                do {
                    GetWorkflowCompleted3 = GetWorkflowCompleted2;
                    // Combining the snapshot with value and swapping it in is the only write path
                    // in this accessor; if it keeps losing to other writers the loop simply keeps
                    // retrying with each newer list.
                    GetWorkflowCompleted2 = System.Threading.Interlocked.CompareExchange<GetWorkflowCompletedEventHandler>(ref this.GetWorkflowCompleted1, ((GetWorkflowCompletedEventHandler)(System.Delegate.Combine(GetWorkflowCompleted3, value))), GetWorkflowCompleted3);
                } while ((object)GetWorkflowCompleted2 != (object)GetWorkflowCompleted3);
            }
            // Unsubscribing from GetWorkflowCompleted uses the same lock-free retry, so it settles
            // correctly alongside concurrent adds and removes on this event.
            remove {
                GetWorkflowCompletedEventHandler GetWorkflowCompleted2 = this.GetWorkflowCompleted1;
                GetWorkflowCompletedEventHandler GetWorkflowCompleted3;
                do {
                    GetWorkflowCompleted3 = GetWorkflowCompleted2;
                    // As in every remove above, the swap succeeds only when the field still holds
                    // the snapshot the reduced list was built from.
                    GetWorkflowCompleted2 = System.Threading.Interlocked.CompareExchange<GetWorkflowCompletedEventHandler>(ref this.GetWorkflowCompleted1, ((GetWorkflowCompletedEventHandler)(System.Delegate.Remove(GetWorkflowCompleted3, value))), GetWorkflowCompleted3);
                } while ((object)GetWorkflowCompleted2 != (object)GetWorkflowCompleted3);
            }
        }
    }
}
