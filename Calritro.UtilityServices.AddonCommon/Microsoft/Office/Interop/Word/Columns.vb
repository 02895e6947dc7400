' Word's Columns collection as a COM interface matched by its GUID through TypeIdentifier; Count
' has dispatch ID 2, the default Item indexer has ID 0 and returns a Column, and the collection
' can be enumerated.
Namespace Microsoft.Office.Interop.Word
<System.Runtime.InteropServices.ComImport(),  _
 System.Runtime.InteropServices.Guid("0002094B-0000-0000-C000-000000000046"),  _
 System.Runtime.InteropServices.TypeIdentifierAttribute()>  _
Public Interface Columns
    Inherits System.Collections.IEnumerable
    #Region "IDispatch Member"
    
    <System.Runtime.InteropServices.DispId(2)>  _
    ReadOnly Property Count() As Integer
    
    <System.Runtime.InteropServices.DispId(0)>  _
    Default ReadOnly Property Item(<System.Runtime.InteropServices.[In]()> ByVal Index As Integer) As <System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.[Interface])> Column
    
    #End Region
End Interface
End Namespace
