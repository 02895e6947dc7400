/*
 * Declares completion events on the partial SOAP client class wsMain, one for each remote
 * operation: sale order searches, warehouse status searches, manager pending-work searches, pick
 * list updates, payments and sale order detail. Each is a field-like event with its own delegate
 * type, and its backing delegate stays null until a handler is added. Nothing in this file raises
 * these events.
 */
using System.Diagnostics;
using System.Web.Services;
using System.ComponentModel;
using System.Web.Services.Protocols;
using System.Xml.Serialization;
using Calritro.PDFGenarator.Properties;

namespace Calritro.PDFGenarator.ws {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// This event and the next differ only by the plural "Types". They use separate delegate
        /// types, so a handler added to one never hears the other.
        /// </summary>
        public event SaleOrderSearchChannelByteWithNoteforAllTypesCompletedEventHandler SaleOrderSearchChannelByteWithNoteforAllTypesCompleted;
        
        public event SaleOrderSearchChannelByteWithNoteforAllTypeCompletedEventHandler SaleOrderSearchChannelByteWithNoteforAllTypeCompleted;
        
        public event SaleOrderSearchForChannelWithNoteCompletedEventHandler SaleOrderSearchForChannelWithNoteCompleted;
        
        /// <summary>
        /// "Notes" is a separate event from "Note" above, with its own handler type.
        /// </summary>
        public event SaleOrderSearchForChannelWithNotesCompletedEventHandler SaleOrderSearchForChannelWithNotesCompleted;
        
        public event SaleOrderSearchForChannelWithNoteforAllTypesCompletedEventHandler SaleOrderSearchForChannelWithNoteforAllTypesCompleted;
        
        public event SaleOrderSearchForChannelWithNoteforAllTypeCompletedEventHandler SaleOrderSearchForChannelWithNoteforAllTypeCompleted;
        
        public event SaleOrderSearchForChannelReturnableOnlyCompletedEventHandler SaleOrderSearchForChannelReturnableOnlyCompleted;
        
        /// <summary>
        /// A handler for this event does not fire for the SaleFulFillment variant on the next line.
        /// </summary>
        public event SaleOrderSearchChannelByteCompletedEventHandler SaleOrderSearchChannelByteCompleted;
        
        public event SaleOrderSearchChannelByteforSaleFulFillmentCompletedEventHandler SaleOrderSearchChannelByteforSaleFulFillmentCompleted;
        
        public event SaleOrderSearchByWarehouseStatusCompletedEventHandler SaleOrderSearchByWarehouseStatusCompleted;
        
        public event SaleOrderSearchByWarehouseStatusByteCompletedEventHandler SaleOrderSearchByWarehouseStatusByteCompleted;
        
        /// <summary>
        /// "Byte1" is distinct from the "Byte" event above, so handlers must be attached to the one
        /// that matches the operation in use.
        /// </summary>
        public event SaleOrderSearchByWarehouseStatusByte1CompletedEventHandler SaleOrderSearchByWarehouseStatusByte1Completed;
        
        public event PendingDespathSearchForManagerByteCompletedEventHandler PendingDespathSearchForManagerByteCompleted;
        
        public event PendingAllocationSearchForManagerByteCompletedEventHandler PendingAllocationSearchForManagerByteCompleted;
        
        public event PendingPickListSearchForManagerByteCompletedEventHandler PendingPickListSearchForManagerByteCompleted;
        
        public event PendingFulfillmentDespatchSearchForManagerByteCompletedEventHandler PendingFulfillmentDespatchSearchForManagerByteCompleted;
        
        public event SaleOrderDetailSaveWarehouseStatusCompletedEventHandler SaleOrderDetailSaveWarehouseStatusCompleted;
        
        public event SaleOrderPickListPrintBatchUpdateCompletedEventHandler SaleOrderPickListPrintBatchUpdateCompleted;
        
        public event PickListLocationListCompletedEventHandler PickListLocationListCompleted;
        
        public event SaleOrderPaymentsCompletedEventHandler SaleOrderPaymentsCompleted;
        
        public event SaleOrderPaymentsAsApplicationTypeCompletedEventHandler SaleOrderPaymentsAsApplicationTypeCompleted;
        
        /// <summary>
        /// Several handlers can be added to a field-like event, and they run in the order they were
        /// subscribed.
        /// </summary>
        public event SaleOrderDetailCompletedEventHandler SaleOrderDetailCompleted;
    }
}
