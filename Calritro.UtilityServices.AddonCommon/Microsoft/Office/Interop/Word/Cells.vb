' Word's Cells collection as a COM interface matched by its GUID; the default Item indexer, with
' dispatch ID 0, returns a Cell, and For Each can walk the collection.
Namespace Microsoft.Office.Interop.Word
<System.Runtime.InteropServices.ComImport(),  _
 System.Runtime.InteropServices.Guid("0002094A-0000-0000-C000-000000000046"),  _
 System.Runtime.InteropServices.TypeIdentifierAttribute()>  _
Public Interface Cells
    Inherits System.Collections.IEnumerable
    #Region "IDispatch Member"
    
    <System.Runtime.InteropServices.DispId(0)>  _
    Default ReadOnly Property Item(<System.Runtime.InteropServices.[In]()> ByVal Index As Integer) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.[Interface])> Cell
    
    #End Region
End Interface
End Namespace
